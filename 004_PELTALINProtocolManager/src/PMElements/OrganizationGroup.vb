' Wraps the organization group dialogs and the delete check in shared functions, so callers work
' only with GUIDs and Booleans. Create and edit open OrganizationGroup_Builder modally and map its
' DialogResult to a return value. Delete walks from the group to its organizations and then to the
' methods that reference them, and refuses while any exist. Otherwise it asks for confirmation,
' marks the group deleted and returns the result of UpdateOrganizationGroup. Exceptions are
' logged, not rethrown.
Imports PELTALIN.ProtocolManager.PMForms.Organization

Namespace PMElements
Public Class OrganizationGroup
	Inherits AbstractElement

	''' <summary>
	''' Returns the builder's new GUID after OK and Guid.Empty after Cancel. Any other result, or a
	''' logged exception, leaves the Select without a Return, so the default Guid comes back.
	''' </summary>
	Public Shared Function NewOrganizationGroup() As Guid
		' Create a new instance of the OrganizationGroup_Builder class
		Dim OrganizationGroupBuilder As OrganizationGroup_Builder = New OrganizationGroup_Builder

		' The builder is constructed before this Try, so a constructor exception is not logged
		' here and reaches the caller.
		Try
			' Display the OrganizationGroup_Builder window
			Select Case OrganizationGroupBuilder.ShowDialog()
				Case Windows.Forms.DialogResult.OK
					Return OrganizationGroupBuilder.OrganizationGroup_GUID
				Case Windows.Forms.DialogResult.Cancel
					Return Guid.Empty
			End Select
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
		Finally
			' Runs on every exit, including the Return inside the Select, so the form is disposed
			' after OK, Cancel or a logged error.
			OrganizationGroupBuilder.Dispose()
		End Try

	End Function

	Public Shared Function EditOrganizationGroup(ByVal OrganizationGroup_Guid As Guid) As Boolean

		' Construction is inside the Try, unlike in NewOrganizationGroup, so a failure to open the
		' existing group is logged and False is returned.
		Try
			' Create a new instance of the OrganizationGroup_Builder class
			Using OrganizationGroupBuilder As OrganizationGroup_Builder = New OrganizationGroup_Builder(OrganizationGroup_Guid)

			' Display the OrganizationGroup_Builder window
			Select Case OrganizationGroupBuilder.ShowDialog()
				Case Windows.Forms.DialogResult.OK
					Return True
				Case Windows.Forms.DialogResult.Cancel
					Return False
			End Select
			End Using
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
		End Try

	End Function

	Public Shared Function DeleteOrganizationGroup(ByVal OrganizationGroup_Guid As Guid) As Boolean
		Dim Message As String = ""
		Try

      ' First hop collects the GUID of each Organization row whose group column matches the given
      ' group.
      Dim MethodOrganizationGuids As List(Of Guid) = Utilities.RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization, _
                                                                                                 My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.Organization_OrganizationGroup_GUIDColumn.ColumnName, _
                                                                                                 OrganizationGroup_Guid, _
                                                                                                 My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.Organization_GUIDColumn.ColumnName)
      ' Second hop passes that whole list, with the Union option, to get the GUIDs of methods
      ' linked to those organizations through MM_Organization_Method.
      Dim MethodGuids As List(Of Guid) = Utilities.RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method, _
                                                                                     My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method.MM_Organization_GUIDColumn.ColumnName, _
                                                                                     MethodOrganizationGuids, _
                                                                                     My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method.MM_Method_GUIDColumn.ColumnName, _
                                                                                     Utilities.RelationshipTools.VennArgVar.Union)

			' Both blocking branches differ only in singular or plural wording. For example, two
			' organizations used by methods M1 and M2 give a count of 2, the "Methods" text, and
			' False with no delete prompt.
			If MethodGuids.Count = 1 Then
        Message = "This Organization Group contains an Organization that is being referenced by " & MethodGuids.Count.ToString & " Method." & _
            Environment.NewLine() & "You must remove the reference to the method first before deleting the organization."
        Windows.Forms.MessageBox.Show(Message, "Delete Organization", Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxDefaultButton.Button1)
        Return False
      ElseIf MethodGuids.Count > 1 Then
        Message = "This Organization Group contains an Organization that is being referenced by " & MethodGuids.Count.ToString & " Methods." & _
            Environment.NewLine() & "You must remove the reference to the method first before deleting the organization."
        Windows.Forms.MessageBox.Show(Message, "Delete Organization", Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxDefaultButton.Button1)
        Return False
      Else
        ' Create the first part of the message 
        Message = "Are you sure you would like to delete the Organization Group?"

        ' Give the user a chance to cancel the deletion
        Select Case Windows.Forms.MessageBox.Show(Message, "Delete Organization Group", Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Question, Windows.Forms.MessageBoxDefaultButton.Button2)
          ' Reached only when the count is 0. Because the prompt defaults to No (Button2),
          ' pressing Enter declines.
          Case Windows.Forms.DialogResult.Yes
            ' The group is marked first, and the Boolean from UpdateOrganizationGroup is passed
            ' straight back as this function's result.
            OrganizationGroupMarkDeleted(OrganizationGroup_Guid)
            Return My.Application.CurrentProtocolManagerDataInstance.UpdateOrganizationGroup
          Case Windows.Forms.DialogResult.No
            Return False
        End Select
			End If
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
		End Try

	End Function

	''' <summary>
	''' Show is modeless, so this returns at once and does not dispose the form. Only construction
	''' and Show errors are logged.
	''' </summary>
	Public Shared Sub ShowOrganizationGroupProperties(ByVal OrganizationGroup_Guid As Guid)
		Try
			' Create a new instance of the OrganizationGroup_Properties class
			Dim OrganizationGroupProperties As New OrganizationGroup_Properties(OrganizationGroup_Guid)

			' Show a read-only interface
			OrganizationGroupProperties.Show()
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
		End Try
	End Sub
End Class
End Namespace
