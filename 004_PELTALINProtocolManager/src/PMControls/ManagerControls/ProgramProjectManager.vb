' Implements a browser for programs and their projects, protocols, methods and method attributes.
' A tree holds programs at the root and fills in deeper levels only when a node is expanded, and a
' grid lists the children of the selected tree node. Tree and grid selections feed
' UpdateSelectedElements, which rebuilds _SelectedElements keyed by table name. ChangeMenuState
' turns those keys into enabled toolbar items and raises SelectionChanged, and the context menu
' copies the toolbar states just before it opens. Each action looks up the GUID stored for its
' table, calls the matching element routine and reloads the tree through RefreshControl when that
' routine reports a change; most methods log exceptions instead of rethrowing them.
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.ProtocolManager.PMElements
Imports PELTALIN.ProtocolManager.PMUtils
Imports PELTALIN.ProtocolManager.PMUtils.DataGridView_Helpers
Imports PELTALIN.ProtocolManager.PMUtils.ManagerControls
Imports PELTALIN.ProtocolManager.PMUtils.TreeView.TreeViewNode_Helpers
Imports PELTALIN.Utilities
Imports PELTALIN.Utilities.DataViewTools
Imports PELTALIN.Utilities.ExtendedTreeNodes
Imports PELTALIN.Utilities.RelationshipTools
Imports PELTALIN.Utilities.TreeViewTools

Namespace PMControls.ManagerControls
Public Class ProgramProjectManager
    ''' <summary>
    ''' Current selection as table name to primary-key GUID, holding at most one GUID per table.
    ''' UpdateSelectedElements replaces this with a new dictionary each time rather than clearing
    ''' it. When the tree node and the grid row belong to the same table, the tree's entry is kept.
    ''' </summary>
    Private _SelectedElements As New Dictionary(Of String, Guid)

    ''' <summary>
    ''' Signature for SelectionChanged, which ChangeMenuState raises with the current
    ''' _SelectedElements each time it runs, after the menu states are final.
    ''' </summary>
    Public Delegate Sub SelectionChangedDelegate(ByVal sender As Object, ByVal ManagerControlEventArgs As PELTALIN.ProtocolManager.PMUtils.ManagerControls.ManagerControlEventArgs)
    Public Event SelectionChanged As SelectionChangedDelegate

#Region " ManagerToolBar Sub Routines "

    ''' <summary>
    ''' Program.NewProgram returns Guid.Empty when nothing was created, so the tree is reloaded only
    ''' when a real program GUID comes back.
    ''' </summary>
    Private Sub newProgram()
        Try
            Dim _NewProgramGuid As Guid = Program.NewProgram()

            If Not _NewProgramGuid.Equals(Guid.Empty) Then
                RefreshControl()
            End If

        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' Does nothing unless a Program entry is selected. The tree is reloaded only when EditProgram
    ''' returns True, so an edit that reports no change leaves the current tree and its expansion
    ''' untouched.
    ''' </summary>
    Private Sub editProgram()
        Try
            If _SelectedElements.ContainsKey("Program") Then
                If Program.EditProgram(_SelectedElements("Program")) Then
                    RefreshControl()
                End If
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as editProgram: act only when a program is selected, and reload the
    ''' tree only when DeleteProgram reports success, so nodes for a removed program are dropped.
    ''' </summary>
    Private Sub deleteProgram()
        Try
            If _SelectedElements.ContainsKey("Program") Then
                If Program.DeleteProgram(_SelectedElements("Program")) Then
                    RefreshControl()
                End If
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' Properties actions only display data, so unlike the edit and delete actions they never
    ''' reload the tree.
    ''' </summary>
    Private Sub showProgramProperties()
        Try
            If _SelectedElements.ContainsKey("Program") Then
                Program.ShowProgramProperties(_SelectedElements("Program"))
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' Looks for the program at the root of the selected tree node's branch and offers it as the
    ''' suggested parent. Example: with a Method node selected under Protocol, Project and Program
    ''' P, GetTopLevelProgramGUID climbs to P and NewProjectSuggestProgram(P) is called. With no
    ''' tree node selected the GUID is empty and the plain NewProject dialog is used instead.
    ''' </summary>
    Private Sub newProject()
        Try
            Dim _NewProjectGuid As Guid
            Dim ProgramGuid As Guid = GetTopLevelProgramGUID()

            If ProgramGuid = System.Guid.Empty Then
                _NewProjectGuid = Project.NewProject()
            Else
                _NewProjectGuid = Project.NewProjectSuggestProgram(ProgramGuid)
            End If

            ' An empty GUID means no project was created, so the reload is skipped.
            If Not _NewProjectGuid.Equals(Guid.Empty) Then
                RefreshControl()
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    Private Sub editProject()
        Try
            If _SelectedElements.ContainsKey("Project") Then
                If Project.EditProject(_SelectedElements("Project")) Then
                    RefreshControl()
                End If
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the tree when EditProtocolsInProject returns True, so the protocol children under
    ''' the project nodes are built again from the current data.
    ''' </summary>
    Private Sub editProjectProtocols()
        Try
            If _SelectedElements.ContainsKey("Project") Then
                If Project.EditProtocolsInProject(_SelectedElements("Project")) Then
                    RefreshControl()
                End If
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    Private Sub deleteProject()
        Try
            If _SelectedElements.ContainsKey("Project") Then
                If Project.DeleteProject(_SelectedElements("Project")) Then
                    RefreshControl()
                End If
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    Private Sub showProjectProperties()
        Try
            If _SelectedElements.ContainsKey("Project") Then
                Project.ShowProjectProperties(_SelectedElements("Project"))
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' Protocol, Method and MethodAttribute offer only properties views here; the GUID comes from
    ''' whichever of the tree node or the grid row supplied that table's key.
    ''' </summary>
    Private Sub showProtocolProperties()
        Try
            If _SelectedElements.ContainsKey("Protocol") Then
                Protocol.ShowProtocolProperties(_SelectedElements("Protocol"))
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    Private Sub showMethodProperties()
        Try
            If _SelectedElements.ContainsKey("Method") Then
                Method.ShowMethodProperties(_SelectedElements("Method"))
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    Private Sub showMethodAttributeProperties()
        Try
            If _SelectedElements.ContainsKey("MethodAttribute") Then
                MethodAttribute.ShowMethodAttributeProperties(_SelectedElements("MethodAttribute"))
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub

    ''' <summary>
    ''' Sets toolbar item states from _SelectedElements in two phases. With nothing selected,
    ''' everything is disabled except Program New, which depends only on a data instance being
    ''' loaded. Otherwise everything is enabled first, then each table's block narrows its own
    ''' items. Example: selection {Protocol} leaves Program New, Protocol Properties and (if any
    ''' program rows exist) Project New enabled, and disables the rest.
    ''' </summary>
    Private Sub ChangeMenuState()
        Try
            If _SelectedElements.Count = 0 Then
                mnbMethod_Properties.Enabled = False
                mnbMethodAttribute_Properties.Enabled = False
                mnbProgram_Delete.Enabled = False

                ' With an empty selection, creating a program is the only action that needs no
                ' selected row, but it still needs loaded data to add to.
                If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then
                    mnbProgram_New.Enabled = False
                Else
                    mnbProgram_New.Enabled = True
                End If
                mnbProgram_Edit.Enabled = False
                mnbProgram_Properties.Enabled = False
                mnbProject_Properties.Enabled = False
                mnbProject_Protocols.Enabled = False
                mnbProject_New.Enabled = False
                mnbProject_Edit.Enabled = False
                mnbProject_Delete.Enabled = False
                mnbProtocol_Properties.Enabled = False
            Else
                ' Blanket enable; the per-table blocks below must run after this line, because
                ' they are what turns off items whose table key is missing.
                mnbMethod_Properties.Enabled = True
                mnbMethodAttribute_Properties.Enabled = True
                mnbProgram_Delete.Enabled = True
                mnbProgram_New.Enabled = True
                mnbProgram_Edit.Enabled = True
                mnbProgram_Properties.Enabled = True
                mnbProject_Properties.Enabled = True
                mnbProject_Protocols.Enabled = True
                mnbProject_New.Enabled = True
                mnbProject_Edit.Enabled = True
                mnbProject_Delete.Enabled = True
                mnbProtocol_Properties.Enabled = True

                ' A selected program allows every program action plus creating a project under it.
                If _SelectedElements.ContainsKey("Program") Then
                    mnbProgram_New.Enabled = True
                    mnbProgram_Edit.Enabled = True
                    mnbProgram_Delete.Enabled = True
                    mnbProgram_Properties.Enabled = True

                    mnbProject_New.Enabled = True
                Else
                    ' Without a selected program a new program can still be created, but edit,
                    ' delete and properties have no target.
                    mnbProgram_New.Enabled = True
                    mnbProgram_Edit.Enabled = False
                    mnbProgram_Delete.Enabled = False
                    mnbProgram_Properties.Enabled = False
                End If

                ' A selected project enables every project action, including editing which
                ' protocols belong to it.
                If _SelectedElements.ContainsKey("Project") Then
                    mnbProject_New.Enabled = True
                    mnbProject_Edit.Enabled = True
                    mnbProject_Protocols.Enabled = True
                    mnbProject_Delete.Enabled = True
                    mnbProject_Properties.Enabled = True
                Else
                    ' With no project selected, Project New stays available as long as the Program
                    ' table has at least one row. Example: an empty Program table disables it, and
                    ' a single program row enables it.
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Rows.Count > 0 Then
                        mnbProject_New.Enabled = True
                    Else
                        mnbProject_New.Enabled = False
                    End If
                    mnbProject_Edit.Enabled = False
                    mnbProject_Protocols.Enabled = False

                    mnbProject_Delete.Enabled = False
                    mnbProject_Properties.Enabled = False
                End If

                ' Protocol, Method and MethodAttribute each enable only their Properties item, and
                ' only when their table key is present.
                If _SelectedElements.ContainsKey("Protocol") Then
                    mnbProtocol_Properties.Enabled = True
                Else
                    mnbProtocol_Properties.Enabled = False
                End If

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

            ' Raised in both branches after all states are settled, so listeners see the final
            ' selection together with the menu states that match it.
            RaiseEvent SelectionChanged(Me, New ManagerControlEventArgs(_SelectedElements))
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' Copies each toolbar item's Enabled state to its context-menu twin. It runs from BeforePopup,
    ''' so the context menu is only as current as the last ChangeMenuState.
    ''' </summary>
    Private Sub SyncronizeMenuStates()
        Try
            cmiProgram_New.Enabled = mnbProgram_New.Enabled
            cmiProgram_Edit.Enabled = mnbProgram_Edit.Enabled
            cmiProgram_Delete.Enabled = mnbProgram_Delete.Enabled
            cmiProgram_Properties.Enabled = mnbProgram_Properties.Enabled

            cmiProject_New.Enabled = mnbProject_New.Enabled
            cmiProject_Edit.Enabled = mnbProject_Edit.Enabled
            cmiProject_Protocols.Enabled = mnbProject_Protocols.Enabled
            cmiProject_Delete.Enabled = mnbProject_Delete.Enabled
            cmiProject_Properties.Enabled = mnbProject_Properties.Enabled

            cmiProtocol_Properties.Enabled = mnbProtocol_Properties.Enabled
            cmiMethod_Properties.Enabled = mnbMethod_Properties.Enabled
            cmiMethodAttribute_Properties.Enabled = mnbMethodAttribute_Properties.Enabled
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' Shows only the context items for the table of the clicked node or grid row; Enabled states
    ''' are handled separately by SyncronizeMenuStates. Example: "Project" shows the five project
    ''' items and hides the rest. "SampleAttribute" hides every item, and any other name leaves
    ''' visibility as it was.
    ''' </summary>
    Private Sub SetVisibleContextMenuItems(ByVal TableName As String)
        Try
            Select Case TableName
                Case "Program"
                    cmiProgram_New.Visible = True
                    cmiProgram_Edit.Visible = True
                    cmiProgram_Delete.Visible = True
                    cmiProgram_Properties.Visible = True
                    cmiProject_New.Visible = True
                    cmiProject_Edit.Visible = False
                    cmiProject_Protocols.Visible = False
                    cmiProject_Delete.Visible = False
                    cmiProject_Properties.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False
                Case "Project"
                    cmiProgram_New.Visible = False
                    cmiProgram_Edit.Visible = False
                    cmiProgram_Delete.Visible = False
                    cmiProgram_Properties.Visible = False
                    cmiProject_New.Visible = True
                    cmiProject_Edit.Visible = True
                    cmiProject_Protocols.Visible = True
                    cmiProject_Delete.Visible = True
                    cmiProject_Properties.Visible = True
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False
                Case "Protocol"
                    cmiProgram_New.Visible = False
                    cmiProgram_Edit.Visible = False
                    cmiProgram_Delete.Visible = False
                    cmiProgram_Properties.Visible = False
                    cmiProject_New.Visible = False
                    cmiProject_Edit.Visible = False
                    cmiProject_Protocols.Visible = False
                    cmiProject_Delete.Visible = False
                    cmiProject_Properties.Visible = False
                    cmiProtocol_Properties.Visible = True
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False
                Case "Method"
                    cmiProgram_New.Visible = False
                    cmiProgram_Edit.Visible = False
                    cmiProgram_Delete.Visible = False
                    cmiProgram_Properties.Visible = False
                    cmiProject_New.Visible = False
                    cmiProject_Edit.Visible = False
                    cmiProject_Protocols.Visible = False
                    cmiProject_Delete.Visible = False
                    cmiProject_Properties.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = True
                    cmiMethodAttribute_Properties.Visible = False
                Case "MethodAttribute"
                    cmiProgram_New.Visible = False
                    cmiProgram_Edit.Visible = False
                    cmiProgram_Delete.Visible = False
                    cmiProgram_Properties.Visible = False
                    cmiProject_New.Visible = False
                    cmiProject_Edit.Visible = False
                    cmiProject_Protocols.Visible = False
                    cmiProject_Delete.Visible = False
                    cmiProject_Properties.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = True
                Case "SampleAttribute"
                    cmiProgram_New.Visible = False
                    cmiProgram_Edit.Visible = False
                    cmiProgram_Delete.Visible = False
                    cmiProgram_Properties.Visible = False
                    cmiProject_New.Visible = False
                    cmiProject_Edit.Visible = False
                    cmiProject_Protocols.Visible = False
                    cmiProject_Delete.Visible = False
                    cmiProject_Properties.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False
            End Select
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub


#End Region

#Region " Manager Control Functions "

    ''' <summary>
    ''' Rebuilds the selection from scratch, taking the tree node first and then the single selected
    ''' grid row. Example: tree on Program P with grid row Project Q gives {Program: P, Project: Q}.
    ''' If the grid row were also a Program, only the tree's P would remain. Ends with
    ''' ChangeMenuState so menus and SelectionChanged follow the new selection.
    ''' </summary>
    Private Sub UpdateSelectedElements()
        Try
            _SelectedElements = New Dictionary(Of String, Guid)

            Dim SelectedTreeObject As DataRowElement = GetTreeViewObject()
            If SelectedTreeObject IsNot Nothing Then
                _SelectedElements.Add(SelectedTreeObject.TableName, SelectedTreeObject.PrimaryKeyGUID)
            End If

            Dim SelectedDataGridObject As DataRowElement = GetDataGridViewSelectedObject()
            If SelectedDataGridObject IsNot Nothing Then
                ' Guards against a duplicate key, which Dictionary.Add would reject with an
                ' exception.
                If Not _SelectedElements.ContainsKey(SelectedDataGridObject.TableName) Then
                    _SelectedElements.Add(SelectedDataGridObject.TableName, SelectedDataGridObject.PrimaryKeyGUID)
                End If
            End If

            ChangeMenuState()
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub

#End Region

#Region " User Control EventHandlers "

#Region " Treeview EventHandlers "

    ''' <summary>
    ''' ChangeChildGridView must run first: it rebinds the grid to the new node's children and moves
    ''' to the first row, and UpdateSelectedElements then reads that grid selection.
    ''' </summary>
    Private Sub trvProgramsProjects_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvProgramsProjects.AfterSelect
        Try
            ChangeChildGridView()
            UpdateSelectedElements()
            ChangeMenuState()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a node's children each time it expands instead of loading the whole hierarchy up
    ''' front. Child GUIDs come from the foreign key for Program to Project and Method to
    ''' MethodAttribute, and from the link tables MM_Project_Protocol and MM_Protocol_Method for the
    ''' two many-to-many levels. Nodes of any other table get no children after expanding.
    ''' </summary>
    Private Sub trvProgramsProjects_BeforeExpand(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles trvProgramsProjects.BeforeExpand
        Dim NodeGuids As New List(Of Guid)
        Try
            ' Clearing first keeps repeated expansions from adding the same children again, and it
            ' also picks up rows changed since the last expansion.
            e.Node.Nodes.Clear()

            Select Case DirectCast(e.Node, DatabaseRowTreeNode).TableName
                Case "Program"
                    ' Example: expanding program P collects the Project_GUID of every Project row
                    ' whose Project_Program_GUID equals P, then adds one node per project.
                    NodeGuids = GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.Project, "Project_Program_GUID", DirectCast(e.Node, DatabaseRowTreeNode).PrimaryKeyGUID, "Project_GUID")
                    For Each TreeNode As DatabaseRowTreeNode In GetProjectNodes(NodeGuids, My.Application.CurrentProtocolManagerDataInstance.DataSet, True)
                        e.Node.Nodes.Add(TreeNode)
                    Next
                Case "Project"
                    ' Projects reach protocols through the link table: each MM_Project_Protocol
                    ' row whose MM_Project_GUID matches adds its MM_Protocol_GUID, so one protocol
                    ' can appear under several projects.
                    NodeGuids = GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Project_Protocol, "MM_Project_GUID", DirectCast(e.Node, DatabaseRowTreeNode).PrimaryKeyGUID, "MM_Protocol_GUID")
                    For Each TreeNode As DatabaseRowTreeNode In GetProtocolNodes(NodeGuids, ProtocolMethodType.Both, My.Application.CurrentProtocolManagerDataInstance.DataSet, True)
                        e.Node.Nodes.Add(TreeNode)
                    Next
                Case "Protocol"
                    NodeGuids = GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method, "MM_Protocol_GUID", DirectCast(e.Node, DatabaseRowTreeNode).PrimaryKeyGUID, "MM_Method_GUID")
                    For Each TreeNode As DatabaseRowTreeNode In GetMethodNodes(NodeGuids, ProtocolMethodType.Both, My.Application.CurrentProtocolManagerDataInstance.DataSet, False)
                        e.Node.Nodes.Add(TreeNode)
                    Next
                Case "Method"
                    NodeGuids = GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute, "MethodAtt_Method_GUID", DirectCast(e.Node, DatabaseRowTreeNode).PrimaryKeyGUID, "MethodAtt_GUID")
                    For Each TreeNode As DatabaseRowTreeNode In GetMethodAttributeNodes(NodeGuids, My.Application.CurrentProtocolManagerDataInstance.DataSet, False)
                        e.Node.Nodes.Add(TreeNode)
                    Next
            End Select
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' A right click selects the node under the cursor before opening the menu, which runs
    ''' AfterSelect and updates selection and menu states. Clicks on empty tree space open no menu.
    ''' </summary>
    Private Sub trvProgramsProjects_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trvProgramsProjects.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                If trvProgramsProjects.GetNodeAt(e.X, e.Y) IsNot Nothing Then
                    trvProgramsProjects.SelectedNode = trvProgramsProjects.GetNodeAt(e.X, e.Y)

                    ' Pumps pending window messages so the newly selected node is processed and
                    ' painted before the context menu opens.
                    System.Windows.Forms.Application.DoEvents()

                    ' Visibility follows the clicked node's table, while Enabled states are copied
                    ' later in BeforePopup.
                    SetVisibleContextMenuItems(DirectCast(trvProgramsProjects.SelectedNode, DatabaseRowTreeNode).TableName)
                    ctmProgramProject_Manager.Show(trvProgramsProjects, New Point(e.X, e.Y))
                End If
            End If
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " Datagridview EventHandlers "

    ''' <summary>
    ''' A right click on a data row moves the binding source to that row, which changes the grid
    ''' selection and in turn updates _SelectedElements through dtgChildView_SelectionChanged.
    ''' Header and empty-area clicks give RowIndex -1 and open no menu.
    ''' </summary>
    Private Sub dtgChildView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dtgChildView.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Dim ClickedOn As DataGridView.HitTestInfo = dtgChildView.HitTest(e.X, e.Y)

                'select the row clicked over
                If ClickedOn.RowIndex >= 0 Then
                    ChildBindingSource.Position = ClickedOn.RowIndex
                    dtgChildView.Refresh()

                    System.Windows.Forms.Application.DoEvents()

                    ' The grid's table is the binding source's DataMember, so visibility follows
                    ' the child table shown rather than the row's own values.
                    SetVisibleContextMenuItems(ChildBindingSource.DataMember)
                    ctmProgramProject_Manager.Show(dtgChildView, New Point(e.X, e.Y))
                End If
            End If
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    ''' <summary>
    ''' Grid selection changes only affect the grid half of _SelectedElements; the tree entry is
    ''' read again unchanged.
    ''' </summary>
    Private Sub dtgChildView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgChildView.SelectionChanged
        Try
            UpdateSelectedElements()
            ChangeMenuState()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region "Contextmenu EventHandlers"

    ''' <summary>
    ''' Copies the toolbar's current Enabled states onto the context items just before the menu is
    ''' shown.
    ''' </summary>
    Private Sub ctmProgramProject_Manager_BeforePopup(ByVal sender As Object, ByVal e As TD.SandBar.MenuPopupEventArgs) Handles ctmProgramProject_Manager.BeforePopup
        Try
            SyncronizeMenuStates()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " Toolbar EventHandlers "
#Region " Program Menu "

    ''' <summary>
    ''' Toolbar handlers only forward to the private action routines; each adds its own logging
    ''' layer around the routine's own try block.
    ''' </summary>
    Private Sub mnbProgram_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbProgram_New.Activate
        Try
            newProgram()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub mnbProgram_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbProgram_Edit.Activate
        Try
            editProgram()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub mnbProgram_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbProgram_Delete.Activate
        Try
            deleteProgram()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub mnbProgram_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbProgram_Properties.Activate
        Try
            showProgramProperties()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " Program Context Menu "

    ''' <summary>
    ''' Context-menu items call the matching toolbar handler directly, so both paths run identical
    ''' logic and share the same enable rules.
    ''' </summary>
    Private Sub cmiProgram_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProgram_New.Activate
        Try
            mnbProgram_New_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub cmiProgram_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProgram_Edit.Activate
        Try
            mnbProgram_Edit_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub cmiProgram_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProgram_Delete.Activate
        Try
            mnbProgram_Delete_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub cmiProgram_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProgram_Properties.Activate
        Try
            mnbProgram_Properties_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " Project Menu "

    ''' <summary>
    ''' Project actions follow the same forwarding pattern as the program actions above.
    ''' </summary>
    Private Sub mnbProject_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbProject_New.Activate
        Try
            newProject()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub mnbProject_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbProject_Edit.Activate
        Try
            editProject()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub mnbProject_Protocols_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbProject_Protocols.Activate
        Try
            editProjectProtocols()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub mnbProject_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbProject_Delete.Activate
        Try
            deleteProject()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub mnbProject_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbProject_Properties.Activate
        Try
            showProjectProperties()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " Project Context Menu "

    ''' <summary>
    ''' Forwards to the toolbar handler, so a new project from the context menu also gets the
    ''' suggested parent program.
    ''' </summary>
    Private Sub cmiProject_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProject_New.Activate
        Try
            mnbProject_New_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub cmiProject_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProject_Edit.Activate
        Try
            mnbProject_Edit_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub cmiProject_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProject_Delete.Activate
        Try
            mnbProject_Delete_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub cmiProject_Protocols_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProject_Protocols.Activate
        Try
            mnbProject_Protocols_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub
    Private Sub cmiProject_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProject_Properties.Activate
        Try
            mnbProject_Properties_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " Protocol Menu "

    ''' <summary>
    ''' Protocol has no create, edit or delete actions in this control, only properties.
    ''' </summary>
    Private Sub mnbProtocol_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbProtocol_Properties.Activate
        Try
            showProtocolProperties()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " Protocol Context Menu "

    Private Sub cmiProtocol_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProtocol_Properties.Activate
        Try
            mnbProtocol_Properties_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " Method Menu "

    ''' <summary>
    ''' Method likewise offers only properties through toolbar and context menu.
    ''' </summary>
    Private Sub mnbMethod_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMethod_Properties.Activate
        Try
            showMethodProperties()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " Method Context Menu "

    Private Sub cmiMethod_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethod_Properties.Activate
        Try
            mnbMethod_Properties_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " MethodAttribute Menu "

    ''' <summary>
    ''' MethodAttribute likewise offers only properties.
    ''' </summary>
    Private Sub mnbMethodAttribute_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMethodAttribute_Properties.Activate
        Try
            showMethodAttributeProperties()
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#Region " MethodAttribute Context Menu "

    Private Sub cmiMethodAttribute_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethodAttribute_Properties.Activate
        Try
            mnbMethodAttribute_Properties_Activate(sender, e)
        Catch _Exception As Exception
            LogExceptionInHandler(_Exception, False)
        End Try
    End Sub

#End Region

#End Region

#End Region


    ''' <summary>
    ''' Public entry point that first fills the control. The tree and grid are hidden while nodes
    ''' are added and shown again in the Finally block, even if loading fails. LoadTreeView selects
    ''' the first root, and the selection and menus are then brought up to date.
    ''' </summary>
    Public Function FillProgramProjectManager() As Boolean
        Try
            trvProgramsProjects.Visible = False
            dtgChildView.Visible = False

            LoadTreeView()
            UpdateSelectedElements()
            ChangeMenuState()
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        Finally
            trvProgramsProjects.Visible = True
            dtgChildView.Visible = True
        End Try
    End Function

    ''' <summary>
    ''' Lets the hosting form check whether the current selection includes a row of the given table.
    ''' </summary>
    Public Function HasSelectedElement(ByVal TableName As String) As Boolean
        Try
            Return _SelectedElements.ContainsKey(TableName)
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Function
    ''' <summary>
    ''' Builds a new DataRowElement from the stored table name and GUID on each call, and returns
    ''' Nothing when that table is not part of the selection.
    ''' </summary>
    Public Function GetSelectedElementObject(ByVal TableName As String) As DataRowElement
        Try
            If HasSelectedElement(TableName) Then
                Return New DataRowElement(TableName, _SelectedElements(TableName))
            Else
                Return Nothing
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Function
    ''' <summary>
    ''' Climbs from the selected node through its parents until it reaches the Program node and
    ''' returns that program's GUID. Return Nothing on a Guid yields Guid.Empty, which newProject
    ''' treats as "no program". Example: Project Q under Program P returns P, and Program P itself
    ''' returns P at once.
    ''' </summary>
    Public Function GetTopLevelProgramGUID() As Guid
        Try
            If trvProgramsProjects.SelectedNode Is Nothing Then Return Nothing

            Dim TreeRowNode As DatabaseRowTreeNode = DirectCast(trvProgramsProjects.SelectedNode, DatabaseRowTreeNode)
            While TreeRowNode.TableName <> "Program"
                TreeRowNode = TreeRowNode.Parent
            End While

            Return TreeRowNode.PrimaryKeyGUID
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try

    End Function
    ''' <summary>
    ''' Reloads the tree while keeping the user's view. Without a data instance it only updates the
    ''' menus. Otherwise it saves the TreeViewState, lets LoadTreeView clear and rebuild the roots,
    ''' then reapplies the state. The tree stays hidden throughout and is shown again in Finally.
    ''' </summary>
    Public Sub RefreshControl()
        trvProgramsProjects.Visible = False

        Try
            If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then
                ChangeMenuState()
                Exit Sub
            End If

            ' Capture the treeview state before reloading
            Dim TVState As New TreeViewState(trvProgramsProjects)

            LoadTreeView()

            ' Reassign last TreeView state
            TVState.ApplyTreeViewState(trvProgramsProjects)
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        Finally
            trvProgramsProjects.Visible = True
        End Try
    End Sub
    ''' <summary>
    ''' Builds only the root level: one node per Program row, in table order. Deeper levels come
    ''' from BeforeExpand. Selecting the first root raises AfterSelect, which fills the grid and
    ''' updates the selection; with no programs nothing is selected.
    ''' </summary>
    Private Sub LoadTreeView()
        Dim NodeGuids As List(Of Guid)
        Try
            If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then Exit Sub

            trvProgramsProjects.Nodes.Clear()

            NodeGuids = New List(Of Guid)
            ' Collects every Program_GUID; GetProgramNodes turns that list into tree nodes.
            For Each ProgramRowItem As PMDataSet.ProgramRow In My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Rows
                NodeGuids.Add(ProgramRowItem.Program_GUID)
            Next

            For Each TreeNode As DatabaseRowTreeNode In GetProgramNodes(NodeGuids, My.Application.CurrentProtocolManagerDataInstance.DataSet, True)
                trvProgramsProjects.Nodes.Add(TreeNode)
            Next

            If trvProgramsProjects.Nodes.Count > 0 Then trvProgramsProjects.SelectedNode = trvProgramsProjects.Nodes(0)
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub

    ''' <summary>
    ''' Wraps the selected tree node's table name and key; returns Nothing when no node is selected,
    ''' which ChangeChildGridView reads as "show all programs".
    ''' </summary>
    Private Function GetTreeViewObject() As DataRowElement
        Try
            If trvProgramsProjects.SelectedNode IsNot Nothing Then
                Return New DataRowElement(DirectCast(trvProgramsProjects.SelectedNode, DatabaseRowTreeNode).TableName, DirectCast(trvProgramsProjects.SelectedNode, DatabaseRowTreeNode).PrimaryKeyGUID)
            Else
                Return Nothing
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Function
    ''' <summary>
    ''' Counts only when exactly one row is selected; zero or several rows add nothing to the
    ''' selection. The table name comes from the bound DataRowView's DataTable, and each table has
    ''' its own key column. Example: a Method row reads Method_GUID. A table not listed leaves the
    ''' GUID at Guid.Empty.
    ''' </summary>
    Private Function GetDataGridViewSelectedObject() As DataRowElement
        Try
            If dtgChildView.SelectedRows.Count = 1 Then
                Dim DataRowView As DataRowView = dtgChildView.SelectedRows(0).DataBoundItem

                Dim TableName As String = DataRowView.Row.Table.TableName
                Dim PrimaryKeyGUID As Guid
                Select Case TableName
                    Case "Program"
                        PrimaryKeyGUID = DirectCast(DataRowView("Program_GUID"), Guid)
                    Case "Project"
                        PrimaryKeyGUID = DirectCast(DataRowView("Project_GUID"), Guid)
                    Case "Protocol"
                        PrimaryKeyGUID = DirectCast(DataRowView("Protocol_GUID"), Guid)
                    Case "Method"
                        PrimaryKeyGUID = DirectCast(DataRowView("Method_GUID"), Guid)
                    Case "MethodAttribute"
                        PrimaryKeyGUID = DirectCast(DataRowView("MethodAtt_GUID"), Guid)
                    Case "SampleAttribute"
                        PrimaryKeyGUID = DirectCast(DataRowView("SampleAtt_GUID"), Guid)
                End Select

                Return New DataRowElement(TableName, PrimaryKeyGUID)
            Else
                Return Nothing
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Function
    ''' <summary>
    ''' Rebinds the grid to the children of the selected tree node. Example: a Program node shows
    ''' its Projects filtered by Project_Program_GUID, and a Project node shows Protocols whose GUID
    ''' appears in MM_Project_Protocol for it. A Protocol node likewise shows Methods through
    ''' MM_Protocol_Method, and a Method node shows its MethodAttributes sorted by MethodAtt_Order.
    ''' With no tree node it shows all programs; a MethodAttribute node matches no case and leaves
    ''' the grid unbound with the heading unchanged.
    ''' </summary>
    Private Sub ChangeChildGridView()
        Dim TVObject As DataRowElement = GetTreeViewObject()

        Try
            ' Binds to the data set on first use only; later calls keep the same source and switch
            ' tables through DataMember.
            If ChildBindingSource.DataSource Is Nothing Then ChildBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
            ' Filter and DataMember are cleared before switching, so a filter written for the
            ' previous table is never applied to the new table's columns.
            ChildBindingSource.Filter = ""
            ChildBindingSource.DataMember = ""

            If dtgChildView.DataSource Is Nothing Then dtgChildView.DataSource = ChildBindingSource
            If TVObject Is Nothing Then
                ' Show only program
                ChildBindingSource.DataMember = "Program"
                ChildBindingSource.Filter = ""
                FormatGrid(dtgChildView, "Program")
                dtgChildView.Sort(dtgChildView.Columns("Program_Name"), System.ComponentModel.ListSortDirection.Ascending)

                ' The heading shows the filtered row count, for example "Programs (4 Shown)" when
                ' the Program table has four rows.
                lblDataGridViewHeading.Text = "Programs " & "(" & ChildBindingSource.Count.ToString & " Shown)"
            Else
                Select Case TVObject.TableName
                    Case "Program"    ' Filter on Project
                        ChildBindingSource.DataMember = "Project"
                        ' The project filter is a plain foreign-key match on the program's GUID.
                        ChildBindingSource.Filter = GetFilterStringByGuid("Project_Program_GUID", TVObject.PrimaryKeyGUID)
                        FormatGrid(dtgChildView, "Project")
                        dtgChildView.Sort(dtgChildView.Columns("Project_Name"), System.ComponentModel.ListSortDirection.Ascending)

                        lblDataGridViewHeading.Text = "Projects " & "(" & ChildBindingSource.Count.ToString & " Shown)"
                    Case "Project"    ' Filter on Protocol
                        ChildBindingSource.DataMember = "Protocol"
                        ' The protocol filter is built from the GUID list gathered from the link
                        ' table, so it matches exactly the protocols linked to this project.
                        ChildBindingSource.Filter = GetFilterStringByGuids("Protocol_GUID", GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Project_Protocol, "MM_Project_GUID", TVObject.PrimaryKeyGUID, "MM_Protocol_GUID"), False)
                        FormatGrid(dtgChildView, "Protocol")
                        dtgChildView.Sort(dtgChildView.Columns("Protocol_Name"), System.ComponentModel.ListSortDirection.Ascending)

                        lblDataGridViewHeading.Text = "Protocols " & "(" & ChildBindingSource.Count.ToString & " Shown)"
                    Case "Protocol"   ' Filter on Method
                        ChildBindingSource.DataMember = "Method"
                        ChildBindingSource.Filter = GetFilterStringByGuids("Method_GUID", GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method, "MM_Protocol_GUID", TVObject.PrimaryKeyGUID, "MM_Method_GUID"), False)
                        FormatGrid(dtgChildView, "Method")
                        dtgChildView.Sort(dtgChildView.Columns("Method_Name"), System.ComponentModel.ListSortDirection.Ascending)

                        lblDataGridViewHeading.Text = "Methods " & "(" & ChildBindingSource.Count.ToString & " Shown)"
                    Case "Method"     ' Filter on MethodAttribute
                        ChildBindingSource.DataMember = "MethodAttribute"
                        ChildBindingSource.Filter = GetFilterStringByGuid("MethodAtt_Method_GUID", TVObject.PrimaryKeyGUID)
                        FormatGrid(dtgChildView, "MethodAttribute")
                        ' Method attributes are ordered by their stored order column rather than
                        ' by name.
                        dtgChildView.Sort(dtgChildView.Columns("MethodAtt_Order"), System.ComponentModel.ListSortDirection.Ascending)

                        lblDataGridViewHeading.Text = "Method Attributes " & "(" & ChildBindingSource.Count.ToString & " Shown)"
                End Select
            End If

            ' This selects the first element in the datagridview, forcing updatesettings.
            If ChildBindingSource.Count > 0 Then
                ' Moving to the first row selects it in the grid, which raises the grid's
                ' SelectionChanged handler and refreshes the selection and menus.
                ChildBindingSource.MoveFirst()
            End If
        Catch _Exception As Exception
            LogExceptionInFunction(_Exception, False)
        End Try
    End Sub

End Class
End Namespace
