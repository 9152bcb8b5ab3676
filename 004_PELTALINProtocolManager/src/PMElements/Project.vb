' Shared entry points for the Project screens: each opens a Project form, reads how it was closed
' and turns that into a return value for the caller. Creating, editing and protocol selection run
' as modal dialogs, while the properties form is shown modeless. All methods work on the dataset
' held by My.Application.CurrentProtocolManagerDataInstance, and deletion marks the row, then
' saves through UpdateProject. Exceptions are passed to the ER logging calls; if that call
' returns, the function reaches End Function and yields its default value (Guid.Empty or False).
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.Utilities
Imports PELTALIN.Utilities.DataViewTools
Imports PELTALIN.ProtocolManager.PMForms.Project
Imports ER = PELTALIN.ErrorModule.ExceptionHandling

Namespace PMElements
    Public MustInherit Class Project
        Inherits AbstractElement
#Region " Public Shared Methods "

			''' <summary>
			''' Creates a new Project.
			''' </summary>
			''' <returns>The GUID of the newly create Project.</returns>
			''' <remarks></remarks>
        Public Shared Function NewProject() As System.Guid
            ' The form is created outside the Try so the Finally block can dispose it on every
            ' exit path, including the early return when no Program exists.
            Dim theForm As New Project_Builder
            Try
                ''make sure there is at least one program before they can make a project
                If My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Rows.Count < 1 Then
                    ' When the Program table has zero rows the builder is never shown, and
                    ' Guid.Empty is returned, the same value a cancelled dialog gives.
                    MessageBox.Show("Projects cannot be created if there are no existing Programs in the database.", "No Programs", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return Guid.Empty
                End If
                Select Case theForm.ShowDialog()
                    Case DialogResult.OK
                        ' Project_GUID is read after ShowDialog returns but before the Finally
                        ' disposes the form, so the value is still available here.
                        Return theForm.Project_GUID
                    Case DialogResult.Cancel
                        Return Guid.Empty
                End Select
            Catch ex As System.Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            Finally
                theForm.Dispose()
            End Try
        End Function

			''' <summary>
			''' Edits a existing Project.
			''' </summary>
			''' <param name="Project_GUID">The Project to be edited.</param>
			''' <returns>True if OK is pressed, False if the form is canceled.</returns>
			''' <remarks></remarks>
        Public Shared Function EditProject(ByVal Project_GUID As System.Guid) As Boolean
            Try
                ' A dialog result other than OK or Cancel leaves the Select without a Return, so
                ' the function yields False.
                Using theForm As New Project_Builder(Project_GUID)
            Select Case theForm.ShowDialog()
                    Case DialogResult.OK
                        Return True
                    Case DialogResult.Cancel
                        Return False
                End Select
                End Using
            Catch ex As Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Function

			''' <summary>
			''' Create a New Project and have a given Program's GUID entered in to the dropdown menu.
			''' </summary>
			''' <param name="Program_GUID"></param>
			''' <returns></returns>
			''' <remarks></remarks>
        Public Shared Function NewProjectSuggestProgram(ByVal Program_GUID As System.Guid) As System.Guid
            Dim theForm As New Project_Builder
            Try
                ' SuggestProgram has to run before ShowDialog, because the modal call blocks until
                ' the user closes the form.
                theForm.SuggestProgram(Program_GUID)
                Select Case theForm.ShowDialog()
                    Case DialogResult.OK
                        Return theForm.Project_GUID
                    Case DialogResult.Cancel
                        Return Guid.Empty
                End Select
            Catch ex As System.Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            Finally
                theForm.Dispose()
            End Try
        End Function

			''' <summary>
			''' Edit the Protocols (MM_Project_Protocol) of a Project.
			''' </summary>
			''' <param name="Project_GUID">The GUID of the Project to edit its Protocols.</param>
			''' <returns>True if Ok is pressed; false if Cancel is pressed.</returns>
			''' <remarks></remarks>
        Public Shared Function EditProtocolsInProject(ByVal Project_GUID As System.Guid) As Boolean
            Try
                ' Opens the selector for this Project's MM_Project_Protocol links; the return
                ' value only reports which button closed it.
                Using theForm As New Project_ProtocolSelector(Project_GUID)
            Select Case theForm.ShowDialog()
                Case DialogResult.OK
                    Return True
                Case DialogResult.Cancel
                    Return False
            End Select
                End Using
        Catch ex As Exception
            Call ER.LogExceptionFromFormLaunch(ex, False)
        End Try
        End Function

        Public Shared Function DeleteProject(ByVal Project_GUID As System.Guid) As Boolean
            Dim theMsg As String = ""
            Try
                ' Collects the Protocol GUIDs linked to this Project by matching
                ' MM_Project_Protocol rows on the Project column and reading their Protocol
                ' column.
                Dim RelatedGUIDs As List(Of Guid) = RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Project_Protocol, My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Project_Protocol.MM_Project_GUIDColumn.ColumnName, Project_GUID, My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Project_Protocol.MM_Protocol_GUIDColumn.ColumnName)
                ' The link count picks the wording: 1 gives "references to 1 Protocol.", 3 gives
                ' "references to 3 Protocols.", and 0 falls through to the plain confirmation.
                If RelatedGUIDs.Count = 1 Then
                    theMsg = "This Project contains references to " & RelatedGUIDs.Count.ToString & " Protocol." & Environment.NewLine & _
                            "This relationship will be deleted as well." & Environment.NewLine & Environment.NewLine & _
                            "Are you sure you would like to delete this Project?"
                ElseIf RelatedGUIDs.Count > 1 Then
                    theMsg = "This Project contains references to " & RelatedGUIDs.Count.ToString & " Protocols." & Environment.NewLine & _
                            "These relationships will be deleted as well." & Environment.NewLine & Environment.NewLine & _
                            "Are you sure you would like to delete this Project?"
                Else

                    theMsg = "Are you sure you would like to delete this Project?"

                End If
                ' Button2 makes No the default button, so pressing Enter does not delete.
                Select Case MessageBox.Show(theMsg, "Delete Project", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    Case DialogResult.Yes
                        ' After ProjectMarkDeleted, the result of UpdateProject becomes the return
                        ' value, so the caller gets what the save reports rather than a plain True
                        ' for Yes.
                        ProjectMarkDeleted(Project_GUID)
                return My.Application.CurrentProtocolManagerDataInstance.UpdateProject()
                    Case DialogResult.No
                        Return False
                End Select
            Catch ex As Exception
                Call ER.LogExceptionInFunction(ex, False)
            End Try
        End Function
        Public Shared Sub ShowProjectProperties(ByVal Project_GUID As System.Guid)
            Try
                ' The properties form is shown modeless and not disposed here; the method returns
                ' as soon as the form is displayed.
                Dim thePropForm As New Project_Properties(Project_GUID)
                thePropForm.Show()
            Catch ex As Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Sub
#End Region
    End Class
End Namespace
