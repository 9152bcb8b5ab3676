Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MM_ProjectUnit_MacroPlotDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMM_ProjectUnit_GUID As Global.System.Data.DataColumn
        
        Private columnMM_MacroPlot_GUID As Global.System.Data.DataColumn
        
        Public Event MM_ProjectUnit_MacroPlotRowDeleting As MM_ProjectUnit_MacroPlotRowChangeEventHandler
        
        Public Event MM_ProjectUnit_MacroPlotRowDeleted As MM_ProjectUnit_MacroPlotRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMM_ProjectUnit_MacroPlotRow(ByVal row As MM_ProjectUnit_MacroPlotRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMM_ProjectUnit_MacroPlotRow(ByVal parentProjectUnitRowByProjectUnit_MM_ProjectUnit_MacroPlot_FK As ProjectUnitRow, ByVal parentMacroPlotRowByMacroPlot_MM_ProjectUnit_MacroPlot_FK As MacroPlotRow) As MM_ProjectUnit_MacroPlotRow
            Dim rowMM_ProjectUnit_MacroPlotRow As MM_ProjectUnit_MacroPlotRow = CType(Me.NewRow,MM_ProjectUnit_MacroPlotRow)
            rowMM_ProjectUnit_MacroPlotRow.ItemArray = New Object() {parentProjectUnitRowByProjectUnit_MM_ProjectUnit_MacroPlot_FK(0), parentMacroPlotRowByMacroPlot_MM_ProjectUnit_MacroPlot_FK(0)}
            Me.Rows.Add(rowMM_ProjectUnit_MacroPlotRow)
            Return rowMM_ProjectUnit_MacroPlotRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMM_ProjectUnit_GUIDMM_MacroPlot_GUID(ByVal MM_ProjectUnit_GUID As System.Guid, ByVal MM_MacroPlot_GUID As System.Guid) As MM_ProjectUnit_MacroPlotRow
            Return CType(Me.Rows.Find(New Object() {MM_ProjectUnit_GUID, MM_MacroPlot_GUID}),MM_ProjectUnit_MacroPlotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MM_ProjectUnit_MacroPlotDataTable = CType(MyBase.Clone,MM_ProjectUnit_MacroPlotDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MM_ProjectUnit_MacroPlotDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMM_ProjectUnit_GUID = MyBase.Columns("MM_ProjectUnit_GUID")
            Me.columnMM_MacroPlot_GUID = MyBase.Columns("MM_MacroPlot_GUID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMM_ProjectUnit_GUID = New Global.System.Data.DataColumn("MM_ProjectUnit_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_ProjectUnit_GUID)
            Me.columnMM_MacroPlot_GUID = New Global.System.Data.DataColumn("MM_MacroPlot_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_MacroPlot_GUID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMM_ProjectUnit_GUID, Me.columnMM_MacroPlot_GUID}, true))
            Me.columnMM_ProjectUnit_GUID.AllowDBNull = false
            Me.columnMM_MacroPlot_GUID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMM_ProjectUnit_MacroPlotRow() As MM_ProjectUnit_MacroPlotRow
            Return CType(Me.NewRow,MM_ProjectUnit_MacroPlotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MM_ProjectUnit_MacroPlotRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MM_ProjectUnit_MacroPlotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MM_ProjectUnit_MacroPlotRowChangedEvent) Is Nothing) Then
                RaiseEvent MM_ProjectUnit_MacroPlotRowChanged(Me, New MM_ProjectUnit_MacroPlotRowChangeEvent(CType(e.Row,MM_ProjectUnit_MacroPlotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MM_ProjectUnit_MacroPlotRowChangingEvent) Is Nothing) Then
                RaiseEvent MM_ProjectUnit_MacroPlotRowChanging(Me, New MM_ProjectUnit_MacroPlotRowChangeEvent(CType(e.Row,MM_ProjectUnit_MacroPlotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MM_ProjectUnit_MacroPlotRowDeletedEvent) Is Nothing) Then
                RaiseEvent MM_ProjectUnit_MacroPlotRowDeleted(Me, New MM_ProjectUnit_MacroPlotRowChangeEvent(CType(e.Row,MM_ProjectUnit_MacroPlotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MM_ProjectUnit_MacroPlotRowDeletingEvent) Is Nothing) Then
                RaiseEvent MM_ProjectUnit_MacroPlotRowDeleting(Me, New MM_ProjectUnit_MacroPlotRowChangeEvent(CType(e.Row,MM_ProjectUnit_MacroPlotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMM_ProjectUnit_MacroPlotRow(ByVal row As MM_ProjectUnit_MacroPlotRow)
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
            attribute2.FixedValue = "MM_ProjectUnit_MacroPlotDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MM_Protocol_MethodDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMM_Protocol_GUID As Global.System.Data.DataColumn
        
        Private columnMM_Method_GUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MM_Protocol_Method"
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
        Public ReadOnly Property MM_Protocol_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_Protocol_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MM_Method_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_Method_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MM_Protocol_MethodRow
            Get
                Return CType(Me.Rows(index),MM_Protocol_MethodRow)
            End Get
        End Property
        
        Public Event MM_Protocol_MethodRowChanging As MM_Protocol_MethodRowChangeEventHandler
        
        Public Event MM_Protocol_MethodRowChanged As MM_Protocol_MethodRowChangeEventHandler
        
        Public Event MM_Protocol_MethodRowDeleting As MM_Protocol_MethodRowChangeEventHandler
        
        Public Event MM_Protocol_MethodRowDeleted As MM_Protocol_MethodRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMM_Protocol_MethodRow(ByVal row As MM_Protocol_MethodRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMM_Protocol_MethodRow(ByVal parentProtocolRowByProtocol_MM_Protocol_Method_FK1 As ProtocolRow, ByVal parentMethodRowByMethod_MM_Protocol_Method_FK1 As MethodRow) As MM_Protocol_MethodRow
            Dim rowMM_Protocol_MethodRow As MM_Protocol_MethodRow = CType(Me.NewRow,MM_Protocol_MethodRow)
            rowMM_Protocol_MethodRow.ItemArray = New Object() {parentProtocolRowByProtocol_MM_Protocol_Method_FK1(0), parentMethodRowByMethod_MM_Protocol_Method_FK1(0)}
            Me.Rows.Add(rowMM_Protocol_MethodRow)
            Return rowMM_Protocol_MethodRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMM_Protocol_GUIDMM_Method_GUID(ByVal MM_Protocol_GUID As System.Guid, ByVal MM_Method_GUID As System.Guid) As MM_Protocol_MethodRow
            Return CType(Me.Rows.Find(New Object() {MM_Protocol_GUID, MM_Method_GUID}),MM_Protocol_MethodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MM_Protocol_MethodDataTable = CType(MyBase.Clone,MM_Protocol_MethodDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MM_Protocol_MethodDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMM_Protocol_GUID = MyBase.Columns("MM_Protocol_GUID")
            Me.columnMM_Method_GUID = MyBase.Columns("MM_Method_GUID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMM_Protocol_GUID = New Global.System.Data.DataColumn("MM_Protocol_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_Protocol_GUID)
            Me.columnMM_Method_GUID = New Global.System.Data.DataColumn("MM_Method_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_Method_GUID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMM_Protocol_GUID, Me.columnMM_Method_GUID}, true))
            Me.columnMM_Protocol_GUID.AllowDBNull = false
            Me.columnMM_Method_GUID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMM_Protocol_MethodRow() As MM_Protocol_MethodRow
            Return CType(Me.NewRow,MM_Protocol_MethodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MM_Protocol_MethodRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MM_Protocol_MethodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MM_Protocol_MethodRowChangedEvent) Is Nothing) Then
                RaiseEvent MM_Protocol_MethodRowChanged(Me, New MM_Protocol_MethodRowChangeEvent(CType(e.Row,MM_Protocol_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MM_Protocol_MethodRowChangingEvent) Is Nothing) Then
                RaiseEvent MM_Protocol_MethodRowChanging(Me, New MM_Protocol_MethodRowChangeEvent(CType(e.Row,MM_Protocol_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MM_Protocol_MethodRowDeletedEvent) Is Nothing) Then
                RaiseEvent MM_Protocol_MethodRowDeleted(Me, New MM_Protocol_MethodRowChangeEvent(CType(e.Row,MM_Protocol_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MM_Protocol_MethodRowDeletingEvent) Is Nothing) Then
                RaiseEvent MM_Protocol_MethodRowDeleting(Me, New MM_Protocol_MethodRowChangeEvent(CType(e.Row,MM_Protocol_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMM_Protocol_MethodRow(ByVal row As MM_Protocol_MethodRow)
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
            attribute2.FixedValue = "MM_Protocol_MethodDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MM_SampleEvent_ProtocolDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMM_SampleEvent_GUID As Global.System.Data.DataColumn
        
        Private columnMM_Protocol_GUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MM_SampleEvent_Protocol"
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
        Public ReadOnly Property MM_SampleEvent_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_SampleEvent_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MM_Protocol_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_Protocol_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MM_SampleEvent_ProtocolRow
            Get
                Return CType(Me.Rows(index),MM_SampleEvent_ProtocolRow)
            End Get
        End Property
        
        Public Event MM_SampleEvent_ProtocolRowChanging As MM_SampleEvent_ProtocolRowChangeEventHandler
        
        Public Event MM_SampleEvent_ProtocolRowChanged As MM_SampleEvent_ProtocolRowChangeEventHandler
        
        Public Event MM_SampleEvent_ProtocolRowDeleting As MM_SampleEvent_ProtocolRowChangeEventHandler
        
        Public Event MM_SampleEvent_ProtocolRowDeleted As MM_SampleEvent_ProtocolRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMM_SampleEvent_ProtocolRow(ByVal row As MM_SampleEvent_ProtocolRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
