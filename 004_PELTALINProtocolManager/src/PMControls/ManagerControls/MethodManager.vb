' Runs a user control that lists methods from the current protocol-manager data set in a tree,
' with two grids showing the sample attributes and method attributes of the selected tree node,
' plus main and context menus to act on the selection. Each selection change in the tree or a grid
' rebuilds _SelectedElements, a map from table name to row GUID, and ChangeMenuState then enables
' menu items from it and raises SelectionChanged. A DataView over the Method table, filtered by
' the organization filter bar, decides which methods LoadTreeView shows. FillMethodManager must
' run once a data instance exists, because it creates that view and binds the grids that
' RefreshControl and the filter handlers later use.
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet
Imports PELTALIN.ProtocolManager.PMControls.OrganizationControls
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data.SqlClient
Imports PELTALIN.ErrorModule
Imports PELTALIN.Utilities.DataViewTools
Imports PELTALIN.ProtocolManager.PMUtils.DataGridView_Helpers
Imports System.ComponentModel
Imports PELTALIN.Utilities
Imports PELTALIN.ProtocolManager.PMUtils.TreeView
Imports PELTALIN.ProtocolManager.PMElements.Method
Imports PELTALIN.ProtocolManager.PMElements.MethodAttribute
Imports PELTALIN.ProtocolManager.PMUtils.TreeView.TreeViewNode_Helpers
Imports PELTALIN.Utilities.ExtendedTreeNodes
Imports PELTALIN.ProtocolManager.PMElements
Imports PELTALIN.ProtocolManager.PMUtils.ManagerControls
Imports PELTALIN.Utilities.RelationshipTools
Imports PELTALIN.Utilities.TreeViewTools
Imports TD.SandBar
Imports System.Drawing.Color

Namespace PMControls.ManagerControls
Public Class MethodManager

#Region "Class and Datamembers."
    ''' <summary>
    ''' Holds at most one row GUID per table name, taken from the current tree node and the two
    ''' grids. UpdateSelectedElements replaces it with a new dictionary instead of clearing it. The
    ''' menu handlers and the public query functions read it by keys such as "Method" or
    ''' "MethodAttribute".
    ''' </summary>
    Private _SelectedElements As New Dictionary(Of String, Guid)

    ''' <summary>
    ''' Created unfiltered in FillMethodManager. Its RowFilter is replaced whenever filtering is
    ''' toggled or the filter bar changes, and LoadTreeView walks it to decide which methods appear.
    ''' The filter handlers dereference it, so they fail and log an error if FillMethodManager has
    ''' not run.
    ''' </summary>
    Private _MethodDataView As DataView   'Need this to be able to handle the sorting when filtering is on.
#End Region

#Region "menu readyness functions"
    ''' <summary>
    ''' Derives the Enabled state of every main menu item from _SelectedElements and then raises
    ''' SelectionChanged. With an empty selection only New can be enabled, and only when a data
    ''' instance is loaded. Otherwise every item is enabled first and then narrowed per table key.
    ''' For example, a selected Method row whose Method_Production is True keeps New, Duplicate,
    ''' Delete and Properties but disables Edit and Promote.
    ''' </summary>
    Private Sub ChangeMenuState()
        Try
            'sets the various menu items to proper state
            'New, edit delete, promote etc.
            If _SelectedElements.Count = 0 Then
                ' set all to false except New
                If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then
                    mnbMethod_New.Enabled = False
                Else
                    mnbMethod_New.Enabled = True
                End If
                mnbMethod_Edit.Enabled = False
                mnbMethod_Promote.Enabled = False
                mnbMethod_Duplicate.Enabled = False
                mnbMethod_Delete.Enabled = False
                mnbMethod_Properties.Enabled = False
                mnbMethodAttribute_Properties.Enabled = False
                mnbFilter.Enabled = False
                mndFilters.Enabled = False
            Else
                ' set everything to true, then narrow it down by the selected tables
                mnbMethod_New.Enabled = True
                mnbMethod_Edit.Enabled = True
                mnbMethod_Promote.Enabled = True
                mnbMethod_Duplicate.Enabled = True
                mnbMethod_Delete.Enabled = True
                mnbMethod_Properties.Enabled = True
                mnbMethodAttribute_Properties.Enabled = True
                mnbFilter.Enabled = True
                mndFilters.Enabled = True

                If _SelectedElements.ContainsKey("Program") Then
                Else
                End If
                If _SelectedElements.ContainsKey("Project") Then
                Else

                End If
                If _SelectedElements.ContainsKey("Protocol") Then
                Else

                End If

                If _SelectedElements.ContainsKey("Method") Then
                    ' If the selected method's row can no longer be found, for example after it
                    ' was deleted, the sub exits here. The MethodAttribute item keeps the state
                    ' set above and no SelectionChanged event is raised.
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(_SelectedElements("Method")) Is Nothing Then Exit Sub
                    'If Method_Production = true, only new, duplicate, properties and delete are allowed
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(_SelectedElements("Method")).Method_Production = False Then
                        mnbMethod_New.Enabled = True
                        mnbMethod_Edit.Enabled = True
                        mnbMethod_Promote.Enabled = True
                        mnbMethod_Duplicate.Enabled = True
                        mnbMethod_Delete.Enabled = True
                        mnbMethod_Properties.Enabled = True
                    Else
                        mnbMethod_New.Enabled = True
                        mnbMethod_Edit.Enabled = False
                        mnbMethod_Promote.Enabled = False
                        mnbMethod_Duplicate.Enabled = True
                        mnbMethod_Delete.Enabled = True
                        mnbMethod_Properties.Enabled = True
                    End If
                Else
                    ' Without a "Method" key, as when the tree node is a method attribute, every
                    ' method action except New is disabled.
                    mnbMethod_New.Enabled = True
                    mnbMethod_Edit.Enabled = False
                    mnbMethod_Promote.Enabled = False
                    mnbMethod_Duplicate.Enabled = False
                    mnbMethod_Delete.Enabled = False
                    mnbMethod_Properties.Enabled = False
                End If
                If _SelectedElements.ContainsKey("MethodAttribute") Then
                    mnbMethodAttribute_Properties.Enabled = True
                Else
                    mnbMethodAttribute_Properties.Enabled = False
                End If
                If _SelectedElements.ContainsKey("SampleAttribute") Then
                Else
                End If
            End If

            ' Subscribers get the current dictionary instance. Because the next
            ' UpdateSelectedElements builds a new dictionary rather than clearing this one, this
            ' instance is not emptied by later selections.
            RaiseEvent SelectionChanged(Me, New ManagerControlEventArgs(_SelectedElements))
        Catch ex As Exception
            LogExceptionInFunction(ex, False)

        End Try
    End Sub
    ''' <summary>
    ''' Copies the Enabled state of the main menu items onto the matching context menu items. It
    ''' runs from BeforePopup, so the context menu always reflects the last ChangeMenuState result,
    ''' which is computed only for the main menu.
    ''' </summary>
    Private Sub SyncronizeMenuStates()
        Try
            'synchronizes the menu states of the main menu items and the context menu items.
            cmiMethod_New.Enabled = mnbMethod_New.Enabled
            cmiMethod_Edit.Enabled = mnbMethod_Edit.Enabled
            cmiMethod_Promote.Enabled = mnbMethod_Promote.Enabled
            cmiMethod_Duplicate.Enabled = mnbMethod_Duplicate.Enabled
            cmiMethod_Delete.Enabled = mnbMethod_Delete.Enabled
            cmiMethod_Properties.Enabled = mnbMethod_Properties.Enabled
            cmiMethodAttribute_Properties.Enabled = mnbMethodAttribute_Properties.Enabled
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Controls Visible, not Enabled, of the context menu items, keyed by the table name of the row
    ''' that was right-clicked. A table name not listed here leaves visibility as it was for the
    ''' previous popup. For "SampleAttribute" every listed item is hidden.
    ''' </summary>
    Private Sub SetVisibleContextMenuItems(ByVal TableName As String)
        Try
            'Shows the proper menu options based on the table name
            'which is passed in. This prevents options from
            'coming up which are meaningless.

            Select Case TableName
                Case "Method"
                    cmiMethod_New.Visible = True
                    cmiMethod_Edit.Visible = True
                    cmiMethod_Promote.Visible = True
                    cmiMethod_Duplicate.Visible = True
                    cmiMethod_Delete.Visible = True
                    cmiMethod_Properties.Visible = True
                    cmiMethodAttribute_Properties.Visible = False
                Case "MethodAttribute"
                    cmiMethod_New.Visible = False
                    cmiMethod_Edit.Visible = False
                    cmiMethod_Promote.Visible = False
                    cmiMethod_Duplicate.Visible = False
                    cmiMethod_Delete.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = True
                Case "SampleAttribute"
                    cmiMethod_New.Visible = False
                    cmiMethod_Edit.Visible = False
                    cmiMethod_Promote.Visible = False
                    cmiMethod_Duplicate.Visible = False
                    cmiMethod_Delete.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False
            End Select
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub
#End Region

#Region " Private Functions "
    ''' <summary>
    ''' Rebuilds the selection in a fixed order: tree node first, then the sample attribute grid,
    ''' then the method attribute grid. When two sources report the same table name, the first one
    ''' wins. For example, with a method attribute node A selected in the tree and row B selected in
    ''' the method attribute grid, the map holds MethodAttribute mapped to A. A grid contributes
    ''' only when exactly one of its rows is selected.
    ''' </summary>
    Private Sub UpdateSelectedElements()
        Try
            _SelectedElements = New Dictionary(Of String, Guid)
            Dim SelectedObject As DataRowElement = GetTreeViewObject()

            ' The tree node is added without a ContainsKey check because the dictionary was just
            ' created and is still empty.
            If SelectedObject IsNot Nothing Then _SelectedElements.Add(SelectedObject.TableName, SelectedObject.PrimaryKeyGUID)
            SelectedObject = GetSampleAttributeGridSelectedObjects()
            If SelectedObject IsNot Nothing Then
                If Not _SelectedElements.ContainsKey(SelectedObject.TableName) Then
                    _SelectedElements.Add(SelectedObject.TableName, SelectedObject.PrimaryKeyGUID)
                End If
            End If
            SelectedObject = GetMethodAttributeGridSelectedObjects()
            If SelectedObject IsNot Nothing Then
                If Not _SelectedElements.ContainsKey(SelectedObject.TableName) Then
                    _SelectedElements.Add(SelectedObject.TableName, SelectedObject.PrimaryKeyGUID)
                End If
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the filters dropdown from the OrganizationGroup table, sorted by name, skipping
    ''' groups whose name is null. Each item's Tag carries the group GUID that
    ''' mnbOrganizationGroup_Activate reads back. An item starts checked when the filter bar already
    ''' shows that group. Clearing the items first means handlers are attached only to the new items
    ''' and no group appears twice.
    ''' </summary>
    Private Sub FillFiltersMenu()
        Dim dvOrgGroup As DataView
        Dim OGroupRow As PMDataSet.OrganizationGroupRow
        Dim mnbOrgGroup As MenuButtonItem
        Try
            mndFilters.Items.Clear()
            dvOrgGroup = New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup, "", "OrganizationGroup_Name ASC", DataViewRowState.CurrentRows)

            For Each vwRow As DataRowView In dvOrgGroup
                OGroupRow = CType(vwRow.Row, PMDataSet.OrganizationGroupRow)
                If Not OGroupRow.IsOrganizationGroup_NameNull Then
                    mnbOrgGroup = New MenuButtonItem
                    mnbOrgGroup.Text = OGroupRow.OrganizationGroup_Name
                    mnbOrgGroup.Tag = OGroupRow.OrganizationGroup_GUID
                    mndFilters.Items.Add(mnbOrgGroup)
                    If MethodFilterBar.IsOrganizationGroupShown(OGroupRow.OrganizationGroup_GUID) = True Then
                        mnbOrgGroup.Checked = True
                    End If
                    AddHandler mnbOrgGroup.Activate, AddressOf mnbOrganizationGroup_Activate
                End If
            Next

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

#Region " Control Event handlers "

    ''' <summary>
    ''' Applies the designer's initial Checked state of the filter button to the filter bar and its
    ''' split panel before the user can toggle it.
    ''' </summary>
    Private Sub pmcMethodManager_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Show_FilterBar(mnbFilter.Checked)
        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' The order matters here. ChangeChildGridView first refilters the grids and moves to their
    ''' first row, UpdateSelectedElements then reads the tree and grid selections, and
    ''' ChangeMenuState acts on that result.
    ''' </summary>
    Private Sub trvMethods_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvMethods.AfterSelect
        Try
            ChangeChildGridView()
            UpdateSelectedElements()
            ChangeMenuState()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' A right-click first makes the node under the cursor the selected node, which fires
    ''' AfterSelect and updates the grids and menus. DoEvents lets that processing run before the
    ''' context menu is configured for the node's table and shown at the click point. Every node is
    ''' cast to DatabaseRowTreeNode, so nodes must be created as that type.
    ''' </summary>
    Private Sub trvMethods_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trvMethods.MouseDown
        Try

            If e.Button = MouseButtons.Right Then
                'if a node is right clicked upon then select it and show the context menu.
                If trvMethods.GetNodeAt(e.X, e.Y) IsNot Nothing Then
                    trvMethods.SelectedNode = trvMethods.GetNodeAt(e.X, e.Y)
                    Application.DoEvents()
                    SetVisibleContextMenuItems(CType(trvMethods.SelectedNode, DatabaseRowTreeNode).TableName)
                    ctmMethod_Manager.Show(trvMethods, New System.Drawing.Point(e.X, e.Y))
                End If
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Children are rebuilt on every expansion, so attribute nodes reflect the data at the time of
    ''' expanding. Only Method nodes get children. A node of any other table is left with no child
    ''' nodes after expanding, because they are cleared first.
    ''' </summary>
    Private Sub trvMethods_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles trvMethods.BeforeExpand
        Dim MethodAttGUIDs As New List(Of Guid)

        Try
            e.Node.Nodes.Clear()
            Select Case CType(e.Node, DatabaseRowTreeNode).TableName
                Case "Method"
                    ' Collects the MethodAtt_GUID values of MethodAttribute rows whose
                    ' MethodAtt_Method_GUID equals this method node's key, and turns them into
                    ' child nodes.
                    MethodAttGUIDs = GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute, "MethodAtt_Method_GUID", CType(e.Node, DatabaseRowTreeNode).PrimaryKeyGUID, "MethodAtt_GUID")
                    For Each dnTreeNode As DatabaseRowTreeNode In GetMethodAttributeNodes(MethodAttGUIDs, My.Application.CurrentProtocolManagerDataInstance.DataSet, False)
                        e.Node.Nodes.Add(dnTreeNode)
                    Next
            End Select

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' HitTest reports RowIndex -1 for headers and empty space, so only a right-click on a real row
    ''' selects it and opens the menu. Setting the binding source Position changes the grid's
    ''' current row. DoEvents lets the resulting SelectionChanged update the selection and menus
    ''' first. The binding source's DataMember doubles as the table name that decides which context
    ''' items are visible.
    ''' </summary>
    Private Sub dtgSampleAttributes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dtgSampleAttributes.MouseDown
        Try
            If e.Button = MouseButtons.Right Then
                'determine which row, if any was right clicked upon.
                Dim HitInfo As DataGridView.HitTestInfo
                HitInfo = dtgSampleAttributes.HitTest(e.X, e.Y)
                'if we find that we did, then select the row.
                If HitInfo.RowIndex >= 0 Then
                    SampleAttributesBindingSource.Position = HitInfo.RowIndex
                    dtgSampleAttributes.Refresh()
                    Application.DoEvents()
                    SetVisibleContextMenuItems(SampleAttributesBindingSource.DataMember)
                    ctmMethod_Manager.Show(dtgSampleAttributes, New System.Drawing.Point(e.X, e.Y))
                End If
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Grid selection affects only the selection map and menus; the tree and grid filters are left
    ''' unchanged.
    ''' </summary>
    Private Sub dtgSampleAttributes_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgSampleAttributes.SelectionChanged
        Try
            UpdateSelectedElements()
            ChangeMenuState()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Same right-click handling as the sample attribute grid. Here the DataMember
    ''' "MethodAttribute" leaves only the attribute Properties item visible.
    ''' </summary>
    Private Sub dtgMethodAttributes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dtgMethodAttributes.MouseDown
        Try
            If e.Button = MouseButtons.Right Then
                'determine which row, if any was right clicked upon.
                Dim HitInfo As DataGridView.HitTestInfo
                HitInfo = dtgMethodAttributes.HitTest(e.X, e.Y)
                'if we find that we did, then select the row.
                If HitInfo.RowIndex >= 0 Then
                    MethodAttributesBindingSource.Position = HitInfo.RowIndex
                    dtgMethodAttributes.Refresh()
                    Application.DoEvents()
                    SetVisibleContextMenuItems(MethodAttributesBindingSource.DataMember)
                    ctmMethod_Manager.Show(dtgMethodAttributes, New System.Drawing.Point(e.X, e.Y))
                End If
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub dtgMethodAttributes_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgMethodAttributes.SelectionChanged
        Try
            UpdateSelectedElements()
            ChangeMenuState()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs just before the context menu opens, so its items mirror the current main menu Enabled
    ''' states.
    ''' </summary>
    Private Sub ctmMethod_Manager_BeforePopup(ByVal sender As Object, ByVal e As TD.SandBar.MenuPopupEventArgs) Handles ctmMethod_Manager.BeforePopup
        Try
            SyncronizeMenuStates()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' With filtering switched on, the method view is limited to the GUIDs the filter bar reports.
    ''' With filtering off, the empty filter shows every method. RefreshControl then rebuilds the
    ''' tree from the view.
    ''' </summary>
    Private Sub MethodFilterBar_FilterChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MethodFilterBar.FilterChanged
        Try
            If mnbFilter.Checked = True Then
                _MethodDataView.RowFilter = GetFilterStringByGuids("Method_GUID", MethodFilterBar.GetMethodGUIDs, False)
            Else
                _MethodDataView.RowFilter = ""
            End If
            RefreshControl()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' NewMethod signals that nothing was created by returning Guid.Empty, and in that case the
    ''' control is not reloaded.
    ''' </summary>
    Private Sub mnbMethod_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMethod_New.Activate
        Try
            If NewMethod() <> Guid.Empty Then
                RefreshControl()
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' EditMethod, DeleteMethod and PromoteMethod report through their Boolean result whether
    ''' anything changed, and only then is the control reloaded.
    ''' </summary>
    Private Sub mnbMethod_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMethod_Edit.Activate
        Try
            If _SelectedElements.ContainsKey("Method") Then
                If EditMethod(_SelectedElements("Method")) Then RefreshControl()
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub mnbMethod_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMethod_Delete.Activate
        Try
            If _SelectedElements.ContainsKey("Method") Then
                If DeleteMethod(_SelectedElements("Method")) Then RefreshControl()
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub mnbMethod_Promote_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMethod_Promote.Activate
        Try
            If _SelectedElements.ContainsKey("Method") Then
                If PromoteMethod(_SelectedElements("Method")) Then RefreshControl()
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Export changes no data shown here, so no refresh follows.
    ''' </summary>
    Private Sub mnbMethod_Export_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMethod_Export.Activate
        Try
            If _SelectedElements.ContainsKey("Method") Then
                ExportMethod(_SelectedElements("Method"))
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' A duplicate is reported by a non-empty GUID, as with New, and only then is the tree reloaded
    ''' so the copy appears.
    ''' </summary>
    Private Sub mnbMethod_Duplicate_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMethod_Duplicate.Activate
        Try
            If _SelectedElements.ContainsKey("Method") Then
                If DuplicateMethod(_SelectedElements("Method")) <> Guid.Empty Then
                    RefreshControl()
                End If
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub mnbMethod_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMethod_Properties.Activate
        Try
            If _SelectedElements.ContainsKey("Method") Then
                ShowMethodProperties(_SelectedElements("Method"))
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' The context menu handlers forward to the main menu handlers, so both paths share the same
    ''' selection checks and refresh logic.
    ''' </summary>
    Private Sub cmiMethod_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethod_New.Activate
        Try
            mnbMethod_New_Activate(sender, e)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiMethod_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethod_Edit.Activate
        Try
            mnbMethod_Edit_Activate(sender, e)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiMethod_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethod_Delete.Activate
        Try
            mnbMethod_Delete_Activate(sender, e)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiMethod_Duplicate_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethod_Duplicate.Activate
        Try
            mnbMethod_Duplicate_Activate(sender, e)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiMethod_Promote_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethod_Promote.Activate
        Try
            mnbMethod_Promote_Activate(sender, e)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiMethod_Export_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethod_Export.Activate
        Try
            mnbMethod_Export_Activate(sender, e)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiMethod_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethod_Properties.Activate
        Try
            mnbMethod_Properties_Activate(sender, e)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Shows properties only when a method attribute is part of the selection, whether it came from
    ''' the tree or from the method attribute grid.
    ''' </summary>
    Private Sub mnbMethodAttribute_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMethodAttribute_Properties.Activate
        Try
            If _SelectedElements.ContainsKey("MethodAttribute") Then
                ShowMethodAttributeProperties(_SelectedElements("MethodAttribute"))
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiMethodAttribute_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethodAttribute_Properties.Activate
        Try
            mnbMethodAttribute_Properties_Activate(sender, e)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the filters dropdown whose items FillFiltersMenu built.
    ''' </summary>
    Private Sub mndFilters_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mndFilters.Activate
        Try
            mndFilters.Show()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' The button keeps its own Checked state, toggled here, which drives both the filter bar
    ''' visibility and whether the method view is filtered. The filter logic matches
    ''' MethodFilterBar_FilterChanged.
    ''' </summary>
    Private Sub mnbFilter_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbFilter.Activate
        Try
            mnbFilter.Checked = Not (mnbFilter.Checked)
            Show_FilterBar(mnbFilter.Checked)
            If mnbFilter.Checked = True Then
                _MethodDataView.RowFilter = GetFilterStringByGuids("Method_GUID", MethodFilterBar.GetMethodGUIDs, False)
            Else
                _MethodDataView.RowFilter = ""
            End If
            RefreshControl()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Shared handler attached to each organization group item created in FillFiltersMenu. It
    ''' toggles the item's check and adds or removes the group GUID held in the item's Tag on the
    ''' filter bar. The ElseIf branch is reached exactly when the item is unchecked.
    ''' </summary>
    Private Sub mnbOrganizationGroup_Activate(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            DirectCast(sender, MenuButtonItem).Checked = Not (DirectCast(sender, MenuButtonItem).Checked)
            If DirectCast(sender, MenuButtonItem).Checked Then
                MethodFilterBar.AddOrganizationList(CType(DirectCast(sender, MenuButtonItem).Tag, Guid))
            ElseIf DirectCast(sender, MenuButtonItem).Checked = False Then
                MethodFilterBar.RemoveOrganizationList(CType(DirectCast(sender, MenuButtonItem).Tag, Guid))
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region " Public Functions "
    ''' <summary>
    ''' Binds the control to the current data instance and must run before refreshes or filter
    ''' actions. The tree and attribute grid are hidden during the rebuild, and the Finally block
    ''' shows them again even if loading fails. LoadTreeView selects the first method, which fires
    ''' AfterSelect. The explicit UpdateSelectedElements and ChangeMenuState calls afterwards cover
    ''' the case where no node is selected. The Boolean result is never assigned, so callers always
    ''' receive False.
    ''' </summary>
    Public Function FillMethodManager() As Boolean

        Try
            trvMethods.Visible = False
            dtgMethodAttributes.Visible = False

            ' The method view starts with no RowFilter, so every method is listed until filtering
            ' is applied through the filter button or the filter bar.
            _MethodDataView = New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.Method)

            ' Each binding source is given its table name before the data set, so it resolves to
            ' that table once the source is attached.
            SampleAttributesBindingSource.DataMember = "SampleAttribute"
            SampleAttributesBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
            dtgSampleAttributes.DataSource = SampleAttributesBindingSource

            MethodAttributesBindingSource.DataMember = "MethodAttribute"
            MethodAttributesBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
            dtgMethodAttributes.DataSource = MethodAttributesBindingSource
            MethodFilterBar.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            LoadTreeView()
            FillFiltersMenu()
            UpdateSelectedElements()
            ChangeMenuState()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        Finally
            trvMethods.Visible = True
            dtgMethodAttributes.Visible = True
        End Try
    End Function
    ''' <summary>
    ''' Looks up the table name as a dictionary key, so the match is exact and case-sensitive. For
    ''' example, "Method" and "method" are different keys.
    ''' </summary>
    Public Overloads Function HasSelectedElement(ByVal TableName As String) As Boolean
        Try
            Return _SelectedElements.ContainsKey(TableName)
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function
    ''' <summary>
    ''' Returns a new DataRowElement built from the stored GUID each time. It returns Nothing when
    ''' that table has no selected row.
    ''' </summary>
    Public Overloads Function GetSelectedElementObject(ByVal TableName As String) As DataRowElement
        Try
            If HasSelectedElement(TableName) Then
                Return New DataRowElement(TableName, _SelectedElements(TableName))
            Else
                Return Nothing
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function
    ''' <summary>
    ''' With no data instance loaded, only the menus are updated and the tree and grids are left as
    ''' they are. Otherwise the tree state is captured before LoadTreeView clears the nodes and
    ''' reapplied afterwards, so expansion and selection survive the reload. The grids, selection
    ''' map and menus are then recomputed for whatever node ends up selected.
    ''' </summary>
    Public Sub RefreshControl()
        Try
            If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then
                ChangeMenuState()
                Return
            End If
            trvMethods.Visible = False
            dtgMethodAttributes.Visible = False

            Dim tvs As New TreeViewState(trvMethods)
            LoadTreeView()
            FillFiltersMenu()
            tvs.ApplyTreeViewState(trvMethods)
            ChangeChildGridView()
            UpdateSelectedElements()
            ChangeMenuState()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        Finally
            trvMethods.Visible = True
            dtgMethodAttributes.Visible = True
        End Try
    End Sub
    ''' <summary>
    ''' SelectionChanged is raised at the end of each successful ChangeMenuState pass, carrying the
    ''' selection map.
    ''' </summary>
    Public Delegate Sub SelectionChangedDelegate(ByVal sender As Object, ByVal ManagerControlEventArgs As ManagerControlEventArgs)
    Public Event SelectionChanged As SelectionChangedDelegate
#End Region

#Region " Private Functions "
    ''' <summary>
    ''' Takes the method GUIDs in the view's order, so the view's RowFilter and sort decide which
    ''' methods appear and in what order. Nodes for both method types are then built from them.
    ''' Selecting the first node fires AfterSelect. An empty view leaves the tree with no nodes and
    ''' nothing selected.
    ''' </summary>
    Private Sub LoadTreeView()

        Dim lstMethods As New List(Of Guid)
        Dim mrwMethods As MethodRow

        Try

            trvMethods.Nodes.Clear()

            For Each drMethodRowView As DataRowView In _MethodDataView
                mrwMethods = CType(drMethodRowView.Row, MethodRow)
                lstMethods.Add(mrwMethods.Method_GUID)
            Next

            For Each dnDatabaseRowNode As DatabaseRowTreeNode In (GetMethodNodes(lstMethods, ProtocolMethodType.Both, My.Application.CurrentProtocolManagerDataInstance.DataSet, False))
                trvMethods.Nodes.Add(dnDatabaseRowNode)
            Next

            If trvMethods.Nodes.Count > 0 Then
                trvMethods.SelectedNode = trvMethods.Nodes(0)
            End If

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Returns Nothing when no node is selected, and also when an exception is logged, since the
    ''' function then ends without a return value.
    ''' </summary>
    Private Function GetTreeViewObject() As DataRowElement
        ' returns the selected objects that are on the tree view
        Try
            If trvMethods.SelectedNode IsNot Nothing Then
                Return New DataRowElement(CType(trvMethods.SelectedNode, DatabaseRowTreeNode).TableName, CType(trvMethods.SelectedNode, DatabaseRowTreeNode).PrimaryKeyGUID)
            Else
                Return Nothing
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function
    ''' <summary>
    ''' Reads the key from the SampleAtt_GUID column of the single selected row's DataRowView. It
    ''' returns Nothing when no row or several rows are selected.
    ''' </summary>
    Private Function GetSampleAttributeGridSelectedObjects() As DataRowElement
        Dim drvRow As DataRowView
        Dim GUID As Guid

        ' Return the Guid that represents the selected object in the sample attribute grid. 
        ' Check to see that only one item is selected in the grid
        ' return the guid if it is return nothing if not
        Try
            If dtgSampleAttributes.SelectedRows.Count = 1 Then
                drvRow = CType(dtgSampleAttributes.SelectedRows(0).DataBoundItem, DataRowView)
                GUID = CType(drvRow("SampleAtt_GUID"), Guid)
                Return New DataRowElement("SampleAttribute", GUID)
            Else
                Return Nothing
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function
    ''' <summary>
    ''' Same as the sample attribute version, but reads MethodAtt_GUID. Because the method attribute
    ''' grid is moved to its first row after each tree selection, this usually reports that row.
    ''' </summary>
    Private Function GetMethodAttributeGridSelectedObjects() As DataRowElement
        Dim drvRow As DataRowView
        Dim GUID As Guid

        Try
            If dtgMethodAttributes.SelectedRows.Count = 1 Then
                drvRow = CType(dtgMethodAttributes.SelectedRows(0).DataBoundItem, DataRowView)
                GUID = CType(drvRow("MethodAtt_GUID"), Guid)
                Return New DataRowElement("MethodAttribute", GUID)
            Else
                Return Nothing
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function
    ''' <summary>
    ''' Points both grids at the rows belonging to the tree selection and updates their heading
    ''' counts. With no node selected, both grids are filtered on Guid.Empty. For a Method node,
    ''' both grids are filtered to that method's key. For a MethodAttribute node, the method
    ''' attribute grid is filtered by the parent method node's key, and the sample attribute grid
    ''' keeps its previous filter. For example, selecting an attribute under method M lists all of
    ''' M's method attributes.
    ''' </summary>
    Private Sub ChangeChildGridView()
        Dim ElementToDisplayInSampleAttributeGrid As DataRowElement = GetTreeViewObject()

        Try

            ' Clears the previous filter so that a stale filter is not left in place when a later
            ' branch does not set one.
            MethodAttributesBindingSource.Filter = ""

            If ElementToDisplayInSampleAttributeGrid Is Nothing Then
                SampleAttributesBindingSource.DataMember = "SampleAttribute"
                ' FormatGrid and the Sort by the order column run after filtering, so the visible
                ' rows are arranged by their order value and the heading shows the filtered count.
                SampleAttributesBindingSource.Filter = GetFilterStringByGuid("SampleAtt_Method_GUID", Guid.Empty)
                FormatGrid(dtgSampleAttributes, "SampleAttribute")
                dtgSampleAttributes.Sort(dtgSampleAttributes.Columns(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_OrderColumn.ColumnName), ListSortDirection.Ascending)
                lblSampleAttributeGridHeadLabel.Text = "Sample Attributes (" & SampleAttributesBindingSource.Count.ToString & " Shown)"

                MethodAttributesBindingSource.DataMember = "MethodAttribute"
                MethodAttributesBindingSource.Filter = GetFilterStringByGuid("MethodAtt_Method_GUID", Guid.Empty)
                FormatGrid(dtgMethodAttributes, "MethodAttribute")
                dtgMethodAttributes.Sort(dtgMethodAttributes.Columns(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_OrderColumn.ColumnName), ListSortDirection.Ascending)
                lblMethodAttributeGridHeadLabel.Text = "Method Attributes (" & MethodAttributesBindingSource.Count.ToString & " Shown)"
            Else
                Select Case ElementToDisplayInSampleAttributeGrid.TableName
                    Case "Method"
                        MethodAttributesBindingSource.DataMember = "MethodAttribute"
                        MethodAttributesBindingSource.Filter = GetFilterStringByGuid("MethodAtt_Method_GUID", ElementToDisplayInSampleAttributeGrid.PrimaryKeyGUID)
                        FormatGrid(dtgMethodAttributes, "MethodAttribute")
                        dtgMethodAttributes.Sort(dtgMethodAttributes.Columns("MethodAtt_Order"), ListSortDirection.Ascending)
                        lblMethodAttributeGridHeadLabel.Text = "Method Attributes (" & MethodAttributesBindingSource.Count.ToString & " Shown)"

                        SampleAttributesBindingSource.DataMember = "SampleAttribute"
                        SampleAttributesBindingSource.Filter = GetFilterStringByGuid("SampleAtt_Method_GUID", ElementToDisplayInSampleAttributeGrid.PrimaryKeyGUID)
                        FormatGrid(dtgSampleAttributes, "SampleAttribute")
                        dtgSampleAttributes.Sort(dtgSampleAttributes.Columns("SampleAtt_Order"), ListSortDirection.Ascending)
                        lblSampleAttributeGridHeadLabel.Text = "Sample Attributes (" & SampleAttributesBindingSource.Count.ToString & " Shown)"
                    Case "MethodAttribute"
                        MethodAttributesBindingSource.DataMember = "MethodAttribute"
                        ' The attribute node's parent must be a method node of type
                        ' DatabaseRowTreeNode, as built in trvMethods_BeforeExpand.
                        MethodAttributesBindingSource.Filter = GetFilterStringByGuid("MethodAtt_Method_GUID", CType(trvMethods.SelectedNode.Parent, DatabaseRowTreeNode).PrimaryKeyGUID)
                        FormatGrid(dtgMethodAttributes, "MethodAttribute")
                        dtgMethodAttributes.Sort(dtgMethodAttributes.Columns("MethodAtt_Order"), ListSortDirection.Ascending)
                        lblMethodAttributeGridHeadLabel.Text = "Method Attributes (" & MethodAttributesBindingSource.Count.ToString & " Shown)"
                End Select
            End If

            ' Makes the first filtered attribute row current, so the attribute grid reports a
            ' single selected row when it has any rows.
            If MethodAttributesBindingSource.Count > 0 Then
                MethodAttributesBindingSource.MoveFirst()
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub
#End Region

#Region "Minimalist Design element"
    ''' <summary>
    ''' Shows or hides the organization filter label and bar together. Collapsing Panel1 of the
    ''' horizontal splitter gives the remaining panel the freed space when the bar is hidden.
    ''' </summary>
    Private Sub Show_FilterBar(ByVal bShown As Boolean)
        Try
            ' bShown will be true if the filter bar is shown if false the filter bar is not shown on the manager
            If bShown = True Then
                lblOrganization_Filtering.Visible = True
                MethodFilterBar.Visible = True
                spltBaseHorizontal.Panel1Collapsed = False
            Else
                lblOrganization_Filtering.Visible = False
                MethodFilterBar.Visible = False
                spltBaseHorizontal.Panel1Collapsed = True
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub
#End Region

End Class
End Namespace
