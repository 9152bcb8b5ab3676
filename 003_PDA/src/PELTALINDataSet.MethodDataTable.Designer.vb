Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MetaDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "MetaDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MethodDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMethod_GUID As Global.System.Data.DataColumn
        
        Private columnMethod_Shape_GUID As Global.System.Data.DataColumn
        
        Private columnMethod_Name As Global.System.Data.DataColumn
        
        Private columnMethod_Description As Global.System.Data.DataColumn
        
        Private columnMethod_SingleRecord As Global.System.Data.DataColumn
        
        Private columnMethod_RecordCount As Global.System.Data.DataColumn
        
        Private columnMethod_UnitSystem As Global.System.Data.DataColumn
        
        Private columnMethod_Production As Global.System.Data.DataColumn
        
        Private columnMethod_Retired As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Method"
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
        Public ReadOnly Property Method_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method_Shape_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod_Shape_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method_SingleRecordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod_SingleRecord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method_RecordCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod_RecordCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method_UnitSystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod_UnitSystem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method_ProductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod_Production
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Method_RetiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod_Retired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MethodRow
            Get
                Return CType(Me.Rows(index),MethodRow)
            End Get
        End Property
        
        Public Event MethodRowChanging As MethodRowChangeEventHandler
        
        Public Event MethodRowChanged As MethodRowChangeEventHandler
        
        Public Event MethodRowDeleting As MethodRowChangeEventHandler
        
        Public Event MethodRowDeleted As MethodRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMethodRow(ByVal row As MethodRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMethodRow(ByVal Method_GUID As System.Guid, ByVal parentLU_ShapeRowByLU_Shape_Method_FK1 As LU_ShapeRow, ByVal Method_Name As String, ByVal Method_Description As String, ByVal Method_SingleRecord As Boolean, ByVal Method_RecordCount As Integer, ByVal Method_UnitSystem As String, ByVal Method_Production As Boolean, ByVal Method_Retired As Boolean) As MethodRow
            Dim rowMethodRow As MethodRow = CType(Me.NewRow,MethodRow)
            rowMethodRow.ItemArray = New Object() {Method_GUID, parentLU_ShapeRowByLU_Shape_Method_FK1(0), Method_Name, Method_Description, Method_SingleRecord, Method_RecordCount, Method_UnitSystem, Method_Production, Method_Retired}
            Me.Rows.Add(rowMethodRow)
            Return rowMethodRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMethod_GUID(ByVal Method_GUID As System.Guid) As MethodRow
            Return CType(Me.Rows.Find(New Object() {Method_GUID}),MethodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MethodDataTable = CType(MyBase.Clone,MethodDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MethodDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMethod_GUID = MyBase.Columns("Method_GUID")
            Me.columnMethod_Shape_GUID = MyBase.Columns("Method_Shape_GUID")
            Me.columnMethod_Name = MyBase.Columns("Method_Name")
            Me.columnMethod_Description = MyBase.Columns("Method_Description")
            Me.columnMethod_SingleRecord = MyBase.Columns("Method_SingleRecord")
            Me.columnMethod_RecordCount = MyBase.Columns("Method_RecordCount")
            Me.columnMethod_UnitSystem = MyBase.Columns("Method_UnitSystem")
            Me.columnMethod_Production = MyBase.Columns("Method_Production")
            Me.columnMethod_Retired = MyBase.Columns("Method_Retired")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMethod_GUID = New Global.System.Data.DataColumn("Method_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_GUID)
            Me.columnMethod_Shape_GUID = New Global.System.Data.DataColumn("Method_Shape_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_Shape_GUID)
            Me.columnMethod_Name = New Global.System.Data.DataColumn("Method_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_Name)
            Me.columnMethod_Description = New Global.System.Data.DataColumn("Method_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_Description)
            Me.columnMethod_SingleRecord = New Global.System.Data.DataColumn("Method_SingleRecord", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_SingleRecord)
            Me.columnMethod_RecordCount = New Global.System.Data.DataColumn("Method_RecordCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_RecordCount)
            Me.columnMethod_UnitSystem = New Global.System.Data.DataColumn("Method_UnitSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_UnitSystem)
            Me.columnMethod_Production = New Global.System.Data.DataColumn("Method_Production", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_Production)
            Me.columnMethod_Retired = New Global.System.Data.DataColumn("Method_Retired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod_Retired)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMethod_GUID}, true))
            Me.columnMethod_GUID.AllowDBNull = false
            Me.columnMethod_GUID.Unique = true
            Me.columnMethod_Shape_GUID.AllowDBNull = false
            Me.columnMethod_Name.AllowDBNull = false
            Me.columnMethod_Name.MaxLength = 50
            Me.columnMethod_Description.MaxLength = 4000
            Me.columnMethod_UnitSystem.MaxLength = 50
            Me.columnMethod_Production.AllowDBNull = false
            Me.columnMethod_Retired.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMethodRow() As MethodRow
            Return CType(Me.NewRow,MethodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MethodRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MethodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MethodRowChangedEvent) Is Nothing) Then
                RaiseEvent MethodRowChanged(Me, New MethodRowChangeEvent(CType(e.Row,MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MethodRowChangingEvent) Is Nothing) Then
                RaiseEvent MethodRowChanging(Me, New MethodRowChangeEvent(CType(e.Row,MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MethodRowDeletedEvent) Is Nothing) Then
                RaiseEvent MethodRowDeleted(Me, New MethodRowChangeEvent(CType(e.Row,MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MethodRowDeletingEvent) Is Nothing) Then
                RaiseEvent MethodRowDeleting(Me, New MethodRowChangeEvent(CType(e.Row,MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMethodRow(ByVal row As MethodRow)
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
            attribute2.FixedValue = "MethodDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MethodAttributeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMethodAtt_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Method_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_FieldName As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Caption As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Order As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Unit_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_DataType_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_DecimalPlaces As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Calculation As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Rolldown As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Value_Default As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Value_Minimum As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Value_Maximum As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Value_Length As Global.System.Data.DataColumn
        
        Private columnMethodAtt_DisplayLength As Global.System.Data.DataColumn
        
        Private columnMethodAtt_AllowNull As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Visible As Global.System.Data.DataColumn
        
        Private columnMethodAtt_Description As Global.System.Data.DataColumn
        
        Private columnMethodAtt_DataLevel_GUID As Global.System.Data.DataColumn
        
        Private columnMethodAtt_LimitToList As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MethodAttribute"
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
        Public ReadOnly Property MethodAtt_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_Method_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Method_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_CaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Caption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_Unit_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Unit_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_DataType_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_DataType_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_DecimalPlacesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_DecimalPlaces
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_CalculationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Calculation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_RolldownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Rolldown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_Value_DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Value_Default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_Value_MinimumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Value_Minimum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_Value_MaximumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Value_Maximum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_Value_LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Value_Length
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_DisplayLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_DisplayLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_AllowNullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_AllowNull
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_DataLevel_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_DataLevel_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodAtt_LimitToListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodAtt_LimitToList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MethodAttributeRow
            Get
                Return CType(Me.Rows(index),MethodAttributeRow)
            End Get
        End Property
        
        Public Event MethodAttributeRowChanging As MethodAttributeRowChangeEventHandler
        
        Public Event MethodAttributeRowChanged As MethodAttributeRowChangeEventHandler
        
        Public Event MethodAttributeRowDeleting As MethodAttributeRowChangeEventHandler
        
        Public Event MethodAttributeRowDeleted As MethodAttributeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMethodAttributeRow(ByVal row As MethodAttributeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMethodAttributeRow(ByVal MethodAtt_GUID As System.Guid, ByVal parentMethodRowByMethod_Method_Attribute_FK1 As MethodRow, ByVal MethodAtt_FieldName As String, ByVal MethodAtt_Caption As String, ByVal MethodAtt_Order As Double, ByVal parentLU_UnitRowByLU_Unit_MethodAttribute_FK1 As LU_UnitRow, ByVal parentLU_DataTypeRowByLU_DataType_MethodAttribute_FK1 As LU_DataTypeRow, ByVal MethodAtt_DecimalPlaces As Integer, ByVal MethodAtt_Calculation As String, ByVal MethodAtt_Rolldown As Boolean, ByVal MethodAtt_Value_Default As String, ByVal MethodAtt_Value_Minimum As String, ByVal MethodAtt_Value_Maximum As String, ByVal MethodAtt_Value_Length As Integer, ByVal MethodAtt_DisplayLength As Integer, ByVal MethodAtt_AllowNull As Boolean, ByVal MethodAtt_Visible As Boolean, ByVal MethodAtt_Description As String, ByVal parentLU_DataLevelRowByLU_DataLevel_MethodAttribute_FK1 As LU_DataLevelRow, ByVal MethodAtt_LimitToList As Boolean) As MethodAttributeRow
            Dim rowMethodAttributeRow As MethodAttributeRow = CType(Me.NewRow,MethodAttributeRow)
            rowMethodAttributeRow.ItemArray = New Object() {MethodAtt_GUID, parentMethodRowByMethod_Method_Attribute_FK1(0), MethodAtt_FieldName, MethodAtt_Caption, MethodAtt_Order, parentLU_UnitRowByLU_Unit_MethodAttribute_FK1(0), parentLU_DataTypeRowByLU_DataType_MethodAttribute_FK1(0), MethodAtt_DecimalPlaces, MethodAtt_Calculation, MethodAtt_Rolldown, MethodAtt_Value_Default, MethodAtt_Value_Minimum, MethodAtt_Value_Maximum, MethodAtt_Value_Length, MethodAtt_DisplayLength, MethodAtt_AllowNull, MethodAtt_Visible, MethodAtt_Description, parentLU_DataLevelRowByLU_DataLevel_MethodAttribute_FK1(0), MethodAtt_LimitToList}
            Me.Rows.Add(rowMethodAttributeRow)
            Return rowMethodAttributeRow
        End Function
        
    End Class
    
End Class
