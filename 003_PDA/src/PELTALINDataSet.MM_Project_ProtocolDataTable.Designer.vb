Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MM_Organization_MethodDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are set only
        ''' where the source differs from its DataSet, so matching values keep following the DataSet
        ''' instead of being fixed on this table. The source table must belong to a DataSet, or
        ''' table.DataSet throws a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names through ToString, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MM_Organization_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_Organization_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MM_Method_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_Method_GUID
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count still counts rows marked Deleted until AcceptChanges or RejectChanges, and
        ''' reading fields of such a row through Item throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based and an out-of-range value throws from Rows. The cast holds
        ''' because NewRowFromBuilder creates only this row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MM_Organization_MethodRow
            Get
                Return CType(Me.Rows(index),MM_Organization_MethodRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMM_Organization_MethodRow(ByVal row As MM_Organization_MethodRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes whatever each parent row holds in its first column as the key value, organization
        ''' first, then method. Both parents must be non-null. If the pair already exists, Rows.Add
        ''' throws a ConstraintException from the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMM_Organization_MethodRow(ByVal parentOrganizationRowByOrganization_MM_Organization_Method_FK1 As OrganizationRow, ByVal parentMethodRowByMethod_MM_Organization_Method_FK1 As MethodRow) As MM_Organization_MethodRow
            Dim rowMM_Organization_MethodRow As MM_Organization_MethodRow = CType(Me.NewRow,MM_Organization_MethodRow)
            ' The array order must match the column order set in InitClass: organization GUID
            ' first, method GUID second.
            Dim columnValuesArray() As Object = New Object() {parentOrganizationRowByOrganization_MM_Organization_Method_FK1(0), parentMethodRowByMethod_MM_Organization_Method_FK1(0)}
            rowMM_Organization_MethodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMM_Organization_MethodRow)
            Return rowMM_Organization_MethodRow
        End Function
        
        ''' <summary>
        ''' Returns Nothing when no row has this pair. The argument order matters, because swapping
        ''' the two GUIDs searches for a different key. Rows.Find works only because InitClass sets
        ''' a primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMM_Organization_GUIDMM_Method_GUID(ByVal MM_Organization_GUID As Global.System.Guid, ByVal MM_Method_GUID As Global.System.Guid) As MM_Organization_MethodRow
            Return CType(Me.Rows.Find(New Object() {MM_Organization_GUID, MM_Method_GUID}),MM_Organization_MethodRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so rows in the Deleted state are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance. InitVars then rebinds the cached
        ''' column fields by name, so the clone's column properties refer to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MM_Organization_MethodDataTable = CType(MyBase.Clone,MM_Organization_MethodDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MM_Organization_MethodDataTable
        End Function
        
        ''' <summary>
        ''' Columns are looked up by name, and a name that differs from InitClass leaves the field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMM_Organization_GUID = MyBase.Columns("MM_Organization_GUID")
            Me.columnMM_Method_GUID = MyBase.Columns("MM_Method_GUID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' These column names must match the strings in InitVars, and their order is the key
            ' order used by Find and Add.
            Me.columnMM_Organization_GUID = New Global.System.Data.DataColumn("MM_Organization_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_Organization_GUID)
            Me.columnMM_Method_GUID = New Global.System.Data.DataColumn("MM_Method_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_Method_GUID)
            Dim pk(1) As Global.System.Data.DataColumn
            pk(0) = Me.columnMM_Organization_GUID
            pk(1) = Me.columnMM_Method_GUID
            ' With isPrimaryKey set to True, the pair becomes the table's primary key. One
            ' organization may appear with many methods, but each pair may appear only once.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", pk, true))
            ' Neither column is nullable, so adding a row with either GUID unset throws
            ' NoNullAllowedException.
            Me.columnMM_Organization_GUID.AllowDBNull = false
            Me.columnMM_Method_GUID.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The new row is detached and joins the table only when it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMM_Organization_MethodRow() As MM_Organization_MethodRow
            Return CType(Me.NewRow,MM_Organization_MethodRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates is of the typed row class, which the casts in Item and in
        ''' the event overrides rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MM_Organization_MethodRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MM_Organization_MethodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so DataTable.RowChanged handlers see the change before
            ' typed subscribers. The typed event is raised only when it has a subscriber.
            MyBase.OnRowChanged(e)
            If (Not (Me.MM_Organization_MethodRowChangedEvent) Is Nothing) Then
                RaiseEvent MM_Organization_MethodRowChanged(Me, New MM_Organization_MethodRowChangeEvent(CType(e.Row,MM_Organization_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' As in OnRowChanged, the base RowChanging handlers run before the typed event.
            MyBase.OnRowChanging(e)
            If (Not (Me.MM_Organization_MethodRowChangingEvent) Is Nothing) Then
                RaiseEvent MM_Organization_MethodRowChanging(Me, New MM_Organization_MethodRowChangeEvent(CType(e.Row,MM_Organization_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' As in OnRowChanged, the base RowDeleted handlers run before the typed event.
            MyBase.OnRowDeleted(e)
            If (Not (Me.MM_Organization_MethodRowDeletedEvent) Is Nothing) Then
                RaiseEvent MM_Organization_MethodRowDeleted(Me, New MM_Organization_MethodRowChangeEvent(CType(e.Row,MM_Organization_MethodRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' As in OnRowChanged, the base RowDeleting handlers run before the typed event.
            MyBase.OnRowDeleting(e)
            If (Not (Me.MM_Organization_MethodRowDeletingEvent) Is Nothing) Then
                RaiseEvent MM_Organization_MethodRowDeleting(Me, New MM_Organization_MethodRowChangeEvent(CType(e.Row,MM_Organization_MethodRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row at once instead of marking it Deleted, so the removal does not
        ''' appear among pending changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMM_Organization_MethodRow(ByVal row As MM_Organization_MethodRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table. It adds the whole PELTALINDataSet schema to xs,
        ''' then describes the table content as any number of inline schema elements followed by a
        ''' required diffgram.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PELTALINDataSet = New PELTALINDataSet
            ' xs receives the full data set schema on every call, not only this table's part.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded number of inline schema elements.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' A MinOccurs of 1 makes the diffgram element mandatory.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' This fixed value ties the schema to the data set's namespace at the time of the
            ' call.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' This value must equal the class name and has to change if the class is renamed.
            attribute2.FixedValue = "MM_Organization_MethodDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MM_Project_ProtocolDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMM_Project_GUID As Global.System.Data.DataColumn
        
        Private columnMM_Protocol_GUID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, and InitClass runs between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MM_Project_Protocol"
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
        Public ReadOnly Property MM_Project_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_Project_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MM_Protocol_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_Protocol_GUID
            End Get
        End Property
        
        ''' <summary>
        ''' This count includes rows marked Deleted until changes are accepted or rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MM_Project_ProtocolRow
            Get
                Return CType(Me.Rows(index),MM_Project_ProtocolRow)
            End Get
        End Property
        
        Public Event MM_Project_ProtocolRowChanging As MM_Project_ProtocolRowChangeEventHandler
        
        Public Event MM_Project_ProtocolRowChanged As MM_Project_ProtocolRowChangeEventHandler
        
        Public Event MM_Project_ProtocolRowDeleting As MM_Project_ProtocolRowChangeEventHandler
        
        Public Event MM_Project_ProtocolRowDeleted As MM_Project_ProtocolRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMM_Project_ProtocolRow(ByVal row As MM_Project_ProtocolRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The key values are the first columns of the project and protocol parent rows, in that
        ''' order. A duplicate pair throws a ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMM_Project_ProtocolRow(ByVal parentProjectRowByProject_MM_Project_Protocol_FK1 As ProjectRow, ByVal parentProtocolRowByProtocol_MM_Project_Protocol_FK1 As ProtocolRow) As MM_Project_ProtocolRow
            Dim rowMM_Project_ProtocolRow As MM_Project_ProtocolRow = CType(Me.NewRow,MM_Project_ProtocolRow)
            Dim columnValuesArray() As Object = New Object() {parentProjectRowByProject_MM_Project_Protocol_FK1(0), parentProtocolRowByProtocol_MM_Project_Protocol_FK1(0)}
            rowMM_Project_ProtocolRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMM_Project_ProtocolRow)
            Return rowMM_Project_ProtocolRow
        End Function
        
        ''' <summary>
        ''' Returns Nothing when the pair is absent. The project GUID comes first and the protocol
        ''' GUID second, matching the key order in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMM_Project_GUIDMM_Protocol_GUID(ByVal MM_Project_GUID As Global.System.Guid, ByVal MM_Protocol_GUID As Global.System.Guid) As MM_Project_ProtocolRow
            Return CType(Me.Rows.Find(New Object() {MM_Project_GUID, MM_Protocol_GUID}),MM_Project_ProtocolRow)
        End Function
        
        ''' <summary>
        ''' Rows in the Deleted state are included in the enumeration.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the column fields to the clone's own columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MM_Project_ProtocolDataTable = CType(MyBase.Clone,MM_Project_ProtocolDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MM_Project_ProtocolDataTable
        End Function
        
        ''' <summary>
        ''' These names must match the column names created in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMM_Project_GUID = MyBase.Columns("MM_Project_GUID")
            Me.columnMM_Protocol_GUID = MyBase.Columns("MM_Protocol_GUID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMM_Project_GUID = New Global.System.Data.DataColumn("MM_Project_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_Project_GUID)
            Me.columnMM_Protocol_GUID = New Global.System.Data.DataColumn("MM_Protocol_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMM_Protocol_GUID)
            Dim pk(1) As Global.System.Data.DataColumn
            pk(0) = Me.columnMM_Project_GUID
            pk(1) = Me.columnMM_Protocol_GUID
            ' This composite primary key on project and protocol is what Rows.Find needs. Each
            ' pair may appear only once.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", pk, true))
            ' Both GUIDs are required, and an unset one throws on add.
            Me.columnMM_Project_GUID.AllowDBNull = false
            Me.columnMM_Protocol_GUID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMM_Project_ProtocolRow() As MM_Project_ProtocolRow
            Return CType(Me.NewRow,MM_Project_ProtocolRow)
        End Function
        
        ''' <summary>
        ''' Rows are created as the typed class, which the casts elsewhere in this table depend on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MM_Project_ProtocolRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MM_Project_ProtocolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run before the typed event, and the typed event is raised only
            ' when it has a subscriber.
            MyBase.OnRowChanged(e)
            If (Not (Me.MM_Project_ProtocolRowChangedEvent) Is Nothing) Then
                RaiseEvent MM_Project_ProtocolRowChanged(Me, New MM_Project_ProtocolRowChangeEvent(CType(e.Row,MM_Project_ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MM_Project_ProtocolRowChangingEvent) Is Nothing) Then
                RaiseEvent MM_Project_ProtocolRowChanging(Me, New MM_Project_ProtocolRowChangeEvent(CType(e.Row,MM_Project_ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MM_Project_ProtocolRowDeletedEvent) Is Nothing) Then
                RaiseEvent MM_Project_ProtocolRowDeleted(Me, New MM_Project_ProtocolRowChangeEvent(CType(e.Row,MM_Project_ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MM_Project_ProtocolRowDeletingEvent) Is Nothing) Then
                RaiseEvent MM_Project_ProtocolRowDeleting(Me, New MM_Project_ProtocolRowChangeEvent(CType(e.Row,MM_Project_ProtocolRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so change tracking does not
        ''' record it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMM_Project_ProtocolRow(ByVal row As MM_Project_ProtocolRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PELTALINDataSet = New PELTALINDataSet
            ' Adds the full data set schema to xs on every call.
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
            ' This value must equal the class name.
            attribute2.FixedValue = "MM_Project_ProtocolDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MM_ProjectUnit_MacroPlotDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The table is built the same way as the project-protocol table, under the name
        ''' MM_ProjectUnit_MacroPlot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MM_ProjectUnit_MacroPlot"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Only values that differ from the owning DataSet are copied, and the source table must
        ''' belong to a DataSet.
        ''' </summary>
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
        Public ReadOnly Property MM_ProjectUnit_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_ProjectUnit_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MM_MacroPlot_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMM_MacroPlot_GUID
            End Get
        End Property
        
        ''' <summary>
        ''' This count includes rows marked Deleted until changes are accepted or rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast relies on the table creating only MM_ProjectUnit_MacroPlotRow rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MM_ProjectUnit_MacroPlotRow
            Get
                Return CType(Me.Rows(index),MM_ProjectUnit_MacroPlotRow)
            End Get
        End Property
        
        Public Event MM_ProjectUnit_MacroPlotRowChanging As MM_ProjectUnit_MacroPlotRowChangeEventHandler
        
        Public Event MM_ProjectUnit_MacroPlotRowChanged As MM_ProjectUnit_MacroPlotRowChangeEventHandler
        
    End Class
    
End Class
