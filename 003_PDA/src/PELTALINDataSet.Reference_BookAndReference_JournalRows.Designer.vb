Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProtocolVersionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtocolRow() As ProtocolRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Protocol_ProtocolVersion_FK1")),ProtocolRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Protocol_ProtocolVersion_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtocolVersion_Family_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableProtocolVersion.ProtocolVersion_Family_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtocolVersion_Family_GUIDNull()
            Me(Me.tableProtocolVersion.ProtocolVersion_Family_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtocolVersion_Protocol_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableProtocolVersion.ProtocolVersion_Protocol_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtocolVersion_Protocol_GUIDNull()
            Me(Me.tableProtocolVersion.ProtocolVersion_Protocol_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtocolVersion_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableProtocolVersion.ProtocolVersion_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtocolVersion_DescriptionNull()
            Me(Me.tableProtocolVersion.ProtocolVersion_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtocolVersion_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tableProtocolVersion.ProtocolVersion_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtocolVersion_TimeStampNull()
            Me(Me.tableProtocolVersion.ProtocolVersion_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Reference_BookRow
        Inherits Global.System.Data.DataRow
        
        Private tableReference_Book As Reference_BookDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReference_Book = CType(Me.Table,Reference_BookDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Book_GUID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableReference_Book.Book_GUIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableReference_Book.Book_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Book_ShortName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Book.Book_ShortNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Book_ShortName' in table 'Reference_Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Book.Book_ShortNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Book_Authors() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Book.Book_AuthorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Book_Authors' in table 'Reference_Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Book.Book_AuthorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Book_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Book.Book_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Book_Title' in table 'Reference_Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Book.Book_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Book_Edition() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Book.Book_EditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Book_Edition' in table 'Reference_Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Book.Book_EditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Book_PublisherLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Book.Book_PublisherLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Book_PublisherLocation' in table 'Reference_Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Book.Book_PublisherLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Book_PublisherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Book.Book_PublisherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Book_PublisherName' in table 'Reference_Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Book.Book_PublisherNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Book_PublicationYear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReference_Book.Book_PublicationYearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Book_PublicationYear' in table 'Reference_Book' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Book.Book_PublicationYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Book_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Book.Book_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Book_Notes' in table 'Reference_Book' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Book.Book_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBook_ShortNameNull() As Boolean
            Return Me.IsNull(Me.tableReference_Book.Book_ShortNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBook_ShortNameNull()
            Me(Me.tableReference_Book.Book_ShortNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBook_AuthorsNull() As Boolean
            Return Me.IsNull(Me.tableReference_Book.Book_AuthorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBook_AuthorsNull()
            Me(Me.tableReference_Book.Book_AuthorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBook_TitleNull() As Boolean
            Return Me.IsNull(Me.tableReference_Book.Book_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBook_TitleNull()
            Me(Me.tableReference_Book.Book_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBook_EditionNull() As Boolean
            Return Me.IsNull(Me.tableReference_Book.Book_EditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBook_EditionNull()
            Me(Me.tableReference_Book.Book_EditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBook_PublisherLocationNull() As Boolean
            Return Me.IsNull(Me.tableReference_Book.Book_PublisherLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBook_PublisherLocationNull()
            Me(Me.tableReference_Book.Book_PublisherLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBook_PublisherNameNull() As Boolean
            Return Me.IsNull(Me.tableReference_Book.Book_PublisherNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBook_PublisherNameNull()
            Me(Me.tableReference_Book.Book_PublisherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBook_PublicationYearNull() As Boolean
            Return Me.IsNull(Me.tableReference_Book.Book_PublicationYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBook_PublicationYearNull()
            Me(Me.tableReference_Book.Book_PublicationYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBook_NotesNull() As Boolean
            Return Me.IsNull(Me.tableReference_Book.Book_NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBook_NotesNull()
            Me(Me.tableReference_Book.Book_NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Reference_JournalRow
        Inherits Global.System.Data.DataRow
        
        Private tableReference_Journal As Reference_JournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReference_Journal = CType(Me.Table,Reference_JournalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Journal_GUID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableReference_Journal.Journal_GUIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableReference_Journal.Journal_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Journal_ShortName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Journal.Journal_ShortNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Journal_ShortName' in table 'Reference_Journal' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Journal.Journal_ShortNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Journal_Authors() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Journal.Journal_AuthorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Journal_Authors' in table 'Reference_Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Journal.Journal_AuthorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Journal_ArticleTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Journal.Journal_ArticleTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Journal_ArticleTitle' in table 'Reference_Journal' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Journal.Journal_ArticleTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Journal_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Journal.Journal_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Journal_Title' in table 'Reference_Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Journal.Journal_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Journal_PublicationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReference_Journal.Journal_PublicationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Journal_PublicationDate' in table 'Reference_Journal' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Journal.Journal_PublicationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Journal_VolumeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Journal.Journal_VolumeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Journal_VolumeNumber' in table 'Reference_Journal' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Journal.Journal_VolumeNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Journal_Pages() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Journal.Journal_PagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Journal_Pages' in table 'Reference_Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Journal.Journal_PagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Journal_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_Journal.Journal_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Journal_Notes' in table 'Reference_Journal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_Journal.Journal_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJournal_ShortNameNull() As Boolean
            Return Me.IsNull(Me.tableReference_Journal.Journal_ShortNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJournal_ShortNameNull()
            Me(Me.tableReference_Journal.Journal_ShortNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJournal_AuthorsNull() As Boolean
            Return Me.IsNull(Me.tableReference_Journal.Journal_AuthorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJournal_AuthorsNull()
            Me(Me.tableReference_Journal.Journal_AuthorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJournal_ArticleTitleNull() As Boolean
            Return Me.IsNull(Me.tableReference_Journal.Journal_ArticleTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJournal_ArticleTitleNull()
            Me(Me.tableReference_Journal.Journal_ArticleTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJournal_TitleNull() As Boolean
            Return Me.IsNull(Me.tableReference_Journal.Journal_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJournal_TitleNull()
            Me(Me.tableReference_Journal.Journal_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJournal_PublicationDateNull() As Boolean
            Return Me.IsNull(Me.tableReference_Journal.Journal_PublicationDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJournal_PublicationDateNull()
            Me(Me.tableReference_Journal.Journal_PublicationDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJournal_VolumeNumberNull() As Boolean
            Return Me.IsNull(Me.tableReference_Journal.Journal_VolumeNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJournal_VolumeNumberNull()
            Me(Me.tableReference_Journal.Journal_VolumeNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJournal_PagesNull() As Boolean
            Return Me.IsNull(Me.tableReference_Journal.Journal_PagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJournal_PagesNull()
            Me(Me.tableReference_Journal.Journal_PagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJournal_NotesNull() As Boolean
            Return Me.IsNull(Me.tableReference_Journal.Journal_NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJournal_NotesNull()
            Me(Me.tableReference_Journal.Journal_NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Reference_WebSiteRow
        Inherits Global.System.Data.DataRow
        
        Dim tableReference_WebSite As Reference_WebSiteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReference_WebSite = CType(Me.Table,Reference_WebSiteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSite_GUID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableReference_WebSite.WebSite_GUIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableReference_WebSite.WebSite_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSite_ShortName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_WebSite.WebSite_ShortNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebSite_ShortName' in table 'Reference_WebSite' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_WebSite.WebSite_ShortNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSite_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_WebSite.WebSite_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebSite_Name' in table 'Reference_WebSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_WebSite.WebSite_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSite_Organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_WebSite.WebSite_OrganizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebSite_Organization' in table 'Reference_WebSite' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_WebSite.WebSite_OrganizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSite_DateViewed() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReference_WebSite.WebSite_DateViewedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebSite_DateViewed' in table 'Reference_WebSite' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_WebSite.WebSite_DateViewedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSite_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_WebSite.WebSite_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebSite_URL' in table 'Reference_WebSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_WebSite.WebSite_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSite_Authors() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_WebSite.WebSite_AuthorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebSite_Authors' in table 'Reference_WebSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_WebSite.WebSite_AuthorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSite_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReference_WebSite.WebSite_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebSite_Date' in table 'Reference_WebSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_WebSite.WebSite_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSite_Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableReference_WebSite.WebSite_NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebSite_Notes' in table 'Reference_WebSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReference_WebSite.WebSite_NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebSite_ShortNameNull() As Boolean
            Return Me.IsNull(Me.tableReference_WebSite.WebSite_ShortNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebSite_ShortNameNull()
            Me(Me.tableReference_WebSite.WebSite_ShortNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebSite_NameNull() As Boolean
            Return Me.IsNull(Me.tableReference_WebSite.WebSite_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebSite_NameNull()
            Me(Me.tableReference_WebSite.WebSite_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebSite_OrganizationNull() As Boolean
            Return Me.IsNull(Me.tableReference_WebSite.WebSite_OrganizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebSite_OrganizationNull()
            Me(Me.tableReference_WebSite.WebSite_OrganizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebSite_DateViewedNull() As Boolean
            Return Me.IsNull(Me.tableReference_WebSite.WebSite_DateViewedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebSite_DateViewedNull()
            Me(Me.tableReference_WebSite.WebSite_DateViewedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebSite_URLNull() As Boolean
            Return Me.IsNull(Me.tableReference_WebSite.WebSite_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebSite_URLNull()
            Me(Me.tableReference_WebSite.WebSite_URLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
