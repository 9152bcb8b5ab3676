Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet
Imports System.Windows.Forms
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities
Imports PELTALIN.Utilities.ArrayTools
Imports PELTALIN.ProtocolManager.PMElements
Imports PELTALIN.ProtocolManager.PMUtils.TreeView
Imports PELTALIN.ProtocolManager.PMUtils.UtilsCustomControls
Imports PELTALIN.ProtocolManager.PMUtils.ManagerControls
Imports System.Resources
Imports PELTALIN.Utilities.TreeViewTools
Imports PELTALIN.Utilities.DataViewTools

Namespace PMControls.ManagerControls
''' <summary>The panel which displays all of the Programs, Projects, and Protocols and allows user selection.</summary>
Public Class ProtocolManager

#Region "Class Variables"
    ''' <summary>
    ''' Keyed by table name ("Protocol", "Method", ...), so it holds at most one element per table.
    ''' UpdateSelectedElements replaces it rather than editing it.
    ''' </summary>
    Private _SelectedElements As New Dictionary(Of String, Guid) 'the dictionary of selected elements
    ''' <summary>
    ''' Its RowFilter decides which protocols become tree roots, and it is copied to the grid when
    ''' no node is selected. It stays Nothing until FillProtocolManager or RefreshControl creates
    ''' it, and the filter handlers assume it exists.
    ''' </summary>
    Private _ProtocolDataView As DataView = Nothing 'the data view of Protocols
#End Region

#Region "Named Events"
    ''' <summary>The delegate for the selection changed event.</summary>
    ''' <param name="sender">The object that raised the event.</param>
    ''' <param name="ManagerControlEventArgs">The _args associated with the event.</param>    
    Public Delegate Sub SelectionChangedDelegate(ByVal sender As Object, ByVal ManagerControlEventArgs As ManagerControlEventArgs)
    ''' <summary>The selection changed event, raised when a selection is made in the Child</summary>
    Public Event SelectionChanged As SelectionChangedDelegate
#End Region

#Region "Methods"

#Region "Private"
    ''' <summary>Enables or disables certain menu options based on the conditions of the selected objects in the Protocol Manager.</summary>
    ''' <remarks>Called any time menu control is changed on anything.</remarks>
    Private Sub ChangeMenuState()
        ' Generic enables are set first and the per-table checks below override them, so those
        ' checks must stay after that block. The method ends by raising SelectionChanged with the
        ' dictionary, so it also serves as the change notification for listeners.
        Try
            'If there are no selected elements, disable everything but new elements...
            If _SelectedElements.Count = 0 Then
                mnbMethod_Properties.Enabled = False
                mnbMethodAttribute_Properties.Enabled = False
                mnbProtocol_Delete.Enabled = False
                mnbProtocol_Duplicate.Enabled = False
                mnbProtocol_Edit.Enabled = False
                mnbProtocol_Methods.Enabled = False
                ' New needs a loaded data instance. With an empty selection every other button,
                ' including the filter controls, is off.
                If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then
                    mnbProtocol_New.Enabled = False
                Else
                    mnbProtocol_New.Enabled = True
                End If
                mnbProtocol_Promote.Enabled = False
                mnbProtocol_Properties.Enabled = False
                mnbFilter.Enabled = False
                mndFilters.Enabled = False

            Else
                'Set state ruels for all elements
                mnbMethod_Properties.Enabled = True
                mnbMethodAttribute_Properties.Enabled = True
                mnbProtocol_Delete.Enabled = True
                mnbProtocol_Duplicate.Enabled = True
                mnbProtocol_Edit.Enabled = True
                mnbProtocol_Methods.Enabled = True
                mnbProtocol_New.Enabled = True
                mnbProtocol_Promote.Enabled = True
                mnbProtocol_Properties.Enabled = True
                mnbFilter.Enabled = True
                mndFilters.Enabled = True

                'States based on selection
                If _SelectedElements.ContainsKey("Program") Then
                Else
                End If

                If _SelectedElements.ContainsKey("Project") Then
                Else

                End If

                ' The Protocol key may come from the tree node or a grid row. A production
                ' protocol can still be duplicated and viewed, and New stays on, but Edit,
                ' Methods, Promote and Delete are off.
                If _SelectedElements.ContainsKey("Protocol") Then

                    'Dont do anything if already disabled, but it should never get this far
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(_SelectedElements("Protocol")) Is Nothing Then
                        ' Returning here also skips the RaiseEvent at the end. SelectionChanged is
                        ' not sent, and the buttons keep the all-enabled state set just above.
                        Exit Sub
                    End If
                    'Check if production or dev and set status accordingly
                    If Not My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(_SelectedElements("Protocol")).Protocol_Production Then
                        mnbProtocol_New.Enabled = True
                        mnbProtocol_Edit.Enabled = True
                        mnbProtocol_Methods.Enabled = True
                        mnbProtocol_Promote.Enabled = True
                        mnbProtocol_Duplicate.Enabled = True
                        mnbProtocol_Delete.Enabled = True
                        mnbProtocol_Properties.Enabled = True
                    Else
                        mnbProtocol_New.Enabled = True
                        mnbProtocol_Edit.Enabled = False
                        mnbProtocol_Methods.Enabled = False
                        mnbProtocol_Promote.Enabled = False
                        mnbProtocol_Duplicate.Enabled = True
                        mnbProtocol_Delete.Enabled = False
                        mnbProtocol_Properties.Enabled = True
                    End If
                    'No protocols, disable protocol related items
                Else
                    mnbProtocol_New.Enabled = True
                    mnbProtocol_Edit.Enabled = False
                    mnbProtocol_Methods.Enabled = False
                    mnbProtocol_Promote.Enabled = False
                    mnbProtocol_Duplicate.Enabled = False
                    mnbProtocol_Delete.Enabled = False
                    mnbProtocol_Properties.Enabled = False
                End If

                ' A Method key exists only when a Method node is selected, or a method row is
                ' highlighted in the grid under a Protocol node. The same holds one level down for
                ' MethodAttribute.
                If _SelectedElements.ContainsKey("Method") Then
                    mnbMethod_Properties.Enabled = True
                Else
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

            'Send event
            RaiseEvent SelectionChanged(Me, New ManagerControlEventArgs(_SelectedElements))

        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>Syncronizes the context menu items with the main control's menu code.</summary>
    Private Sub SyncronizeMenuStates()
        ' Only Enabled is copied here. Visibility is set separately by SetVisibleContextMenuItems
        ' from the right-clicked element's table.
        Try
            cmiProtocol_New.Enabled = mnbProtocol_New.Enabled
            cmiProtocol_Edit.Enabled = mnbProtocol_Edit.Enabled
            cmiProtocol_Methods.Enabled = mnbProtocol_Methods.Enabled
            cmiProtocol_Promote.Enabled = mnbProtocol_Promote.Enabled
            cmiProtocol_Duplicate.Enabled = mnbProtocol_Duplicate.Enabled
            cmiProtocol_Delete.Enabled = mnbProtocol_Delete.Enabled
            cmiProtocol_Properties.Enabled = mnbProtocol_Properties.Enabled
            cmiMethod_Properties.Enabled = mnbMethod_Properties.Enabled
            cmiMethodAttribute_Properties.Enabled = mnbMethodAttribute_Properties.Enabled
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>Enables or disables certain items on the context menu based on the table name of the right-clicked element.</summary>
    ''' <param name="TableName">The table name of the right-clicked element.</param>
    Private Sub SetVisibleContextMenuItems(ByVal TableName As String)
        Try
            ' A table name not listed leaves each item as the previous popup left it. Program,
            ' Project and SampleAttribute hide every item.
            Select Case TableName
                Case "Program"
                    cmiProtocol_New.Visible = False
                    cmiProtocol_Edit.Visible = False
                    cmiProtocol_Methods.Visible = False
                    cmiProtocol_Promote.Visible = False
                    cmiProtocol_Duplicate.Visible = False
                    cmiProtocol_Delete.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False

                Case "Project"
                    cmiProtocol_New.Visible = False
                    cmiProtocol_Edit.Visible = False
                    cmiProtocol_Methods.Visible = False
                    cmiProtocol_Promote.Visible = False
                    cmiProtocol_Duplicate.Visible = False
                    cmiProtocol_Delete.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False

                Case "Protocol"
                    cmiProtocol_New.Visible = True
                    cmiProtocol_Edit.Visible = True
                    cmiProtocol_Methods.Visible = True
                    cmiProtocol_Promote.Visible = True
                    cmiProtocol_Duplicate.Visible = True
                    cmiProtocol_Delete.Visible = True
                    cmiProtocol_Properties.Visible = True
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False

                Case "Method"
                    cmiProtocol_New.Visible = False
                    cmiProtocol_Edit.Visible = False
                    cmiProtocol_Methods.Visible = False
                    cmiProtocol_Promote.Visible = False
                    cmiProtocol_Duplicate.Visible = False
                    cmiProtocol_Delete.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = True
                    cmiMethodAttribute_Properties.Visible = False

                Case "MethodAttribute"
                    cmiProtocol_New.Visible = False
                    cmiProtocol_Edit.Visible = False
                    cmiProtocol_Methods.Visible = False
                    cmiProtocol_Promote.Visible = False
                    cmiProtocol_Duplicate.Visible = False
                    cmiProtocol_Delete.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = True

                Case "SampleAttribute"
                    cmiProtocol_New.Visible = False
                    cmiProtocol_Edit.Visible = False
                    cmiProtocol_Methods.Visible = False
                    cmiProtocol_Promote.Visible = False
                    cmiProtocol_Duplicate.Visible = False
                    cmiProtocol_Delete.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False
            End Select

        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>Updates the _SelectedElements dictionary with the currently selected elements.</summary>
    ''' <remarks>This function determines selection based on both TreeView and Grid selection. If both are made, then the TreeView selection is used.</remarks>
    Private Sub UpdateSelectedElements()
        Try
            ' Rebuilt from scratch on every call so keys from an earlier selection never linger.
            ' The tree node goes in first. A grid row is added only when its table differs, so a
            ' Protocol node with a method row highlighted gives {Protocol, Method}. A grid row
            ' from the same table as the node is ignored.
            _SelectedElements = New Dictionary(Of String, Guid)

            'Get treeview node, because treeview gets events first always
            Dim TreeNodeObject As DataRowElement = GetTreeViewObject()
            If Not TreeNodeObject Is Nothing Then
                _SelectedElements.Add(TreeNodeObject.TableName, TreeNodeObject.PrimaryKeyGUID)
            End If

            'Then determine any datagridview grabs
            Dim DataGridSelectedObject As DataRowElement = GetDataGridViewSelectedObjects()
            If Not DataGridSelectedObject Is Nothing Then
                If Not _SelectedElements.ContainsKey(DataGridSelectedObject.TableName) Then
                    _SelectedElements.Add(DataGridSelectedObject.TableName, DataGridSelectedObject.PrimaryKeyGUID)
                End If
            End If

        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>Populates the filters menu. Groups filtering is done here.</summary>
    Private Sub FillFiltersMenu()
        Try
            ' Cleared first because this runs on every refresh, and the items are recreated each
            ' time. Groups with a null name get no item. Check marks are read back from the filter
            ' bar, so they survive the rebuild.
            mndFilters.Items.Clear()

            'Create a new filter dataview thats sorted by group name
            Dim MyDataView As DataView = New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup, "", "OrganizationGroup_Name ASC", DataViewRowState.CurrentRows)
            ' Loop through each row view in the data view.
            Dim myRowView As DataRowView
            For Each myRowView In MyDataView
                Dim TheRow As OrganizationGroupRow = myRowView.Row
                If Not TheRow.IsOrganizationGroup_NameNull Then
                    Dim ThisMenuItem As New TD.SandBar.MenuButtonItem
                    ThisMenuItem.Text = TheRow.OrganizationGroup_Name
                    ThisMenuItem.Tag = TheRow.OrganizationGroup_GUID
                    mndFilters.Items.Add(ThisMenuItem)
                    'Check if filter is set and set check accordingly
                    If ProtocolFilterBar.IsOrganizationGroupShown(TheRow.OrganizationGroup_GUID) Then
                        ThisMenuItem.Checked = True
                    End If
                    ' Run-time items cannot use Handles, so the handler is attached here. The
                    ' previous items were discarded by Clear above.
                    AddHandler ThisMenuItem.Activate, AddressOf mnbOrganizationGroup_Activate
                End If
            Next myRowView

        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

#Region "EventHandlers"

#Region "Form And Tree Events"

    Private Sub pmcProtocolManager_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            ' Brings the filter bar in line with mnbFilter's initial check state.
            Show_FilterBar(mnbFilter.Checked)
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' The child grid is rebound before the selection is read. UpdateSelectedElements then sees a
    ''' grid row from the new node's children, not one left over from the previous node.
    ''' </summary>
    Private Sub trvProtocols_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles trvProtocols.AfterSelect
        Try
            'Force a new load of the ChildGrid
            ChangeChildGridView()
            'No filter change, just new element.
            UpdateSelectedElements()
            ChangeMenuState()
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub trvProtocols_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trvProtocols.MouseDown
        Try
            'Handles the mouse down event, to select the node that was right-clicked and show the context menu.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                'GetNode...Only select node if right click was on a node.
                If trvProtocols.GetNodeAt(e.X, e.Y) IsNot Nothing Then
                    ' A right click does not select a TreeView node on its own, so it is selected
                    ' here. That raises AfterSelect, which updates the toolbar states the context
                    ' menu copies in BeforePopup.
                    trvProtocols.SelectedNode = trvProtocols.GetNodeAt(e.X, e.Y)
                    Application.DoEvents() 'Process mouse down event so that context menu grayed out items properly.
                    ' DirectCast relies on every node in the tree being a DatabaseRowTreeNode, as
                    ' all nodes this control adds are. The table name picks which context items
                    ' are visible.
                    SetVisibleContextMenuItems(DirectCast(trvProtocols.SelectedNode, ExtendedTreeNodes.DatabaseRowTreeNode).TableName)
                    ctmProtocol_Manager.Show(trvProtocols, New System.Drawing.Point(e.X, e.Y))
                End If
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub trvProtocols_BeforeExpand(ByVal sender As Object, ByVal e As TreeViewCancelEventArgs) Handles trvProtocols.BeforeExpand
        Try
            Dim MyRelatedGUIDs As New List(Of Guid)
            'Called just before the expansion, so you should add new nodes based on the parent nodes type.

            'Remove all nodes from selected object
            e.Node.Nodes.Clear()
            'it will have children
            Dim TypeOfNodeSelected As String = DirectCast(e.Node, ExtendedTreeNodes.DatabaseRowTreeNode).TableName
            Select Case TypeOfNodeSelected
                Case "Protocol"
                    ' Methods are found through the MM_Protocol_Method link table.
                    MyRelatedGUIDs = RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method, "MM_Protocol_GUID", DirectCast(e.Node, ExtendedTreeNodes.DatabaseRowTreeNode).PrimaryKeyGUID, "MM_Method_GUID")
                    For Each ThisNode As ExtendedTreeNodes.DatabaseRowTreeNode In TreeViewNode_Helpers.GetMethodNodes(MyRelatedGUIDs, TreeViewNode_Helpers.ProtocolMethodType.Both, My.Application.CurrentProtocolManagerDataInstance.DataSet, False)
                        e.Node.Nodes.Add(ThisNode)
                    Next

                Case "Method"
                    ' Attributes are found through their MethodAtt_Method_GUID column.
                    MyRelatedGUIDs = RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute, "MethodAtt_Method_GUID", DirectCast(e.Node, ExtendedTreeNodes.DatabaseRowTreeNode).PrimaryKeyGUID, "MethodAtt_GUID")
                    For Each ThisNode As ExtendedTreeNodes.DatabaseRowTreeNode In TreeViewNode_Helpers.GetMethodAttributeNodes(MyRelatedGUIDs, My.Application.CurrentProtocolManagerDataInstance.DataSet, False)
                        e.Node.Nodes.Add(ThisNode)
                    Next
            End Select

        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region "DataGridView Events"

    Private Sub dtgChildView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dtgChildView.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                'Get the row that was clicked upon, make that the selected element and show context menu
                Dim HitTest As DataGridView.HitTestInfo = dtgChildView.HitTest(e.X, e.Y)
                ' RowIndex is -1 for headers and empty space, which show no menu.
                If Not HitTest.RowIndex < 0 Then
                    ' Moving the binding source position makes the row under the cursor the grid's
                    ' current, selected row before the menu is shown.
                    ChildBindingSource.Position = HitTest.RowIndex
                    dtgChildView.Refresh()
                    Application.DoEvents() 'Process mouse down event so that context menu grayed out items properly.
                    'Get name of table grid is bound to
                    SetVisibleContextMenuItems(ChildBindingSource.DataMember)
                    'Show menu
                    ctmProtocol_Manager.Show(dtgChildView, New System.Drawing.Point(e.X, e.Y))
                End If
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub dtgChildView_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtgChildView.SelectionChanged
        Try
            'No filter change, just new element.
            UpdateSelectedElements()
            ChangeMenuState()
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region "Context Menu Events"

    Private Sub ctmProtocol_Manager_BeforePopup(ByVal sender As Object, ByVal e As TD.SandBar.MenuPopupEventArgs) Handles ctmProtocol_Manager.BeforePopup
        Try
            'Sets up which items are greyed-out based on the menu states in the toolbar.
            SyncronizeMenuStates()
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region "Filter Bar Events"

    Private Sub ProtocolFilterBar_FilterChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProtocolFilterBar.FilterChanged
        Try
            'When filter changed, filter the _ProtocolDataView and Update Selected Elements
            If mnbFilter.Checked Then
                ' Same filter logic as in mnbFilter_Activate, so keep the two in step. While the
                ' toggle is unchecked, the bar's selection is ignored and all protocols are
                ' listed.
                _ProtocolDataView.RowFilter = GetFilterStringByGuids("Protocol_GUID", ProtocolFilterBar.GetProtocolGUIDs, False)
            Else
                _ProtocolDataView.RowFilter = ""
            End If
            RefreshControl()
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region "Menu Events"

    Private Sub mnbProtocol_New_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mnbProtocol_New.Activate
        Try
            ' A non-empty GUID means a protocol was created, and Guid.Empty skips the refresh.
            If Not PMElements.Protocol.NewProtocol().Equals(Guid.Empty) Then
                RefreshControl()
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub mnbProtocol_Edit_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mnbProtocol_Edit.Activate
        Try
            ' The key check keeps the dictionary lookup from throwing when no protocol is
            ' selected.
            If _SelectedElements.ContainsKey("Protocol") Then
                If PMElements.Protocol.EditProtocol(_SelectedElements("Protocol")) Then
                    RefreshControl()
                End If
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbProtocol_Methods_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mnbProtocol_Methods.Activate
        Try
            If _SelectedElements.ContainsKey("Protocol") Then
                If PMElements.Protocol.EditMethodsInProtocol(_SelectedElements("Protocol")) Then
                    RefreshControl()
                End If
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbProtocol_Delete_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mnbProtocol_Delete.Activate
        Try
            If _SelectedElements.ContainsKey("Protocol") Then
                ' Only a True result triggers RefreshControl, which rebuilds the tree and grid
                ' from the dataset.
                If PMElements.Protocol.DeleteProtocol(_SelectedElements("Protocol")) Then
                    RefreshControl()
                End If
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbProtocol_Duplicate_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mnbProtocol_Duplicate.Activate
        Try
            If _SelectedElements.ContainsKey("Protocol") Then
                'Duplicate the protocol
                If Not PMElements.Protocol.DuplicateProtocol(_SelectedElements("Protocol")).Equals(Guid.Empty) Then
                    RefreshControl()
                End If
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbProtocol_Promote_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mnbProtocol_Promote.Activate
        Try
            If _SelectedElements.ContainsKey("Protocol") Then
                'Promote the protocol
                If PMElements.Protocol.PromoteProtocol(_SelectedElements("Protocol")) Then
                    RefreshControl()
                End If
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbProtocol_Properties_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mnbProtocol_Properties.Activate
        Try
            If _SelectedElements.ContainsKey("Protocol") Then
                PMElements.Protocol.ShowProtocolProperties(_SelectedElements("Protocol"))
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub cmiProtocol_New_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles cmiProtocol_New.Activate
        Try
            ' Context items delegate to the toolbar handlers so both paths share the same key
            ' checks and refresh.
            mnbProtocol_New_Activate(sender, e)
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiProtocol_Edit_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles cmiProtocol_Edit.Activate
        Try
            mnbProtocol_Edit_Activate(sender, e)
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiProtocol_Methods_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles cmiProtocol_Methods.Activate
        Try
            mnbProtocol_Methods_Activate(sender, e)
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub cmiProtocol_Delete_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles cmiProtocol_Delete.Activate
        Try
            mnbProtocol_Delete_Activate(sender, e)
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub cmiProtocol_Duplicate_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles cmiProtocol_Duplicate.Activate
        Try
            mnbProtocol_Duplicate_Activate(sender, e)
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub cmiProtocol_Promote_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles cmiProtocol_Promote.Activate
        Try
            mnbProtocol_Promote_Activate(sender, e)
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub cmiProtocol_Properties_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles cmiProtocol_Properties.Activate
        Try
            mnbProtocol_Properties_Activate(sender, e)
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbMethod_Properties_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mnbMethod_Properties.Activate
        Try
            If _SelectedElements.ContainsKey("Method") Then
                PMElements.Method.ShowMethodProperties(_SelectedElements("Method"))
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub cmiMethod_Properties_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles cmiMethod_Properties.Activate
        Try
            mnbMethod_Properties_Activate(sender, e)
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbMethodAttribute_Properties_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mnbMethodAttribute_Properties.Activate
        Try
            If _SelectedElements.ContainsKey("MethodAttribute") Then
                PMElements.MethodAttribute.ShowMethodAttributeProperties(_SelectedElements("MethodAttribute"))
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub cmiMethodAttribute_Properties_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles cmiMethodAttribute_Properties.Activate
        Try
            mnbMethodAttribute_Properties_Activate(sender, e)
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mndFilters_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mndFilters.Activate
        Try
            mndFilters.Show()
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub


    Private Sub mnbFilter_Activate(ByVal sender As Object, ByVal e As EventArgs) Handles mnbFilter.Activate
        Try
            'Handles selection of the Filter control.
            'Flip check state
            mnbFilter.Checked = Not mnbFilter.Checked
            ' mnbFilter's check state is the toggle. Bar visibility and RowFilter both follow the
            ' new value.
            Show_FilterBar(mnbFilter.Checked)

            'When filter changed, filter the _ProtocolDataView and Update Selected Elements
            If mnbFilter.Checked Then
                _ProtocolDataView.RowFilter = GetFilterStringByGuids("Protocol_GUID", ProtocolFilterBar.GetProtocolGUIDs, False)
            Else
                _ProtocolDataView.RowFilter = ""
            End If
            RefreshControl()
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Attached by AddHandler in FillFiltersMenu because the group items are created at run time.
    ''' Tag holds the group's OrganizationGroup_GUID.
    ''' </summary>
    Private Sub mnbOrganizationGroup_Activate(ByVal sender As Object, ByVal e As EventArgs)
        Try
            'Flip check state
            DirectCast(sender, TD.SandBar.MenuButtonItem).Checked = Not DirectCast(sender, TD.SandBar.MenuButtonItem).Checked
            If DirectCast(sender, TD.SandBar.MenuButtonItem).Checked Then
                ProtocolFilterBar.AddOrganizationList(DirectCast(sender, TD.SandBar.MenuButtonItem).Tag)
            ElseIf Not DirectCast(sender, TD.SandBar.MenuButtonItem).Checked Then
                ProtocolFilterBar.RemoveOrganizationList(DirectCast(sender, TD.SandBar.MenuButtonItem).Tag)
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInHandler(ex, False)
        End Try
    End Sub


#End Region
#End Region

#Region "Public"

    ''' <summary>This fills all of the controls in the PMPanel using the Runs data objects in the PM_Organization object.</summary>
    Public Function FillProtocolManager() As Boolean
        Try
            Try
                'RefreshControl function first loads the control elements. LoadTreeView and FillFilters Menu must be called before UpdateSelectElements or errors may occur.
                'Stops borders from "bleeding" when form loads, as well as other graphics errors.
                trvProtocols.Visible = False
                dtgChildView.Visible = False

                ' A fresh view carries no RowFilter. After this call every protocol is listed even
                ' if mnbFilter is checked, until the filter is changed or toggled. Requires a
                ' current data instance.
                _ProtocolDataView = New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol)

                'Preset the hidden binding source for the _ChildGrid, which is used for all tables.
                dtgChildView.DataSource = Nothing
                ChildBindingSource.Filter = ""
                ChildBindingSource.DataMember = "Protocol"
                ChildBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
                'Set the DataSource Property of the visible DataGridView to the public BindingSource
                dtgChildView.DataSource = ChildBindingSource

                'Set the filter grid datamembers
                ProtocolFilterBar.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

                'Fill the tree view, filters menu, and update selected elements and change menu state
                LoadTreeView()
                FillFiltersMenu()
                UpdateSelectedElements()
                ChangeMenuState()
            Catch ex As Exception
                'An error occurred
                Call LogExceptionInFunction(ex, False)
            End Try
        Finally
            'Make control visible again
            trvProtocols.Visible = True
            dtgChildView.Visible = True
        End Try
    End Function

    ''' <summary>Determines whether the specified table name is selected.</summary>
    ''' <param name="TableName">The name of the table to search for.</param>
    ''' <returns>True if the table name is in the _selectedElements object, False if not.</returns>
    Public Function HasSelectedElement(ByVal TableName As String) As Boolean
        Try
            Return _SelectedElements.ContainsKey(TableName)
        Catch ex As Exception
            ' After a logged exception the function falls through and returns False.
            Call LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>Gets selected element in the dictionary as a DataRowElement object, if its in the dictionary.</summary>
    ''' <param name="TableName">The name of the table to search for.</param>
    ''' <returns>Nothing if the element is not in the dictionary, and a DataRowElement object with correct table name and GUID if it is.</returns>
    Public Function GetSelectedElementObject(ByVal TableName As String) As DataRowElement
        Try
            If HasSelectedElement(TableName) Then
                Return New DataRowElement(TableName, _SelectedElements(TableName))
            Else
                Return Nothing
            End If
        Catch ex As Exception
            ' After a logged exception the function falls through and returns Nothing.
            Call LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>Refresh the ProtocolManager Control</summary>
    ''' <remarks>This function must be called after any dataset change is made.</remarks>
    Public Sub RefreshControl()
        Try
            Try

                'If a Protocol Manager instance does not exist, then disable the control and quit refresh.
                If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then
                    ' With no data instance only the menus are recomputed, and the tree and grid
                    ' keep their contents. The Finally block still runs on this Exit Sub.
                    ChangeMenuState()
                    Exit Sub
                End If

                'Stops borders from "bleeding" when form refreshes.
                trvProtocols.Visible = False

                'If a filter object does not exist, create it and fill it
                If _ProtocolDataView Is Nothing Then
                    ' Created only when missing, so a RowFilter set earlier survives the refresh.
                    _ProtocolDataView = New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol)
                End If

                'Save the treeview state
                Dim MyTreeViewState As New TreeViewState(trvProtocols)

                'Fill the tree view, filters menu, and update selected elements
                LoadTreeView()
                FillFiltersMenu()

                'Apply the treeview state
                MyTreeViewState.ApplyTreeViewState(trvProtocols)
                ' Called after the saved state is applied, so the grid shows the children of
                ' whichever node ends up selected, whether or not applying the state raised
                ' AfterSelect.
                ChangeChildGridView()

            Catch ex As Exception
                'An error occurred
                Call LogExceptionInFunction(ex, False)
            End Try
        Finally
            'Restore borders for control.
            trvProtocols.Visible = True
        End Try
    End Sub

#End Region

#Region "Private"

    ''' <summary>Entry point for loading the treeview. This fills the protocols at the root of the tree.</summary>
    Private Sub LoadTreeView()
        ' Roots come from _ProtocolDataView after its RowFilter, in the view's order. The view
        ' must exist before this runs.
        Try

            Dim RowView As DataRowView
            Dim ProtocolRow As ProtocolRow
            Dim ProtocolGUIDs As New List(Of Guid)

            'Clear the TreeView
            trvProtocols.Nodes.Clear()

            'For each row in the filtered view...
            For Each RowView In _ProtocolDataView
                ProtocolRow = RowView.Row
                'Add GUID of this protocol to the list
                ProtocolGUIDs.Add(ProtocolRow.Protocol_GUID)
            Next RowView

            'Get protocolnodes
            For Each ThisNode As ExtendedTreeNodes.DatabaseRowTreeNode In TreeViewNode_Helpers.GetProtocolNodes(ProtocolGUIDs, TreeViewNode_Helpers.ProtocolMethodType.Both, My.Application.CurrentProtocolManagerDataInstance.DataSet, True)
                trvProtocols.Nodes.Add(ThisNode)
            Next

            'Select root node
            If trvProtocols.Nodes.Count > 0 Then
                ' Setting SelectedNode raises AfterSelect, which rebinds the grid, rebuilds
                ' _SelectedElements and recomputes the menus. An empty view leaves no node to
                ' select.
                trvProtocols.SelectedNode = trvProtocols.Nodes(0)
            End If

        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFunction(ex, False)
        End Try
    End Sub

#Region "Selected Elements"

    ''' <summary>Returns the selected object in the TreeView or Nothing if no selection is made.</summary>
    ''' <returns>A DataRowElement object of the selected element or Nothing if no selection is made.</returns>
    Private Function GetTreeViewObject() As DataRowElement
        Try
            ' DirectCast relies on the selected node being a DatabaseRowTreeNode. After a logged
            ' exception this returns Nothing.
            If Not trvProtocols.SelectedNode Is Nothing Then
                Return New DataRowElement(DirectCast(trvProtocols.SelectedNode, ExtendedTreeNodes.DatabaseRowTreeNode).TableName, _
                                          DirectCast(trvProtocols.SelectedNode, ExtendedTreeNodes.DatabaseRowTreeNode).PrimaryKeyGUID)
            Else
                Return Nothing
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>Returns the selected object in the child gridview or Nothing if no selection is made.</summary>
    ''' <returns>A DataRowElement object of the selected element or Nothing if no selection is made or multiple selections in the gridview.</returns>
    Private Function GetDataGridViewSelectedObjects() As DataRowElement
        Try
            ' MultiSelect is off, so the count is 0 or 1. It is 0 when the grid is empty or
            ' nothing is selected.
            If dtgChildView.SelectedRows.Count = 1 Then
                ' DataBoundItem is a DataRowView because the grid is bound through
                ' ChildBindingSource to DataSet tables.
                Dim SelectedRowView As DataRowView = dtgChildView.SelectedRows(0).DataBoundItem
                Dim SelectedTableName As String = SelectedRowView.Row.Table.TableName
                Dim SelectedGuid As Guid

                ' Each table the grid can show maps to its primary key column here. A table not
                ' listed leaves SelectedGuid at its default, Guid.Empty.
                Select Case SelectedTableName
                    Case "Program"
                        SelectedGuid = SelectedRowView("Program_GUID")
                    Case "Project"
                        SelectedGuid = SelectedRowView("Project_GUID")
                    Case "Protocol"
                        SelectedGuid = SelectedRowView("Protocol_GUID")
                    Case "Method"
                        SelectedGuid = SelectedRowView("Method_GUID")
                    Case "MethodAttribute"
                        SelectedGuid = SelectedRowView("MethodAtt_GUID")
                    Case "SampleAttribute"
                        SelectedGuid = SelectedRowView("SampleAtt_GUID")
                End Select
                Return New DataRowElement(SelectedTableName, SelectedGuid)
            Else
                Return Nothing
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFunction(ex, False)
        End Try
    End Function

#End Region

#Region "Grid Views"

    ''' <summary>Changes the child grid display.</summary>
    Private Sub ChangeChildGridView()
        'Controls the child view
        Dim SelectedObjects As DataRowElement = GetTreeViewObject()
        ' Clearing the filter before DataMember changes keeps a filter written for the previous
        ' table's columns off the new one.
        Try
            'Clear current filter
            ChildBindingSource.Filter = ""

            'Rebind the Child DataGridView
            If SelectedObjects Is Nothing Then
                'No node selected. Shouldn't happen.
                ChildBindingSource.DataMember = "Protocol"
                ' Copying the tree's RowFilter keeps the grid's protocol list the same as the tree
                ' roots.
                ChildBindingSource.Filter = _ProtocolDataView.RowFilter
                PMUtils.DataGridView_Helpers.FormatGrid(dtgChildView, "Protocol")
                ' Sort needs the named column to be present in the grid after FormatGrid.
                dtgChildView.Sort(dtgChildView.Columns("Protocol_Name"), System.ComponentModel.ListSortDirection.Ascending)
                lblDataGridViewHeading.Text = "Protocols (" & ChildBindingSource.Count.ToString & " Shown)"

            Else
                'Select table based on type of node chosen
                Select Case SelectedObjects.TableName

                    Case "Protocol"
                        ChildBindingSource.DataMember = "Method"
                        ' Method rows are limited to the GUIDs linked to this protocol in
                        ' MM_Protocol_Method. With two linked methods the heading reads "Methods
                        ' (2 Shown)".
                        ChildBindingSource.Filter = GetFilterStringByGuids("Method_GUID", RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method, "MM_Protocol_GUID", SelectedObjects.PrimaryKeyGUID, "MM_Method_GUID"), False)
                        PMUtils.DataGridView_Helpers.FormatGrid(dtgChildView, "Method")
                        dtgChildView.Sort(dtgChildView.Columns("Method_Name"), System.ComponentModel.ListSortDirection.Ascending)
                        lblDataGridViewHeading.Text = "Methods (" & ChildBindingSource.Count.ToString & " Shown)"

                    Case "Method"
                        ChildBindingSource.DataMember = "MethodAttribute"
                        ChildBindingSource.Filter = GetFilterStringByGuid("MethodAtt_Method_GUID", SelectedObjects.PrimaryKeyGUID)
                        PMUtils.DataGridView_Helpers.FormatGrid(dtgChildView, "MethodAttribute")
                        ' Attributes are listed in MethodAtt_Order, not by name.
                        dtgChildView.Sort(dtgChildView.Columns("MethodAtt_Order"), System.ComponentModel.ListSortDirection.Ascending)
                        lblDataGridViewHeading.Text = "Method Attributes (" & ChildBindingSource.Count.ToString & " Shown)"

                    Case "MethodAttribute"
                        ChildBindingSource.DataMember = "MethodAttribute"
                        ChildBindingSource.Filter = GetFilterStringByGuid("MethodAtt_GUID", SelectedObjects.PrimaryKeyGUID)
                        PMUtils.DataGridView_Helpers.FormatGrid(dtgChildView, "MethodAttribute")
                        dtgChildView.Sort(dtgChildView.Columns("MethodAtt_Order"), System.ComponentModel.ListSortDirection.Ascending)
                        lblDataGridViewHeading.Text = "Method Attributes (" & ChildBindingSource.Count.ToString & " Shown)"

                End Select
            End If
            ' Makes the first child the grid's current row so a grid element enters the selection.
            ' Skipped when the filter leaves no rows.
            If ChildBindingSource.Count > 0 Then ChildBindingSource.MoveFirst()

        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

#Region "Visibility"
    ''' <summary>Show or hide the FilterBar</summary>
    ''' <param name="bShown">True to show filter bar, or False to hide it</param>
    Private Sub Show_FilterBar(ByVal bShown As Boolean)
        Try

            ' Collapsing Panel1 gives the whole height to the tree and grid, and the label and bar
            ' are hidden with it.
            If bShown = True Then
                lblOrganization_Filtering.Visible = True
                ProtocolFilterBar.Visible = True
                spltFilterManagerHorizontal.Panel1Collapsed = False
            Else
                lblOrganization_Filtering.Visible = False
                ProtocolFilterBar.Visible = False
                spltFilterManagerHorizontal.Panel1Collapsed = True
            End If
        Catch ex As Exception
            'An error occurred
            Call LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

#End Region

#End Region

End Class
End Namespace
