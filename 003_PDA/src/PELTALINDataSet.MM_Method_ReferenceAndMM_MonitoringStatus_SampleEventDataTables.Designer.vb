Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MM_Method_ReferenceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMM_Reference_GUID As Global.System.Data.DataColumn
        
        Private columnMM_Method_GUID As Global.System.Data.DataColumn
        
        Private columnMM_Primary As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MM_Method_Reference"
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
        Public ReadOnly Property MM_Reference_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_Reference_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MM_Method_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_Method_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MM_PrimaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_Primary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MM_Method_ReferenceRow
            Get
                Return CType(Me.Rows(index),MM_Method_ReferenceRow)
            End Get
        End Property
        
        Public Event MM_Method_ReferenceRowChanging As MM_Method_ReferenceRowChangeEventHandler
        
        Public Event MM_Method_ReferenceRowChanged As MM_Method_ReferenceRowChangeEventHandler
        
        Public Event MM_Method_ReferenceRowDeleting As MM_Method_ReferenceRowChangeEventHandler
        
        Public Event MM_Method_ReferenceRowDeleted As MM_Method_ReferenceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMM_Method_ReferenceRow(ByVal row As MM_Method_ReferenceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMM_Method_ReferenceRow(ByVal MM_Reference_GUID As Global.System.Guid, ByVal parentMethodRowByMethod_MM_Method_Reference_FK1 As MethodRow, ByVal MM_Primary As Boolean) As MM_Method_ReferenceRow
            Dim rowMM_Method_ReferenceRow As MM_Method_ReferenceRow = CType(Me.NewRow,MM_Method_ReferenceRow)
            Dim columnValuesArray() As Object = New Object() {MM_Reference_GUID, parentMethodRowByMethod_MM_Method_Reference_FK1(0), MM_Primary}
            rowMM_Method_ReferenceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMM_Method_ReferenceRow)
            Return rowMM_Method_ReferenceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMM_Reference_GUIDMM_Method_GUID(ByVal MM_Reference_GUID As Global.System.Guid, ByVal MM_Method_GUID As Global.System.Guid) As MM_Method_ReferenceRow
            Return CType(Me.Rows.Find(New Object() {MM_Reference_GUID, MM_Method_GUID}),MM_Method_ReferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MM_Method_ReferenceDataTable = CType(MyBase.Clone,MM_Method_ReferenceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MM_Method_ReferenceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMM_Reference_GUID = MyBase.Columns("MM_Reference_GUID")
            Me.columnMM_Method_GUID = MyBase.Columns("MM_Method_GUID")
            Me.columnMM_Primary = MyBase.Columns("MM_Primary")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMM_Reference_GUID = New Global.System.Data.DataColumn("MM_Reference_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_Reference_GUID)
            Me.columnMM_Method_GUID = New Global.System.Data.DataColumn("MM_Method_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_Method_GUID)
            Me.columnMM_Primary = New Global.System.Data.DataColumn("MM_Primary", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_Primary)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMM_Reference_GUID, Me.columnMM_Method_GUID}, true))
            Me.columnMM_Reference_GUID.AllowDBNull = false
            Me.columnMM_Method_GUID.AllowDBNull = false
            Me.columnMM_Primary.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMM_Method_ReferenceRow() As MM_Method_ReferenceRow
            Return CType(Me.NewRow,MM_Method_ReferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MM_Method_ReferenceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MM_Method_ReferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MM_Method_ReferenceRowChanged(Me, New MM_Method_ReferenceRowChangeEvent(CType(e.Row,MM_Method_ReferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MM_Method_ReferenceRowChanging(Me, New MM_Method_ReferenceRowChangeEvent(CType(e.Row,MM_Method_ReferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MM_Method_ReferenceRowDeleted(Me, New MM_Method_ReferenceRowChangeEvent(CType(e.Row,MM_Method_ReferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MM_Method_ReferenceRowDeleting(Me, New MM_Method_ReferenceRowChangeEvent(CType(e.Row,MM_Method_ReferenceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMM_Method_ReferenceRow(ByVal row As MM_Method_ReferenceRow)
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
            attribute2.FixedValue = "MM_Method_ReferenceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MM_MonitoringStatus_SampleEventDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMM_MonitoringStatus_GUID As Global.System.Data.DataColumn
        
        Private columnMM_SampleEvent_GUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MM_MonitoringStatus_SampleEvent"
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
        Public ReadOnly Property MM_MonitoringStatus_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_MonitoringStatus_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MM_SampleEvent_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_SampleEvent_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MM_MonitoringStatus_SampleEventRow
            Get
                Return CType(Me.Rows(index),MM_MonitoringStatus_SampleEventRow)
            End Get
        End Property
        
        Public Event MM_MonitoringStatus_SampleEventRowChanging As MM_MonitoringStatus_SampleEventRowChangeEventHandler
        
        Public Event MM_MonitoringStatus_SampleEventRowChanged As MM_MonitoringStatus_SampleEventRowChangeEventHandler
        
        Public Event MM_MonitoringStatus_SampleEventRowDeleting As MM_MonitoringStatus_SampleEventRowChangeEventHandler
        
        Public Event MM_MonitoringStatus_SampleEventRowDeleted As MM_MonitoringStatus_SampleEventRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMM_MonitoringStatus_SampleEventRow(ByVal row As MM_MonitoringStatus_SampleEventRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMM_MonitoringStatus_SampleEventRow(ByVal parentMonitoringStatusRowByMonitoringStatus_MM_MonitoringStatus_SampleEvent_FK As MonitoringStatusRow, ByVal parentSampleEventRowBySampleEvent_MM_MonitoringStatus_SampleEvent_FK As SampleEventRow) As MM_MonitoringStatus_SampleEventRow
            Dim rowMM_MonitoringStatus_SampleEventRow As MM_MonitoringStatus_SampleEventRow = CType(Me.NewRow,MM_MonitoringStatus_SampleEventRow)
            Dim columnValuesArray() As Object = New Object() {parentMonitoringStatusRowByMonitoringStatus_MM_MonitoringStatus_SampleEvent_FK(0), parentSampleEventRowBySampleEvent_MM_MonitoringStatus_SampleEvent_FK(0)}
            rowMM_MonitoringStatus_SampleEventRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMM_MonitoringStatus_SampleEventRow)
            Return rowMM_MonitoringStatus_SampleEventRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMM_MonitoringStatus_GUIDMM_SampleEvent_GUID(ByVal MM_MonitoringStatus_GUID As Global.System.Guid, ByVal MM_SampleEvent_GUID As Global.System.Guid) As MM_MonitoringStatus_SampleEventRow
            Return CType(Me.Rows.Find(New Object() {MM_MonitoringStatus_GUID, MM_SampleEvent_GUID}),MM_MonitoringStatus_SampleEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MM_MonitoringStatus_SampleEventDataTable = CType(MyBase.Clone,MM_MonitoringStatus_SampleEventDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MM_MonitoringStatus_SampleEventDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMM_MonitoringStatus_GUID = MyBase.Columns("MM_MonitoringStatus_GUID")
            Me.columnMM_SampleEvent_GUID = MyBase.Columns("MM_SampleEvent_GUID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMM_MonitoringStatus_GUID = New Global.System.Data.DataColumn("MM_MonitoringStatus_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_MonitoringStatus_GUID)
            Me.columnMM_SampleEvent_GUID = New Global.System.Data.DataColumn("MM_SampleEvent_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_SampleEvent_GUID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMM_MonitoringStatus_GUID, Me.columnMM_SampleEvent_GUID}, true))
            Me.columnMM_MonitoringStatus_GUID.AllowDBNull = false
            Me.columnMM_SampleEvent_GUID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMM_MonitoringStatus_SampleEventRow() As MM_MonitoringStatus_SampleEventRow
            Return CType(Me.NewRow,MM_MonitoringStatus_SampleEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MM_MonitoringStatus_SampleEventRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MM_MonitoringStatus_SampleEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MM_MonitoringStatus_SampleEventRowChanged(Me, New MM_MonitoringStatus_SampleEventRowChangeEvent(CType(e.Row,MM_MonitoringStatus_SampleEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MM_MonitoringStatus_SampleEventRowChanging(Me, New MM_MonitoringStatus_SampleEventRowChangeEvent(CType(e.Row,MM_MonitoringStatus_SampleEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MM_MonitoringStatus_SampleEventRowDeleted(Me, New MM_MonitoringStatus_SampleEventRowChangeEvent(CType(e.Row,MM_MonitoringStatus_SampleEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MM_MonitoringStatus_SampleEventRowDeleting(Me, New MM_MonitoringStatus_SampleEventRowChangeEvent(CType(e.Row,MM_MonitoringStatus_SampleEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMM_MonitoringStatus_SampleEventRow(ByVal row As MM_MonitoringStatus_SampleEventRow)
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
            attribute2.FixedValue = "MM_MonitoringStatus_SampleEventDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MM_Organization_MethodDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMM_Organization_GUID As Global.System.Data.DataColumn
        
        Private columnMM_Method_GUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MM_Organization_Method"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event MM_Organization_MethodRowChanging As MM_Organization_MethodRowChangeEventHandler
        
        Public Event MM_Organization_MethodRowChanged As MM_Organization_MethodRowChangeEventHandler
        
        Public Event MM_Organization_MethodRowDeleting As MM_Organization_MethodRowChangeEventHandler
        
        Public Event MM_Organization_MethodRowDeleted As MM_Organization_MethodRowChangeEventHandler
        
    End Class
    
End Class
