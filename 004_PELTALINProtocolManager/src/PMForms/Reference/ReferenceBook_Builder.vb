' Creates or edits a single row of the Reference_Book table in the application's shared protocol
' data set through a form with eight bound text boxes. Both constructors bind the text boxes to a
' BindingSource over that table. The parameterless constructor then adds a fresh row with a new
' GUID, while the other constructor looks up an existing row by GUID. Either way, the binding
' source is filtered down to that one row. The private row field is the shared state that the
' EndEdit, Save_Records, GetChangesString and Reference_Book_GUID members all read.
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet
Imports PELTALIN.ClassLibrary
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities

Namespace PMForms.Reference
Public Class ReferenceBook_Builder
    Inherits PELTALIN.ClassLibrary.WinForms.Abstract_Builder

#Region " Constructors & Destructor "

    ''' <summary>
    ''' Opens the form on a brand-new book. Bindings must exist before the row is created, and the
    ''' filter needs the row that the AddingNew handler stores in the field, so the three steps have
    ''' to run in this order.
    ''' </summary>
    Public Sub New()
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

        Me.InitializeComponent()

        Try
            Me.SetReference_BookBindingSources()

            ' Calls the handler directly instead of going through BindingSource.AddNew. The row is
            ' still created, added to the table and stored in the field, but the throwaway event
            ' args mean NewObject reaches no binding source. If the handler fails, the field stays
            ' Nothing, and the next line throws into the Catch below.
            Me.ReferenceBookBindingSource_AddingNew(Me.ReferenceBookBindingSource, New System.ComponentModel.AddingNewEventArgs)

            ' Narrows the bound view to the one row whose GUID matches, so the text boxes show
            ' only this book.
            Me.ReferenceBookBindingSource.Filter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_GUIDColumn.ColumnName, Me._Reference_BookDataRow.Book_GUID)

        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the form on an existing book found by its GUID.
    ''' </summary>
    Public Sub New(ByVal Book_GUID As System.Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

        Me.InitializeComponent()

        Try
            Me.SetReference_BookBindingSources()

            Me._Reference_BookDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.FindByBook_GUID(Book_GUID)
            ' The exception is caught by the Catch below and only logged, so the form is still
            ' constructed with the field left as Nothing.
            If Me._Reference_BookDataRow Is Nothing Then Throw New Exception("The book reference you are attempting to edit does not exist in the database you are connected to.")

            Me.ReferenceBookBindingSource.Filter = PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_GUIDColumn.ColumnName, Me._Reference_BookDataRow.Book_GUID)

        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

#End Region 'Constructors

#Region " BindingSources "

    ''' <summary>
    ''' The row this form edits; every command and the GUID accessor work through it.
    ''' </summary>
    Private _Reference_BookDataRow As Reference_BookRow
    ''' <summary>
    ''' Also runs whenever the binding source itself adds a new item, because of the Handles clause.
    ''' </summary>
    Private Sub ReferenceBookBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles ReferenceBookBindingSource.AddingNew
        Try
            Me._Reference_BookDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.NewReference_BookRow
            ' The GUID is set before the row is added, so the row enters the table with its lookup
            ' key already filled; FindByBook_GUID in the other constructor searches by this same
            ' column.
            Me._Reference_BookDataRow.Book_GUID = System.Guid.NewGuid()
            My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.AddReference_BookRow(Me._Reference_BookDataRow)
            e.NewObject = Me._Reference_BookDataRow

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the binding's error text onto the control it belongs to after each push or pull of a
    ''' value. An empty ErrorText clears the control's error icon, so fixed values lose their
    ''' warning.
    ''' </summary>
    Private Sub ReferenceBookBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles ReferenceBookBindingSource.BindingComplete
        Try
            Me.ReferenceBookErrorProvider.SetError(e.Binding.Control, e.ErrorText)

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' DataMember names the Reference_Book table and DataSource supplies the data set that holds
    ''' it.
    ''' </summary>
    Private Sub SetReference_BookBindingSources()
        Try
            'Set the properties of the reference binding source.
            Me.ReferenceBookBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.TableName
            Me.ReferenceBookBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            'Bind the reference binding source to the textboxes.
            Me.txtShortName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_ShortNameColumn.ColumnName, True))
            Me.txtAuthors.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_AuthorsColumn.ColumnName, True))
            Me.txtTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_TitleColumn.ColumnName, True))
            Me.txtEdition.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_EditionColumn.ColumnName, True))
            Me.txtPublisherLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_PublisherLocationColumn.ColumnName, True))
            Me.txtPublisherName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_PublisherNameColumn.ColumnName, True))
            Me.txtPublicationYear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_PublicationYearColumn.ColumnName, True))
            Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceBookBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_NotesColumn.ColumnName, True))

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region 'BindingSources

#Region " Commands "

    ''' <summary>
    ''' Walks the row's columns in error and shows each column's error message beside its matching
    ''' text box, so problems that were set on the row surface on the form.
    ''' </summary>
    Private Sub ShowErrors()
        Try
            For Each tmpDataColumn As System.Data.DataColumn In Me._Reference_BookDataRow.GetColumnsInError
                With My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book
                    Select Case tmpDataColumn.ColumnName
                        Case .Book_AuthorsColumn.ColumnName
                            Me.ReferenceBookErrorProvider.SetError(Me.txtAuthors, Me._Reference_BookDataRow.GetColumnError(tmpDataColumn))
                        Case .Book_EditionColumn.ColumnName
                            Me.ReferenceBookErrorProvider.SetError(Me.txtEdition, Me._Reference_BookDataRow.GetColumnError(tmpDataColumn))
                        ' No text box is bound to the GUID, so an error on it has nowhere to
                        ' display.
                        Case .Book_GUIDColumn.ColumnName
                            'The user has no control over this, it's value is set automatically to a NewGuid.
                        Case .Book_NotesColumn.ColumnName
                            Me.ReferenceBookErrorProvider.SetError(Me.txtNotes, Me._Reference_BookDataRow.GetColumnError(tmpDataColumn))
                        Case .Book_PublicationYearColumn.ColumnName
                            Me.ReferenceBookErrorProvider.SetError(Me.txtPublicationYear, Me._Reference_BookDataRow.GetColumnError(tmpDataColumn))
                        Case .Book_PublisherLocationColumn.ColumnName
                            Me.ReferenceBookErrorProvider.SetError(Me.txtPublisherLocation, Me._Reference_BookDataRow.GetColumnError(tmpDataColumn))
                        Case .Book_PublisherNameColumn.ColumnName
                            Me.ReferenceBookErrorProvider.SetError(Me.txtPublisherName, Me._Reference_BookDataRow.GetColumnError(tmpDataColumn))
                        Case .Book_ShortNameColumn.ColumnName
                            Me.ReferenceBookErrorProvider.SetError(Me.txtShortName, Me._Reference_BookDataRow.GetColumnError(tmpDataColumn))
                        Case .Book_TitleColumn.ColumnName
                            Me.ReferenceBookErrorProvider.SetError(Me.txtTitle, Me._Reference_BookDataRow.GetColumnError(tmpDataColumn))

                        Case Else
                            'Do nothing
                    End Select
                End With
            Next

        Catch ex As Exception
            LogExceptionInFunction(ex, False)

        End Try
    End Sub

    ''' <summary>
    ''' Commits any pending edit on the row itself, so its RowState and errors are current before a
    ''' save.
    ''' </summary>
    Protected Overrides Sub EndEdit()
        Try
            Me._Reference_BookDataRow.EndEdit()

        Catch ex As Exception
            LogExceptionInFunction(ex, False)

        End Try
    End Sub

    ''' <summary>
    ''' Errors are shown first. A row still marked Unchanged counts as saved without touching the
    ''' database. A row with errors is refused with a warning, and otherwise the data instance's
    ''' UpdateReference_Book decides the result. If an exception is logged, the function falls
    ''' through and returns False, the default for Boolean.
    ''' </summary>
    Protected Overrides Function Save_Records() As Boolean
        Try
            Me.ShowErrors()

            If Me._Reference_BookDataRow.RowState <> DataRowState.Unchanged Then
                If Me._Reference_BookDataRow.HasErrors Then
                    MessageBox.Show("The form has errors." & Environment.NewLine & "Save cannot be committed until all the errors on the form have been resolved.", "Book Reference has Errors", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
                If My.Application.CurrentProtocolManagerDataInstance.UpdateReference_Book() Then
                    Return True
                Else
                    ' Reached when UpdateReference_Book returns False. The same warning text is
                    ' used as for row errors, with a different caption.
                    MessageBox.Show("The form has errors." & Environment.NewLine & "Save cannot be committed until all the errors on the form have been resolved.", "Book has Errors", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            Else
                'Nothing to Save so return True
                Return True
            End If


        Catch ex As Exception
            LogExceptionInFunction(ex, False)

        End Try
    End Function

    ''' <summary>
    ''' Builds the changes message from the current short-name text. For example, a short name of
    ''' "Jones 1998" gives "You have made changes to the book reference 'Jones 1998'.". An empty box
    ''' gives the generic sentence, and an exception returns Nothing.
    ''' </summary>
    Protected Overrides Function GetChangesString() As String
        Try
            If Me.txtShortName.Text.Length > 0 Then
                Return "You have made changes to the book reference '" & Me.txtShortName.Text & "'."
            Else
                Return "You have made changes to this book reference."
            End If

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

#End Region 'Commands

    ''' <summary>
    ''' Lets callers read the key of the book being edited, for example after creating a new one.
    ''' </summary>
    Public Function Reference_Book_GUID() As System.Guid
        Try
            ' Returns Guid.Empty when no row was ever set, as happens when the edit constructor
            ' could not find the requested GUID.
            If Me._Reference_BookDataRow Is Nothing Then Return System.Guid.Empty

            Return Me._Reference_BookDataRow.Book_GUID

        Catch ex As Exception
            LogExceptionInFunction(ex, False)

        End Try
    End Function

End Class
End Namespace
