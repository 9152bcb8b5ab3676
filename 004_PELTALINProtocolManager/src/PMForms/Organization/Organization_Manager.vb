Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities.ExtendedTreeNodes
Namespace PMForms.Organization
''' <summary>
''' Lists the organization groups with their organizations and opens the organization and group
''' builders, delete checks and properties through PMElements.Organization and OrganizationGroup.
''' </summary>
Public Class Organization_Manager

    Private Sub Organization_Manager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = My.Application.gbl_CurrentSolutionName & " | " & Me.Text
            ' FillTree runs here and again after each builder, edit or delete call that reports a
            ' change.
            FillTree()
        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the tree: groups sorted by name, each with its organizations; the selection is kept.
    ''' </summary>
    Private Sub FillTree()
        Try
            ' Without a data instance nothing is cleared or filled, though the Finally below still
            ' runs.
            If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then Return
            ' The selection is read before Nodes.Clear drops it, and is matched back by GUID to
            ' the new nodes below.
            Dim Selected As Guid = SelectedGUID()
            trvOrganizations.BeginUpdate()
            trvOrganizations.Nodes.Clear()
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                ' Only current rows are read, so groups deleted in the dataset are left out, and
                ' the groups come sorted by name. Using disposes the view once the nodes are
                ' built.
                Using GroupView As New DataView(.OrganizationGroup, "", .OrganizationGroup.OrganizationGroup_NameColumn.ColumnName, DataViewRowState.CurrentRows)
                    For Each GroupRowView As DataRowView In GroupView
                        Dim GroupRow As PMDataSet.OrganizationGroupRow = CType(GroupRowView.Row, PMDataSet.OrganizationGroupRow)
                        ' The table name "OrganizationGroup" and the GUID stored on the node are
                        ' what SelectedTable and SelectedGUID read back for the buttons.
                        Dim GroupNode As New DatabaseRowTreeNode(GroupRow.OrganizationGroup_Name, "OrganizationGroup", GroupRow.OrganizationGroup_GUID, DatabaseRowTreeNode.TreeViewIconIndex.Program)
                        trvOrganizations.Nodes.Add(GroupNode)
                        ' If the remembered row is gone, no node matches and the tree ends with
                        ' nothing selected.
                        If GroupRow.OrganizationGroup_GUID = Selected Then trvOrganizations.SelectedNode = GroupNode
                        ' This collects the GUIDs of the organizations whose group column holds
                        ' this group's GUID.
                        Dim OrganizationGUIDs As List(Of Guid) = PELTALIN.Utilities.RelationshipTools.GetRelatedGUIDs(.Organization, .Organization.Organization_OrganizationGroup_GUIDColumn.ColumnName, GroupRow.OrganizationGroup_GUID, .Organization.Organization_GUIDColumn.ColumnName)
                        For Each OrganizationNode As DatabaseRowTreeNode In PMUtils.TreeView.TreeViewNode_Helpers.GetOrganizationNodes(OrganizationGUIDs, My.Application.CurrentProtocolManagerDataInstance.DataSet, False)
                            GroupNode.Nodes.Add(OrganizationNode)
                            If OrganizationNode.PrimaryKeyGUID = Selected Then trvOrganizations.SelectedNode = OrganizationNode
                        Next
                    Next
                End Using
            End With
            trvOrganizations.ExpandAll()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        Finally
            ' EndUpdate sits in Finally so the tree redraws even when filling fails partway.
            trvOrganizations.EndUpdate()
        End Try
    End Sub

    Private Function SelectedGUID() As Guid
        ' Guid.Empty stands for no selection. The cast expects a DatabaseRowTreeNode, the type of
        ' the nodes FillTree adds.
        If trvOrganizations.SelectedNode Is Nothing Then Return Guid.Empty
        Return CType(trvOrganizations.SelectedNode, DatabaseRowTreeNode).PrimaryKeyGUID
    End Function

    Private Function SelectedTable() As String
        ' An empty table name matches none of the Case branches in the handlers, so they do
        ' nothing.
        If trvOrganizations.SelectedNode Is Nothing Then Return ""
        Return CType(trvOrganizations.SelectedNode, DatabaseRowTreeNode).TableName
    End Function

    Private Sub btnNewGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewGroup.Click
        Try
            ' The tree is rebuilt only when a non-empty GUID comes back.
            If PMElements.OrganizationGroup.NewOrganizationGroup() <> Guid.Empty Then FillTree()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' A selected group (or the group of a selected organization) is suggested for the new one.
    ''' </summary>
    Private Sub btnNewOrganization_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewOrganization.Click
        Try
            Dim NewGUID As Guid
            ' With an organization selected under group G, or with G itself selected, G is
            ' suggested. With nothing selected, no group is suggested.
            Select Case SelectedTable()
                Case "OrganizationGroup"
                    NewGUID = PMElements.Organization.NewOrganizationSuggestOrganizationGroup(SelectedGUID)
                Case "Organization"
                    ' An organization node added by FillTree sits directly under its group node,
                    ' so its Parent gives the group.
                    NewGUID = PMElements.Organization.NewOrganizationSuggestOrganizationGroup(CType(trvOrganizations.SelectedNode.Parent, DatabaseRowTreeNode).PrimaryKeyGUID)
                Case Else
                    NewGUID = PMElements.Organization.NewOrganization()
            End Select
            If NewGUID <> Guid.Empty Then FillTree()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' A double-click on the tree edits the selected row the same way. With nothing selected,
    ''' nothing happens.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click, trvOrganizations.DoubleClick
        Try
            Select Case SelectedTable()
                Case "OrganizationGroup"
                    If PMElements.OrganizationGroup.EditOrganizationGroup(SelectedGUID) Then FillTree()
                Case "Organization"
                    If PMElements.Organization.EditOrganization(SelectedGUID) Then FillTree()
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Select Case SelectedTable()
                Case "OrganizationGroup"
                    ' As with edit, the tree is rebuilt only when the delete reports True.
                    If PMElements.OrganizationGroup.DeleteOrganizationGroup(SelectedGUID) Then FillTree()
                Case "Organization"
                    If PMElements.Organization.DeleteOrganization(SelectedGUID) Then FillTree()
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub btnProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProperties.Click
        Try
            ' Properties are only shown, so the tree is not rebuilt.
            Select Case SelectedTable()
                Case "OrganizationGroup"
                    PMElements.OrganizationGroup.ShowOrganizationGroupProperties(SelectedGUID)
                Case "Organization"
                    PMElements.Organization.ShowOrganizationProperties(SelectedGUID)
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

End Class
End Namespace
