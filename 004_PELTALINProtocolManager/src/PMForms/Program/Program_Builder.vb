' A Windows Forms editor for one record of the Program table in the application's shared Protocol
' Manager dataset. Each constructor points _ProgramDataRow at a row, either a newly added one or
' an existing one found by GUID. It then binds the name, objective and description text boxes to
' that row through ProgramBindingSource and filters the source to the row's GUID. A contact
' control supplies the row's contact GUID. Column errors on the row and errors from the contact
' control are shown through an ErrorProvider and tab icons. EndEdit, Save_Records and
' GetChangesString override base-class hooks, and Save_Records checks the name before committing
' through UpdateProgram.
Option Explicit On
Imports PELTALIN.DataAccessModule
Imports System.Text.RegularExpressions
Imports PELTALIN.Utilities.DataViewTools
Namespace PMForms.Program
Public Class Program_Builder
    ''' <summary>
    ''' The row being edited. The filter, the error display, the save and Program_GUID all read it,
    ''' so each constructor must set it before they run.
    ''' </summary>
    Private _ProgramDataRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProgramRow

    Public Sub New()
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, _
                   My.Application.gbl_CurrentSolutionName)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            'Add any initialization after the InitializeComponent() call.
            SetProgramBindingSources()
            ' The AddingNew handler is called directly to create and add the new row. It must run
            ' after the bindings are set and before the filter, because the filter line reads the
            ' GUID that the handler stores in _ProgramDataRow.
            ProgramBindingSource_AddingNew(ProgramBindingSource, New System.ComponentModel.AddingNewEventArgs)

            ' Narrows the binding source to the row with this GUID, so the bound text boxes show
            ' only the record being edited.
            ProgramBindingSource.Filter = GetFilterStringByGuid("Program_GUID", Me._ProgramDataRow.Program_GUID)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try

    End Sub

    Public Sub New(ByVal Program_GUID As Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, _
                   My.Application.gbl_CurrentSolutionName)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            'Add any initialization after the InitializeComponent() call.
            Me._ProgramDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.FindByProgram_GUID(Program_GUID)
            If Me._ProgramDataRow Is Nothing Then
                ' The local Catch logs this exception, so the form is still built, but without
                ' bindings. _ProgramDataRow stays Nothing, and Program_GUID then returns
                ' Guid.Empty.
                Throw New Exception("The Program you are attempting to edit does not exist in the database you are connected to.")
            Else
                ' A row with no contact gets one from the contact control, and its GUID is written
                ' into the row, which counts as a dataset change. Otherwise the control loads the
                ' row's existing contact.
                If Me._ProgramDataRow.IsProgram_Contact_GUIDNull Then
                    Me._ProgramDataRow.Program_Contact_GUID = Me.pmcContactControl.AddNewLU_Contact
                Else
                    Me.pmcContactControl.SetLU_Contact_GUID(Me._ProgramDataRow.Program_Contact_GUID)
                End If
            End If
            SetProgramBindingSources()

            ProgramBindingSource.Filter = GetFilterStringByGuid("Program_GUID", Me._ProgramDataRow.Program_GUID)


        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try

    End Sub

#Region " Protected and Private Methods "

    ''' <summary>
    ''' Initializes the program.
    ''' </summary>
    Private Sub ProgramBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles ProgramBindingSource.AddingNew
        Try
            ' A new row gets a fresh GUID, an empty name and a new contact. It is added to the
            ' table before it is handed back as e.NewObject. The empty name fails the name check
            ' in Save_Records until the user types one.
            Me._ProgramDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.NewProgramRow()
            Me._ProgramDataRow.Program_GUID = System.Guid.NewGuid
            Me._ProgramDataRow.Program_Name = ""
            Me._ProgramDataRow.Program_Contact_GUID = Me.pmcContactControl.AddNewLU_Contact
            My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.AddProgramRow(Me._ProgramDataRow)
            e.NewObject = Me._ProgramDataRow
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

    ''' <summary>
    ''' Runs after each push or pull of a bound value. An empty ErrorText clears the control's error
    ''' mark.
    ''' </summary>
    Private Sub ProgramBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles ProgramBindingSource.BindingComplete
        Try
            'Set the error text (if any) for the control in the ErrorProvider.
            Me.ProgramErrorProvider.SetError(e.Binding.Control, e.ErrorText)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Switching tabs refreshes the error icons and tooltips on the tabs.
    ''' </summary>
    Private Sub tbcProgramProperties_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbcProgramProperties.SelectedIndexChanged
        Try
            ShowTabErrors()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the various Program binding sources and their filters. This must be called when a record is added, loaded or inserted.
    ''' </summary>
    Private Sub SetProgramBindingSources()
        Try
            ' Each call adds new Binding objects to the three text boxes. Windows Forms rejects a
            ' second binding on the same property, so each constructor calls this only once.
            Me.ProgramBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.TableName
            Me.ProgramBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
            txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProgramBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_NameColumn.ColumnName, True))
            txtObjective.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProgramBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_ObjectiveColumn.ColumnName, True))
            txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProgramBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_DescriptionColumn.ColumnName, True))
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the errors.
    ''' </summary>
    Private Sub ShowErrors()
        Try

            ' Only columns that carry error text are returned. Only the name column is routed to
            ' the ErrorProvider. The other cases have no body, and description and objective
            ' errors show up as tab icons through ShowTabErrors.
            Dim tmpColumns As DataColumn() = Me._ProgramDataRow.GetColumnsInError
            For Each tmpColumn As DataColumn In tmpColumns
                With My.Application.CurrentProtocolManagerDataInstance.DataSet.Program
                    Select Case tmpColumn.ColumnName
                        Case .Program_Contact_GUIDColumn.ColumnName
                        Case .Program_DescriptionColumn.ColumnName
                        Case .Program_GUIDColumn.ColumnName
                        Case .Program_NameColumn.ColumnName
                            Me.ProgramErrorProvider.SetError(Me.txtName, Me._ProgramDataRow.GetColumnError(tmpColumn))
                        Case .Program_ObjectiveColumn.ColumnName
                    End Select
                End With
            Next

            ShowTabErrors()

        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the tab errors.
    ''' </summary>
    Private Sub ShowTabErrors()
        Try
            ' GetColumnError returns an empty string when there is no error, hence the Length
            ' test. ImageIndex 0 marks the tab with the list's first image, and -1 removes the
            ' image.
            If Me._ProgramDataRow.GetColumnError(My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_DescriptionColumn).Length > 0 Then
                Me.tabDescription.ImageIndex = 0
                Me.tabDescription.ToolTipText = Me._ProgramDataRow.GetColumnError(My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_DescriptionColumn)
            Else
                Me.tabDescription.ImageIndex = -1
                Me.tabDescription.ToolTipText = Nothing
            End If

            If Me._ProgramDataRow.GetColumnError(My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_ObjectiveColumn).Length > 0 Then
                Me.tabObjective.ImageIndex = 0
                Me.tabObjective.ToolTipText = Me._ProgramDataRow.GetColumnError(My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_ObjectiveColumn)
            Else
                Me.tabObjective.ImageIndex = -1
                Me.tabObjective.ToolTipText = Nothing
            End If

            ' Contact errors come from the contact control itself, not from the Program row.
            If Me.pmcContactControl.HasErrors Then
                Me.tabContact.ImageIndex = 0
                Me.tabContact.ToolTipText = Me.pmcContactControl.GetErrorString
            Else
                Me.tabContact.ImageIndex = -1
                Me.tabContact.ToolTipText = Nothing
            End If

        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Ends the edit.
    ''' </summary>
    Protected Overrides Sub EndEdit()
        Try
            ' The contact control is committed first. The binding source then pushes any pending
            ' text-box edits into the row, so HasChanges and the row errors reflect what is on
            ' screen.
            Me.pmcContactControl.EndEdit()
            Me.ProgramBindingSource.EndEdit()

        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the Program information to the dataset. Shows an error file if an error occurs.
    ''' </summary>
    Protected Overrides Function Save_Records() As Boolean
        Try
            ' Error marks are refreshed before the checks, so they update even when the save is
            ' refused.
            Me.ShowErrors()

            ' The first character must be a letter or digit, and the rest may be letters, digits,
            ' parentheses, underscore, hyphen or space. For example, "Trial 2 (B)" passes, while
            ' "_Trial" and an empty name fail.
            Dim reg As New Regex("^[a-zA-Z0-9][a-zA-Z0-9()_\- ]*$")
            If Not reg.IsMatch(Me.txtName.Text) Then
                MsgBox("Names must only contain alphanumeric, space, -, or _ characters." & _
                        ControlChars.NewLine & "Also, names must begin with an alphanumeric character.", _
                        MsgBoxStyle.Information, "Program Builder")
                Return False
            End If

            ' With no pending changes, the method returns True without calling UpdateProgram.
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.HasChanges Then
                ' Or evaluates both sides, so the contact control's HasErrors is queried even when
                ' the row already has errors.
                If Me._ProgramDataRow.HasErrors Or Me.pmcContactControl.HasErrors Then
                    MessageBox.Show("The form has errors." + Environment.NewLine + _
                                    "Save cannot be committed until all the errors on the form " + _
                                    "have been resolved.", "Program has Errors", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                ElseIf My.Application.CurrentProtocolManagerDataInstance.UpdateProgram Then
                    Return True
                Else
                    MessageBox.Show("The form has errors." + Environment.NewLine + _
                                    "Save cannot be committed until all the errors on the form " + _
                                    "have been resolved.", "Program has Errors", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            End If
            Return True
        Catch ex As Exception
            ' After logging, the function ends without a Return, so Visual Basic yields False and
            ' the save counts as failed.
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Gets the changes string.
    ''' </summary>
    ''' <returns>System.String.</returns>
    Protected Overrides Function GetChangesString() As String
        Try
            ' Quotes the current text box value, so unsaved edits to the name appear in the
            ' message. On an exception the function returns Nothing.
            If Me.txtName.Text.Length > 0 Then
                Return "You have made changes to the Program '" + Me.txtName.Text + "'."
            End If
            Return "You have made changes to this Program."
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

#End Region

#Region " Public Properties "

    Public ReadOnly Property Program_GUID() As System.Guid
        Get
            Try
                ' Empty when no row was set, for example after the GUID lookup in the constructor
                ' found nothing.
                If Me._ProgramDataRow Is Nothing Then
                    Return System.Guid.Empty
                Else
                    Return Me._ProgramDataRow.Program_GUID
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
    End Property

#End Region


End Class
End Namespace
