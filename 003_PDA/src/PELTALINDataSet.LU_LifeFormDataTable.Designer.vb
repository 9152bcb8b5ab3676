Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LU_LifeCycleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LU_LifeCycleRowChangedEvent) Is Nothing) Then
                RaiseEvent LU_LifeCycleRowChanged(Me, New LU_LifeCycleRowChangeEvent(CType(e.Row,LU_LifeCycleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LU_LifeCycleRowChangingEvent) Is Nothing) Then
                RaiseEvent LU_LifeCycleRowChanging(Me, New LU_LifeCycleRowChangeEvent(CType(e.Row,LU_LifeCycleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LU_LifeCycleRowDeletedEvent) Is Nothing) Then
                RaiseEvent LU_LifeCycleRowDeleted(Me, New LU_LifeCycleRowChangeEvent(CType(e.Row,LU_LifeCycleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LU_LifeCycleRowDeletingEvent) Is Nothing) Then
                RaiseEvent LU_LifeCycleRowDeleting(Me, New LU_LifeCycleRowChangeEvent(CType(e.Row,LU_LifeCycleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLU_LifeCycleRow(ByVal row As LU_LifeCycleRow)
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
            attribute2.FixedValue = "LU_LifeCycleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class LU_LifeFormDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLU_LifeForm_GUID As Global.System.Data.DataColumn
        
        Private columnLU_LifeForm_Name As Global.System.Data.DataColumn
        
        Private columnLU_LifeForm_Description As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LU_LifeForm"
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
        Public ReadOnly Property LU_LifeForm_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_LifeForm_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_LifeForm_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_LifeForm_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_LifeForm_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_LifeForm_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LU_LifeFormRow
            Get
                Return CType(Me.Rows(index),LU_LifeFormRow)
            End Get
        End Property
        
        Public Event LU_LifeFormRowChanging As LU_LifeFormRowChangeEventHandler
        
        Public Event LU_LifeFormRowChanged As LU_LifeFormRowChangeEventHandler
        
        Public Event LU_LifeFormRowDeleting As LU_LifeFormRowChangeEventHandler
        
        Public Event LU_LifeFormRowDeleted As LU_LifeFormRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLU_LifeFormRow(ByVal row As LU_LifeFormRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLU_LifeFormRow(ByVal LU_LifeForm_GUID As System.Guid, ByVal LU_LifeForm_Name As String, ByVal LU_LifeForm_Description As String) As LU_LifeFormRow
            Dim rowLU_LifeFormRow As LU_LifeFormRow = CType(Me.NewRow,LU_LifeFormRow)
            Dim columnValuesArray() As Object = New Object() {LU_LifeForm_GUID, LU_LifeForm_Name, LU_LifeForm_Description}
            rowLU_LifeFormRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLU_LifeFormRow)
            Return rowLU_LifeFormRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLU_LifeForm_GUID(ByVal LU_LifeForm_GUID As System.Guid) As LU_LifeFormRow
            Return CType(Me.Rows.Find(New Object() {LU_LifeForm_GUID}),LU_LifeFormRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LU_LifeFormDataTable = CType(MyBase.Clone,LU_LifeFormDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LU_LifeFormDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLU_LifeForm_GUID = MyBase.Columns("LU_LifeForm_GUID")
            Me.columnLU_LifeForm_Name = MyBase.Columns("LU_LifeForm_Name")
            Me.columnLU_LifeForm_Description = MyBase.Columns("LU_LifeForm_Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLU_LifeForm_GUID = New Global.System.Data.DataColumn("LU_LifeForm_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_LifeForm_GUID)
            Me.columnLU_LifeForm_Name = New Global.System.Data.DataColumn("LU_LifeForm_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_LifeForm_Name)
            Me.columnLU_LifeForm_Description = New Global.System.Data.DataColumn("LU_LifeForm_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_LifeForm_Description)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLU_LifeForm_GUID}, true))
            Me.columnLU_LifeForm_GUID.AllowDBNull = false
            Me.columnLU_LifeForm_GUID.Unique = true
            Me.columnLU_LifeForm_Name.AllowDBNull = false
            Me.columnLU_LifeForm_Name.MaxLength = 50
            Me.columnLU_LifeForm_Description.AllowDBNull = false
            Me.columnLU_LifeForm_Description.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLU_LifeFormRow() As LU_LifeFormRow
            Return CType(Me.NewRow,LU_LifeFormRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LU_LifeFormRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LU_LifeFormRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LU_LifeFormRowChangedEvent) Is Nothing) Then
                RaiseEvent LU_LifeFormRowChanged(Me, New LU_LifeFormRowChangeEvent(CType(e.Row,LU_LifeFormRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LU_LifeFormRowChangingEvent) Is Nothing) Then
                RaiseEvent LU_LifeFormRowChanging(Me, New LU_LifeFormRowChangeEvent(CType(e.Row,LU_LifeFormRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LU_LifeFormRowDeletedEvent) Is Nothing) Then
                RaiseEvent LU_LifeFormRowDeleted(Me, New LU_LifeFormRowChangeEvent(CType(e.Row,LU_LifeFormRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LU_LifeFormRowDeletingEvent) Is Nothing) Then
                RaiseEvent LU_LifeFormRowDeleting(Me, New LU_LifeFormRowChangeEvent(CType(e.Row,LU_LifeFormRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLU_LifeFormRow(ByVal row As LU_LifeFormRow)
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
            attribute2.FixedValue = "LU_LifeFormDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LU_MacroPlot_TypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLU_MacroPlotType_GUID As Global.System.Data.DataColumn
        
        Private columnLU_MacroPlotType_Name As Global.System.Data.DataColumn
        
        Private columnLU_MacroPlotType_Description As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LU_MacroPlot_Type"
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
        Public ReadOnly Property LU_MacroPlotType_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_MacroPlotType_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_MacroPlotType_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_MacroPlotType_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_MacroPlotType_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_MacroPlotType_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LU_MacroPlot_TypeRow
            Get
                Return CType(Me.Rows(index),LU_MacroPlot_TypeRow)
            End Get
        End Property
        
        Public Event LU_MacroPlot_TypeRowChanging As LU_MacroPlot_TypeRowChangeEventHandler
        
        Public Event LU_MacroPlot_TypeRowChanged As LU_MacroPlot_TypeRowChangeEventHandler
        
        Public Event LU_MacroPlot_TypeRowDeleting As LU_MacroPlot_TypeRowChangeEventHandler
        
        Public Event LU_MacroPlot_TypeRowDeleted As LU_MacroPlot_TypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLU_MacroPlot_TypeRow(ByVal row As LU_MacroPlot_TypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLU_MacroPlot_TypeRow(ByVal LU_MacroPlotType_GUID As System.Guid, ByVal LU_MacroPlotType_Name As String, ByVal LU_MacroPlotType_Description As String) As LU_MacroPlot_TypeRow
            Dim rowLU_MacroPlot_TypeRow As LU_MacroPlot_TypeRow = CType(Me.NewRow,LU_MacroPlot_TypeRow)
            Dim columnValuesArray() As Object = New Object() {LU_MacroPlotType_GUID, LU_MacroPlotType_Name, LU_MacroPlotType_Description}
            rowLU_MacroPlot_TypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLU_MacroPlot_TypeRow)
            Return rowLU_MacroPlot_TypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLU_MacroPlotType_GUID(ByVal LU_MacroPlotType_GUID As System.Guid) As LU_MacroPlot_TypeRow
            Return CType(Me.Rows.Find(New Object() {LU_MacroPlotType_GUID}),LU_MacroPlot_TypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LU_MacroPlot_TypeDataTable = CType(MyBase.Clone,LU_MacroPlot_TypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LU_MacroPlot_TypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLU_MacroPlotType_GUID = MyBase.Columns("LU_MacroPlotType_GUID")
            Me.columnLU_MacroPlotType_Name = MyBase.Columns("LU_MacroPlotType_Name")
            Me.columnLU_MacroPlotType_Description = MyBase.Columns("LU_MacroPlotType_Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLU_MacroPlotType_GUID = New Global.System.Data.DataColumn("LU_MacroPlotType_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_MacroPlotType_GUID)
            Me.columnLU_MacroPlotType_Name = New Global.System.Data.DataColumn("LU_MacroPlotType_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_MacroPlotType_Name)
            Me.columnLU_MacroPlotType_Description = New Global.System.Data.DataColumn("LU_MacroPlotType_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_MacroPlotType_Description)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLU_MacroPlotType_GUID}, true))
            Me.columnLU_MacroPlotType_GUID.AllowDBNull = false
            Me.columnLU_MacroPlotType_GUID.Unique = true
            Me.columnLU_MacroPlotType_Name.AllowDBNull = false
            Me.columnLU_MacroPlotType_Name.MaxLength = 50
            Me.columnLU_MacroPlotType_Description.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLU_MacroPlot_TypeRow() As LU_MacroPlot_TypeRow
            Return CType(Me.NewRow,LU_MacroPlot_TypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LU_MacroPlot_TypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LU_MacroPlot_TypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LU_MacroPlot_TypeRowChangedEvent) Is Nothing) Then
                RaiseEvent LU_MacroPlot_TypeRowChanged(Me, New LU_MacroPlot_TypeRowChangeEvent(CType(e.Row,LU_MacroPlot_TypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LU_MacroPlot_TypeRowChangingEvent) Is Nothing) Then
                RaiseEvent LU_MacroPlot_TypeRowChanging(Me, New LU_MacroPlot_TypeRowChangeEvent(CType(e.Row,LU_MacroPlot_TypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LU_MacroPlot_TypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent LU_MacroPlot_TypeRowDeleted(Me, New LU_MacroPlot_TypeRowChangeEvent(CType(e.Row,LU_MacroPlot_TypeRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
