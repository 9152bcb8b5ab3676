' Edits one row of the Reference_Journal table in the application's current protocol manager
' dataset, either a brand-new row or an existing one found by its GUID. Each constructor binds the
' form's controls to ReferenceJournalBindingSource, picks the row, and then filters the binding
' source by that row's GUID so the controls show only it. The private row field is shared by every
' member: the overridden EndEdit, Save_Records and GetChangesString hooks of the base builder,
' plus error display, all work on that one row. Binding is set up first, because the filter only
' has a table to narrow once DataMember and DataSource are assigned.
Imports PELTALIN.DataAccessModule
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet
Imports PELTALIN.Utilities
Imports PELTALIN.ErrorModule.ExceptionHandling

Namespace PMForms.Reference
Public Class ReferenceJournal_Builder
    Inherits ClassLibrary.WinForms.Abstract_Builder

#Region "   Declarations"
    ''' <summary>
    ''' The row being edited. It is set by the AddingNew handler for a new record or by the GUID
    ''' lookup for an existing one. It stays Nothing if the lookup fails, and every method that uses
    ''' it then throws and logs instead of acting.
    ''' </summary>
    Private _Reference_JournalDataRow As Reference_JournalRow

#End Region


#Region "   Constructors"

    ''' <summary>
    ''' Opens the form on a new, empty journal reference.
    ''' </summary>
    Public Sub New()
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

        'This starts the constructor by running all of the needed methods to
        'initialize the components contained in the form.
        InitializeComponent()

        ' The AddingNew handler is called directly, not through BindingSource.AddNew, so its event
        ' args are thrown away. The row reaches the view only because the handler adds it to the
        ' table, and the filter then leaves it as the single visible item.
        Try
            'Process the form depending on whether it is being called to create a
            'new record or edit an existing record.

            'Set the bindings for the fields on the form to match the respective
            'fields in the respective database table.
            SetReference_JournalBindingSources()

            'Set the defaults and focus for adding a new record.
            ReferenceJournalBindingSource_AddingNew(ReferenceJournalBindingSource, New System.ComponentModel.AddingNewEventArgs)

            'Set the filter.
            ReferenceJournalBindingSource.Filter = DataViewTools.GetFilterStringByGuid( _
                                            My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_GUIDColumn.ColumnName, _
                                            Me._Reference_JournalDataRow.Journal_GUID)

        Catch ex As Exception
            ' Failures are logged and the form is still built, possibly with no row and no filter.
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the form on the existing journal reference whose key is Journal_GUID.
    ''' </summary>
    Public Sub New(ByVal Journal_GUID As Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

        'This starts the constructor by running all of the needed methods to
        'initialize the components contained in the form.
        InitializeComponent()

        Try
            'Process the form depending on whether it is being called to create a
            'new record or edit an existing record.

            'Get the new/selected record.
            'Set the bindings for the fields on the form to match the respective
            'fields in the respective database table.
            SetReference_JournalBindingSources()
            ' A primary-key lookup that returns Nothing when no row has this GUID.
            Me._Reference_JournalDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.FindByJournal_GUID(Journal_GUID)
            If Me._Reference_JournalDataRow Is Nothing Then
                ' This exception is caught just below, so the form still opens. The field stays
                ' Nothing and the filter is never set, which leaves the binding source showing the
                ' whole table.
                Throw New Exception( _
                    "The journal reference you are attempting to edit does not exist in the database you are connected to.")
            End If

            'Set the filter.
            ReferenceJournalBindingSource.Filter = DataViewTools.GetFilterStringByGuid( _
                                            My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_GUIDColumn.ColumnName, _
                                            Me._Reference_JournalDataRow.Journal_GUID)

        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Creates a row and adds it to the table at once, so it is already part of the dataset before
    ''' any edit and is what a later Save_Records sees as an Added row.
    ''' </summary>
    Private Sub ReferenceJournalBindingSource_AddingNew( _
     ByVal sender As System.Object, _
     ByVal e As System.ComponentModel.AddingNewEventArgs) _
     Handles ReferenceJournalBindingSource.AddingNew

        Try
            'Create a new row and add a new GUID to the records.
            Me._Reference_JournalDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.NewReference_JournalRow
            ' The GUID is set before the row joins the table, so the row already carries the value
            ' that the constructor's filter and FindByJournal_GUID rely on.
            Me._Reference_JournalDataRow.Journal_GUID = Guid.NewGuid()
            My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.AddReference_JournalRow(Me._Reference_JournalDataRow)
            ' Hands the row back to the binding source when the event is raised by AddNew. When
            ' the constructor calls this handler itself, the value goes nowhere.
            e.NewObject = Me._Reference_JournalDataRow
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows each binding's conversion or validation message beside its control. An empty ErrorText
    ''' clears the marker again.
    ''' </summary>
    Private Sub ReferenceJournalBindingSource_BindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles ReferenceJournalBindingSource.BindingComplete
        Try
            'This section shows the error information in the error provider.
            Me.ReferenceJournalErrorProvider.SetError(e.Binding.Control, e.ErrorText)

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#Region "   Methods"

    ''' <summary>
    ''' Binds eight controls to the table's columns, all with formatting on. The date picker alone
    ''' pushes values on validation and shows the current time when the column holds DBNull. Adding
    ''' these bindings twice to the same controls would throw, so this must run once per form.
    ''' </summary>
    Private Sub SetReference_JournalBindingSources()
        Try
            'Bind the controls to the dataset and datatable.
            ReferenceJournalBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.TableName
            ' From here the binding source tracks the Reference_Journal table inside the shared
            ' dataset, so edits land straight in the dataset's rows.
            ReferenceJournalBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            'Bind the individual controls on the form to the underlying dataset.

            'Short Name
            Me.txtShortName.DataBindings.Add(New System.Windows.Forms.Binding( _
                                             "Text", _
                                             Me.ReferenceJournalBindingSource, _
                                             My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_ShortNameColumn.ColumnName, True))

            'Authors
            Me.txtAuthors.DataBindings.Add(New System.Windows.Forms.Binding( _
                                             "Text", _
                                             Me.ReferenceJournalBindingSource, _
                                             My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_AuthorsColumn.ColumnName, True))

            'Article Title
            Me.txtArticleTitle.DataBindings.Add(New System.Windows.Forms.Binding( _
                                             "Text", _
                                             Me.ReferenceJournalBindingSource, _
                                             My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_ArticleTitleColumn.ColumnName, True))
            'Journal Title
            Me.txtJournalTitle.DataBindings.Add(New System.Windows.Forms.Binding( _
                                             "Text", _
                                             Me.ReferenceJournalBindingSource, _
                                             My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_TitleColumn.ColumnName, True))
            'Publication Date
            Me.dtpPublicationDate.DataBindings.Add(New System.Windows.Forms.Binding( _
                                             "Value", _
                                             Me.ReferenceJournalBindingSource, _
                                             My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_PublicationDateColumn.ColumnName, True, DataSourceUpdateMode.OnValidation, Now))

            'Volume
            Me.txtVolume.DataBindings.Add(New System.Windows.Forms.Binding( _
                                             "Text", _
                                             Me.ReferenceJournalBindingSource, _
                                             My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_VolumeNumberColumn.ColumnName, True))
            'Pages
            Me.txtPages.DataBindings.Add(New System.Windows.Forms.Binding( _
                                             "Text", _
                                             Me.ReferenceJournalBindingSource, _
                                             My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_PagesColumn.ColumnName, True))

            'Notes
            Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding( _
                                             "Text", _
                                             Me.ReferenceJournalBindingSource, _
                                             My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_NotesColumn.ColumnName, True))

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the row's column errors onto the error provider, one control per column. A column
    ''' with no matching case is ignored.
    ''' </summary>
    Private Sub ShowErrors()
        Try
            'Process the errors from the table.
            Dim colError As DataColumn
            ' GetColumnsInError gives an empty array when the row has no column errors, so nothing
            ' is set in that case.
            For Each colError In Me._Reference_JournalDataRow.GetColumnsInError
                With My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal
                    Select Case colError.ColumnName
                        Case .Journal_ArticleTitleColumn.ColumnName
                            Me.ReferenceJournalErrorProvider.SetError( _
                                Me.txtArticleTitle, Me._Reference_JournalDataRow.GetColumnError(colError))
                        Case .Journal_AuthorsColumn.ColumnName
                            Me.ReferenceJournalErrorProvider.SetError( _
                                Me.txtAuthors, Me._Reference_JournalDataRow.GetColumnError(colError))
                        ' No control shows the GUID, so its errors have nowhere to appear.
                        Case .Journal_GUIDColumn.ColumnName
                            'Do not bind this column, ever.  It is for internal database use only
                        Case .Journal_NotesColumn.ColumnName
                            Me.ReferenceJournalErrorProvider.SetError( _
                                Me.txtNotes, Me._Reference_JournalDataRow.GetColumnError(colError))
                        Case .Journal_PagesColumn.ColumnName
                            Me.ReferenceJournalErrorProvider.SetError( _
                                Me.txtPages, Me._Reference_JournalDataRow.GetColumnError(colError))
                        Case .Journal_PublicationDateColumn.ColumnName
                            Me.ReferenceJournalErrorProvider.SetError( _
                                Me.dtpPublicationDate, Me._Reference_JournalDataRow.GetColumnError(colError))
                        Case .Journal_ShortNameColumn.ColumnName
                            Me.ReferenceJournalErrorProvider.SetError( _
                                Me.txtShortName, Me._Reference_JournalDataRow.GetColumnError(colError))
                        Case .Journal_TitleColumn.ColumnName
                            Me.ReferenceJournalErrorProvider.SetError( _
                                Me.txtJournalTitle, Me._Reference_JournalDataRow.GetColumnError(colError))
                        Case .Journal_VolumeNumberColumn.ColumnName
                            Me.ReferenceJournalErrorProvider.SetError( _
                                Me.txtVolume, Me._Reference_JournalDataRow.GetColumnError(colError))
                    End Select
                End With
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    'Commit all edits.
    Protected Overrides Sub EndEdit()
        Try
            ' Commits any pending BeginEdit changes on the row, so the values bound from the
            ' controls become its current version before a save.
            Me._Reference_JournalDataRow.EndEdit()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    'Save all changes.
    Protected Overrides Function Save_Records() As Boolean
        Try
            ' Errors are shown before the state check, so the user sees marked fields even when
            ' the save is refused.
            ShowErrors()
            ' An Unchanged row has nothing to write and counts as a successful save. Added and
            ' Modified rows go on to the checks below.
            If Me._Reference_JournalDataRow.RowState <> DataRowState.Unchanged Then
                'Check for errors, correct them if necessary.
                If Me._Reference_JournalDataRow.HasErrors Then
                    ' HasErrors covers both row-level and column errors, and any one of them
                    ' blocks the save.
                    MessageBox.Show("The form has errors." & Environment.NewLine & "" & _
                                              "Save cannot be committed until all the errors on the form have been resolved.", _
                                              "Journal Reference has Errors", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If
                'Save changes
                If My.Application.CurrentProtocolManagerDataInstance.UpdateReference_Journal() Then
                    ' Success depends on the data instance's UpdateReference_Journal reporting
                    ' True.
                    Return True
                Else
                    ' A failed update shows the same wording as a validation failure.
                    MessageBox.Show("The form has errors." & Environment.NewLine & "" & _
                                             "Save cannot be committed until all the errors on the form have been resolved.", _
                                             "Journal has Errors", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            ' After an exception no Return runs, so the function yields False, the Boolean
            ' default.
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    'Get the form's change log information.
    Protected Overrides Function GetChangesString() As String
        Try
            ' Uses the text box rather than the row. For a short name of "Smith 2004" the message
            ' reads "...the journal reference 'Smith 2004'."; an empty box gives the generic
            ' sentence.
            If txtShortName.Text.Length > 0 Then
                Return "You have made changes to the journal reference '" & txtShortName.Text & "'."
            Else
                Return "You have made changes to this journal reference."
            End If
        Catch ex As Exception
            ' After an exception the function returns Nothing.
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Reports the GUID of the edited row, or Guid.Empty when no row was found or created, so
    ''' callers can tell a missing record from a real key.
    ''' </summary>
    Function Reference_Journal_GUID() As Guid
        Try
            If Me._Reference_JournalDataRow Is Nothing Then
                Return Guid.Empty
            Else
                Return Me._Reference_JournalDataRow.Journal_GUID
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

#End Region 'methods

End Class
End Namespace
