Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MethodVersionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMethodVersion_GUID As Global.System.Data.DataColumn
        
        Private columnMethodVersion_Family_GUID As Global.System.Data.DataColumn
        
        Private columnMethodVersion_Method_GUID As Global.System.Data.DataColumn
        
        Private columnMethodVersion_Description As Global.System.Data.DataColumn
        
        Private columnMethodVersion_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MethodVersion"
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
        Public ReadOnly Property MethodVersion_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodVersion_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodVersion_Family_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodVersion_Family_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodVersion_Method_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodVersion_Method_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodVersion_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodVersion_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodVersion_TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodVersion_TimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MethodVersionRow
            Get
                Return CType(Me.Rows(index),MethodVersionRow)
            End Get
        End Property
        
        Public Event MethodVersionRowChanging As MethodVersionRowChangeEventHandler
        
        Public Event MethodVersionRowChanged As MethodVersionRowChangeEventHandler
        
        Public Event MethodVersionRowDeleting As MethodVersionRowChangeEventHandler
        
        Public Event MethodVersionRowDeleted As MethodVersionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMethodVersionRow(ByVal row As MethodVersionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMethodVersionRow( _
                    ByVal MethodVersion_GUID As System.Guid,  _
                    ByVal MethodVersion_Family_GUID As System.Guid,  _
                    ByVal parentMethodRowByFK_Method_MethodVersion As MethodRow,  _
                    ByVal MethodVersion_Description As String,  _
                    ByVal MethodVersion_TimeStamp As Date) As MethodVersionRow
            Dim rowMethodVersionRow As MethodVersionRow = CType(Me.NewRow,MethodVersionRow)
            rowMethodVersionRow.ItemArray = New Object() {MethodVersion_GUID, MethodVersion_Family_GUID, parentMethodRowByFK_Method_MethodVersion(0), MethodVersion_Description, MethodVersion_TimeStamp}
            Me.Rows.Add(rowMethodVersionRow)
            Return rowMethodVersionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMethodVersion_GUID(ByVal MethodVersion_GUID As System.Guid) As MethodVersionRow
            Return CType(Me.Rows.Find(New Object() {MethodVersion_GUID}),MethodVersionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MethodVersionDataTable = CType(MyBase.Clone,MethodVersionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MethodVersionDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMethodVersion_GUID = MyBase.Columns("MethodVersion_GUID")
            Me.columnMethodVersion_Family_GUID = MyBase.Columns("MethodVersion_Family_GUID")
            Me.columnMethodVersion_Method_GUID = MyBase.Columns("MethodVersion_Method_GUID")
            Me.columnMethodVersion_Description = MyBase.Columns("MethodVersion_Description")
            Me.columnMethodVersion_TimeStamp = MyBase.Columns("MethodVersion_TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMethodVersion_GUID = New Global.System.Data.DataColumn("MethodVersion_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodVersion_GUID)
            Me.columnMethodVersion_Family_GUID = New Global.System.Data.DataColumn("MethodVersion_Family_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodVersion_Family_GUID)
            Me.columnMethodVersion_Method_GUID = New Global.System.Data.DataColumn("MethodVersion_Method_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodVersion_Method_GUID)
            Me.columnMethodVersion_Description = New Global.System.Data.DataColumn("MethodVersion_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodVersion_Description)
            Me.columnMethodVersion_TimeStamp = New Global.System.Data.DataColumn("MethodVersion_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodVersion_TimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMethodVersion_GUID}, true))
            Me.columnMethodVersion_GUID.AllowDBNull = false
            Me.columnMethodVersion_GUID.Unique = true
            Me.columnMethodVersion_Description.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMethodVersionRow() As MethodVersionRow
            Return CType(Me.NewRow,MethodVersionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MethodVersionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MethodVersionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MethodVersionRowChangedEvent) Is Nothing) Then
                RaiseEvent MethodVersionRowChanged(Me, New MethodVersionRowChangeEvent(CType(e.Row,MethodVersionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MethodVersionRowChangingEvent) Is Nothing) Then
                RaiseEvent MethodVersionRowChanging(Me, New MethodVersionRowChangeEvent(CType(e.Row,MethodVersionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MethodVersionRowDeletedEvent) Is Nothing) Then
                RaiseEvent MethodVersionRowDeleted(Me, New MethodVersionRowChangeEvent(CType(e.Row,MethodVersionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MethodVersionRowDeletingEvent) Is Nothing) Then
                RaiseEvent MethodVersionRowDeleting(Me, New MethodVersionRowChangeEvent(CType(e.Row,MethodVersionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMethodVersionRow(ByVal row As MethodVersionRow)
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
            attribute2.FixedValue = "MethodVersionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MM_LocalSpecies_SpeciesPickListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMM_SpeciesPickList_GUID As Global.System.Data.DataColumn
        
        Private columnMM_LocalSpecies_GUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MM_LocalSpecies_SpeciesPickList"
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
        Public ReadOnly Property MM_SpeciesPickList_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_SpeciesPickList_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MM_LocalSpecies_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_LocalSpecies_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MM_LocalSpecies_SpeciesPickListRow
            Get
                Return CType(Me.Rows(index),MM_LocalSpecies_SpeciesPickListRow)
            End Get
        End Property
        
        Public Event MM_LocalSpecies_SpeciesPickListRowChanging As MM_LocalSpecies_SpeciesPickListRowChangeEventHandler
        
        Public Event MM_LocalSpecies_SpeciesPickListRowChanged As MM_LocalSpecies_SpeciesPickListRowChangeEventHandler
        
        Public Event MM_LocalSpecies_SpeciesPickListRowDeleting As MM_LocalSpecies_SpeciesPickListRowChangeEventHandler
        
        Public Event MM_LocalSpecies_SpeciesPickListRowDeleted As MM_LocalSpecies_SpeciesPickListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMM_LocalSpecies_SpeciesPickListRow(ByVal row As MM_LocalSpecies_SpeciesPickListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMM_LocalSpecies_SpeciesPickListRow( _
                    ByVal parentSpeciesPickListRowBySpeciesPickList_MM_LocalSpecies_SpeciesPickList_FK As SpeciesPickListRow,  _
                    ByVal parentLocalSpeciesRowByLocalSpecies_MM_LocalSpecies_SpeciesPickList_FK As LocalSpeciesRow) As MM_LocalSpecies_SpeciesPickListRow
            Dim rowMM_LocalSpecies_SpeciesPickListRow As MM_LocalSpecies_SpeciesPickListRow = CType(Me.NewRow,MM_LocalSpecies_SpeciesPickListRow)
            rowMM_LocalSpecies_SpeciesPickListRow.ItemArray = New Object() {parentSpeciesPickListRowBySpeciesPickList_MM_LocalSpecies_SpeciesPickList_FK(0), parentLocalSpeciesRowByLocalSpecies_MM_LocalSpecies_SpeciesPickList_FK(0)}
            Me.Rows.Add(rowMM_LocalSpecies_SpeciesPickListRow)
            Return rowMM_LocalSpecies_SpeciesPickListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMM_SpeciesPickList_GUIDMM_LocalSpecies_GUID(ByVal MM_SpeciesPickList_GUID As System.Guid, ByVal MM_LocalSpecies_GUID As System.Guid) As MM_LocalSpecies_SpeciesPickListRow
            Return CType(Me.Rows.Find(New Object() {MM_SpeciesPickList_GUID, MM_LocalSpecies_GUID}),MM_LocalSpecies_SpeciesPickListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MM_LocalSpecies_SpeciesPickListDataTable = CType(MyBase.Clone,MM_LocalSpecies_SpeciesPickListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MM_LocalSpecies_SpeciesPickListDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMM_SpeciesPickList_GUID = MyBase.Columns("MM_SpeciesPickList_GUID")
            Me.columnMM_LocalSpecies_GUID = MyBase.Columns("MM_LocalSpecies_GUID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMM_SpeciesPickList_GUID = New Global.System.Data.DataColumn("MM_SpeciesPickList_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_SpeciesPickList_GUID)
            Me.columnMM_LocalSpecies_GUID = New Global.System.Data.DataColumn("MM_LocalSpecies_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_LocalSpecies_GUID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMM_SpeciesPickList_GUID, Me.columnMM_LocalSpecies_GUID}, true))
            Me.columnMM_SpeciesPickList_GUID.AllowDBNull = false
            Me.columnMM_LocalSpecies_GUID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMM_LocalSpecies_SpeciesPickListRow() As MM_LocalSpecies_SpeciesPickListRow
            Return CType(Me.NewRow,MM_LocalSpecies_SpeciesPickListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MM_LocalSpecies_SpeciesPickListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MM_LocalSpecies_SpeciesPickListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MM_LocalSpecies_SpeciesPickListRowChangedEvent) Is Nothing) Then
                RaiseEvent MM_LocalSpecies_SpeciesPickListRowChanged(Me, New MM_LocalSpecies_SpeciesPickListRowChangeEvent(CType(e.Row,MM_LocalSpecies_SpeciesPickListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MM_LocalSpecies_SpeciesPickListRowChangingEvent) Is Nothing) Then
                RaiseEvent MM_LocalSpecies_SpeciesPickListRowChanging(Me, New MM_LocalSpecies_SpeciesPickListRowChangeEvent(CType(e.Row,MM_LocalSpecies_SpeciesPickListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MM_LocalSpecies_SpeciesPickListRowDeletedEvent) Is Nothing) Then
                RaiseEvent MM_LocalSpecies_SpeciesPickListRowDeleted(Me, New MM_LocalSpecies_SpeciesPickListRowChangeEvent(CType(e.Row,MM_LocalSpecies_SpeciesPickListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MM_LocalSpecies_SpeciesPickListRowDeletingEvent) Is Nothing) Then
                RaiseEvent MM_LocalSpecies_SpeciesPickListRowDeleting(Me, New MM_LocalSpecies_SpeciesPickListRowChangeEvent(CType(e.Row,MM_LocalSpecies_SpeciesPickListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMM_LocalSpecies_SpeciesPickListRow(ByVal row As MM_LocalSpecies_SpeciesPickListRow)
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
            attribute2.FixedValue = "MM_LocalSpecies_SpeciesPickListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
