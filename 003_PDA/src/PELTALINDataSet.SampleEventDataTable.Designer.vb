Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SampleAttributeCodeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base deleting handlers run before the typed event, which passes the same row as
            ' SampleAttributeCodeRow.
            MyBase.OnRowDeleting(e)
            RaiseEvent SampleAttributeCodeRowDeleting(Me, New SampleAttributeCodeRowChangeEvent(CType(e.Row,SampleAttributeCodeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSampleAttributeCodeRow(ByVal row As SampleAttributeCodeRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted. GetChanges and a
            ' data adapter update therefore never see this removal.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the schema type named by XmlSchemaProvider. It registers the whole PELTALINDataSet
        ''' schema in xs, then describes the table element as optional XML Schema content followed
        ''' by one diffgram.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh PELTALINDataSet is built on every call just to read its schema and namespace.
            Dim ds As PELTALINDataSet = New PELTALINDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses maxOccurs unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' With minOccurs 1 and the default maxOccurs of 1, exactly one diffgram element is
            ' required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Must equal the class name, because the value identifies the typed table on import.
            attribute2.FixedValue = "SampleAttributeCodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SampleEventDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' InitClass sets these fields on normal construction, and InitVars sets them after
        ''' cloning. A table made with the Friend constructor has them Nothing until InitVars runs.
        ''' </summary>
        Private columnSampleEvent_GUID As Global.System.Data.DataColumn
        
        Private columnSampleEvent_Plot_GUID As Global.System.Data.DataColumn
        
        Private columnSampleEvent_Date As Global.System.Data.DataColumn
        
        Private columnSampleEvent_Who As Global.System.Data.DataColumn
        
        Private columnSampleEvent_Comment As Global.System.Data.DataColumn
        
        Private columnSampleEvent_UV1 As Global.System.Data.DataColumn
        
        Private columnSampleEvent_UV2 As Global.System.Data.DataColumn
        
        Private columnSampleEvent_UV3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SampleEvent"
            ' Schema setup runs between BeginInit and EndInit, so the table counts as initialized
            ' only once columns and constraints exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the settings that differ from the source table's DataSet, so the rest keep
        ''' following whichever DataSet this table joins. table.DataSet must not be Nothing. No
        ''' columns are created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name rather than by reference.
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
        Public ReadOnly Property SampleEvent_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleEvent_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleEvent_Plot_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleEvent_Plot_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleEvent_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleEvent_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleEvent_WhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleEvent_Who
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleEvent_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleEvent_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleEvent_UV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleEvent_UV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleEvent_UV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleEvent_UV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleEvent_UV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleEvent_UV3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows in Deleted state are counted too. Reading a field of such a row throws
                ' DeletedRowInaccessibleException.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SampleEventRow
            Get
                ' Indexes Rows directly, so deleted rows are included and an index outside 0 to
                ' Count - 1 throws.
                Return CType(Me.Rows(index),SampleEventRow)
            End Get
        End Property
        
        Public Event SampleEventRowChanging As SampleEventRowChangeEventHandler
        
        Public Event SampleEventRowChanged As SampleEventRowChangeEventHandler
        
        Public Event SampleEventRowDeleting As SampleEventRowChangeEventHandler
        
        Public Event SampleEventRowDeleted As SampleEventRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSampleEventRow(ByVal row As SampleEventRow)
            ' The row must come from NewSampleEventRow on this table. A row belonging to another
            ' table, or one already added, throws ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSampleEventRow(ByVal SampleEvent_GUID As System.Guid, ByVal parentMacroPlotRowByMacroPlot_SampleEvent_FK As MacroPlotRow, ByVal SampleEvent_Date As Date, ByVal SampleEvent_Who As String, ByVal SampleEvent_Comment As String, ByVal SampleEvent_UV1 As String, ByVal SampleEvent_UV2 As String, ByVal SampleEvent_UV3 As String) As SampleEventRow
            Dim rowSampleEventRow As SampleEventRow = CType(Me.NewRow,SampleEventRow)
            ' The plot key stored is whatever sits in column 0 of the parent MacroPlotRow, and it
            ' must convert to Guid. A Nothing parent throws NullReferenceException here, before
            ' any row is built into the table.
            Dim columnValuesArray() As Object = New Object() {SampleEvent_GUID, parentMacroPlotRowByMacroPlot_SampleEvent_FK(0), SampleEvent_Date, SampleEvent_Who, SampleEvent_Comment, SampleEvent_UV1, SampleEvent_UV2, SampleEvent_UV3}
            ' Values are assigned by position, so this array must follow the column order built in
            ' InitClass: GUID, plot GUID, date, who, comment, then UV1 to UV3. Adding or
            ' reordering a column there shifts every value here.
            rowSampleEventRow.ItemArray = columnValuesArray
            ' Adding enforces the primary key, so a second row with an existing GUID throws
            ' ConstraintException and is not added.
            Me.Rows.Add(rowSampleEventRow)
            Return rowSampleEventRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleEvent_GUID(ByVal SampleEvent_GUID As System.Guid) As SampleEventRow
            ' Returns Nothing when no row carries this GUID.
            Return CType(Me.Rows.Find(New Object() {SampleEvent_GUID}),SampleEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows as they stand, deleted rows included.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the schema into an instance from CreateInstance, but the
            ' cached column fields of that copy start empty. InitVars rebinds them by name.
            Dim cln As SampleEventDataTable = CType(MyBase.Clone,SampleEventDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Must return this typed class, because the CType in Clone relies on it.
            Return New SampleEventDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Lookup is by name. A column absent from the schema leaves its field Nothing rather
            ' than throwing.
            Me.columnSampleEvent_GUID = MyBase.Columns("SampleEvent_GUID")
            Me.columnSampleEvent_Plot_GUID = MyBase.Columns("SampleEvent_Plot_GUID")
            Me.columnSampleEvent_Date = MyBase.Columns("SampleEvent_Date")
            Me.columnSampleEvent_Who = MyBase.Columns("SampleEvent_Who")
            Me.columnSampleEvent_Comment = MyBase.Columns("SampleEvent_Comment")
            Me.columnSampleEvent_UV1 = MyBase.Columns("SampleEvent_UV1")
            Me.columnSampleEvent_UV2 = MyBase.Columns("SampleEvent_UV2")
            Me.columnSampleEvent_UV3 = MyBase.Columns("SampleEvent_UV3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in this order, and that order fixes the ItemArray positions used
            ' by AddSampleEventRow.
            Me.columnSampleEvent_GUID = New Global.System.Data.DataColumn("SampleEvent_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleEvent_GUID)
            Me.columnSampleEvent_Plot_GUID = New Global.System.Data.DataColumn("SampleEvent_Plot_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleEvent_Plot_GUID)
            Me.columnSampleEvent_Date = New Global.System.Data.DataColumn("SampleEvent_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleEvent_Date)
            Me.columnSampleEvent_Who = New Global.System.Data.DataColumn("SampleEvent_Who", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleEvent_Who)
            Me.columnSampleEvent_Comment = New Global.System.Data.DataColumn("SampleEvent_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleEvent_Comment)
            Me.columnSampleEvent_UV1 = New Global.System.Data.DataColumn("SampleEvent_UV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleEvent_UV1)
            Me.columnSampleEvent_UV2 = New Global.System.Data.DataColumn("SampleEvent_UV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleEvent_UV2)
            Me.columnSampleEvent_UV3 = New Global.System.Data.DataColumn("SampleEvent_UV3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleEvent_UV3)
            ' The final True makes SampleEvent_GUID the primary key. FindBySampleEvent_GUID
            ' depends on it, since Rows.Find throws MissingPrimaryKeyException on a table without
            ' one.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleEvent_GUID}, true))
            ' The key is both non-null and unique, matching the primary key constraint above.
            Me.columnSampleEvent_GUID.AllowDBNull = false
            Me.columnSampleEvent_GUID.Unique = true
            Me.columnSampleEvent_Plot_GUID.AllowDBNull = false
            ' Only the key, plot key and date are required. Who, comment and the UV columns accept
            ' DBNull.
            Me.columnSampleEvent_Date.AllowDBNull = false
            ' Who is capped at 500 characters, Comment at 4000 and each UV value at 255. A longer
            ' string is rejected with ArgumentException, not truncated.
            Me.columnSampleEvent_Who.MaxLength = 500
            Me.columnSampleEvent_Comment.MaxLength = 4000
            Me.columnSampleEvent_UV1.MaxLength = 255
            Me.columnSampleEvent_UV2.MaxLength = 255
            Me.columnSampleEvent_UV3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSampleEventRow() As SampleEventRow
            Return CType(Me.NewRow,SampleEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow builds rows through this override, so the casts in NewSampleEventRow and
            ' AddSampleEventRow hold for rows this table creates.
            Return New SampleEventRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SampleEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then the typed event, which carries the same row cast
            ' to SampleEventRow and the same action.
            MyBase.OnRowChanged(e)
            RaiseEvent SampleEventRowChanged(Me, New SampleEventRowChangeEvent(CType(e.Row,SampleEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SampleEventRowChanging(Me, New SampleEventRowChangeEvent(CType(e.Row,SampleEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SampleEventRowDeleted(Me, New SampleEventRowChangeEvent(CType(e.Row,SampleEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base deleting handlers run before the typed event. The row is still readable
            ' here, unlike in the deleted event.
            MyBase.OnRowDeleting(e)
            RaiseEvent SampleEventRowDeleting(Me, New SampleEventRowChangeEvent(CType(e.Row,SampleEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSampleEventRow(ByVal row As SampleEventRow)
            ' Removes outright with no Deleted state, so the removal is not carried to the
            ' database by an adapter update.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same layout as the other tables: the whole dataset schema is added to xs, then any XML
        ''' Schema elements, then exactly one diffgram element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PELTALINDataSet = New PELTALINDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for maxOccurs unbounded.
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
            ' Must equal the class name of this table.
            attribute2.FixedValue = "SampleEventDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Schema_VersionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' InitClass sets these fields on normal construction, and InitVars sets them after
        ''' cloning. A table made with the Friend constructor has them Nothing until InitVars runs.
        ''' </summary>
        Private columnSchema_GUID As Global.System.Data.DataColumn
        
        Private columnSchema_Name As Global.System.Data.DataColumn
        
        Private columnSchema_Version As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Schema_Version"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the settings that differ from the source table's DataSet. table.DataSet must
        ''' not be Nothing, and no columns are created here.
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
        Public ReadOnly Property Schema_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchema_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Schema_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchema_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Schema_VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchema_Version
            End Get
        End Property
        
        ''' <summary>
        ''' Rows in Deleted state are counted too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Schema_VersionRow
            Get
                Return CType(Me.Rows(index),Schema_VersionRow)
            End Get
        End Property
        
        Public Event Schema_VersionRowChanging As Schema_VersionRowChangeEventHandler
        
        Public Event Schema_VersionRowChanged As Schema_VersionRowChangeEventHandler
        
        Public Event Schema_VersionRowDeleting As Schema_VersionRowChangeEventHandler
        
        Public Event Schema_VersionRowDeleted As Schema_VersionRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewSchema_VersionRow on this table. A row from elsewhere, or one
        ''' already added, throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSchema_VersionRow(ByVal row As Schema_VersionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSchema_VersionRow(ByVal Schema_GUID As System.Guid, ByVal Schema_Name As String, ByVal Schema_Version As String) As Schema_VersionRow
            Dim rowSchema_VersionRow As Schema_VersionRow = CType(Me.NewRow,Schema_VersionRow)
            ' Positional like the SampleEvent version: GUID, name, version, matching the order set
            ' in InitClass.
            Dim columnValuesArray() As Object = New Object() {Schema_GUID, Schema_Name, Schema_Version}
            rowSchema_VersionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchema_VersionRow)
            Return rowSchema_VersionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Schema_VersionDataTable = CType(MyBase.Clone,Schema_VersionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Schema_VersionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Lookup is by name. A missing column leaves its field Nothing rather than throwing.
            Me.columnSchema_GUID = MyBase.Columns("Schema_GUID")
            Me.columnSchema_Name = MyBase.Columns("Schema_Name")
            Me.columnSchema_Version = MyBase.Columns("Schema_Version")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSchema_GUID = New Global.System.Data.DataColumn("Schema_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchema_GUID)
            Me.columnSchema_Name = New Global.System.Data.DataColumn("Schema_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchema_Name)
            Me.columnSchema_Version = New Global.System.Data.DataColumn("Schema_Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchema_Version)
            ' Only Schema_GUID is required. This table has no primary key or unique constraint, so
            ' duplicate GUIDs are accepted and there is no Find method. Name and version may be
            ' DBNull.
            Me.columnSchema_GUID.AllowDBNull = false
            Me.columnSchema_Name.MaxLength = 255
            Me.columnSchema_Version.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSchema_VersionRow() As Schema_VersionRow
            Return CType(Me.NewRow,Schema_VersionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Schema_VersionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Schema_VersionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Schema_VersionRowChanged(Me, New Schema_VersionRowChangeEvent(CType(e.Row,Schema_VersionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Schema_VersionRowChanging(Me, New Schema_VersionRowChangeEvent(CType(e.Row,Schema_VersionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Schema_VersionRowDeleted(Me, New Schema_VersionRowChangeEvent(CType(e.Row,Schema_VersionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Schema_VersionRowDeleting(Me, New Schema_VersionRowChangeEvent(CType(e.Row,Schema_VersionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSchema_VersionRow(ByVal row As Schema_VersionRow)
            ' Removes outright with no Deleted state, so the removal is not carried to the
            ' database by an adapter update.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
