Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MM_SampleEvent_ProtocolDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddMM_SampleEvent_ProtocolRow(ByVal parentSampleEventRowBySampleEvent_MM_SampleEvent_Protocol_FK As SampleEventRow, ByVal MM_Protocol_GUID As System.Guid) As MM_SampleEvent_ProtocolRow
            Dim rowMM_SampleEvent_ProtocolRow As MM_SampleEvent_ProtocolRow = CType(Me.NewRow,MM_SampleEvent_ProtocolRow)
            Dim columnValuesArray() As Object = New Object() {parentSampleEventRowBySampleEvent_MM_SampleEvent_Protocol_FK(0), MM_Protocol_GUID}
            rowMM_SampleEvent_ProtocolRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMM_SampleEvent_ProtocolRow)
            Return rowMM_SampleEvent_ProtocolRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByMM_SampleEvent_GUIDMM_Protocol_GUID(ByVal MM_SampleEvent_GUID As System.Guid, ByVal MM_Protocol_GUID As System.Guid) As MM_SampleEvent_ProtocolRow
            Return CType(Me.Rows.Find(New Object() {MM_SampleEvent_GUID, MM_Protocol_GUID}),MM_SampleEvent_ProtocolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MM_SampleEvent_ProtocolDataTable = CType(MyBase.Clone,MM_SampleEvent_ProtocolDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MM_SampleEvent_ProtocolDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnMM_SampleEvent_GUID = MyBase.Columns("MM_SampleEvent_GUID")
            Me.columnMM_Protocol_GUID = MyBase.Columns("MM_Protocol_GUID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnMM_SampleEvent_GUID = New Global.System.Data.DataColumn("MM_SampleEvent_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_SampleEvent_GUID)
            Me.columnMM_Protocol_GUID = New Global.System.Data.DataColumn("MM_Protocol_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_Protocol_GUID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMM_SampleEvent_GUID, Me.columnMM_Protocol_GUID}, true))
            Me.columnMM_SampleEvent_GUID.AllowDBNull = false
            Me.columnMM_Protocol_GUID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewMM_SampleEvent_ProtocolRow() As MM_SampleEvent_ProtocolRow
            Return CType(Me.NewRow,MM_SampleEvent_ProtocolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MM_SampleEvent_ProtocolRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MM_SampleEvent_ProtocolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MM_SampleEvent_ProtocolRowChangedEvent) Is Nothing) Then
                RaiseEvent MM_SampleEvent_ProtocolRowChanged(Me, New MM_SampleEvent_ProtocolRowChangeEvent(CType(e.Row,MM_SampleEvent_ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MM_SampleEvent_ProtocolRowChangingEvent) Is Nothing) Then
                RaiseEvent MM_SampleEvent_ProtocolRowChanging(Me, New MM_SampleEvent_ProtocolRowChangeEvent(CType(e.Row,MM_SampleEvent_ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MM_SampleEvent_ProtocolRowDeletedEvent) Is Nothing) Then
                RaiseEvent MM_SampleEvent_ProtocolRowDeleted(Me, New MM_SampleEvent_ProtocolRowChangeEvent(CType(e.Row,MM_SampleEvent_ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MM_SampleEvent_ProtocolRowDeletingEvent) Is Nothing) Then
                RaiseEvent MM_SampleEvent_ProtocolRowDeleting(Me, New MM_SampleEvent_ProtocolRowChangeEvent(CType(e.Row,MM_SampleEvent_ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveMM_SampleEvent_ProtocolRow(ByVal row As MM_SampleEvent_ProtocolRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "MM_SampleEvent_ProtocolDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MonitoringStatusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMonitoringStatus_GUID As Global.System.Data.DataColumn
        
        Private columnMonitoringStatus_ProjectUnit_GUID As Global.System.Data.DataColumn
        
        Private columnMonitoringStatus_Prefix As Global.System.Data.DataColumn
        
        Private columnMonitoringStatus_Base As Global.System.Data.DataColumn
        
        Private columnMonitoringStatus_Suffix As Global.System.Data.DataColumn
        
        Private columnMonitoringStatus_Order As Global.System.Data.DataColumn
        
        Private columnMonitoringStatus_Comment As Global.System.Data.DataColumn
        
        Private columnMonitoringStatus_UV1 As Global.System.Data.DataColumn
        
        Private columnMonitoringStatus_UV2 As Global.System.Data.DataColumn
        
        Private columnMonitoringStatus_UV3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MonitoringStatus"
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
        Public ReadOnly Property MonitoringStatus_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitoringStatus_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonitoringStatus_ProjectUnit_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitoringStatus_ProjectUnit_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonitoringStatus_PrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitoringStatus_Prefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonitoringStatus_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitoringStatus_Base
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonitoringStatus_SuffixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitoringStatus_Suffix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonitoringStatus_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitoringStatus_Order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonitoringStatus_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitoringStatus_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonitoringStatus_UV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitoringStatus_UV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonitoringStatus_UV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitoringStatus_UV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonitoringStatus_UV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitoringStatus_UV3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MonitoringStatusRow
            Get
                Return CType(Me.Rows(index),MonitoringStatusRow)
            End Get
        End Property
        
        Public Event MonitoringStatusRowChanging As MonitoringStatusRowChangeEventHandler

        Public Event MonitoringStatusRowChanged As MonitoringStatusRowChangeEventHandler

        Public Event MonitoringStatusRowDeleting As MonitoringStatusRowChangeEventHandler

        Public Event MonitoringStatusRowDeleted As MonitoringStatusRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMonitoringStatusRow(ByVal row As MonitoringStatusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMonitoringStatusRow(ByVal MonitoringStatus_GUID As System.Guid, ByVal parentProjectUnitRowByProjectUnit_MonitoringStatus_FK As ProjectUnitRow, ByVal MonitoringStatus_Prefix As String, ByVal MonitoringStatus_Base As String, ByVal MonitoringStatus_Suffix As String, ByVal MonitoringStatus_Order As Integer, ByVal MonitoringStatus_Comment As String, ByVal MonitoringStatus_UV1 As String, ByVal MonitoringStatus_UV2 As String, ByVal MonitoringStatus_UV3 As String) As MonitoringStatusRow
            Dim rowMonitoringStatusRow As MonitoringStatusRow = CType(Me.NewRow,MonitoringStatusRow)
            Dim columnValuesArray() As Object = New Object() {MonitoringStatus_GUID, parentProjectUnitRowByProjectUnit_MonitoringStatus_FK(0), MonitoringStatus_Prefix, MonitoringStatus_Base, MonitoringStatus_Suffix, MonitoringStatus_Order, MonitoringStatus_Comment, MonitoringStatus_UV1, MonitoringStatus_UV2, MonitoringStatus_UV3}
            rowMonitoringStatusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMonitoringStatusRow)
            Return rowMonitoringStatusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMonitoringStatus_GUID(ByVal MonitoringStatus_GUID As System.Guid) As MonitoringStatusRow
            Return CType(Me.Rows.Find(New Object() {MonitoringStatus_GUID}),MonitoringStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MonitoringStatusDataTable = CType(MyBase.Clone,MonitoringStatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MonitoringStatusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMonitoringStatus_GUID = MyBase.Columns("MonitoringStatus_GUID")
            Me.columnMonitoringStatus_ProjectUnit_GUID = MyBase.Columns("MonitoringStatus_ProjectUnit_GUID")
            Me.columnMonitoringStatus_Prefix = MyBase.Columns("MonitoringStatus_Prefix")
            Me.columnMonitoringStatus_Base = MyBase.Columns("MonitoringStatus_Base")
            Me.columnMonitoringStatus_Suffix = MyBase.Columns("MonitoringStatus_Suffix")
            Me.columnMonitoringStatus_Order = MyBase.Columns("MonitoringStatus_Order")
            Me.columnMonitoringStatus_Comment = MyBase.Columns("MonitoringStatus_Comment")
            Me.columnMonitoringStatus_UV1 = MyBase.Columns("MonitoringStatus_UV1")
            Me.columnMonitoringStatus_UV2 = MyBase.Columns("MonitoringStatus_UV2")
            Me.columnMonitoringStatus_UV3 = MyBase.Columns("MonitoringStatus_UV3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMonitoringStatus_GUID = New Global.System.Data.DataColumn("MonitoringStatus_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitoringStatus_GUID)
            Me.columnMonitoringStatus_ProjectUnit_GUID = New Global.System.Data.DataColumn("MonitoringStatus_ProjectUnit_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitoringStatus_ProjectUnit_GUID)
            Me.columnMonitoringStatus_Prefix = New Global.System.Data.DataColumn("MonitoringStatus_Prefix", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitoringStatus_Prefix)
            Me.columnMonitoringStatus_Base = New Global.System.Data.DataColumn("MonitoringStatus_Base", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitoringStatus_Base)
            Me.columnMonitoringStatus_Suffix = New Global.System.Data.DataColumn("MonitoringStatus_Suffix", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitoringStatus_Suffix)
            Me.columnMonitoringStatus_Order = New Global.System.Data.DataColumn("MonitoringStatus_Order", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitoringStatus_Order)
            Me.columnMonitoringStatus_Comment = New Global.System.Data.DataColumn("MonitoringStatus_Comment", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitoringStatus_Comment)
            Me.columnMonitoringStatus_UV1 = New Global.System.Data.DataColumn("MonitoringStatus_UV1", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitoringStatus_UV1)
            Me.columnMonitoringStatus_UV2 = New Global.System.Data.DataColumn("MonitoringStatus_UV2", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitoringStatus_UV2)
            Me.columnMonitoringStatus_UV3 = New Global.System.Data.DataColumn("MonitoringStatus_UV3", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonitoringStatus_UV3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMonitoringStatus_GUID}, true))
            Me.columnMonitoringStatus_GUID.AllowDBNull = false
            Me.columnMonitoringStatus_GUID.Unique = true
            Me.columnMonitoringStatus_ProjectUnit_GUID.AllowDBNull = false
            Me.columnMonitoringStatus_Prefix.MaxLength = 50
            Me.columnMonitoringStatus_Base.MaxLength = 50
            Me.columnMonitoringStatus_Suffix.MaxLength = 50
            Me.columnMonitoringStatus_Comment.MaxLength = 4000
            Me.columnMonitoringStatus_UV1.MaxLength = 255
            Me.columnMonitoringStatus_UV2.MaxLength = 255
            Me.columnMonitoringStatus_UV3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMonitoringStatusRow() As MonitoringStatusRow
            Return CType(Me.NewRow,MonitoringStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MonitoringStatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MonitoringStatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MonitoringStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent MonitoringStatusRowChanged(Me, New MonitoringStatusRowChangeEvent(CType(e.Row,MonitoringStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MonitoringStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent MonitoringStatusRowChanging(Me, New MonitoringStatusRowChangeEvent(CType(e.Row,MonitoringStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MonitoringStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent MonitoringStatusRowDeleted(Me, New MonitoringStatusRowChangeEvent(CType(e.Row,MonitoringStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MonitoringStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent MonitoringStatusRowDeleting(Me, New MonitoringStatusRowChangeEvent(CType(e.Row,MonitoringStatusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMonitoringStatusRow(ByVal row As MonitoringStatusRow)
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
            attribute2.FixedValue = "MonitoringStatusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OrganizationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOrganization_GUID As Global.System.Data.DataColumn
        
        Private columnOrganization_OrganizationGroup_GUID As Global.System.Data.DataColumn
        
        Private columnOrganization_Name As Global.System.Data.DataColumn
        
        Private columnOrganization_Description As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Organization"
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
        Public ReadOnly Property Organization_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Organization_OrganizationGroup_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization_OrganizationGroup_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Organization_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Organization_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganization_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrganizationRow
            Get
                Return CType(Me.Rows(index),OrganizationRow)
            End Get
        End Property
        
        Public Event OrganizationRowChanging As OrganizationRowChangeEventHandler

        Public Event OrganizationRowChanged As OrganizationRowChangeEventHandler

        Public Event OrganizationRowDeleting As OrganizationRowChangeEventHandler

        Public Event OrganizationRowDeleted As OrganizationRowChangeEventHandler

    End Class
    
End Class
