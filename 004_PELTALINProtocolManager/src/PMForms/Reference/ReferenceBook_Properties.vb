' Shows one existing book reference. The constructor looks up the row by its GUID in the
' application's current data set. It then binds the form's text boxes to the Reference_Book table
' through one binding source and filters that source down to the row's GUID. The load handler puts
' the current solution name in front of the caption. Failures are logged rather than rethrown, so
' a missing row still leaves a constructed form, just without bindings.
Imports PELTALIN.ProtocolManager.PMForms
Imports PELTALIN.Utilities
Imports PELTALIN.ClassLibrary
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.DataAccessModule.ProjectDataAccess

Namespace PMForms.Reference
Public Class ReferenceBook_Properties

#Region " Declarations "
    ''' <summary>
    ''' The row found in the constructor; its GUID supplies the value for the binding source filter.
    ''' </summary>
    Private _Reference_BookDataRow As PMDataSet.Reference_BookRow
#End Region

#Region " Constructors"

    ' This version is called to show an existing Book Reference
    Public Sub New(ByVal Book_GUID As Guid)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            ' The typed table's find-by-key returns Nothing when no row has this GUID, which is
            ' why the next check turns that case into an exception.
            _Reference_BookDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.FindByBook_GUID(Book_GUID)

            If _Reference_BookDataRow Is Nothing Then
                Throw New Exception("The book reference you are attempting to edit does not exist in the database you are connected to.")
            End If

            ' Set the Book Reference binding sources
            SetReference_BookBindingSources()

            ' The filter is applied after the bindings exist. Without it the binding source would
            ' sit on the table's first row and the text boxes would show some other book.
            ReferenceBookBindingSource.Filter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_GUIDColumn.ColumnName, _Reference_BookDataRow.Book_GUID)


        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try

    End Sub     ' New

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' Runs on the form's Load event, after the constructor has set the bindings.
    ''' </summary>
    Private Sub ReferenceBook_Builder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Add the solution name to the form caption
            Text = My.Application.gbl_CurrentSolutionName & " | " & Text
        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

#End Region

#Region " Control and Form Subs "

    Private Sub SetReference_BookBindingSources()
        Try
            ReferenceBookBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.TableName
            ReferenceBookBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            ' Each call adds a new binding to the control's Text property, so this method must run
            ' only once per form instance. The True argument turns on formatting, which converts
            ' column values to and from text.
            txtShortName.DataBindings.Add(New Binding("Text", ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_ShortNameColumn.ColumnName, True))
            txtAuthors.DataBindings.Add(New Binding("Text", ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_AuthorsColumn.ColumnName, True))
            txtTitle.DataBindings.Add(New Binding("Text", ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_TitleColumn.ColumnName, True))
            txtEdition.DataBindings.Add(New Binding("Text", ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_EditionColumn.ColumnName, True))
            txtPublisherLocation.DataBindings.Add(New Binding("Text", ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_PublisherLocationColumn.ColumnName, True))
            txtPublisherName.DataBindings.Add(New Binding("Text", ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_PublisherNameColumn.ColumnName, True))
            txtPublicationYear.DataBindings.Add(New Binding("Text", ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_PublicationYearColumn.ColumnName, True))
            txtNotes.DataBindings.Add(New Binding("Text", ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_NotesColumn.ColumnName, True))
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

End Class
End Namespace
