' Opens the organization dialogs and runs the guarded delete for organizations, on top of the
' shared mark-deleted helpers of AbstractElement. The create and edit functions show
' Organization_Builder modally and turn its dialog result into a GUID or a Boolean, with
' Guid.Empty or False standing for cancel, failure or any other result. Deletion first checks the
' MM_Organization_Method link table and refuses while methods still reference the organization.
' Only after the user confirms does it mark rows deleted in the shared dataset and save them
' through UpdateOrganization. The properties form is shown modelessly.
Option Explicit On

Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule

Namespace PMElements
    Public Class Organization
        Inherits AbstractElement
#Region "Public Methods"


        ''' <summary>
        ''' Any dialog result other than OK or Cancel, and any logged exception, leaves the function
        ''' without a Return, so it yields the default Guid, which is Guid.Empty; the Finally
        ''' disposes the builder on every path.
        ''' </summary>
        Public Shared Function NewOrganization() As Guid
            Dim OrganizationBuild As New PELTALIN.ProtocolManager.PMForms.Organization.Organization_Builder
            Try
                Select Case OrganizationBuild.ShowDialog
                    Case Windows.Forms.DialogResult.OK
                        Return OrganizationBuild.Organization_GUID
                    Case Windows.Forms.DialogResult.Cancel
                        Return Guid.Empty
                End Select
            Catch ex As Exception
                ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
            Finally
                OrganizationBuild.Dispose()
            End Try
        End Function

        Public Shared Function NewOrganizationSuggestOrganizationGroup(ByVal OrganizationGroup_GUID As Guid) As Guid
            Dim OrganizationBuild As PELTALIN.ProtocolManager.PMForms.Organization.Organization_Builder
            Try
                OrganizationBuild = New PELTALIN.ProtocolManager.PMForms.Organization.Organization_Builder
                Using OrganizationBuild
                ' The suggestion is applied before ShowDialog so the builder opens with that group
                ' preset; Using disposes the form even when a Return inside the block exits the
                ' function.
                OrganizationBuild.SuggestOrganizationGroup(OrganizationGroup_GUID)
                Select Case OrganizationBuild.ShowDialog
                    Case Windows.Forms.DialogResult.OK
                        Return OrganizationBuild.Organization_GUID
                    Case Windows.Forms.DialogResult.Cancel
                        Return Guid.Empty
                End Select
                End Using
            Catch ex As Exception
                ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Function

        ''' <summary>
        ''' Returns True only when the builder closes with OK; Cancel, any other result and logged
        ''' exceptions all end as the Boolean default, False.
        ''' </summary>
        Public Shared Function EditOrganization(ByVal Organization_Guid As Guid) As Boolean
            Dim OrganizationBuild As PELTALIN.ProtocolManager.PMForms.Organization.Organization_Builder
            Try
                OrganizationBuild = New PELTALIN.ProtocolManager.PMForms.Organization.Organization_Builder(Organization_Guid)
                Using OrganizationBuild
                Select Case OrganizationBuild.ShowDialog
                    Case Windows.Forms.DialogResult.OK
                        Return True
                    Case Windows.Forms.DialogResult.Cancel
                        Return False
                End Select
                End Using
            Catch ex As Exception
                ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Function

        Public Shared Function DeleteOrganization(ByVal Organization_Guid As Guid) As Boolean
            Dim Msg As String = ""

            Try
                ' CurrentRows leaves out link rows already marked deleted, so links removed
                ' earlier in this session no longer block the delete.
                Using OrgMethodView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method, _
                                                    PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method.MM_Organization_GUIDColumn.ColumnName, Organization_Guid), _
                                                    "", _
                                                    DataViewRowState.CurrentRows)


                    ' Count picks the wording, for example 1 gives "1 Method." and 3 gives "3
                    ' Methods."; either way the delete is refused before any confirmation is
                    ' asked.
                    If OrgMethodView.Count = 1 Then
                        Msg = "This Organization is being referenced by " + _
                                OrgMethodView.Count.ToString + _
                                " Method." + _
                                System.Environment.NewLine + _
                                "You must remove the reference to the method first before deleting the organization."
                        MessageBox.Show(Msg, "Delete Organization", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Return False
                    End If

                    If OrgMethodView.Count > 1 Then
                        Msg = "This Organization is being referenced by " + _
                                OrgMethodView.Count.ToString + _
                                " Methods." + _
                                System.Environment.NewLine + _
                                "You must remove the reference to the method first before deleting the organization."
                        MessageBox.Show(Msg, "Delete Organization", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Return False
                    End If
                    Msg = "Are you sure you would like to delete this Organization?"
                End Using 'OrgMethodView
                ' Button2 makes No the default answer; Msg holds the confirmation text here
                ' because both refusal branches have already returned.
                Select Case MessageBox.Show(Msg, "Delete Organization", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    Case DialogResult.Yes
                        ' Marking only changes row states in the in-memory dataset; the returned
                        ' value comes from UpdateOrganization saving those changes.
                        OrganizationMarkDeleted(Organization_Guid)
                        Return My.Application.CurrentProtocolManagerDataInstance.UpdateOrganization
                    Case DialogResult.No
                        Return False
                End Select
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Function
        ''' <summary>
        ''' Launches the Organization_Properties form.
        ''' </summary>
        ''' <param name="Organization_Guid">Guid of the Organization.</param>
        Public Shared Sub ShowOrganizationProperties(ByVal Organization_Guid As Guid)
            Dim oForm As PELTALIN.ProtocolManager.PMForms.Organization.Organization_Properties
            Try
                oForm = New PELTALIN.ProtocolManager.PMForms.Organization.Organization_Properties(Organization_Guid)
                ' Show is modeless, so the sub returns at once while the properties form stays
                ' open.
                oForm.Show()
            Catch ex As Exception
                ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Sub
#End Region

    End Class
End Namespace
