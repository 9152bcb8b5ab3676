Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LU_DataLevelDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LU_DataLevelRowChangingEvent) Is Nothing) Then
                RaiseEvent LU_DataLevelRowChanging(Me, New LU_DataLevelRowChangeEvent(CType(e.Row,LU_DataLevelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LU_DataLevelRowDeletedEvent) Is Nothing) Then
                RaiseEvent LU_DataLevelRowDeleted(Me, New LU_DataLevelRowChangeEvent(CType(e.Row,LU_DataLevelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LU_DataLevelRowDeletingEvent) Is Nothing) Then
                RaiseEvent LU_DataLevelRowDeleting(Me, New LU_DataLevelRowChangeEvent(CType(e.Row,LU_DataLevelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLU_DataLevelRow(ByVal row As LU_DataLevelRow)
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
            attribute2.FixedValue = "LU_DataLevelDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class LU_DataTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLU_DataType_GUID As Global.System.Data.DataColumn
        
        Private columnLU_DataType_Name As Global.System.Data.DataColumn
        
        Private columnLU_DataType_Description As Global.System.Data.DataColumn
        
        Private columnLU_DataType_Precision As Global.System.Data.DataColumn
        
        Private columnLU_DataType_DefaultValue As Global.System.Data.DataColumn
        
        Private columnLU_DataType_MinimumValue As Global.System.Data.DataColumn
        
        Private columnLU_DataType_MaximumValue As Global.System.Data.DataColumn
        
        Private columnLU_DataType_ValueLength As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LU_DataType"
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
        Public ReadOnly Property LU_DataType_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataType_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_DataType_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataType_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_DataType_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataType_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_DataType_PrecisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataType_Precision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_DataType_DefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataType_DefaultValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_DataType_MinimumValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataType_MinimumValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_DataType_MaximumValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataType_MaximumValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_DataType_ValueLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataType_ValueLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LU_DataTypeRow
            Get
                Return CType(Me.Rows(index),LU_DataTypeRow)
            End Get
        End Property
        
        Public Event LU_DataTypeRowChanging As LU_DataTypeRowChangeEventHandler
        
        Public Event LU_DataTypeRowChanged As LU_DataTypeRowChangeEventHandler
        
        Public Event LU_DataTypeRowDeleting As LU_DataTypeRowChangeEventHandler
        
        Public Event LU_DataTypeRowDeleted As LU_DataTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLU_DataTypeRow(ByVal row As LU_DataTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLU_DataTypeRow(ByVal LU_DataType_GUID As System.Guid, ByVal LU_DataType_Name As String, ByVal LU_DataType_Description As String, ByVal LU_DataType_Precision As Boolean, ByVal LU_DataType_DefaultValue As Boolean, ByVal LU_DataType_MinimumValue As Boolean, ByVal LU_DataType_MaximumValue As Boolean, ByVal LU_DataType_ValueLength As Boolean) As LU_DataTypeRow
            Dim rowLU_DataTypeRow As LU_DataTypeRow = CType(Me.NewRow,LU_DataTypeRow)
            Dim columnValuesArray() As Object = New Object() {LU_DataType_GUID, LU_DataType_Name, LU_DataType_Description, LU_DataType_Precision, LU_DataType_DefaultValue, LU_DataType_MinimumValue, LU_DataType_MaximumValue, LU_DataType_ValueLength}
            rowLU_DataTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLU_DataTypeRow)
            Return rowLU_DataTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLU_DataType_GUID(ByVal LU_DataType_GUID As System.Guid) As LU_DataTypeRow
            Return CType(Me.Rows.Find(New Object() {LU_DataType_GUID}),LU_DataTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LU_DataTypeDataTable = CType(MyBase.Clone,LU_DataTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LU_DataTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLU_DataType_GUID = MyBase.Columns("LU_DataType_GUID")
            Me.columnLU_DataType_Name = MyBase.Columns("LU_DataType_Name")
            Me.columnLU_DataType_Description = MyBase.Columns("LU_DataType_Description")
            Me.columnLU_DataType_Precision = MyBase.Columns("LU_DataType_Precision")
            Me.columnLU_DataType_DefaultValue = MyBase.Columns("LU_DataType_DefaultValue")
            Me.columnLU_DataType_MinimumValue = MyBase.Columns("LU_DataType_MinimumValue")
            Me.columnLU_DataType_MaximumValue = MyBase.Columns("LU_DataType_MaximumValue")
            Me.columnLU_DataType_ValueLength = MyBase.Columns("LU_DataType_ValueLength")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLU_DataType_GUID = New Global.System.Data.DataColumn("LU_DataType_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataType_GUID)
            Me.columnLU_DataType_Name = New Global.System.Data.DataColumn("LU_DataType_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataType_Name)
            Me.columnLU_DataType_Description = New Global.System.Data.DataColumn("LU_DataType_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataType_Description)
            Me.columnLU_DataType_Precision = New Global.System.Data.DataColumn("LU_DataType_Precision", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataType_Precision)
            Me.columnLU_DataType_DefaultValue = New Global.System.Data.DataColumn("LU_DataType_DefaultValue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataType_DefaultValue)
            Me.columnLU_DataType_MinimumValue = New Global.System.Data.DataColumn("LU_DataType_MinimumValue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataType_MinimumValue)
            Me.columnLU_DataType_MaximumValue = New Global.System.Data.DataColumn("LU_DataType_MaximumValue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataType_MaximumValue)
            Me.columnLU_DataType_ValueLength = New Global.System.Data.DataColumn("LU_DataType_ValueLength", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataType_ValueLength)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLU_DataType_GUID}, true))
            Me.columnLU_DataType_GUID.AllowDBNull = false
            Me.columnLU_DataType_GUID.Unique = true
            Me.columnLU_DataType_Name.MaxLength = 50
            Me.columnLU_DataType_Description.MaxLength = 255
            Me.columnLU_DataType_Precision.AllowDBNull = false
            Me.columnLU_DataType_DefaultValue.AllowDBNull = false
            Me.columnLU_DataType_MinimumValue.AllowDBNull = false
            Me.columnLU_DataType_MaximumValue.AllowDBNull = false
            Me.columnLU_DataType_ValueLength.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLU_DataTypeRow() As LU_DataTypeRow
            Return CType(Me.NewRow,LU_DataTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LU_DataTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LU_DataTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LU_DataTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent LU_DataTypeRowChanged(Me, New LU_DataTypeRowChangeEvent(CType(e.Row,LU_DataTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LU_DataTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent LU_DataTypeRowChanging(Me, New LU_DataTypeRowChangeEvent(CType(e.Row,LU_DataTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LU_DataTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent LU_DataTypeRowDeleted(Me, New LU_DataTypeRowChangeEvent(CType(e.Row,LU_DataTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LU_DataTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent LU_DataTypeRowDeleting(Me, New LU_DataTypeRowChangeEvent(CType(e.Row,LU_DataTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLU_DataTypeRow(ByVal row As LU_DataTypeRow)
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
            attribute2.FixedValue = "LU_DataTypeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LU_LifeCycleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLU_LifeCycle_GUID As Global.System.Data.DataColumn
        
        Private columnLU_LifeCycle_Name As Global.System.Data.DataColumn
        
        Private columnLU_LifeCycle_Descritpion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LU_LifeCycle"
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
        Public ReadOnly Property LU_LifeCycle_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_LifeCycle_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_LifeCycle_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_LifeCycle_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_LifeCycle_DescritpionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_LifeCycle_Descritpion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LU_LifeCycleRow
            Get
                Return CType(Me.Rows(index),LU_LifeCycleRow)
            End Get
        End Property
        
        Public Event LU_LifeCycleRowChanging As LU_LifeCycleRowChangeEventHandler
        
        Public Event LU_LifeCycleRowChanged As LU_LifeCycleRowChangeEventHandler
        
        Public Event LU_LifeCycleRowDeleting As LU_LifeCycleRowChangeEventHandler
        
        Public Event LU_LifeCycleRowDeleted As LU_LifeCycleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLU_LifeCycleRow(ByVal row As LU_LifeCycleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLU_LifeCycleRow(ByVal LU_LifeCycle_GUID As System.Guid, ByVal LU_LifeCycle_Name As String, ByVal LU_LifeCycle_Descritpion As String) As LU_LifeCycleRow
            Dim rowLU_LifeCycleRow As LU_LifeCycleRow = CType(Me.NewRow,LU_LifeCycleRow)
            Dim columnValuesArray() As Object = New Object() {LU_LifeCycle_GUID, LU_LifeCycle_Name, LU_LifeCycle_Descritpion}
            rowLU_LifeCycleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLU_LifeCycleRow)
            Return rowLU_LifeCycleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLU_LifeCycle_GUID(ByVal LU_LifeCycle_GUID As System.Guid) As LU_LifeCycleRow
            Return CType(Me.Rows.Find(New Object() {LU_LifeCycle_GUID}),LU_LifeCycleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LU_LifeCycleDataTable = CType(MyBase.Clone,LU_LifeCycleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LU_LifeCycleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLU_LifeCycle_GUID = MyBase.Columns("LU_LifeCycle_GUID")
            Me.columnLU_LifeCycle_Name = MyBase.Columns("LU_LifeCycle_Name")
            Me.columnLU_LifeCycle_Descritpion = MyBase.Columns("LU_LifeCycle_Descritpion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLU_LifeCycle_GUID = New Global.System.Data.DataColumn("LU_LifeCycle_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_LifeCycle_GUID)
            Me.columnLU_LifeCycle_Name = New Global.System.Data.DataColumn("LU_LifeCycle_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_LifeCycle_Name)
            Me.columnLU_LifeCycle_Descritpion = New Global.System.Data.DataColumn("LU_LifeCycle_Descritpion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_LifeCycle_Descritpion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLU_LifeCycle_GUID}, true))
            Me.columnLU_LifeCycle_GUID.AllowDBNull = false
            Me.columnLU_LifeCycle_GUID.Unique = true
            Me.columnLU_LifeCycle_Name.AllowDBNull = false
            Me.columnLU_LifeCycle_Name.MaxLength = 255
            Me.columnLU_LifeCycle_Descritpion.AllowDBNull = false
            Me.columnLU_LifeCycle_Descritpion.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLU_LifeCycleRow() As LU_LifeCycleRow
            Return CType(Me.NewRow,LU_LifeCycleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LU_LifeCycleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LU_LifeCycleRow)
        End Function
        
    End Class
    
End Class
