Option Explicit On
Imports PELTALIN.DataAccessModule
Imports System.Text.RegularExpressions
Imports PELTALIN.Utilities.DataViewTools
Namespace PMForms.Project
''' <summary>
''' Dialog for creating or editing one Project row in the shared dataset, with its program and
''' contact; the bound controls always show the single row held in _ProjectDataRow.
''' </summary>
Public Class Project_Builder

    ''' <summary>
    ''' The one Project row this form edits. It stays Nothing on a new form when no program exists,
    ''' or on an edit form whose GUID lookup failed, and Project_GUID then returns Guid.Empty.
    ''' </summary>
    Private _ProjectDataRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProjectRow

    ''' <summary>
    ''' Creates a new project. The row is built in ProjectBindingSource_AddingNew; with no program
    ''' in the database no row is added (NewProject refuses before showing the form).
    ''' </summary>
    Public Sub New()
        ' Both constructors hand the base form the shared dataset that the bindings and the
        ' AddingNew handler work on.
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, _
                   My.Application.gbl_CurrentSolutionName)
        InitializeComponent()
        Try
            ' The bindings come first, so the filter below has a bound table to narrow.
            SetProjectBindingSources()
            ' The AddingNew handler reads Program.Rows(0), which would throw on an empty Program
            ' table.
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Rows.Count > 0 Then
                ' The handler is called directly and its event args are dropped; it adds the row
                ' to the Project table itself.
                ProjectBindingSource_AddingNew(ProjectBindingSource, New System.ComponentModel.AddingNewEventArgs)
                ' The filter leaves just the new row in the binding source, so the controls show
                ' it.
                ProjectBindingSource.Filter = GetFilterStringByGuid("Project_GUID", Me._ProjectDataRow.Project_GUID)
            End If
        Catch ex As Exception
            ' A failure above is logged and the form is still created, possibly only partly bound.
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens an existing project for editing; no row is added.
    ''' </summary>
    Public Sub New(ByVal Project_GUID As Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, _
                   My.Application.gbl_CurrentSolutionName)
        InitializeComponent()
        Try
            Me._ProjectDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Project.FindByProject_GUID(Project_GUID)
            If Me._ProjectDataRow Is Nothing Then
                Throw New Exception("The Project you are attempting to edit does not exist in the database you are connected to.")
            ElseIf Me._ProjectDataRow.IsProject_Contact_GUIDNull Then
                Me._ProjectDataRow.Project_Contact_GUID = Me.pmcContactControl.AddNewLU_Contact
            Else
                Me.pmcContactControl.SetLU_Contact_GUID(Me._ProjectDataRow.Project_Contact_GUID)
            End If
            ' The contact is settled before binding; the filter then narrows the binding source to
            ' this project's row.
            SetProjectBindingSources()
            ProjectBindingSource.Filter = GetFilterStringByGuid("Project_GUID", Me._ProjectDataRow.Project_GUID)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

#Region " Protected and Private Methods "

    Private Sub ProjectBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles ProjectBindingSource.AddingNew
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                Me._ProjectDataRow = .Project.NewProjectRow()
                Me._ProjectDataRow.Project_GUID = System.Guid.NewGuid
                Me._ProjectDataRow.Project_Name = ""
                ' The first program is preselected; SuggestProgram replaces it.
                Me._ProjectDataRow.Project_Program_GUID = CType(.Program.Rows(0), ProtocolManagerDataAccess.PMDataSet.ProgramRow).Program_GUID
                ' Each new project gets a fresh contact from the contact control, and its GUID is
                ' stored on the row at once.
                Me._ProjectDataRow.Project_Contact_GUID = Me.pmcContactControl.AddNewLU_Contact
                .Project.AddProjectRow(Me._ProjectDataRow)
            End With
            e.NewObject = Me._ProjectDataRow
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub ProjectBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles ProjectBindingSource.BindingComplete
        Try
            ' An empty ErrorText, as a successful binding gives, clears any earlier mark on that
            ' control.
            Me.ProjectErrorProvider.SetError(e.Binding.Control, e.ErrorText)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the name, program, objective and description controls; call once per form.
    ''' </summary>
    Private Sub SetProjectBindingSources()
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                ' Programs go through their own binding source sorted by name. The combo shows
                ' names and holds GUIDs, so the SelectedValue binding below writes
                ' Project_Program_GUID.
                Me.ProgramBindingSource.DataMember = .Program.TableName
                Me.ProgramBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
                Me.ProgramBindingSource.Sort = .Program.Program_NameColumn.ColumnName
                Me.cboProgram.DataSource = Me.ProgramBindingSource
                Me.cboProgram.DisplayMember = .Program.Program_NameColumn.ColumnName
                Me.cboProgram.ValueMember = .Program.Program_GUIDColumn.ColumnName
                ' DataMember is given before DataSource, so the source resolves straight to the
                ' Project table.
                Me.ProjectBindingSource.DataMember = .Project.TableName
                Me.ProjectBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
                ' Formatting is on (True), so DBNull columns show as empty text. A second call
                ' would bind the same properties again, which Windows Forms rejects with an
                ' exception that the Catch logs.
                txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectBindingSource, .Project.Project_NameColumn.ColumnName, True))
                cboProgram.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProjectBindingSource, .Project.Project_Program_GUIDColumn.ColumnName, True))
                txtObjective.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectBindingSource, .Project.Project_ObjectiveColumn.ColumnName, True))
                txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectBindingSource, .Project.Project_DescriptionColumn.ColumnName, True))
            End With
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Protected Overrides Sub EndEdit()
        Try
            ' The contact control commits its own edits first. The project binding source then
            ' pushes pending control values into the row, so HasChanges sees them.
            Me.pmcContactControl.EndEdit()
            Me.ProjectBindingSource.EndEdit()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the name and writes the project through UpdateProject.
    ''' </summary>
    Protected Overrides Function Save_Records() As Boolean
        Try
            ' This is the same rule as in Method_Builder: a letter or digit first, then letters,
            ' digits, parentheses, underscores, hyphens or spaces. "Field Trial 2" passes, while
            ' "-trial" and an empty name fail.
            Dim reg As New Regex("^[a-zA-Z0-9][a-zA-Z0-9()_\- ]*$")
            If Not reg.IsMatch(Me.txtName.Text) Then
                MsgBox("Names must only contain alphanumeric, space, -, or _ characters." & _
                        ControlChars.NewLine & "Also, names must begin with an alphanumeric character.", _
                        MsgBoxStyle.Information, "Project Builder")
                Return False
            End If
            ' With nothing pending, the save succeeds without UpdateProject. Or checks both
            ' HasErrors, and OrElse calls UpdateProject only when both are False. A failed
            ' UpdateProject shows the same errors message.
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.HasChanges Then
                If Me._ProjectDataRow.HasErrors Or Me.pmcContactControl.HasErrors _
                   OrElse Not My.Application.CurrentProtocolManagerDataInstance.UpdateProject Then
                    MessageBox.Show("The form has errors." + Environment.NewLine + _
                                    "Save cannot be committed until all the errors on the form " + _
                                    "have been resolved.", "Project has Errors", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            End If
            ' True covers both a completed save and a save with nothing to write.
            Return True
        Catch ex As Exception
            ' After logging, the default False is returned.
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    Protected Overrides Function GetChangesString() As String
        Try
            If Me.txtName.Text.Length > 0 Then
                Return "You have made changes to the Project '" + Me.txtName.Text + "'."
            End If
            Return "You have made changes to this Project."
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

#End Region

#Region " Public Properties "

    ''' <summary>
    ''' Puts the given program into the program dropdown of the new project.
    ''' </summary>
    Public Sub SuggestProgram(ByVal Program_GUID As Guid)
        Try
            ' An unknown GUID, or a missing row, is ignored. The check only asks for a row, so it
            ' also changes the program of a project opened for editing.
            If Me._ProjectDataRow IsNot Nothing AndAlso _
               My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.FindByProgram_GUID(Program_GUID) IsNot Nothing Then
                ' The row gets the GUID and the combo is moved to show it.
                Me._ProjectDataRow.Project_Program_GUID = Program_GUID
                Me.cboProgram.SelectedValue = Program_GUID
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Public ReadOnly Property Project_GUID() As System.Guid
        Get
            Try
                ' Guid.Empty is returned when no row was built or found.
                If Me._ProjectDataRow Is Nothing Then
                    Return System.Guid.Empty
                Else
                    Return Me._ProjectDataRow.Project_GUID
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
    End Property

#End Region

End Class
End Namespace
