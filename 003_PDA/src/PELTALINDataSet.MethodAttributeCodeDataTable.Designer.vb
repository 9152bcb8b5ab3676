Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MethodAttributeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMethodAtt_GUID(ByVal MethodAtt_GUID As System.Guid) As MethodAttributeRow
            Return CType(Me.Rows.Find(New Object() {MethodAtt_GUID}),MethodAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MethodAttributeDataTable = CType(MyBase.Clone,MethodAttributeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MethodAttributeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMethodAtt_GUID = MyBase.Columns("MethodAtt_GUID")
            Me.columnMethodAtt_Method_GUID = MyBase.Columns("MethodAtt_Method_GUID")
            Me.columnMethodAtt_FieldName = MyBase.Columns("MethodAtt_FieldName")
            Me.columnMethodAtt_Caption = MyBase.Columns("MethodAtt_Caption")
            Me.columnMethodAtt_Order = MyBase.Columns("MethodAtt_Order")
            Me.columnMethodAtt_Unit_GUID = MyBase.Columns("MethodAtt_Unit_GUID")
            Me.columnMethodAtt_DataType_GUID = MyBase.Columns("MethodAtt_DataType_GUID")
            Me.columnMethodAtt_DecimalPlaces = MyBase.Columns("MethodAtt_DecimalPlaces")
            Me.columnMethodAtt_Calculation = MyBase.Columns("MethodAtt_Calculation")
            Me.columnMethodAtt_Rolldown = MyBase.Columns("MethodAtt_Rolldown")
            Me.columnMethodAtt_Value_Default = MyBase.Columns("MethodAtt_Value_Default")
            Me.columnMethodAtt_Value_Minimum = MyBase.Columns("MethodAtt_Value_Minimum")
            Me.columnMethodAtt_Value_Maximum = MyBase.Columns("MethodAtt_Value_Maximum")
            Me.columnMethodAtt_Value_Length = MyBase.Columns("MethodAtt_Value_Length")
            Me.columnMethodAtt_DisplayLength = MyBase.Columns("MethodAtt_DisplayLength")
            Me.columnMethodAtt_AllowNull = MyBase.Columns("MethodAtt_AllowNull")
            Me.columnMethodAtt_Visible = MyBase.Columns("MethodAtt_Visible")
            Me.columnMethodAtt_Description = MyBase.Columns("MethodAtt_Description")
            Me.columnMethodAtt_DataLevel_GUID = MyBase.Columns("MethodAtt_DataLevel_GUID")
            Me.columnMethodAtt_LimitToList = MyBase.Columns("MethodAtt_LimitToList")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMethodAtt_GUID = New Global.System.Data.DataColumn("MethodAtt_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_GUID)
            Me.columnMethodAtt_Method_GUID = New Global.System.Data.DataColumn("MethodAtt_Method_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Method_GUID)
            Me.columnMethodAtt_FieldName = New Global.System.Data.DataColumn("MethodAtt_FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_FieldName)
            Me.columnMethodAtt_Caption = New Global.System.Data.DataColumn("MethodAtt_Caption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Caption)
            Me.columnMethodAtt_Order = New Global.System.Data.DataColumn("MethodAtt_Order", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Order)
            Me.columnMethodAtt_Unit_GUID = New Global.System.Data.DataColumn("MethodAtt_Unit_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Unit_GUID)
            Me.columnMethodAtt_DataType_GUID = New Global.System.Data.DataColumn("MethodAtt_DataType_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_DataType_GUID)
            Me.columnMethodAtt_DecimalPlaces = New Global.System.Data.DataColumn("MethodAtt_DecimalPlaces", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_DecimalPlaces)
            Me.columnMethodAtt_Calculation = New Global.System.Data.DataColumn("MethodAtt_Calculation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Calculation)
            Me.columnMethodAtt_Rolldown = New Global.System.Data.DataColumn("MethodAtt_Rolldown", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Rolldown)
            Me.columnMethodAtt_Value_Default = New Global.System.Data.DataColumn("MethodAtt_Value_Default", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Value_Default)
            Me.columnMethodAtt_Value_Minimum = New Global.System.Data.DataColumn("MethodAtt_Value_Minimum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Value_Minimum)
            Me.columnMethodAtt_Value_Maximum = New Global.System.Data.DataColumn("MethodAtt_Value_Maximum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Value_Maximum)
            Me.columnMethodAtt_Value_Length = New Global.System.Data.DataColumn("MethodAtt_Value_Length", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Value_Length)
            Me.columnMethodAtt_DisplayLength = New Global.System.Data.DataColumn("MethodAtt_DisplayLength", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_DisplayLength)
            Me.columnMethodAtt_AllowNull = New Global.System.Data.DataColumn("MethodAtt_AllowNull", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_AllowNull)
            Me.columnMethodAtt_Visible = New Global.System.Data.DataColumn("MethodAtt_Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Visible)
            Me.columnMethodAtt_Description = New Global.System.Data.DataColumn("MethodAtt_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_Description)
            Me.columnMethodAtt_DataLevel_GUID = New Global.System.Data.DataColumn("MethodAtt_DataLevel_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_DataLevel_GUID)
            Me.columnMethodAtt_LimitToList = New Global.System.Data.DataColumn("MethodAtt_LimitToList", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAtt_LimitToList)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMethodAtt_GUID}, true))
            Me.columnMethodAtt_GUID.AllowDBNull = false
            Me.columnMethodAtt_GUID.Unique = true
            Me.columnMethodAtt_Method_GUID.AllowDBNull = false
            Me.columnMethodAtt_FieldName.MaxLength = 50
            Me.columnMethodAtt_Caption.MaxLength = 255
            Me.columnMethodAtt_Unit_GUID.AllowDBNull = false
            Me.columnMethodAtt_DataType_GUID.AllowDBNull = false
            Me.columnMethodAtt_Calculation.MaxLength = 1073741823
            Me.columnMethodAtt_Rolldown.AllowDBNull = false
            Me.columnMethodAtt_Value_Default.MaxLength = 256
            Me.columnMethodAtt_Value_Minimum.MaxLength = 50
            Me.columnMethodAtt_Value_Maximum.MaxLength = 50
            Me.columnMethodAtt_AllowNull.AllowDBNull = false
            Me.columnMethodAtt_Visible.AllowDBNull = false
            Me.columnMethodAtt_Description.MaxLength = 4000
            Me.columnMethodAtt_DataLevel_GUID.AllowDBNull = false
            Me.columnMethodAtt_LimitToList.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMethodAttributeRow() As MethodAttributeRow
            Return CType(Me.NewRow,MethodAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MethodAttributeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MethodAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MethodAttributeRowChanged(Me, New MethodAttributeRowChangeEvent(CType(e.Row,MethodAttributeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MethodAttributeRowChanging(Me, New MethodAttributeRowChangeEvent(CType(e.Row,MethodAttributeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MethodAttributeRowDeleted(Me, New MethodAttributeRowChangeEvent(CType(e.Row,MethodAttributeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MethodAttributeRowDeleting(Me, New MethodAttributeRowChangeEvent(CType(e.Row,MethodAttributeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMethodAttributeRow(ByVal row As MethodAttributeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PELTALINDataSet = New PELTALINDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MethodAttributeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MethodAttributeCodeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMethodAttributeCode_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAttributeCode_MethodAttribute_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAttributeCode_Code As Global.System.Data.DataColumn
        
        Private columnMethodAttributeCode_Text As Global.System.Data.DataColumn
        
        Private columnMethodAttributeCode_Active As Global.System.Data.DataColumn
        
        Private columnMethodAttributeCode_Order As Global.System.Data.DataColumn
        
        Private columnMethodAttributeCode_Description As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MethodAttributeCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAttributeCode_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAttributeCode_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAttributeCode_MethodAttribute_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAttributeCode_MethodAttribute_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAttributeCode_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAttributeCode_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAttributeCode_TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAttributeCode_Text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAttributeCode_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAttributeCode_Active
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAttributeCode_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAttributeCode_Order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAttributeCode_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAttributeCode_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MethodAttributeCodeRow
            Get
                Return CType(Me.Rows(index),MethodAttributeCodeRow)
            End Get
        End Property
        
        Public Event MethodAttributeCodeRowChanging As MethodAttributeCodeRowChangeEventHandler
        
        Public Event MethodAttributeCodeRowChanged As MethodAttributeCodeRowChangeEventHandler
        
        Public Event MethodAttributeCodeRowDeleting As MethodAttributeCodeRowChangeEventHandler
        
        Public Event MethodAttributeCodeRowDeleted As MethodAttributeCodeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMethodAttributeCodeRow(ByVal row As MethodAttributeCodeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMethodAttributeCodeRow(ByVal MethodAttributeCode_GUID As System.Guid, ByVal parentMethodAttributeRowByMethodAttribute_MethodAttributeCode_FK1 As MethodAttributeRow, ByVal MethodAttributeCode_Code As String, ByVal MethodAttributeCode_Text As String, ByVal MethodAttributeCode_Active As Boolean, ByVal MethodAttributeCode_Order As Double, ByVal MethodAttributeCode_Description As String) As MethodAttributeCodeRow
            Dim rowMethodAttributeCodeRow As MethodAttributeCodeRow = CType(Me.NewRow,MethodAttributeCodeRow)
            rowMethodAttributeCodeRow.ItemArray = New Object() {MethodAttributeCode_GUID, parentMethodAttributeRowByMethodAttribute_MethodAttributeCode_FK1(0), MethodAttributeCode_Code, MethodAttributeCode_Text, MethodAttributeCode_Active, MethodAttributeCode_Order, MethodAttributeCode_Description}
            Me.Rows.Add(rowMethodAttributeCodeRow)
            Return rowMethodAttributeCodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMethodAttributeCode_GUID(ByVal MethodAttributeCode_GUID As System.Guid) As MethodAttributeCodeRow
            Return CType(Me.Rows.Find(New Object() {MethodAttributeCode_GUID}),MethodAttributeCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MethodAttributeCodeDataTable = CType(MyBase.Clone,MethodAttributeCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MethodAttributeCodeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMethodAttributeCode_GUID = MyBase.Columns("MethodAttributeCode_GUID")
            Me.columnMethodAttributeCode_MethodAttribute_GUID = MyBase.Columns("MethodAttributeCode_MethodAttribute_GUID")
            Me.columnMethodAttributeCode_Code = MyBase.Columns("MethodAttributeCode_Code")
            Me.columnMethodAttributeCode_Text = MyBase.Columns("MethodAttributeCode_Text")
            Me.columnMethodAttributeCode_Active = MyBase.Columns("MethodAttributeCode_Active")
            Me.columnMethodAttributeCode_Order = MyBase.Columns("MethodAttributeCode_Order")
            Me.columnMethodAttributeCode_Description = MyBase.Columns("MethodAttributeCode_Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMethodAttributeCode_GUID = New Global.System.Data.DataColumn("MethodAttributeCode_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAttributeCode_GUID)
            Me.columnMethodAttributeCode_MethodAttribute_GUID = New Global.System.Data.DataColumn("MethodAttributeCode_MethodAttribute_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAttributeCode_MethodAttribute_GUID)
            Me.columnMethodAttributeCode_Code = New Global.System.Data.DataColumn("MethodAttributeCode_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAttributeCode_Code)
            Me.columnMethodAttributeCode_Text = New Global.System.Data.DataColumn("MethodAttributeCode_Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAttributeCode_Text)
            Me.columnMethodAttributeCode_Active = New Global.System.Data.DataColumn("MethodAttributeCode_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAttributeCode_Active)
            Me.columnMethodAttributeCode_Order = New Global.System.Data.DataColumn("MethodAttributeCode_Order", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAttributeCode_Order)
            Me.columnMethodAttributeCode_Description = New Global.System.Data.DataColumn("MethodAttributeCode_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodAttributeCode_Description)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMethodAttributeCode_GUID}, true))
            Me.columnMethodAttributeCode_GUID.AllowDBNull = false
            Me.columnMethodAttributeCode_GUID.Unique = true
            Me.columnMethodAttributeCode_MethodAttribute_GUID.AllowDBNull = false
            Me.columnMethodAttributeCode_Code.MaxLength = 50
            Me.columnMethodAttributeCode_Text.MaxLength = 50
            Me.columnMethodAttributeCode_Active.AllowDBNull = false
            Me.columnMethodAttributeCode_Description.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMethodAttributeCodeRow() As MethodAttributeCodeRow
            Return CType(Me.NewRow,MethodAttributeCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MethodAttributeCodeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MethodAttributeCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MethodAttributeCodeRowChanged(Me, New MethodAttributeCodeRowChangeEvent(CType(e.Row,MethodAttributeCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MethodAttributeCodeRowChanging(Me, New MethodAttributeCodeRowChangeEvent(CType(e.Row,MethodAttributeCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MethodAttributeCodeRowDeleted(Me, New MethodAttributeCodeRowChangeEvent(CType(e.Row,MethodAttributeCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MethodAttributeCodeRowDeleting(Me, New MethodAttributeCodeRowChangeEvent(CType(e.Row,MethodAttributeCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMethodAttributeCodeRow(ByVal row As MethodAttributeCodeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PELTALINDataSet = New PELTALINDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MethodAttributeCodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
