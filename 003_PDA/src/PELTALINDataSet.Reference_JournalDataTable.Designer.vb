Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Reference_BookDataTable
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
            attribute2.FixedValue = "Reference_BookDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Reference_JournalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnJournal_GUID As Global.System.Data.DataColumn
        
        Private columnJournal_ShortName As Global.System.Data.DataColumn
        
        Private columnJournal_Authors As Global.System.Data.DataColumn
        
        Private columnJournal_ArticleTitle As Global.System.Data.DataColumn
        
        Private columnJournal_Title As Global.System.Data.DataColumn
        
        Private columnJournal_PublicationDate As Global.System.Data.DataColumn
        
        Private columnJournal_VolumeNumber As Global.System.Data.DataColumn
        
        Private columnJournal_Pages As Global.System.Data.DataColumn
        
        Private columnJournal_Notes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Reference_Journal"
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
        Public ReadOnly Property Journal_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Journal_ShortNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_ShortName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Journal_AuthorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_Authors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Journal_ArticleTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_ArticleTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Journal_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Journal_PublicationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_PublicationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Journal_VolumeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_VolumeNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Journal_PagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_Pages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Journal_NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal_Notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Reference_JournalRow
            Get
                Return CType(Me.Rows(index),Reference_JournalRow)
            End Get
        End Property
        
        Public Event Reference_JournalRowChanging As Reference_JournalRowChangeEventHandler
        
        Public Event Reference_JournalRowChanged As Reference_JournalRowChangeEventHandler
        
        Public Event Reference_JournalRowDeleting As Reference_JournalRowChangeEventHandler
        
        Public Event Reference_JournalRowDeleted As Reference_JournalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReference_JournalRow(ByVal row As Reference_JournalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReference_JournalRow(ByVal Journal_GUID As Global.System.Guid, ByVal Journal_ShortName As String, ByVal Journal_Authors As String, ByVal Journal_ArticleTitle As String, ByVal Journal_Title As String, ByVal Journal_PublicationDate As Date, ByVal Journal_VolumeNumber As String, ByVal Journal_Pages As String, ByVal Journal_Notes As String) As Reference_JournalRow
            Dim rowReference_JournalRow As Reference_JournalRow = CType(Me.NewRow,Reference_JournalRow)
            rowReference_JournalRow.ItemArray = New Object() {Journal_GUID, Journal_ShortName, Journal_Authors, Journal_ArticleTitle, Journal_Title, Journal_PublicationDate, Journal_VolumeNumber, Journal_Pages, Journal_Notes}
            Me.Rows.Add(rowReference_JournalRow)
            Return rowReference_JournalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByJournal_GUID(ByVal Journal_GUID As Global.System.Guid) As Reference_JournalRow
            Return CType(Me.Rows.Find(New Object() {Journal_GUID}),Reference_JournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Reference_JournalDataTable = CType(MyBase.Clone,Reference_JournalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Reference_JournalDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJournal_GUID = MyBase.Columns("Journal_GUID")
            Me.columnJournal_ShortName = MyBase.Columns("Journal_ShortName")
            Me.columnJournal_Authors = MyBase.Columns("Journal_Authors")
            Me.columnJournal_ArticleTitle = MyBase.Columns("Journal_ArticleTitle")
            Me.columnJournal_Title = MyBase.Columns("Journal_Title")
            Me.columnJournal_PublicationDate = MyBase.Columns("Journal_PublicationDate")
            Me.columnJournal_VolumeNumber = MyBase.Columns("Journal_VolumeNumber")
            Me.columnJournal_Pages = MyBase.Columns("Journal_Pages")
            Me.columnJournal_Notes = MyBase.Columns("Journal_Notes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJournal_GUID = New Global.System.Data.DataColumn("Journal_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournal_GUID)
            Me.columnJournal_ShortName = New Global.System.Data.DataColumn("Journal_ShortName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournal_ShortName)
            Me.columnJournal_Authors = New Global.System.Data.DataColumn("Journal_Authors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournal_Authors)
            Me.columnJournal_ArticleTitle = New Global.System.Data.DataColumn("Journal_ArticleTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournal_ArticleTitle)
            Me.columnJournal_Title = New Global.System.Data.DataColumn("Journal_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournal_Title)
            Me.columnJournal_PublicationDate = New Global.System.Data.DataColumn("Journal_PublicationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournal_PublicationDate)
            Me.columnJournal_VolumeNumber = New Global.System.Data.DataColumn("Journal_VolumeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournal_VolumeNumber)
            Me.columnJournal_Pages = New Global.System.Data.DataColumn("Journal_Pages", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournal_Pages)
            Me.columnJournal_Notes = New Global.System.Data.DataColumn("Journal_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournal_Notes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJournal_GUID}, true))
            Me.columnJournal_GUID.AllowDBNull = false
            Me.columnJournal_GUID.Unique = true
            Me.columnJournal_ShortName.MaxLength = 50
            Me.columnJournal_Authors.MaxLength = 500
            Me.columnJournal_ArticleTitle.MaxLength = 500
            Me.columnJournal_Title.MaxLength = 500
            Me.columnJournal_VolumeNumber.MaxLength = 50
            Me.columnJournal_Pages.MaxLength = 50
            Me.columnJournal_Notes.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReference_JournalRow() As Reference_JournalRow
            Return CType(Me.NewRow,Reference_JournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Reference_JournalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Reference_JournalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Reference_JournalRowChanged(Me, New Reference_JournalRowChangeEvent(CType(e.Row,Reference_JournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Reference_JournalRowChanging(Me, New Reference_JournalRowChangeEvent(CType(e.Row,Reference_JournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Reference_JournalRowDeleted(Me, New Reference_JournalRowChangeEvent(CType(e.Row,Reference_JournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Reference_JournalRowDeleting(Me, New Reference_JournalRowChangeEvent(CType(e.Row,Reference_JournalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReference_JournalRow(ByVal row As Reference_JournalRow)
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
            attribute2.FixedValue = "Reference_JournalDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Reference_WebSiteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnWebSite_GUID As Global.System.Data.DataColumn
        
        Private columnWebSite_ShortName As Global.System.Data.DataColumn
        
        Private columnWebSite_Name As Global.System.Data.DataColumn
        
        Private columnWebSite_Organization As Global.System.Data.DataColumn
        
        Private columnWebSite_DateViewed As Global.System.Data.DataColumn
        
        Private columnWebSite_URL As Global.System.Data.DataColumn
        
        Private columnWebSite_Authors As Global.System.Data.DataColumn
        
        Private columnWebSite_Date As Global.System.Data.DataColumn
        
        Private columnWebSite_Notes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Reference_WebSite"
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
        Public ReadOnly Property WebSite_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebSite_ShortNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite_ShortName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebSite_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebSite_OrganizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite_Organization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebSite_DateViewedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite_DateViewed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebSite_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite_URL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebSite_AuthorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite_Authors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebSite_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebSite_NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite_Notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Reference_WebSiteRow
            Get
                Return CType(Me.Rows(index),Reference_WebSiteRow)
            End Get
        End Property
        
        Public Event Reference_WebSiteRowChanging As Reference_WebSiteRowChangeEventHandler
        
        Public Event Reference_WebSiteRowChanged As Reference_WebSiteRowChangeEventHandler
        
        Public Event Reference_WebSiteRowDeleting As Reference_WebSiteRowChangeEventHandler
        
        Public Event Reference_WebSiteRowDeleted As Reference_WebSiteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReference_WebSiteRow(ByVal row As Reference_WebSiteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReference_WebSiteRow(ByVal WebSite_GUID As Global.System.Guid, ByVal WebSite_ShortName As String, ByVal WebSite_Name As String, ByVal WebSite_Organization As String, ByVal WebSite_DateViewed As Date, ByVal WebSite_URL As String, ByVal WebSite_Authors As String, ByVal WebSite_Date As Date, ByVal WebSite_Notes As String) As Reference_WebSiteRow
            Dim rowReference_WebSiteRow As Reference_WebSiteRow = CType(Me.NewRow,Reference_WebSiteRow)
            rowReference_WebSiteRow.ItemArray = New Object() {WebSite_GUID, WebSite_ShortName, WebSite_Name, WebSite_Organization, WebSite_DateViewed, WebSite_URL, WebSite_Authors, WebSite_Date, WebSite_Notes}
            Me.Rows.Add(rowReference_WebSiteRow)
            Return rowReference_WebSiteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByWebSite_GUID(ByVal WebSite_GUID As Global.System.Guid) As Reference_WebSiteRow
            Return CType(Me.Rows.Find(New Object() {WebSite_GUID}),Reference_WebSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Reference_WebSiteDataTable = CType(MyBase.Clone,Reference_WebSiteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Reference_WebSiteDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWebSite_GUID = MyBase.Columns("WebSite_GUID")
            Me.columnWebSite_ShortName = MyBase.Columns("WebSite_ShortName")
            Me.columnWebSite_Name = MyBase.Columns("WebSite_Name")
            Me.columnWebSite_Organization = MyBase.Columns("WebSite_Organization")
            Me.columnWebSite_DateViewed = MyBase.Columns("WebSite_DateViewed")
            Me.columnWebSite_URL = MyBase.Columns("WebSite_URL")
            Me.columnWebSite_Authors = MyBase.Columns("WebSite_Authors")
            Me.columnWebSite_Date = MyBase.Columns("WebSite_Date")
            Me.columnWebSite_Notes = MyBase.Columns("WebSite_Notes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWebSite_GUID = New Global.System.Data.DataColumn("WebSite_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite_GUID)
            Me.columnWebSite_ShortName = New Global.System.Data.DataColumn("WebSite_ShortName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite_ShortName)
            Me.columnWebSite_Name = New Global.System.Data.DataColumn("WebSite_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite_Name)
            Me.columnWebSite_Organization = New Global.System.Data.DataColumn("WebSite_Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite_Organization)
            Me.columnWebSite_DateViewed = New Global.System.Data.DataColumn("WebSite_DateViewed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite_DateViewed)
            Me.columnWebSite_URL = New Global.System.Data.DataColumn("WebSite_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite_URL)
            Me.columnWebSite_Authors = New Global.System.Data.DataColumn("WebSite_Authors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite_Authors)
            Me.columnWebSite_Date = New Global.System.Data.DataColumn("WebSite_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite_Date)
            Me.columnWebSite_Notes = New Global.System.Data.DataColumn("WebSite_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite_Notes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWebSite_GUID}, true))
            Me.columnWebSite_GUID.AllowDBNull = false
            Me.columnWebSite_GUID.Unique = true
            Me.columnWebSite_ShortName.MaxLength = 50
            Me.columnWebSite_Name.MaxLength = 500
            Me.columnWebSite_Organization.MaxLength = 1000
            Me.columnWebSite_URL.MaxLength = 4000
            Me.columnWebSite_Authors.MaxLength = 1000
            Me.columnWebSite_Notes.MaxLength = 4000
        End Sub
        
    End Class
    
End Class
