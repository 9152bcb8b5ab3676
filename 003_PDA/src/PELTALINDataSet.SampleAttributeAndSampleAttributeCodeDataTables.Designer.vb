Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SampleAttributeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSampleAttributeRow(ByVal SampleAtt_GUID As System.Guid, ByVal parentMethodRowByMethod_Sample_Attribute_FK1 As MethodRow, ByVal SampleAtt_FieldName As String, ByVal SampleAtt_Caption As String, ByVal SampleAtt_Order As Double, ByVal SampleAtt_ReadOnly As Boolean, ByVal parentLU_UnitRowByLU_Unit_SampleAttribute_FK1 As LU_UnitRow, ByVal parentLU_DataTypeRowByLU_DataType_SampleAttribute_FK1 As LU_DataTypeRow, ByVal SampleAtt_DecimalPlaces As Integer, ByVal SampleAtt_Calculation As String, ByVal SampleAtt_Value_Default As String, ByVal SampleAtt_Value_Minimum As String, ByVal SampleAtt_Value_Maximum As String, ByVal SampleAtt_Value_Length As Integer, ByVal SampleAtt_DisplayLength As Integer, ByVal SampleAtt_AllowNull As Boolean, ByVal SampleAtt_Visible As Boolean, ByVal SampleAtt_Description As String, ByVal parentLU_DataLevelRowByLU_DataLevel_SampleAttribute_FK1 As LU_DataLevelRow, ByVal SampleAtt_LimitToList As Boolean) As SampleAttributeRow
            Dim rowSampleAttributeRow As SampleAttributeRow = CType(Me.NewRow,SampleAttributeRow)
            Dim columnValuesArray() As Object = New Object() {SampleAtt_GUID, CType(parentMethodRowByMethod_Sample_Attribute_FK1(0),Object), SampleAtt_FieldName, SampleAtt_Caption, SampleAtt_Order, SampleAtt_ReadOnly, CType(parentLU_UnitRowByLU_Unit_SampleAttribute_FK1(0),Object), CType(parentLU_DataTypeRowByLU_DataType_SampleAttribute_FK1(0),Object), SampleAtt_DecimalPlaces, SampleAtt_Calculation, SampleAtt_Value_Default, SampleAtt_Value_Minimum, SampleAtt_Value_Maximum, SampleAtt_Value_Length, SampleAtt_DisplayLength, SampleAtt_AllowNull, SampleAtt_Visible, SampleAtt_Description, CType(parentLU_DataLevelRowByLU_DataLevel_SampleAttribute_FK1(0),Object), SampleAtt_LimitToList}
            rowSampleAttributeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSampleAttributeRow)
            Return rowSampleAttributeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleAtt_GUID(ByVal SampleAtt_GUID As System.Guid) As SampleAttributeRow
            Return CType(Me.Rows.Find(New Object() {SampleAtt_GUID}),SampleAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SampleAttributeDataTable = CType(MyBase.Clone,SampleAttributeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SampleAttributeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleAtt_GUID = MyBase.Columns("SampleAtt_GUID")
            Me.columnSampleAtt_Method_GUID = MyBase.Columns("SampleAtt_Method_GUID")
            Me.columnSampleAtt_FieldName = MyBase.Columns("SampleAtt_FieldName")
            Me.columnSampleAtt_Caption = MyBase.Columns("SampleAtt_Caption")
            Me.columnSampleAtt_Order = MyBase.Columns("SampleAtt_Order")
            Me.columnSampleAtt_ReadOnly = MyBase.Columns("SampleAtt_ReadOnly")
            Me.columnSampleAtt_Unit_GUID = MyBase.Columns("SampleAtt_Unit_GUID")
            Me.columnSampleAtt_DataType_GUID = MyBase.Columns("SampleAtt_DataType_GUID")
            Me.columnSampleAtt_DecimalPlaces = MyBase.Columns("SampleAtt_DecimalPlaces")
            Me.columnSampleAtt_Calculation = MyBase.Columns("SampleAtt_Calculation")
            Me.columnSampleAtt_Value_Default = MyBase.Columns("SampleAtt_Value_Default")
            Me.columnSampleAtt_Value_Minimum = MyBase.Columns("SampleAtt_Value_Minimum")
            Me.columnSampleAtt_Value_Maximum = MyBase.Columns("SampleAtt_Value_Maximum")
            Me.columnSampleAtt_Value_Length = MyBase.Columns("SampleAtt_Value_Length")
            Me.columnSampleAtt_DisplayLength = MyBase.Columns("SampleAtt_DisplayLength")
            Me.columnSampleAtt_AllowNull = MyBase.Columns("SampleAtt_AllowNull")
            Me.columnSampleAtt_Visible = MyBase.Columns("SampleAtt_Visible")
            Me.columnSampleAtt_Description = MyBase.Columns("SampleAtt_Description")
            Me.columnSampleAtt_DataLevel_GUID = MyBase.Columns("SampleAtt_DataLevel_GUID")
            Me.columnSampleAtt_LimitToList = MyBase.Columns("SampleAtt_LimitToList")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSampleAtt_GUID = New Global.System.Data.DataColumn("SampleAtt_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_GUID)
            Me.columnSampleAtt_Method_GUID = New Global.System.Data.DataColumn("SampleAtt_Method_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Method_GUID)
            Me.columnSampleAtt_FieldName = New Global.System.Data.DataColumn("SampleAtt_FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_FieldName)
            Me.columnSampleAtt_Caption = New Global.System.Data.DataColumn("SampleAtt_Caption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Caption)
            Me.columnSampleAtt_Order = New Global.System.Data.DataColumn("SampleAtt_Order", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Order)
            Me.columnSampleAtt_ReadOnly = New Global.System.Data.DataColumn("SampleAtt_ReadOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_ReadOnly)
            Me.columnSampleAtt_Unit_GUID = New Global.System.Data.DataColumn("SampleAtt_Unit_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Unit_GUID)
            Me.columnSampleAtt_DataType_GUID = New Global.System.Data.DataColumn("SampleAtt_DataType_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_DataType_GUID)
            Me.columnSampleAtt_DecimalPlaces = New Global.System.Data.DataColumn("SampleAtt_DecimalPlaces", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_DecimalPlaces)
            Me.columnSampleAtt_Calculation = New Global.System.Data.DataColumn("SampleAtt_Calculation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Calculation)
            Me.columnSampleAtt_Value_Default = New Global.System.Data.DataColumn("SampleAtt_Value_Default", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Value_Default)
            Me.columnSampleAtt_Value_Minimum = New Global.System.Data.DataColumn("SampleAtt_Value_Minimum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Value_Minimum)
            Me.columnSampleAtt_Value_Maximum = New Global.System.Data.DataColumn("SampleAtt_Value_Maximum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Value_Maximum)
            Me.columnSampleAtt_Value_Length = New Global.System.Data.DataColumn("SampleAtt_Value_Length", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Value_Length)
            Me.columnSampleAtt_DisplayLength = New Global.System.Data.DataColumn("SampleAtt_DisplayLength", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_DisplayLength)
            Me.columnSampleAtt_AllowNull = New Global.System.Data.DataColumn("SampleAtt_AllowNull", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_AllowNull)
            Me.columnSampleAtt_Visible = New Global.System.Data.DataColumn("SampleAtt_Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Visible)
            Me.columnSampleAtt_Description = New Global.System.Data.DataColumn("SampleAtt_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_Description)
            Me.columnSampleAtt_DataLevel_GUID = New Global.System.Data.DataColumn("SampleAtt_DataLevel_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_DataLevel_GUID)
            Me.columnSampleAtt_LimitToList = New Global.System.Data.DataColumn("SampleAtt_LimitToList", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAtt_LimitToList)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleAtt_GUID}, true))
            Me.columnSampleAtt_GUID.AllowDBNull = false
            Me.columnSampleAtt_GUID.Unique = true
            Me.columnSampleAtt_Method_GUID.AllowDBNull = false
            Me.columnSampleAtt_FieldName.MaxLength = 50
            Me.columnSampleAtt_Caption.MaxLength = 100
            Me.columnSampleAtt_ReadOnly.AllowDBNull = false
            Me.columnSampleAtt_Unit_GUID.AllowDBNull = false
            Me.columnSampleAtt_DataType_GUID.AllowDBNull = false
            Me.columnSampleAtt_Calculation.MaxLength = 1073741823
            Me.columnSampleAtt_Value_Default.MaxLength = 50
            Me.columnSampleAtt_Value_Minimum.MaxLength = 50
            Me.columnSampleAtt_Value_Maximum.MaxLength = 50
            Me.columnSampleAtt_AllowNull.AllowDBNull = false
            Me.columnSampleAtt_Visible.AllowDBNull = false
            Me.columnSampleAtt_Description.MaxLength = 255
            Me.columnSampleAtt_DataLevel_GUID.AllowDBNull = false
            Me.columnSampleAtt_LimitToList.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSampleAttributeRow() As SampleAttributeRow
            Return CType(Me.NewRow,SampleAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SampleAttributeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SampleAttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SampleAttributeRowChanged(Me, New SampleAttributeRowChangeEvent(CType(e.Row,SampleAttributeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SampleAttributeRowChanging(Me, New SampleAttributeRowChangeEvent(CType(e.Row,SampleAttributeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SampleAttributeRowDeleted(Me, New SampleAttributeRowChangeEvent(CType(e.Row,SampleAttributeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SampleAttributeRowDeleting(Me, New SampleAttributeRowChangeEvent(CType(e.Row,SampleAttributeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSampleAttributeRow(ByVal row As SampleAttributeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PELTALINDataSet = New PELTALINDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SampleAttributeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SampleAttributeCodeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleAttributeCode_GUID As Global.System.Data.DataColumn
        
        Private columnSampleAttributeCode_SampleAttribute_GUID As Global.System.Data.DataColumn
        
        Private columnSampleAttributeCode_Code As Global.System.Data.DataColumn
        
        Private columnSampleAttributeCode_Text As Global.System.Data.DataColumn
        
        Private columnSampleAttributeCode_Active As Global.System.Data.DataColumn
        
        Private columnSampleAttributeCode_Order As Global.System.Data.DataColumn
        
        Private columnSampleAttributeCode_Description As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SampleAttributeCode"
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
        Public ReadOnly Property SampleAttributeCode_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAttributeCode_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAttributeCode_SampleAttribute_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAttributeCode_SampleAttribute_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAttributeCode_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAttributeCode_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAttributeCode_TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAttributeCode_Text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAttributeCode_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAttributeCode_Active
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAttributeCode_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAttributeCode_Order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAttributeCode_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAttributeCode_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SampleAttributeCodeRow
            Get
                Return CType(Me.Rows(index),SampleAttributeCodeRow)
            End Get
        End Property
        
        Public Event SampleAttributeCodeRowChanging As SampleAttributeCodeRowChangeEventHandler
        
        Public Event SampleAttributeCodeRowChanged As SampleAttributeCodeRowChangeEventHandler
        
        Public Event SampleAttributeCodeRowDeleting As SampleAttributeCodeRowChangeEventHandler

        Public Event SampleAttributeCodeRowDeleted As SampleAttributeCodeRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSampleAttributeCodeRow(ByVal row As SampleAttributeCodeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSampleAttributeCodeRow(ByVal SampleAttributeCode_GUID As System.Guid, ByVal parentSampleAttributeRowBySampleAttribute_SampleAttributeCode_FK1 As SampleAttributeRow, ByVal SampleAttributeCode_Code As String, ByVal SampleAttributeCode_Text As String, ByVal SampleAttributeCode_Active As Boolean, ByVal SampleAttributeCode_Order As Double, ByVal SampleAttributeCode_Description As String) As SampleAttributeCodeRow
            Dim rowSampleAttributeCodeRow As SampleAttributeCodeRow = CType(Me.NewRow,SampleAttributeCodeRow)
            Dim columnValuesArray() As Object = New Object() {SampleAttributeCode_GUID, CType(parentSampleAttributeRowBySampleAttribute_SampleAttributeCode_FK1(0),Object), SampleAttributeCode_Code, SampleAttributeCode_Text, SampleAttributeCode_Active, SampleAttributeCode_Order, SampleAttributeCode_Description}
            rowSampleAttributeCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSampleAttributeCodeRow)
            Return rowSampleAttributeCodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleAttributeCode_GUID(ByVal SampleAttributeCode_GUID As System.Guid) As SampleAttributeCodeRow
            Return CType(Me.Rows.Find(New Object() {SampleAttributeCode_GUID}),SampleAttributeCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SampleAttributeCodeDataTable = CType(MyBase.Clone,SampleAttributeCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SampleAttributeCodeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleAttributeCode_GUID = MyBase.Columns("SampleAttributeCode_GUID")
            Me.columnSampleAttributeCode_SampleAttribute_GUID = MyBase.Columns("SampleAttributeCode_SampleAttribute_GUID")
            Me.columnSampleAttributeCode_Code = MyBase.Columns("SampleAttributeCode_Code")
            Me.columnSampleAttributeCode_Text = MyBase.Columns("SampleAttributeCode_Text")
            Me.columnSampleAttributeCode_Active = MyBase.Columns("SampleAttributeCode_Active")
            Me.columnSampleAttributeCode_Order = MyBase.Columns("SampleAttributeCode_Order")
            Me.columnSampleAttributeCode_Description = MyBase.Columns("SampleAttributeCode_Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSampleAttributeCode_GUID = New Global.System.Data.DataColumn("SampleAttributeCode_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAttributeCode_GUID)
            Me.columnSampleAttributeCode_SampleAttribute_GUID = New Global.System.Data.DataColumn("SampleAttributeCode_SampleAttribute_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAttributeCode_SampleAttribute_GUID)
            Me.columnSampleAttributeCode_Code = New Global.System.Data.DataColumn("SampleAttributeCode_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAttributeCode_Code)
            Me.columnSampleAttributeCode_Text = New Global.System.Data.DataColumn("SampleAttributeCode_Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAttributeCode_Text)
            Me.columnSampleAttributeCode_Active = New Global.System.Data.DataColumn("SampleAttributeCode_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAttributeCode_Active)
            Me.columnSampleAttributeCode_Order = New Global.System.Data.DataColumn("SampleAttributeCode_Order", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAttributeCode_Order)
            Me.columnSampleAttributeCode_Description = New Global.System.Data.DataColumn("SampleAttributeCode_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleAttributeCode_Description)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleAttributeCode_GUID}, true))
            Me.columnSampleAttributeCode_GUID.AllowDBNull = false
            Me.columnSampleAttributeCode_GUID.Unique = true
            Me.columnSampleAttributeCode_SampleAttribute_GUID.AllowDBNull = false
            Me.columnSampleAttributeCode_Code.MaxLength = 50
            Me.columnSampleAttributeCode_Text.MaxLength = 255
            Me.columnSampleAttributeCode_Active.AllowDBNull = false
            Me.columnSampleAttributeCode_Description.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSampleAttributeCodeRow() As SampleAttributeCodeRow
            Return CType(Me.NewRow,SampleAttributeCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SampleAttributeCodeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SampleAttributeCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SampleAttributeCodeRowChanged(Me, New SampleAttributeCodeRowChangeEvent(CType(e.Row,SampleAttributeCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SampleAttributeCodeRowChanging(Me, New SampleAttributeCodeRowChangeEvent(CType(e.Row,SampleAttributeCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SampleAttributeCodeRowDeleted(Me, New SampleAttributeCodeRowChangeEvent(CType(e.Row,SampleAttributeCodeRow), e.Action))
        End Sub
        
    End Class
    
End Class
