' Shows and edits one journal reference row from the application's shared data set. The
' constructor finds the row by its GUID, then binds the text boxes to the whole Reference_Journal
' table through one binding source, and finally filters that source down to the row's GUID. The
' row must be found before binding and filtering, and the data source must be set before the
' filter. Every step catches and logs its own exceptions, so creating or loading the form never
' throws to the caller.
Option Explicit On

Imports PELTALIN.Utilities.DataViewTools
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess

Namespace PMForms.Reference
Public Class ReferenceJournal_Properties
    ''' <summary>
    ''' Holds the row found in the constructor; here it only supplies the GUID for the filter, and
    ''' it stays Nothing when the lookup fails.
    ''' </summary>
    Private _Reference_JournalDataRow As PMDataSet.Reference_JournalRow

    ''' <summary>
    ''' Journal_GUID must be the key of a row already loaded in the current data set; an unknown key
    ''' leaves the form without bindings.
    ''' </summary>
    Public Sub New(ByVal Journal_GUID As Guid)
        InitializeComponent()

        ' One Try covers the lookup, the bindings and the filter, so a failure at any step leaves
        ' the form partly set up rather than failing to construct.
        Try
            ' Set row based on key passed in
            _Reference_JournalDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet. _
                                        Reference_Journal. _
                                        FindByJournal_GUID(Journal_GUID)

            ' This throw is caught below, so the constructor still returns normally and the binding
            ' and filter lines after it are skipped; no other journal is shown.
            If _Reference_JournalDataRow Is Nothing Then
                Throw New Exception("The journal reference you are attempting to edit does not exist in the database you are connected to.")
            End If

            ' Binding comes before the filter because the filter only has rows to narrow once the
            ' data source and data member are assigned.
            Call SetReference_JournalBindingSources()

            ' Set binding source's filter.
            ReferenceJournalBindingSource.Filter = GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance. _
                                                                         DataSet.Reference_Journal. _
                                                                         Journal_GUIDColumn.ColumnName, _
                                                                         _Reference_JournalDataRow.Journal_GUID)

        Catch ex As Exception
            ' Also receives the not-found exception thrown above, so a missing journal is reported
            ' through the same logging path as any other fault.
            LogExceptionInFormNew(ex, False)
        End Try

    End Sub

    ''' <summary>
    ''' Prefixes the title with the solution name, so a form titled "Journal" in solution "Alpha"
    ''' reads "Alpha | Journal".
    ''' </summary>
    Private Sub ReferenceJournal_Builder_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' Add Solution name to the form
            Me.Text = My.Application.gbl_CurrentSolutionName & " | " & Me.Text
        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Binds eight text boxes to columns of the table through the shared binding source, so edits
    ''' go into the matching row of the application's data set in memory. Call it only once, since
    ''' binding a control's Text property a second time throws.
    ''' </summary>
    Private Sub SetReference_JournalBindingSources()
        Try
            ' Set up the binding source for the main form
            Me.ReferenceJournalBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet. _
                                                          Reference_Journal. _
                                                          TableName
            ' DataMember names the table inside the data set, so the source lists
            ' Reference_Journal rows rather than the data set's tables.
            Me.ReferenceJournalBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            ' Text boxes
            Me.txtShortName.DataBindings.Add(New Binding("Text", _
                                                         Me.ReferenceJournalBindingSource, _
                                                         My.Application.CurrentProtocolManagerDataInstance.DataSet. _
                                                         Reference_Journal. _
                                                         Journal_ShortNameColumn.ColumnName, True))

            Me.txtAuthors.DataBindings.Add(New Binding("Text", _
                                                       Me.ReferenceJournalBindingSource, _
                                                       My.Application.CurrentProtocolManagerDataInstance.DataSet. _
                                                       Reference_Journal. _
                                                       Journal_AuthorsColumn.ColumnName, True))

            Me.txtArticleTitle.DataBindings.Add(New Binding("Text", _
                                                            Me.ReferenceJournalBindingSource, _
                                                            My.Application.CurrentProtocolManagerDataInstance.DataSet. _
                                                            Reference_Journal. _
                                                            Journal_ArticleTitleColumn.ColumnName, True))

            Me.txtJournalTitle.DataBindings.Add(New Binding("Text", _
                                                            Me.ReferenceJournalBindingSource, _
                                                            My.Application.CurrentProtocolManagerDataInstance.DataSet. _
                                                            Reference_Journal. _
                                                            Journal_TitleColumn.ColumnName, True))
            Me.txtPublicationDate.DataBindings.Add(New Binding("Text", _
                                                            Me.ReferenceJournalBindingSource, _
                                                            My.Application.CurrentProtocolManagerDataInstance.DataSet. _
                                                            Reference_Journal. _
                                                            Journal_PublicationDateColumn.ColumnName, True))

            Me.txtVolume.DataBindings.Add(New Binding("Text", _
                                                      Me.ReferenceJournalBindingSource, _
                                                      My.Application.CurrentProtocolManagerDataInstance.DataSet. _
                                                      Reference_Journal. _
                                                      Journal_VolumeNumberColumn.ColumnName, True))

            Me.txtPages.DataBindings.Add(New Binding("Text", _
                                                     Me.ReferenceJournalBindingSource, _
                                                     My.Application.CurrentProtocolManagerDataInstance.DataSet. _
                                                     Reference_Journal. _
                                                     Journal_PagesColumn.ColumnName, True))

            Me.txtNotes.DataBindings.Add(New Binding("Text", _
                                                     Me.ReferenceJournalBindingSource, _
                                                     My.Application.CurrentProtocolManagerDataInstance.DataSet. _
                                                     Reference_Journal. _
                                                     Journal_NotesColumn.ColumnName, True))
        Catch ex As Exception
            ' When this catches an error, bindings added before the failing line stay in place and
            ' the later text boxes stay unbound.
            LogExceptionInFunction(ex, False)
        End Try
    End Sub
End Class
End Namespace
