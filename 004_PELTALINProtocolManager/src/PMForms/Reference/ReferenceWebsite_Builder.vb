' Provides a Windows Forms editor for one website reference row in the shared Protocol Manager
' data set. Both constructors bind the text boxes and date pickers to the Reference_WebSite table
' through one binding source. They then either create a new row or look up an existing one by
' GUID, and filter the binding source to that GUID so the controls show only that row. The field
' _Reference_WebSiteDataRow is the state the other methods share: EndEdit commits pending edits to
' it, ShowErrors copies its column errors onto the error provider, and Save_Records checks its
' state and errors before asking the data instance to write the table.
Imports PELTALIN.ErrorModule

Namespace PMForms.Reference
Public Class ReferenceWebsite_Builder

#Region "   Declarations"
    ''' <summary>
    ''' The row being edited, set either by the AddingNew handler or by the GUID lookup; it stays
    ''' Nothing if construction failed before either step.
    ''' </summary>
    Private _Reference_WebSiteDataRow As PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.Reference_WebSiteRow
#End Region

#Region "   Public Methods"
    ''' <summary>
    ''' Opens the form on a brand new record. Bindings are set up first, then the AddingNew handler
    ''' is called directly to create and add the row, and only then is the filter built, because the
    ''' filter reads the GUID of the row that the handler just assigned.
    ''' </summary>
    Public Sub New()
        ' The base form is given the current data set and solution name before any controls exist.
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            Me.SetReference_WebSiteBindingSources()

            'Add New Record:
            Me.ReferenceWebSiteBindingSource_AddingNew(Me.ReferenceWebSiteBindingSource, New System.ComponentModel.AddingNewEventArgs)

            'This is a new website.
            Me.ReferenceWebSiteBindingSource.Filter = PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid( _
                    My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_GUIDColumn.ColumnName, _
                    _Reference_WebSiteDataRow.WebSite_GUID _
                )
        Catch ex As Exception
            ' The exception is logged and the form is still constructed, so the row field may be
            ' left Nothing.
            ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the form on an existing record identified by its GUID, using the same binding setup as
    ''' the new-record constructor.
    ''' </summary>
    Public Sub New(ByVal WebSite_GUID As Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            Me.SetReference_WebSiteBindingSources()

            'Get the website row.
            Me._Reference_WebSiteDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.FindByWebSite_GUID(WebSite_GUID)

            'Ensure loading... 
            If Me._Reference_WebSiteDataRow Is Nothing Then
                ' Thrown only so the catch below logs it; the filter step is skipped, leaving the
                ' binding source unfiltered.
                Throw New Exception("The website reference you are attempting to edit does not exist in the database you are connected to.")
            End If

            'Filter to this website.
            Me.ReferenceWebSiteBindingSource.Filter = PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid( _
                    My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_GUIDColumn.ColumnName, _
                    _Reference_WebSiteDataRow.WebSite_GUID _
                )

        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try

    End Sub
#End Region

#Region "   Events"
    ''' <summary>
    ''' Creates the row, gives it a fresh GUID, appends it to the table so its RowState becomes
    ''' Added, stamps both date pickers with the current time, and hands the row back as the binding
    ''' source's new object.
    ''' </summary>
    Private Sub ReferenceWebSiteBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles ReferenceWebSiteBindingSource.AddingNew
        Try
            'Setup.
            Me._Reference_WebSiteDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.NewReference_WebSiteRow
            ' The GUID must be set before the row is added, since the filter and
            ' FindByWebSite_GUID both key on this column.
            Me._Reference_WebSiteDataRow.WebSite_GUID = Guid.NewGuid

            'Add Row.
            My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.AddReference_WebSiteRow(Me._Reference_WebSiteDataRow)

            'Registered the viewed date as now
            Me.dtpDateViewed.Value = Now

            'Set date to current date.
            Me.dtpDate.Value = Now()

            'Set the row as the new object.
            e.NewObject = Me._Reference_WebSiteDataRow

        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows any formatting or parsing error from a binding next to its control; an empty ErrorText
    ''' clears that control's icon.
    ''' </summary>
    Private Sub ReferenceWebSiteBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles ReferenceWebSiteBindingSource.BindingComplete
        Try
            'Set Error Provider.
            Me.ReferenceWebSiteErrorProvider.SetError(e.Binding.Control, e.ErrorText)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
#End Region

#Region "   Private Methods"
    ''' <summary>
    ''' Points the binding source at the table by name inside the data set, then binds each
    ''' control's Text or Value to one column with formatting enabled.
    ''' </summary>
    Private Sub SetReference_WebSiteBindingSources()
        Try
            'Setup Tables.
            Me.ReferenceWebSiteBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.TableName
            Me.ReferenceWebSiteBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            'Setup Binding.
            Me.txtAuthors.DataBindings.Add(New System.Windows.Forms.Binding( _
                "Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_AuthorsColumn.ColumnName, True))

            Me.txtSiteName.DataBindings.Add(New System.Windows.Forms.Binding( _
                "Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_NameColumn.ColumnName, True))

            Me.txtOrganization.DataBindings.Add(New System.Windows.Forms.Binding( _
                "Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_OrganizationColumn.ColumnName, True))

            Me.txtShortName.DataBindings.Add(New System.Windows.Forms.Binding( _
                "Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_ShortNameColumn.ColumnName, True))

            Me.txtURL.DataBindings.Add(New System.Windows.Forms.Binding( _
                "Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_URLColumn.ColumnName, True))

            ' The date pickers write back to the row on validation, and show the current time when
            ' the column holds DBNull.
            Me.dtpDateViewed.DataBindings.Add(New System.Windows.Forms.Binding( _
                "Value", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_DateViewedColumn.ColumnName, True, DataSourceUpdateMode.OnValidation, Now))

            Me.dtpDate.DataBindings.Add(New System.Windows.Forms.Binding( _
                "Value", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_DateColumn.ColumnName, True, DataSourceUpdateMode.OnValidation, Now))

            Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding( _
                "Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_NotesColumn.ColumnName, True))
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Walks the row's columns that carry errors and places each message on the matching control.
    ''' The GUID column has no control, so its error is not shown, and any column not listed here is
    ''' ignored.
    ''' </summary>
    Private Sub ShowErrors()
        Try
            'Loop through errors.
            For Each DC As DataColumn In Me._Reference_WebSiteDataRow.GetColumnsInError

                'Set the error in the form.
                With My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite
                    Select Case DC.ColumnName
                        Case .WebSite_AuthorsColumn.ColumnName
                            Me.ReferenceWebSiteErrorProvider.SetError(Me.txtAuthors, Me._Reference_WebSiteDataRow.GetColumnError(DC))
                        Case .WebSite_DateColumn.ColumnName
                            Me.ReferenceWebSiteErrorProvider.SetError(Me.dtpDate, Me._Reference_WebSiteDataRow.GetColumnError(DC))
                        Case .WebSite_DateViewedColumn.ColumnName
                            Me.ReferenceWebSiteErrorProvider.SetError(Me.dtpDateViewed, Me._Reference_WebSiteDataRow.GetColumnError(DC))
                        Case .WebSite_GUIDColumn.ColumnName
                            'Do nothing.
                        Case .WebSite_NameColumn.ColumnName
                            Me.ReferenceWebSiteErrorProvider.SetError(Me.txtSiteName, Me._Reference_WebSiteDataRow.GetColumnError(DC))
                        Case .WebSite_NotesColumn.ColumnName
                            Me.ReferenceWebSiteErrorProvider.SetError(Me.txtNotes, Me._Reference_WebSiteDataRow.GetColumnError(DC))
                        Case .WebSite_OrganizationColumn.ColumnName
                            Me.ReferenceWebSiteErrorProvider.SetError(Me.txtOrganization, Me._Reference_WebSiteDataRow.GetColumnError(DC))
                        Case .WebSite_ShortNameColumn.ColumnName
                            Me.ReferenceWebSiteErrorProvider.SetError(Me.txtShortName, Me._Reference_WebSiteDataRow.GetColumnError(DC))
                        Case .WebSite_URLColumn.ColumnName
                            Me.ReferenceWebSiteErrorProvider.SetError(Me.txtURL, Me._Reference_WebSiteDataRow.GetColumnError(DC))
                    End Select
                End With

            Next DC
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub
#End Region

#Region "   Methods Implemented"
    ''' <summary>
    ''' Ends the row's pending edit so the values typed into the bound controls are committed to the
    ''' row and reflected in its RowState and errors.
    ''' </summary>
    Protected Overrides Sub EndEdit()
        Try
            Me._Reference_WebSiteDataRow.EndEdit()
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the row has no changes or the table update succeeds. It returns False when
    ''' the row has errors or the update reports failure. For example, a row made by the
    ''' parameterless constructor is Added, not Unchanged, so it always goes through the error check
    ''' and the update.
    ''' </summary>
    Protected Overrides Function Save_Records() As Boolean
        Try
            'Show Errors.
            Me.ShowErrors()

            'Check for Changes...
            If Not Me._Reference_WebSiteDataRow.RowState = DataRowState.Unchanged Then

                'If has errors do not save.
                If Me._Reference_WebSiteDataRow.HasErrors Then
                    ' HasErrors is True when either the row or any of its columns holds an error,
                    ' so the user is warned and nothing is written.
                    MessageBox.Show("The form has errors." & Environment.NewLine _
                        & "Save cannot be committed until all the errors on the form have been resolved.", _
                        "Website Reference has Errors", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If

                'Save changes to database.
                If My.Application.CurrentProtocolManagerDataInstance.UpdateReference_WebSite() Then
                    Return True
                Else
                    ' A failed update is reported with the same form-errors warning, and the
                    ' caller is told the save did not happen.
                    MessageBox.Show("The form has errors." & Environment.NewLine _
                        & "Save cannot be committed until all the errors on the form have been resolved.", _
                        "Website has Errors", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If

            End If

            ' An unchanged row counts as saved, so no database call is made.
            Return True

        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Builds the prompt about unsaved changes, quoting the short name when one has been entered
    ''' and using a generic wording otherwise.
    ''' </summary>
    Protected Overrides Function GetChangesString() As String
        Try
            If Me.txtShortName.Text.Length > 0 Then
                Return "You have made changes to the website reference '" & Me.txtShortName.Text & "'."
            Else
                Return "You have made changes to this website reference."
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function
#End Region

#Region "   Public Functions"
    ''' <summary>
    ''' Lets callers read the GUID of the edited row, for example after a new record has been saved;
    ''' it gives Guid.Empty when no row was set.
    ''' </summary>
    Public Function Reference_WebSite_GUID() As Guid
        Try
            If Me._Reference_WebSiteDataRow Is Nothing Then
                Return Guid.Empty
            Else
                Return Me._Reference_WebSiteDataRow.WebSite_GUID
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function
#End Region

End Class
End Namespace
