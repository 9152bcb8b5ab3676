' Shared entry points to create, edit, delete and show Program elements, either through the
' Program builder and properties forms or through the current data instance's DataSet. Create and
' edit pass the dialog outcome back to the caller as a GUID or a Boolean. Delete follows the links
' from Program to its Projects and from those Projects to Protocols to build its warning text.
' After confirmation it marks the Program deleted and saves through the data instance. Exceptions
' are logged rather than rethrown, so a failing call returns the default value of its return type.
Imports PELTALIN.ErrorModule

Namespace PMElements

    Public MustInherit Class Program
        Inherits AbstractElement

        ''' <summary>
        ''' Only OK yields the builder's Program_GUID and Cancel yields Guid.Empty; any other dialog
        ''' result falls past the Select to the default return value.
        ''' </summary>
        Public Shared Function NewProgram() As Guid
            'open the Program builder to create a new Program Element
            Dim ProgramBuilderForm As New PMForms.Program.Program_Builder
            Try
                Select Case ProgramBuilderForm.ShowDialog
                    Case Windows.Forms.DialogResult.OK
                        Return ProgramBuilderForm.Program_GUID
                    Case Windows.Forms.DialogResult.Cancel
                        Return Guid.Empty
                End Select
            Catch ex As Exception
                LogExceptionFromFormLaunch(ex)
            Finally
                ' Finally runs after the Return expression has been evaluated, so Program_GUID is
                ' read before the form is disposed.
                ProgramBuilderForm.Dispose()
            End Try
        End Function

        Public Shared Function EditProgram(ByVal Program_Guid As Guid) As Boolean
            'Open the Program Builder to edit a Program Element
            Try
                ' The Using block disposes the form on every exit, including the Returns inside
                ' it.
                Using ProgramBuilderForm As New PMForms.Program.Program_Builder(Program_Guid)
                Select Case ProgramBuilderForm.ShowDialog
                    Case Windows.Forms.DialogResult.OK
                        Return True
                    Case Windows.Forms.DialogResult.Cancel
                        Return False
                End Select
                End Using
            Catch ex As Exception
                LogExceptionFromFormLaunch(ex)
            End Try
        End Function

        Public Shared Function DeleteProgram(ByVal Program_Guid As Guid) As Boolean
            'Mark the Program as deleted and update the Program table
            Try
                Dim ParentProjectGuids As List(Of Guid), ResultantProjectProtocolGuids As List(Of Guid)
                ' First hop: rows of the Project table whose program column equals Program_Guid,
                ' returned as their Project GUIDs.
                ParentProjectGuids = Utilities.RelationshipTools.GetRelatedGUIDs( _
                        My.Application.CurrentProtocolManagerDataInstance.DataSet.Project, _
                        My.Application.CurrentProtocolManagerDataInstance.DataSet.Project.Project_Program_GUIDColumn.ColumnName, _
                        Program_Guid, _
                        My.Application.CurrentProtocolManagerDataInstance.DataSet.Project.Project_GUIDColumn.ColumnName)
                ' Second hop: those Project GUIDs are looked up in the MM_Project_Protocol link
                ' table to get Protocol GUIDs, using the Union option.
                ResultantProjectProtocolGuids = Utilities.RelationshipTools.GetRelatedGUIDs( _
                            My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Project_Protocol, _
                            My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Project_Protocol.MM_Project_GUIDColumn.ColumnName, _
                            ParentProjectGuids, _
                            My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Project_Protocol.MM_Protocol_GUIDColumn.ColumnName, _
                            Utilities.RelationshipTools.VennArgVar.Union)

                Dim Message As String = ""

                ' The count only chooses the wording; for example, 3 linked protocols gives the
                ' plural text "referenced by 3 Protocols".
                If ResultantProjectProtocolGuids.Count = 1 Then
                    'We need to warn the user that this will delete the Program's Project that is being used in a Protocol
                    Message = "This Program contains an Project that is being referenced by " & ResultantProjectProtocolGuids.Count.ToString & " Protocol." _
                        & Environment.NewLine _
                        & "All Projects in this Program and this Protocol relationship will be deleted as well." _
                            & Environment.NewLine _
                            & Environment.NewLine _
                        & "Are you sure you would like to delete the Program?"
                ElseIf ResultantProjectProtocolGuids.Count > 1 Then
                    Message = "This Program contains Projects that are being referenced by " & ResultantProjectProtocolGuids.Count.ToString & " Protocols." _
                        & Environment.NewLine _
                        & "All Projects in this Program and these Protocol relationships will be deleted as well." _
                            & Environment.NewLine _
                            & Environment.NewLine _
                        & "Are you sure you would like to delete the Program?"
                Else
                    'No Protocol relationships would need to be deleted.
                    Message = "Are you sure you would like to delete the Program?"
                End If

                ' Button2 (No) is the default, so pressing Enter does not delete.
                Select Case MessageBox.Show(Message, "Delete Program", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    Case Windows.Forms.DialogResult.Yes
                        ' The row is marked first and then UpdateProgram saves it, and
                        ' UpdateProgram's result becomes this function's result.
                        ProgramMarkDeleted(Program_Guid)
                        Return My.Application.CurrentProtocolManagerDataInstance.UpdateProgram
                    Case Windows.Forms.DialogResult.No
                        Return False
                End Select
            Catch ex As Exception
                LogExceptionInFunction(ex)
            End Try
        End Function

        Public Shared Sub ShowProgramProperties(ByVal Program_Guid As Guid)
            'Display the properties for this Program
            Try
                ' The form is shown modelessly, so this returns at once and does not dispose the
                ' form.
                Dim ProgramProperties As New PMForms.Program.Program_Properties(Program_Guid)
                ProgramProperties.Show()
            Catch ex As Exception
                LogExceptionFromFormLaunch(ex)
            End Try
        End Sub

    End Class

End Namespace
