' Shows the details of one project on a form: the constructor finds the project row by its GUID,
' binds the text boxes to the Project and Program tables and then filters each binding source down
' to this project and its program. The contact control gets the project's contact GUID. Load then
' puts the current solution name in front of the title.
Namespace PMForms.Project
Public Class Project_Properties

    ''' <summary>
    ''' Row found in the constructor; later steps read the project, program and contact GUIDs from
    ''' it.
    ''' </summary>
    Private _ProjectDataRow As PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProjectRow

    Public Sub New(ByVal Project_GUID As Guid)
        InitializeComponent()
        Try
            ' On a typed dataset, a lookup by key returns Nothing when no row has that GUID.
            _ProjectDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Project.FindByProject_GUID(Project_GUID)
            If _ProjectDataRow Is Nothing Then
                ' Thrown so a missing project reaches the catch below and is logged there instead
                ' of leaving the constructor; no bindings are set, so no other project is shown.
                Throw New Exception("The Project you are attempting to view does not exist in the database you are connected to.")
            End If
            ' The bindings cover whole tables at first; the two Filter lines below narrow them to
            ' single rows.
            SetProjectBindingSources()
            pmcContactControl.SetLU_Contact_GUID(_ProjectDataRow.Project_Contact_GUID)
            Me.ProjectBindingSource.Filter = PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid("Project_GUID", _ProjectDataRow.Project_GUID)
            ' The filter uses the project's program GUID, so txtProgramName shows the program that
            ' owns this project.
            ProgramBindingSource.Filter = PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_GUIDColumn.ColumnName, _ProjectDataRow.Project_Program_GUID)
        Catch ex As Exception
            ' Errors are logged and the form is still created, so it may open only partly set up.
            PELTALIN.ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try

    End Sub

    Private Sub Project_Builder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' For example, solution "Alpha" and title "Project" give "Alpha | Project".
            Me.Text = My.Application.gbl_CurrentSolutionName & " | " & Me.Text
        Catch ex As Exception
            PELTALIN.ErrorModule.ExceptionHandling.LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

    Private Sub SetProjectBindingSources()
        Try

            Me.ProjectBindingSource.DataMember = "Project"
            Me.ProjectBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            Me.ProgramBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.TableName
            Me.ProgramBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            ' Formatting is enabled, and each text box shows the current row of its filtered
            ' binding source.
            Me.txtProjectName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectBindingSource, "Project_Name", True))
            Me.txtProgramName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProgramBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_NameColumn.ColumnName, True))
            Me.txtObjective.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectBindingSource, "Project_Objective", True))
            Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectBindingSource, "Project_Description", True))
        Catch ex As Exception
            ' Errors are logged here rather than passed up, so the constructor still goes on to
            ' apply the filters.
            PELTALIN.ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Sub

    Private Sub txtProjectName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProjectName.TextChanged

    End Sub
End Class
End Namespace
