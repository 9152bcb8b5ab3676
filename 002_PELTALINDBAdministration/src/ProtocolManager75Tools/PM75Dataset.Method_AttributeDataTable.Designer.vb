Option Strict Off
Option Explicit On

Namespace ProtocolManager75Tools
Partial Public Class PM75Dataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Method_AttributeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Method_AttributeRow)
        
        Private columnMethodAtt_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Method_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_FieldName As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Caption As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Unit_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_DataType_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Order As Global.System.Data.DataColumn
        
        Private columnMethodAtt_CodeKey_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Rolldown As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Calculation_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_DecimalPlaces As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Value_Default As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Value_Minimum As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Value_Maximum As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Value_Length As Global.System.Data.DataColumn
        
        Private columnMethodAtt_AllowNull As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Active As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Visible As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Description As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Level_GUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Method_Attribute"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_Method_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Method_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_CaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Caption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_Unit_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Unit_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_DataType_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_DataType_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_CodeKey_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_CodeKey_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_RolldownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Rolldown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_Calculation_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Calculation_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_DecimalPlacesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_DecimalPlaces
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_Value_DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Value_Default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_Value_MinimumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Value_Minimum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_Value_MaximumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Value_Maximum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_Value_LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Value_Length
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_AllowNullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_AllowNull
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Active
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property MethodAtt_Level_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Level_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Method_AttributeRow
            Get
                Return CType(Me.Rows(index),Method_AttributeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event Method_AttributeRowChanging As Method_AttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event Method_AttributeRowChanged As Method_AttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event Method_AttributeRowDeleting As Method_AttributeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event Method_AttributeRowDeleted As Method_AttributeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddMethod_AttributeRow(ByVal row As Method_AttributeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddMethod_AttributeRow( _
                    ByVal MethodAtt_GUID As System.Guid,  _
                    ByVal MethodAtt_Method_GUID As System.Guid,  _
                    ByVal MethodAtt_FieldName As String,  _
                    ByVal MethodAtt_Caption As String,  _
                    ByVal MethodAtt_Unit_GUID As System.Guid,  _
                    ByVal MethodAtt_DataType_GUID As System.Guid,  _
                    ByVal MethodAtt_Order As Double,  _
                    ByVal MethodAtt_CodeKey_GUID As System.Guid,  _
                    ByVal MethodAtt_Rolldown As Boolean,  _
                    ByVal MethodAtt_Calculation_GUID As System.Guid,  _
                    ByVal MethodAtt_DecimalPlaces As Integer,  _
                    ByVal MethodAtt_Value_Default As String,  _
                    ByVal MethodAtt_Value_Minimum As String,  _
                    ByVal MethodAtt_Value_Maximum As String,  _
                    ByVal MethodAtt_Value_Length As Integer,  _
                    ByVal MethodAtt_AllowNull As Boolean,  _
                    ByVal MethodAtt_Active As Boolean,  _
                    ByVal MethodAtt_Visible As Boolean,  _
                    ByVal MethodAtt_Description As String,  _
                    ByVal MethodAtt_Level_GUID As System.Guid) As Method_AttributeRow
            Dim rowMethod_AttributeRow As Method_AttributeRow = CType(Me.NewRow,Method_AttributeRow)
            Dim columnValuesArray() As Object = New Object() {MethodAtt_GUID, MethodAtt_Method_GUID, MethodAtt_FieldName, MethodAtt_Caption, MethodAtt_Unit_GUID, MethodAtt_DataType_GUID, MethodAtt_Order, MethodAtt_CodeKey_GUID, MethodAtt_Rolldown, MethodAtt_Calculation_GUID, MethodAtt_DecimalPlaces, MethodAtt_Value_Default, MethodAtt_Value_Minimum, MethodAtt_Value_Maximum, MethodAtt_Value_Length, MethodAtt_AllowNull, MethodAtt_Active, MethodAtt_Visible, MethodAtt_Description, MethodAtt_Level_GUID}
            rowMethod_AttributeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMethod_AttributeRow)
            Return rowMethod_AttributeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindByMethodAtt_GUID(ByVal MethodAtt_GUID As System.Guid) As Method_AttributeRow
            Return CType(Me.Rows.Find(New Object() {MethodAtt_GUID}),Method_AttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Method_AttributeDataTable = CType(MyBase.Clone,Method_AttributeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Method_AttributeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMethodAtt_GUID = MyBase.Columns("MethodAtt_GUID")
            Me.columnMethodAtt_Method_GUID = MyBase.Columns("MethodAtt_Method_GUID")
            Me.columnMethodAtt_FieldName = MyBase.Columns("MethodAtt_FieldName")
            Me.columnMethodAtt_Caption = MyBase.Columns("MethodAtt_Caption")
            Me.columnMethodAtt_Unit_GUID = MyBase.Columns("MethodAtt_Unit_GUID")
            Me.columnMethodAtt_DataType_GUID = MyBase.Columns("MethodAtt_DataType_GUID")
            Me.columnMethodAtt_Order = MyBase.Columns("MethodAtt_Order")
            Me.columnMethodAtt_CodeKey_GUID = MyBase.Columns("MethodAtt_CodeKey_GUID")
            Me.columnMethodAtt_Rolldown = MyBase.Columns("MethodAtt_Rolldown")
            Me.columnMethodAtt_Calculation_GUID = MyBase.Columns("MethodAtt_Calculation_GUID")
            Me.columnMethodAtt_DecimalPlaces = MyBase.Columns("MethodAtt_DecimalPlaces")
            Me.columnMethodAtt_Value_Default = MyBase.Columns("MethodAtt_Value_Default")
            Me.columnMethodAtt_Value_Minimum = MyBase.Columns("MethodAtt_Value_Minimum")
            Me.columnMethodAtt_Value_Maximum = MyBase.Columns("MethodAtt_Value_Maximum")
            Me.columnMethodAtt_Value_Length = MyBase.Columns("MethodAtt_Value_Length")
            Me.columnMethodAtt_AllowNull = MyBase.Columns("MethodAtt_AllowNull")
            Me.columnMethodAtt_Active = MyBase.Columns("MethodAtt_Active")
            Me.columnMethodAtt_Visible = MyBase.Columns("MethodAtt_Visible")
            Me.columnMethodAtt_Description = MyBase.Columns("MethodAtt_Description")
            Me.columnMethodAtt_Level_GUID = MyBase.Columns("MethodAtt_Level_GUID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMethodAtt_GUID = New Global.System.Data.DataColumn("MethodAtt_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_GUID)
            Me.columnMethodAtt_Method_GUID = New Global.System.Data.DataColumn("MethodAtt_Method_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Method_GUID)
            Me.columnMethodAtt_FieldName = New Global.System.Data.DataColumn("MethodAtt_FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_FieldName)
            Me.columnMethodAtt_Caption = New Global.System.Data.DataColumn("MethodAtt_Caption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Caption)
            Me.columnMethodAtt_Unit_GUID = New Global.System.Data.DataColumn("MethodAtt_Unit_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Unit_GUID)
            Me.columnMethodAtt_DataType_GUID = New Global.System.Data.DataColumn("MethodAtt_DataType_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_DataType_GUID)
            Me.columnMethodAtt_Order = New Global.System.Data.DataColumn("MethodAtt_Order", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Order)
            Me.columnMethodAtt_CodeKey_GUID = New Global.System.Data.DataColumn("MethodAtt_CodeKey_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_CodeKey_GUID)
            Me.columnMethodAtt_Rolldown = New Global.System.Data.DataColumn("MethodAtt_Rolldown", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Rolldown)
            Me.columnMethodAtt_Calculation_GUID = New Global.System.Data.DataColumn("MethodAtt_Calculation_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Calculation_GUID)
            Me.columnMethodAtt_DecimalPlaces = New Global.System.Data.DataColumn("MethodAtt_DecimalPlaces", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_DecimalPlaces)
            Me.columnMethodAtt_Value_Default = New Global.System.Data.DataColumn("MethodAtt_Value_Default", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Value_Default)
            Me.columnMethodAtt_Value_Minimum = New Global.System.Data.DataColumn("MethodAtt_Value_Minimum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Value_Minimum)
            Me.columnMethodAtt_Value_Maximum = New Global.System.Data.DataColumn("MethodAtt_Value_Maximum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Value_Maximum)
            Me.columnMethodAtt_Value_Length = New Global.System.Data.DataColumn("MethodAtt_Value_Length", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Value_Length)
            Me.columnMethodAtt_AllowNull = New Global.System.Data.DataColumn("MethodAtt_AllowNull", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_AllowNull)
            Me.columnMethodAtt_Active = New Global.System.Data.DataColumn("MethodAtt_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Active)
            Me.columnMethodAtt_Visible = New Global.System.Data.DataColumn("MethodAtt_Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Visible)
            Me.columnMethodAtt_Description = New Global.System.Data.DataColumn("MethodAtt_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Description)
            Me.columnMethodAtt_Level_GUID = New Global.System.Data.DataColumn("MethodAtt_Level_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Level_GUID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMethodAtt_GUID}, true))
            Me.columnMethodAtt_GUID.AllowDBNull = false
            Me.columnMethodAtt_GUID.Unique = true
            Me.columnMethodAtt_FieldName.MaxLength = 50
            Me.columnMethodAtt_Caption.MaxLength = 100
            Me.columnMethodAtt_Value_Default.MaxLength = 256
            Me.columnMethodAtt_Value_Minimum.MaxLength = 50
            Me.columnMethodAtt_Value_Maximum.MaxLength = 50
            Me.columnMethodAtt_Description.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewMethod_AttributeRow() As Method_AttributeRow
            Return CType(Me.NewRow,Method_AttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Method_AttributeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Method_AttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Method_AttributeRowChanged(Me, New Method_AttributeRowChangeEvent(CType(e.Row,Method_AttributeRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
