' Provides a Windows Forms tool that connects to SQL Server, shows each server, its databases and
' their users as a tree, and runs administration commands on the selected node. A successful login
' goes through a permission check, then AddServerNode, AddDatabaseNodes and AddUserNodes build the
' node subtree. Selecting a node fills the property grid and enables or disables the auditing and
' report commands. Menu handlers do the work, and the context-menu handlers that start with "cbi"
' forward to them. Commands that change a server's databases remove and rebuild its whole node.
' The login dialog, the caller's access level and the progress flag shared with ThreadTask are
' held in fields.
Imports System.Threading
Imports PELTALIN.DataAccessModule.PELTALINDataAccess
Imports PELTALIN.DataAccessModule.DatabaseTools
Imports PELTALIN.ErrorModule
Imports PELTALIN.DBAdministration.ProtocolManager75Tools ' to add menu item to run 75 to 79 translator
Imports PELTALIN.DBAdministration.ExtendedTreeNodes
Imports System.Data.SqlClient

Partial Public Class DatabaseManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Progress flag polled by ThreadTask. Export and import set it True before starting the
    ''' progress thread and set it False when the work ends or throws, which ends the polling loop.
    ''' </summary>
    Private _LoadingList As Boolean
    ''' <summary>
    ''' Caption for the progress window. It must be assigned before the progress thread starts,
    ''' because ThreadTask reads it only once, when it builds the form.
    ''' </summary>
    Private _ProgressText As String
    ''' <summary>
    ''' Access level of the last login that passed through the permission check. Lower numbers mean
    ''' more rights. It is passed to GetDatabasesForAdministration and to the role forms, so it
    ''' affects which databases are listed and what those forms allow.
    ''' </summary>
    Public gbl_UserAccessLevel As UserAccessLevel

#Region " Database Server Functions"
    ''' <summary>
    ''' Each member's value is used directly as a tree image index (Server 0, Databases 1, Database
    ''' 2, User 3, Users 4), so reordering or inserting members changes which icon every node shows.
    ''' </summary>
    Private Enum TreeViewIconByName
        Server
        Databases
        Database
        User
        Users
    End Enum
#End Region


#Region " Database Functions "
    ''' <summary>
    ''' One login dialog is reused for every connection. Its SQLServerInformation.UserID is read
    ''' again whenever a server node is rebuilt, so a rebuild lists databases for the most recent
    ''' login rather than for the login that first created that node.
    ''' </summary>
    Private _ServerLogin As New DataAccessModule.WinForms.DatabaseSelect("Database Manager", "1.05.14.00")

    ''' <summary>
    ''' Returns True only when the library patch reports a positive count. Exceptions are logged and
    ''' give False, and the caller decides whether to count or announce the result. The parameter is
    ''' ByRef but is never reassigned here. silentMode is passed on unchanged, and the batch patch
    ''' sets it True.
    ''' </summary>
    Private Function PatchDatabase(ByRef databaseNode As DatabaseTreeNode, Optional ByVal silentMode As Boolean = False) As Boolean
        Dim rval As Boolean = False
        Try

            Dim dbInfo As IDatabaseInfoObject = databaseNode.DatabaseInfoObject
            ' A count of zero or less leaves rval False and skips the protocol structure step,
            ' although the property grid refresh below still runs.
            If DataAccessModule.DatabaseTools.PatchDatabase(dbInfo, silentMode) > 0 Then
                ' Only "Data Capture" databases get their protocol structure initialized after
                ' patching, so the structure is built against the schema the patch just produced.
                If dbInfo.SchemaModuleName = "Data Capture" Then
                    Dim tmpDataInstance As IDataInstance = Nothing
                    ' The concrete info class decides the data instance: SqlDatabaseInfoObject
                    ' gives PELTALINDataInstance and SqlMTDatabaseInfoObject gives
                    ' FFIMTDataInstance. The same two-way choice appears in several handlers
                    ' below.
                    If TypeOf dbInfo Is SqlDatabaseInfoObject Then
                        tmpDataInstance = New PELTALINDataInstance(DirectCast(dbInfo, SqlDatabaseInfoObject), Nothing, False)
                    ElseIf TypeOf dbInfo Is SqlMTDatabaseInfoObject Then
                        tmpDataInstance = New FFIMTDataInstance(DirectCast(dbInfo, SqlMTDatabaseInfoObject), Nothing, False)
                    End If

                    tmpDataInstance.InitializeDatabaseProtocolStructure(True)
                End If

                rval = True
            End If

            ' The grid is refreshed only if a database node with the same Text is still selected.
            ' During the batch patch a server node is selected, so this step is skipped for every
            ' database in the batch.
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode AndAlso trvServerExplorer.SelectedNode.Text = databaseNode.Text Then
                pgrdInformation.SelectedObject = databaseNode.DatabaseInfoObject
            End If

        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex)
        End Try
        Return rval
    End Function
#End Region
    ''' <summary>
    ''' The order of these values matters: the login handler refuses any level greater than Manager.
    ''' Administrator (0) and Manager (1) are allowed in, while Reader (3) and None (4) are refused.
    ''' The value 2 has no member.
    ''' </summary>
    Enum UserAccessLevel As Integer

        Administrator = 0
        Manager = 1
        Reader = 3
        None = 4

    End Enum

    ''' <summary>
    ''' Every branch sets the auditing and data count report items, so no enabled state carries over
    ''' from the previously selected node. Both commands are enabled only for databases whose type
    ''' is PELTALINDatabase.
    ''' </summary>
    Private Sub trvServerExplorer_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvServerExplorer.AfterSelect
        Try
            If IsNothing(trvServerExplorer.SelectedNode) Then

                hdcServerInformation.Text = "No Server, Database, or User selected."
                pgrdInformation.SelectedObject = Nothing
                mnbToggleAuditing.Text = "Enable Auditing"
                mnbToggleAuditing.Enabled = False
                cbiToggleAuditing.Enabled = False
                mnbDataCountReport.Enabled = False
                cbiDataCountReport.Enabled = False
            Else
                hdcServerInformation.Text = trvServerExplorer.SelectedNode.Text
                If TypeOf trvServerExplorer.SelectedNode Is ServerTreeNode Then
                    pgrdInformation.SelectedObject = DirectCast(trvServerExplorer.SelectedNode, ServerTreeNode).SqlServerInformation
                    mnbToggleAuditing.Text = "Enable Auditing"
                    mnbToggleAuditing.Enabled = False
                    cbiToggleAuditing.Enabled = False
                    mnbDataCountReport.Enabled = False
                    cbiDataCountReport.Enabled = False
                ElseIf TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                    ' The database type comes from whichever concrete info class the node holds.
                    ' An info object of any other class leaves dbType at its default, so the
                    ' comparison below decides the outcome.
                    Dim dbInfo As IDatabaseInfoObject = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject
                    Dim dbType As DataAccessModule.DatabaseTools.DataBaseType
                    If TypeOf dbInfo Is SqlDatabaseInfoObject Then
                        dbType = DirectCast(dbInfo, SqlDatabaseInfoObject).DatabaseType
                    ElseIf TypeOf dbInfo Is SqlMtDatabaseInfoObject Then
                        dbType = DirectCast(dbInfo, SqlMtDatabaseInfoObject).DatabaseType
                    End If
                    If dbType = DataAccessModule.DatabaseTools.DataBaseType.PELTALINDatabase Then
                        Dim tmpDataInstance As IDataInstance = Nothing
                        If TypeOf dbInfo Is SqlDatabaseInfoObject Then
                            tmpDataInstance = New PELTALINDataInstance(DirectCast(dbInfo, SqlDatabaseInfoObject), Nothing, False)
                        ElseIf TypeOf dbInfo Is SqlMTDatabaseInfoObject Then
                            tmpDataInstance = New FFIMTDataInstance(DirectCast(dbInfo, SqlMTDatabaseInfoObject), Nothing, False)
                        End If
                        mnbToggleAuditing.Enabled = True
                        cbiToggleAuditing.Enabled = True
                        ' AuditingEnabled is nullable. A value of Nothing is treated the same as
                        ' False, so the command offers "Enable Auditing".
                        If dbInfo.AuditingEnabled.HasValue Then
                            If dbInfo.AuditingEnabled.Value Then
                                mnbToggleAuditing.Text = "Disable Auditing"
                                cbiToggleAuditing.Text = "Disable Auditing"
                            Else
                                mnbToggleAuditing.Text = "Enable Auditing"
                                cbiToggleAuditing.Text = "Enable Auditing"
                            End If
                        Else
                            mnbToggleAuditing.Text = "Enable Auditing"
                            cbiToggleAuditing.Text = "Enable Auditing"
                        End If
                        mnbDataCountReport.Enabled = True
                        cbiDataCountReport.Enabled = True
                    Else
                        mnbToggleAuditing.Text = "Enable Auditing"
                        mnbToggleAuditing.Enabled = False
                        cbiToggleAuditing.Enabled = False
                        mnbDataCountReport.Enabled = False
                        cbiDataCountReport.Enabled = False
                    End If
                    ' The grid shows the info object for every database node, whatever its type.
                    ' Only the command states above depend on the type.
                    pgrdInformation.SelectedObject = dbInfo
                ElseIf TypeOf trvServerExplorer.SelectedNode Is Utilities.ExtendedTreeNodes.UserTreeNode Then
                    pgrdInformation.SelectedObject = DirectCast(trvServerExplorer.SelectedNode, Utilities.ExtendedTreeNodes.UserTreeNode).SqlUserInfoObject
                    mnbToggleAuditing.Text = "Enable Auditing"
                    mnbToggleAuditing.Enabled = False
                    cbiToggleAuditing.Enabled = False
                    mnbDataCountReport.Enabled = False
                    cbiDataCountReport.Enabled = False
                Else
                    ' Nodes that are none of the three known kinds land here, such as the
                    ' "Databases" and "Users" container nodes. They are shown as no selection.
                    hdcServerInformation.Text = "No Server, Database, or User selected."
                    pgrdInformation.SelectedObject = Nothing
                    mnbToggleAuditing.Text = "Enable Auditing"
                    mnbToggleAuditing.Enabled = False
                    cbiToggleAuditing.Enabled = False
                    mnbDataCountReport.Enabled = False
                    cbiDataCountReport.Enabled = False
                End If
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)

        End Try

    End Sub

    ''' <summary>
    ''' A right-click first makes the node under the pointer the selection, so the context-menu
    ''' commands act on the clicked node rather than on the previous one. Only server and database
    ''' nodes get a menu. Right-clicks on other nodes or on empty space open nothing.
    ''' </summary>
    Private Sub trvServerExplorer_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trvServerExplorer.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                If Not IsNothing(trvServerExplorer.GetNodeAt(e.X, e.Y)) Then
                    trvServerExplorer.SelectedNode = trvServerExplorer.GetNodeAt(e.X, e.Y)
                    ' Lets pending window messages, such as the repaint of the newly selected
                    ' node, be processed before the popup menu opens.
                    Application.DoEvents()
                    If TypeOf trvServerExplorer.SelectedNode Is ServerTreeNode Then
                        With mncServerCommands
                            .Show(trvServerExplorer, New Point(e.X, e.Y))
                        End With
                    ElseIf TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                        With mncDatabaseCommands
                            .Show(trvServerExplorer, New Point(e.X, e.Y))
                        End With
                    End If
                End If
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

#Region " Database Server Handlers"

    ''' <summary>
    ''' These menu Activate handlers only open their submenu. Failures are logged like every other
    ''' handler's.
    ''' </summary>
    Private Sub mdiConnect_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mndConnectCommands.Activate
        Try
            mndConnectCommands.Show()
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub


    Private Sub mnbConnectSQLServer_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbConnectSQLServer.Activate
        Try
            ' OK and Cancel are the only results handled. Any other dialog result falls through
            ' without adding a node.
            Select Case _ServerLogin.ShowDialog()
                Case System.Windows.Forms.DialogResult.OK
                    ' The permission check takes the login's user id and a parsed copy of its
                    ' connection string. Its result is stored before the check below, so a refused
                    ' login still replaces the previous access level.
                    gbl_UserAccessLevel = Permissions.gbl_CheckPermissions(_ServerLogin.SQLServerInformation.UserID, New SqlConnectionStringBuilder(_ServerLogin.SQLServerInformation.ConnectionString))

                    ' For example, a Reader login gives 3, and 3 > 1, so the message is shown and
                    ' no server node is added. A Manager login gives 1 and continues.
                    If gbl_UserAccessLevel > UserAccessLevel.Manager Then
                        MsgBox("You do not have sufficient permissions." & vbCrLf & "Only Adminstrators can" & vbCrLf & "use the Database Manager tool.", MsgBoxStyle.Information, "Insufficient Permissions")
                        Exit Sub
                    Else

                    End If

                    ' Each successful login adds a new server node. Connecting to the same server
                    ' twice gives two separate nodes, because nothing here looks for an existing
                    ' one.
                    AddServerNode(_ServerLogin.SQLServerInformation.UserID, _ServerLogin.SQLServerInformation)
                Case System.Windows.Forms.DialogResult.Cancel
                    Exit Sub
            End Select
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub mndServerCommands_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mndServerCommands.Activate
        Try
            mndServerCommands.Show()
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Patches every database listed under the selected server in silent mode and reports how many
    ''' succeeded. For example, if five database nodes are listed and three return True from
    ''' PatchDatabase, the message reads "3 databases successfully patched." The wait cursor is
    ''' restored in Finally on every path.
    ''' </summary>
    Private Sub mnbPatchAllDatabases_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbPatchAllDatabases.Activate
        Dim tmpCursor As Cursor = Me.Cursor
        Try
            Me.Cursor = Cursors.WaitCursor
            If Not IsNothing(trvServerExplorer.SelectedNode) AndAlso TypeOf trvServerExplorer.SelectedNode Is ServerTreeNode Then
                Dim patchCount As Integer = 0
                ' Nodes(0) is the "Databases" container, which AddDatabaseNodes always adds as the
                ' first child of a server node. User nodes sit one level deeper, so the type check
                ' only skips unexpected children.
                For Each tmpNode As TreeNode In trvServerExplorer.SelectedNode.Nodes(0).Nodes
                    If TypeOf tmpNode Is DatabaseTreeNode Then
                        If PatchDatabase(DirectCast(tmpNode, DatabaseTreeNode), True) Then
                            patchCount += 1
                        End If
                    End If
                Next
                MsgBox(patchCount.ToString() & " databases successfully patched.", MsgBoxStyle.Information, "Patch All Databases")
            Else
                MsgBox("You must select a server node to patch all of its databases.", MsgBoxStyle.Information, "Patch All Databases")
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        Finally
            Me.Cursor = tmpCursor
        End Try
    End Sub

#Region "   Database Create"
    ''' <summary>
    ''' Resolves the server either from a selected server node or from a selected database node's
    ''' grandparent (database, then "Databases" container, then server). It then creates the
    ''' database and rebuilds the server node so the new database appears. Other selections only get
    ''' a message.
    ''' </summary>
    Private Sub mbiCreatePELTALINDatabase_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiCreatePELTALINDatabase.Activate
        Try
            If IsNothing(trvServerExplorer.SelectedNode) Then
                MsgBox("No server selected")
            Else
                If TypeOf trvServerExplorer.SelectedNode Is ServerTreeNode Then
                    Dim tmpServerInformation As SQLServerTools.SqlServerInfoObject = DirectCast(trvServerExplorer.SelectedNode, ServerTreeNode).SqlServerInformation
                    DataAccessModule.DatabaseTools.CreateDatabase(tmpServerInformation, DataAccessModule.DatabaseTools.DataBaseType.PELTALINDatabase)
                    ' The old server node is removed before the rebuilt one is added. The new node
                    ' is appended at the end of the root list, with a fresh database query and all
                    ' its branches collapsed.
                    trvServerExplorer.SelectedNode.Remove()
                    AddServerNode(_ServerLogin.SQLServerInformation.UserID, tmpServerInformation)
                ElseIf TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                    ' Parent.Parent depends on the tree shape built by AddDatabaseNodes: a
                    ' database node's parent is the "Databases" container, and that container's
                    ' parent is the server node.
                    Dim tmpServerInformation As SQLServerTools.SqlServerInfoObject = DirectCast(trvServerExplorer.SelectedNode.Parent.Parent, ServerTreeNode).SqlServerInformation
                    DataAccessModule.DatabaseTools.CreateDatabase(tmpServerInformation, DataAccessModule.DatabaseTools.DataBaseType.PELTALINDatabase)
                    trvServerExplorer.SelectedNode.Parent.Parent.Remove()
                    AddServerNode(_ServerLogin.SQLServerInformation.UserID, tmpServerInformation)


                Else
                    MsgBox("Select a server")
                End If

            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as mbiCreatePELTALINDatabase_Activate, creating through CreateMTDatabase.
    ''' </summary>
    Private Sub mbiCreateFFIMTDatabase_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiCreateFFIMTDatabase.Activate
        Try
            If IsNothing(trvServerExplorer.SelectedNode) Then
                MsgBox("No server selected")
            Else
                If TypeOf trvServerExplorer.SelectedNode Is ServerTreeNode Then
                    Dim tmpServerInformation As SQLServerTools.SqlServerInfoObject = DirectCast(trvServerExplorer.SelectedNode, ServerTreeNode).SqlServerInformation
                    DataAccessModule.DatabaseTools.CreateMTDatabase(tmpServerInformation)
                    trvServerExplorer.SelectedNode.Remove()
                    AddServerNode(_ServerLogin.SQLServerInformation.UserID, tmpServerInformation)
                ElseIf TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                    Dim tmpServerInformation As SQLServerTools.SqlServerInfoObject = DirectCast(trvServerExplorer.SelectedNode.Parent.Parent, ServerTreeNode).SqlServerInformation
                    DataAccessModule.DatabaseTools.CreateMTDatabase(tmpServerInformation)
                    trvServerExplorer.SelectedNode.Parent.Parent.Remove()
                    AddServerNode(_ServerLogin.SQLServerInformation.UserID, tmpServerInformation)


                Else
                    MsgBox("Select a server")
                End If

            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as mbiCreatePELTALINDatabase_Activate with the ProtocolManagerDatabase type.
    ''' </summary>
    Private Sub mbiProtocolManagerCreate_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiProtocolManagerCreate.Activate
        Try
            If IsNothing(trvServerExplorer.SelectedNode) Then
                MsgBox("No server selected")
            Else
                If TypeOf trvServerExplorer.SelectedNode Is ServerTreeNode Then
                    Dim tmpServerInformation As SQLServerTools.SqlServerInfoObject = DirectCast(trvServerExplorer.SelectedNode, ServerTreeNode).SqlServerInformation
                    DataAccessModule.DatabaseTools.CreateDatabase(tmpServerInformation, DataAccessModule.DatabaseTools.DataBaseType.ProtocolManagerDatabase)
                    trvServerExplorer.SelectedNode.Remove()
                    AddServerNode(_ServerLogin.SQLServerInformation.UserID, tmpServerInformation)
                ElseIf TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                    Dim tmpServerInformation As SQLServerTools.SqlServerInfoObject = DirectCast(trvServerExplorer.SelectedNode.Parent.Parent, ServerTreeNode).SqlServerInformation
                    DataAccessModule.DatabaseTools.CreateDatabase(tmpServerInformation, DataAccessModule.DatabaseTools.DataBaseType.ProtocolManagerDatabase)

                    trvServerExplorer.SelectedNode.Parent.Parent.Remove()
                    AddServerNode(_ServerLogin.SQLServerInformation.UserID, tmpServerInformation)

                Else
                    MsgBox("Select a server")
                End If

            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' The restore form is built from the selected node's server information, which the tree
    ''' refresh below also uses. Any dialog result other than Cancel rebuilds the server node.
    ''' </summary>
    Private Sub mnbDatabaseRestore_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbDatabaseRestore.Activate
        ' Restore is offered only from a server node. A selected database node gets the message
        ' below, unlike the create commands, which also accept a database node.
        Dim tmpdbRestoreForm As WinForms.DatabaseRestore
        Try
            If IsNothing(trvServerExplorer.SelectedNode) Then
                MsgBox("No server selected")
            Else
                If TypeOf trvServerExplorer.SelectedNode Is ServerTreeNode Then
                    Dim tmpServerInformation As SQLServerTools.SqlServerInfoObject = DirectCast(trvServerExplorer.SelectedNode, ServerTreeNode).SqlServerInformation
                    tmpdbRestoreForm = New WinForms.DatabaseRestore(tmpServerInformation)
                    ' Only Cancel skips the rebuild. OK or any other result removes the server
                    ' node and lists its databases again from the server.
                    If tmpdbRestoreForm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                        trvServerExplorer.SelectedNode.Remove()
                        AddServerNode(_ServerLogin.SQLServerInformation.UserID, tmpServerInformation)
                    Else
                        Exit Sub
                    End If
                Else
                    MsgBox("You must select a server node to restore a database.", MsgBoxStyle.Information, "Database Restore")
                End If
            End If

        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The server info comes from the database node's grandparent. The tree node is removed only
    ''' when DeleteDatabase returns True, so a failed or declined delete leaves the tree unchanged.
    ''' </summary>
    Private Sub mnbDatabaseDelete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbDatabaseDelete.Activate
        Try
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                If DataAccessModule.DatabaseTools.DeleteDatabase(DirectCast(trvServerExplorer.SelectedNode.Parent.Parent, ServerTreeNode).SqlServerInformation, DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject) Then
                    trvServerExplorer.SelectedNode.Remove()
                End If
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to delete." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each context-menu handler calls the matching menu handler, so both entry points behave the
    ''' same. The inner handler already catches and logs its own exceptions, so this outer Try only
    ''' adds a second layer.
    ''' </summary>
    Private Sub cbiPatchAllDatabases_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiPatchAllDatabases.Activate
        Try
            mnbPatchAllDatabases_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub cbiCreatePELTALIN_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiCreatePELTALIN.Activate
        Try
            mbiCreatePELTALINDatabase_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub cbiCreateFFIMT_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiCreateFFIMT.Activate
        Try
            mbiCreateFFIMTDatabase_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub cbiCreateProtocolManager_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiCreateProtocolManager.Activate
        Try
            mbiProtocolManagerCreate_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub cbiDatabaseRestore_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiDatabaseRestore.Activate
        Try
            mnbDatabaseRestore_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub cbiDatabaseDelete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiDatabaseDelete.Activate
        Try
            mnbDatabaseDelete_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub
    Private Sub mdiDatabaseCommands_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mndDatabaseCommands.Activate
        Try
            mndDatabaseCommands.Show()
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The wait cursor is set before the Try, and the Finally restores it even when the user
    ''' cancels the folder dialog. A successful backup gives no message. Only a False return from
    ''' BackupDatabase is reported.
    ''' </summary>
    Private Sub mbiDatabaseBackup_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiDatabaseBackup.Activate
        Dim tmpCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor
        Try

            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                Dim tmpDbInfo As IDatabaseInfoObject = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject
                Dim tmpFolderDialog As New FolderBrowserDialog
                tmpFolderDialog.Description = "Select a folder where the backup file will be stored:"
                ' The folder dialog opens at the location GetDatabaseBackupLocation reports for
                ' this database, and the user may pick another folder.
                tmpFolderDialog.SelectedPath = GetDatabaseBackupLocation(tmpDbInfo)
                If tmpFolderDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If BackupDatabase(tmpDbInfo, tmpFolderDialog.SelectedPath) Then
                    Else
                        MsgBox("There were errors and the database was NOT backed up.", MsgBoxStyle.OkOnly, "Database Backup")
                    End If
                End If
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to backup." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        Finally
            Me.Cursor = tmpCursor
        End Try
    End Sub

    ''' <summary>
    ''' Patches the selected database in non-silent mode and shows a message only when PatchDatabase
    ''' returns True. Failures are left to the library's own output and the exception log.
    ''' </summary>
    Private Sub mbiDatabasePatch_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiDatabasePatch.Activate
        Dim tmpCursor As Cursor = Me.Cursor

        Try
            Me.Cursor = Cursors.WaitCursor
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                Dim selectedNode As DatabaseTreeNode = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode)
                If PatchDatabase(selectedNode) Then
                    MsgBox(selectedNode.Text & " successfully patched.", MsgBoxStyle.Information, "Patch All Databases")
                End If
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to patch." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        Finally
            Me.Cursor = tmpCursor
        End Try

    End Sub
    ''' <summary>
    ''' After the rebuild, the same info object is assigned to the grid again so it shows the values
    ''' that are current after the operation.
    ''' </summary>
    Private Sub mnbRebuildIndexes_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbRebuildIndexes.Activate
        Try
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then

                DataAccessModule.DatabaseTools.RebuildIndexes(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject)
                pgrdInformation.SelectedObject = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to rebuild the indexes." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

#Region " User Functions "
#Region " Adding Users"
    ''' <summary>
    ''' Users can be added only to "Data Capture" databases. After the modal form closes, the node's
    ''' Users subtree is rebuilt whatever the dialog result was, so any additions appear without
    ''' reconnecting.
    ''' </summary>
    Private Sub mbiAddLogin_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiAddLogin.Activate

        Try
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                Dim selectedNode As DatabaseTreeNode = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode)
                If selectedNode.DatabaseInfoObject.SchemaModuleName = "Data Capture" Then
                    Dim tmpAddDbUserForm As New WinForms.DatabaseUsers(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject)
                    tmpAddDbUserForm.ShowDialog()
                    ' UpdateDatabaseNodes clears all children of the database node and queries its
                    ' users again.
                    UpdateDatabaseNodes(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode))
                Else
                    MsgBox("You may not add users to Protocol Manager databases. Please select an PELTALIN database to continue.", MsgBoxStyle.OkOnly, "Database Users")
                End If

            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to add a user." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The role form also receives the caller's access level, unlike the user forms, so what it
    ''' allows can depend on how the user logged in.
    ''' </summary>
    Private Sub mbiAddRole_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiAddRole.Activate
        Try
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                Dim selectedNode As DatabaseTreeNode = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode)
                If selectedNode.DatabaseInfoObject.SchemaModuleName = "Data Capture" Then
                    Dim tmpAddDbRoleForm As New DataAccessModule.WinForms.DatabaseRoles(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject, gbl_UserAccessLevel)
                    tmpAddDbRoleForm.ShowDialog()
                    UpdateDatabaseNodes(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode))
                Else
                    MsgBox("You may not add roles to Protocol Manager databases. Please select an PELTALIN database to continue.", MsgBoxStyle.OkOnly, "Database Roles")
                End If
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to add a role." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub
#End Region
#Region "   Deleting Users"
    ''' <summary>
    ''' Same flow as adding a login: "Data Capture" only, a modal form, then the Users subtree is
    ''' rebuilt.
    ''' </summary>
    Private Sub mbiDeleteUser_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiDeleteUser.Activate
        Try
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                Dim selectedNode As DatabaseTreeNode = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode)
                If selectedNode.DatabaseInfoObject.SchemaModuleName = "Data Capture" Then
                    Dim deleteDbUserForm As New DataAccessModule.WinForms.DatabaseDeleteUsers(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject)
                    deleteDbUserForm.ShowDialog()
                    UpdateDatabaseNodes(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode))
                Else
                    MsgBox("You may not delete users from Protocol Manager databases. Please select an PELTALIN database to continue.", MsgBoxStyle.OkOnly, "Database Users")
                End If
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to delete a user." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the role form for adding. Exceptions here go to LogExceptionInFunction rather
    ''' than to the handler logger.
    ''' </summary>
    Private Sub mbiDeleteRole_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiDeleteRole.Activate
        Try
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                Dim selectedNode As DatabaseTreeNode = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode)
                If selectedNode.DatabaseInfoObject.SchemaModuleName = "Data Capture" Then
                    Dim tmpDeleteDbUserForm As New DataAccessModule.WinForms.DatabaseDeleteRoles(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject, gbl_UserAccessLevel)
                    tmpDeleteDbUserForm.ShowDialog()
                    UpdateDatabaseNodes(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode))
                Else
                    MsgBox("You may not delete roles from Protocol Manager databases. Please select an PELTALIN database to continue.", MsgBoxStyle.OkOnly, "Database Roles")
                End If
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to delete a role." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex)
        End Try
    End Sub
#End Region
#End Region

    ''' <summary>
    ''' These context-menu handlers forward to the menu handlers for backup, patch, auditing and the
    ''' data count report.
    ''' </summary>
    Private Sub cbiDatabaseBackup_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiDatabaseBackup.Activate
        Try
            mbiDatabaseBackup_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub
    Private Sub cbiDatabasePatch_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiDatabasePatch.Activate
        Try
            mbiDatabasePatch_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub cbiToggleAuditing_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiToggleAuditing.Activate
        Try
            mnbToggleAuditing_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub cbiDataCountReport_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbiDataCountReport.Activate
        Try
            mnbDataCountReport_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub
#Region " Treeview loading functions"
    ''' <summary>
    ''' The whole subtree is built before the server node is added to the tree, so the tree receives
    ''' a complete node in one Add. If the node constructor throws, the error is logged and no node
    ''' is added. Errors inside AddDatabaseNodes are caught there, so the node is still added,
    ''' possibly with fewer databases.
    ''' </summary>
    Private Sub AddServerNode(ByVal UserName As String, ByRef ServerInformationObject As SQLServerTools.SqlServerInfoObject)
        Try
            Dim tmpNode As New ServerTreeNode(ServerInformationObject)
            AddDatabaseNodes(UserName, tmpNode)
            trvServerExplorer.Nodes.Add(tmpNode)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Builds the server's subtree: one "Databases" container as the first child, then one
    ''' DatabaseTreeNode per database returned. The PELTALIN_ExportImport database is never shown, and
    ''' only "Data Capture" databases get a Users subtree. An exception ends the loop, so databases
    ''' after the failing one are not listed, but the caller still adds the server node.
    ''' </summary>
    Private Sub AddDatabaseNodes(ByVal UserName As String, ByRef ServerNode As DBAdministration.ExtendedTreeNodes.ServerTreeNode)
        Try
            Dim tmpNode As TreeNode = New TreeNode()
            Dim tmpDatabasesNode As TreeNode
            With tmpNode
                .Text = "Databases"
                .ImageIndex = TreeViewIconByName.Databases
                .SelectedImageIndex = TreeViewIconByName.Databases
                .Tag = "Databases"
            End With
            ServerNode.Nodes.Add(tmpNode)
            ' The listed databases depend on both the login name and the current access level, so
            ' the same server can show different databases to different logins.
            For Each tmpSqlDatabaseInfoObject As IDatabaseInfoObject In ServerNode.SqlServerInformation.GetDatabasesForAdministration(UserName, gbl_UserAccessLevel)
                ' This name is compared exactly as written, so a database whose name differs only
                ' in letter case is still listed.
                If tmpSqlDatabaseInfoObject.DatabaseName = "PELTALIN_ExportImport" Then
                    'Do not load PELTALIN_ExportImport
                Else
                    tmpDatabasesNode = New DatabaseTreeNode(tmpSqlDatabaseInfoObject)
                    With tmpDatabasesNode
                        .ImageIndex = TreeViewIconByName.Database
                        .SelectedImageIndex = TreeViewIconByName.Database
                    End With
                    tmpNode.Nodes.Add(tmpDatabasesNode)
                    If tmpSqlDatabaseInfoObject.SchemaModuleName = "Data Capture" Then

                        ' load only user nodes for data capture
                        AddUserNodes(DirectCast(tmpDatabasesNode, DatabaseTreeNode))
                    End If
                End If
            Next

        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a "Users" container under the database node, with one child per distinct database user
    ''' that has a login. The sp_helpuser query runs before the Try, so if it fails the exception
    ''' goes to the caller and no Users container is added.
    ''' </summary>
    Private Sub AddUserNodes(ByRef DataBaseNode As DatabaseTreeNode)
        Dim userList As New Generic.List(Of String)
        Dim tmpLogin As SQLServerTools.SqlUserInfoObject
        Dim tmpUserNode As Utilities.ExtendedTreeNodes.UserTreeNode

        Dim tmpDataTable As DataTable = DataAccessModule.DatabaseTools.ExecuteSQLAgainstDatabaseGetDataTable("exec sp_helpuser", DataBaseNode.DatabaseInfoObject.ConnectionString)
        Try
            Dim tmpNode As TreeNode = New TreeNode()
            With tmpNode
                .Text = "Users"
                .ImageIndex = TreeViewIconByName.Users
                .SelectedImageIndex = TreeViewIconByName.Users
                .Tag = "Users"
            End With
            DataBaseNode.Nodes.Add(tmpNode)
            For Each tmpRow As DataRow In tmpDataTable.Rows
                ' Rows with a null LoginName or a null UserName get no node. For example, rows
                ' (userA, userA), (userA, userA) and (null, userB) give a single node for userA.
                If Not tmpRow.IsNull("LoginName") AndAlso Not tmpRow.IsNull("UserName") Then
                    ' The list keeps each user name once even when the result holds several rows
                    ' for that user. Nodes follow the order in which each name first appears in
                    ' the result.
                    If Not userList.Contains(tmpRow.Item("UserName").ToString()) Then
                        userList.Add(tmpRow.Item("UserName").ToString())
                    End If
                Else
                    'do nothing for now
                    'No login information
                End If
            Next
            For Each tmpLoginName As String In userList
                ' Each user node gets its own user info object, built from a parsed copy of the
                ' database's connection string, and that object is what the property grid shows
                ' when the user is selected.
                tmpLogin = New SQLServerTools.SqlUserInfoObject(tmpLoginName, New SqlConnectionStringBuilder(DataBaseNode.DatabaseInfoObject.ConnectionString))
                tmpUserNode = New Utilities.ExtendedTreeNodes.UserTreeNode(tmpLogin)
                With tmpUserNode
                    .Text = tmpLoginName
                    .ImageIndex = TreeViewIconByName.User
                    .SelectedImageIndex = TreeViewIconByName.User
                    ' Text and Tag both hold the user name. The icon comes from the same image
                    ' index enum that the server and database nodes use.
                    .Tag = tmpLoginName
                End With
                tmpNode.Nodes.Add(tmpUserNode)
            Next



        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Clears all children of the database node, then rebuilds the Users subtree only for "Data
    ''' Capture" databases. Any other database is left with no children.
    ''' </summary>
    Private Sub UpdateDatabaseNodes(ByRef DatabaseInformationNode As DatabaseTreeNode)
        Try
            DatabaseInformationNode.Nodes.Clear()


            If DatabaseInformationNode.DatabaseInfoObject.SchemaModuleName = "Data Capture" Then
                AddUserNodes(DatabaseInformationNode)

            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex)
        End Try

    End Sub
#End Region

#Region " SQL Server Information retrieval"
    ''' <summary>
    ''' Returns the server info for a selected server node, and Nothing for any other selection or
    ''' when an exception is logged, since the function's return value is then never set.
    ''' </summary>
    Private Function GetSelectedServer() As SQLServerTools.SqlServerInfoObject
        Try
            If TypeOf trvServerExplorer.SelectedNode Is ServerTreeNode Then
                GetSelectedServer = DirectCast(trvServerExplorer.SelectedNode, ServerTreeNode).SqlServerInformation
            Else
                GetSelectedServer = Nothing
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex)
        End Try

    End Function
#End Region


    Private Sub mndUpdate_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mndUpdate.Activate
        Try
            mndUpdate.Show()
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the translator only for a non-MT SqlDatabaseInfoObject whose module is "Protocol
    ''' Manager" and whose schema version equals the same string the login dialog is built with.
    ''' Each failed check gets its own error message.
    ''' </summary>
    Private Sub mnbImport75pbd_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbImport75pbd.Activate
        Try
            If Not IsNothing(trvServerExplorer.SelectedNode) AndAlso TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                If TypeOf DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject Is SqlDatabaseInfoObject Then
                    Dim dbInfo As SqlDatabaseInfoObject = DirectCast(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject, SqlDatabaseInfoObject)
                    If dbInfo.SchemaVersion = "1.05.14.00" AndAlso dbInfo.SchemaModuleName = "Protocol Manager" Then
                        Dim translator As New PM75Translator(dbInfo)
                        ' The translator is shown without waiting for it to close, so the grid
                        ' refresh below runs right away and does not reflect work done later in
                        ' the translator.
                        translator.Show()
                        pgrdInformation.SelectedObject = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject
                    Else
                        System.Windows.Forms.MessageBox.Show("The database you have selected is not the correct version for this operation." & System.Environment.NewLine & "Please select a Protocol Manager database of schema version 1.05.14.00 for this operation.", "Incorrect Version", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
                    End If
                Else
                    System.Windows.Forms.MessageBox.Show("This operation is only valid for non-MT databases.", "Non-MT Databases Only", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
                End If
            Else
                System.Windows.Forms.MessageBox.Show("No Database node is selected." & System.Environment.NewLine & "Please select a Database node to perform this operation.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionFromFormLaunch(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs a named SQL script against the selected database through UpdateDatabase, with a
    ''' description passed along with it. Finding and running the script file are left to the
    ''' library.
    ''' </summary>
    Private Sub mndUpdateShrubBeltIndex_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mndUpdateShrubBeltIndex.Activate
        Try
            Dim scriptName As String = "Update_ShrubBelt_Index.sql"
            Dim updateDescription As String = "This will update the Density-Belts index values."
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                DataAccessModule.DatabaseTools.UpdateDatabase(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject, scriptName, updateDescription)
                pgrdInformation.SelectedObject = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to update." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the shrub belt update, with a different script name and description.
    ''' </summary>
    Private Sub mndUpdateCoverPointsTape_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mndUpdateCoverPointsTape.Activate
        Try
            Dim scriptName As String = "Update_CoverPointsMetric_TapeValues.sql"
            Dim updateDescription As String = "This will update the Cover-Points (Metric) Tape values for 50m transects with 166 points."
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                DataAccessModule.DatabaseTools.UpdateDatabase(DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject, scriptName, updateDescription)
                pgrdInformation.SelectedObject = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to update." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the selected database to an XML file while a progress window runs on a background
    ''' thread. Cancelling the save dialog returns before the flag is set or the thread is started.
    ''' The flag is cleared on success and in the Catch, which ends the progress loop either way.
    ''' </summary>
    Private Sub mbiDatabaseExport_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiDatabaseExport.Activate
        Try
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                Dim saveDialog As New SaveFileDialog
                saveDialog.DefaultExt = ".xml"
                saveDialog.AddExtension = True
                saveDialog.Filter = "XML Export File (*.xml)|*.xml|All Files (*.*)|*.*"
                If Not saveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Exit Sub
                End If
                _LoadingList = True
                _ProgressText = "Pleae wait. Exporting Database Data..."
                ' IsBackground means this thread does not keep the process alive if the
                ' application exits while the export is still running.
                Dim progressThread As New Thread(AddressOf ThreadTask)
                progressThread.IsBackground = True
                progressThread.Start()
                Dim dbInfo As IDatabaseInfoObject = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject
                Dim connectionString As String = dbInfo.ConnectionString
                Dim exportDataSet As DataAccessModule.PELTALINExportImport = Nothing
                Dim tmpDataInstance As IDataInstance = Nothing
                If TypeOf dbInfo Is SqlDatabaseInfoObject Then
                    tmpDataInstance = New PELTALINDataInstance(dbInfo, Nothing, False)
                ElseIf TypeOf dbInfo Is SqlMtDatabaseInfoObject Then
                    tmpDataInstance = New FFIMTDataInstance(dbInfo, Nothing, False)
                End If
                ' GetExport receives the connection string and four Nothing arguments. The
                ' returned data set is then written straight to the chosen file.
                exportDataSet = tmpDataInstance.GetExport(connectionString, Nothing, Nothing, Nothing, Nothing)
                exportDataSet.WriteXml(saveDialog.FileName)
                _LoadingList = False
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to export ." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            _LoadingList = False
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads an export file, refuses it unless its schema version matches the selected database's,
    ''' and then imports it while a progress window is shown. A version mismatch or a cancelled
    ''' dialog returns before the progress thread starts.
    ''' </summary>
    Private Sub mbiDatabaseImport_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiDatabaseImport.Activate
        Try
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                Dim openDialog As New OpenFileDialog
                openDialog.DefaultExt = ".xml"
                openDialog.AddExtension = True
                openDialog.Filter = "XML Export File (*.xml)|*.xml|All Files (*.*)|*.*"
                If Not openDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Exit Sub
                End If
                Dim connectionString As String = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject.ConnectionString
                Dim importDataSet As New DataAccessModule.PELTALINExportImport()
                importDataSet.ReadXml(openDialog.FileName)
                Dim dbInfo As IDatabaseInfoObject = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject
                Dim dbVersion As String = dbInfo.SchemaVersion
                ' The file version is taken from the first row of the Schema_Version table. A file
                ' whose table has no rows throws here, and the exception is logged.
                Dim importVersion As String = DirectCast(importDataSet.Schema_Version.Rows(0), DataAccessModule.PELTALINExportImport.Schema_VersionRow).Schema_Version
                If importVersion <> dbVersion Then
                    ' For example, a database at version A and a file at version B shows this
                    ' message and stops without writing anything.
                    MsgBox("The Currently Selected PELTALIN Database is Version " & dbVersion & ". The import file is from PELTALIN Version " & importVersion)
                    Exit Sub
                End If
                _LoadingList = True
                _ProgressText = "Pleae wait. Importing Database Data..."
                Dim progressThread As New Thread(AddressOf ThreadTask)
                progressThread.IsBackground = True
                progressThread.Start()
                If TypeOf dbInfo Is SqlDatabaseInfoObject Then
                    ' Constructing ImportData is the whole import here, since the object is not
                    ' used afterwards. These data instances are built with True as the third
                    ' argument, while every other handler passes False.
                    Dim dataImport As New DataAccessModule.ImportData(importDataSet, New PELTALINDataInstance(dbInfo, Nothing, True), Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, Nothing, Nothing, Nothing, True, Nothing, Nothing, False, False)
                ElseIf TypeOf dbInfo Is SqlMtDatabaseInfoObject Then
                    Dim dataImport As New DataAccessModule.ImportData(importDataSet, New FFIMTDataInstance(dbInfo, Nothing, True), Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, Nothing, Nothing, Nothing, True, Nothing, Nothing, False, False)
                End If
                _LoadingList = False
            Else
                System.Windows.Forms.MessageBox.Show("There is no database selected to import data to." & System.Environment.NewLine & "Please select a database in the tree view and try again.", "No Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            _LoadingList = False
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the background thread: it shows a progress form captioned with _ProgressText and
    ''' refreshes it every 250 ms until _LoadingList becomes False, so the form can stay open up to
    ''' about 250 ms after the work ends before it closes.
    ''' </summary>
    Private Sub ThreadTask()
        Dim progressForm As New Utilities.ProgressBar()
        progressForm.Text = _ProgressText
        progressForm.Show()
        While _LoadingList
            progressForm.Update()
            progressForm.Refresh()
            Thread.Sleep(250)
        End While
        _LoadingList = True
        progressForm.Close()
    End Sub

    ''' <summary>
    ''' Toggles auditing on PELTALIN-type databases. If auditing is on, it is switched off without
    ''' touching the audit table. If it is off or unset, the audit table is created when missing,
    ''' and auditing is switched on only if that succeeds. Both command captions follow the new
    ''' state.
    ''' </summary>
    Private Sub mnbToggleAuditing_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbToggleAuditing.Activate
        Try
            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                Dim dbInfo As IDatabaseInfoObject = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject
                Dim dbType As DataAccessModule.DatabaseTools.DataBaseType
                If TypeOf dbInfo Is SqlDatabaseInfoObject Then
                    dbType = DirectCast(dbInfo, SqlDatabaseInfoObject).DatabaseType
                ElseIf TypeOf dbInfo Is SqlMtDatabaseInfoObject Then
                    dbType = DirectCast(dbInfo, SqlMtDatabaseInfoObject).DatabaseType
                End If
                If dbType = DataAccessModule.DatabaseTools.DataBaseType.PELTALINDatabase Then
                    Dim tmpDataInstance As IDataInstance = Nothing
                    If TypeOf dbInfo Is SqlDatabaseInfoObject Then
                        tmpDataInstance = New PELTALINDataInstance(DirectCast(dbInfo, SqlDatabaseInfoObject), Nothing, False)
                    ElseIf TypeOf dbInfo Is SqlMTDatabaseInfoObject Then
                        tmpDataInstance = New FFIMTDataInstance(DirectCast(dbInfo, SqlMTDatabaseInfoObject), Nothing, False)
                    End If

                    ' The audit log is built over the same kind of data instance as the other
                    ' handlers, chosen by the concrete info class.
                    Dim tmpAuditLog As New SqlAuditLog(tmpDataInstance)
                    If dbInfo.AuditingEnabled.HasValue Then
                        If dbInfo.AuditingEnabled.Value Then
                            dbInfo.AuditingEnabled = False
                            mnbToggleAuditing.Text = "Enable Auditing"
                            cbiToggleAuditing.Text = "Enable Auditing"
                        Else
                            ' When table creation fails, AuditingEnabled and both captions are
                            ' left unchanged and only the message is shown.
                            If tmpAuditLog.CreateTableIfNotExists Then
                                dbInfo.AuditingEnabled = True
                                mnbToggleAuditing.Text = "Disable Auditing"
                                cbiToggleAuditing.Text = "Disable Auditing"
                            Else
                                Windows.Forms.MessageBox.Show("Error creating audit table." & System.Environment.NewLine & "Auditing not enabled.", "Auditing Not Enabled", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)

                            End If
                        End If
                    Else
                        If tmpAuditLog.CreateTableIfNotExists Then
                            dbInfo.AuditingEnabled = True
                            mnbToggleAuditing.Text = "Disable Auditing"
                            cbiToggleAuditing.Text = "Disable Auditing"
                        Else
                            Windows.Forms.MessageBox.Show("Error creating audit table." & System.Environment.NewLine & "Auditing not enabled.", "Auditing Not Enabled", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)

                        End If
                    End If
                    ' The grid is given the info object again so it shows the new AuditingEnabled
                    ' value.
                    pgrdInformation.SelectedObject = dbInfo
                Else
                    Windows.Forms.MessageBox.Show("There is no PELTALIN database selected to enable auditing." & System.Environment.NewLine & "Please select an PELTALIN database in the tree view and try again.", "No PELTALIN Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
                End If
            Else
                Windows.Forms.MessageBox.Show("There is no PELTALIN database selected to enable auditing." & System.Environment.NewLine & "Please select an PELTALIN database in the tree view and try again.", "No PELTALIN Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Writes a CSV data count report for a PELTALIN-type database through one open connection. The
    ''' Finally restores the cursor on every path, including the Exit Sub taken when the save dialog
    ''' is cancelled.
    ''' </summary>
    Private Sub mnbDataCountReport_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbDataCountReport.Activate
        Dim PrevCursor As Cursor = Windows.Forms.Cursor.Current
        Try

            If TypeOf trvServerExplorer.SelectedNode Is DatabaseTreeNode Then
                Dim dbInfo As IDatabaseInfoObject = DirectCast(trvServerExplorer.SelectedNode, DatabaseTreeNode).DatabaseInfoObject
                Dim dbType As DataAccessModule.DatabaseTools.DataBaseType
                If TypeOf dbInfo Is SqlDatabaseInfoObject Then
                    dbType = DirectCast(dbInfo, SqlDatabaseInfoObject).DatabaseType
                ElseIf TypeOf dbInfo Is SqlMtDatabaseInfoObject Then
                    dbType = DirectCast(dbInfo, SqlMtDatabaseInfoObject).DatabaseType
                End If
                If dbType = DataAccessModule.DatabaseTools.DataBaseType.PELTALINDatabase Then
                    Dim tmpDataInstance As IDataInstance = Nothing
                    If TypeOf dbInfo Is SqlDatabaseInfoObject Then
                        tmpDataInstance = New PELTALINDataInstance(DirectCast(dbInfo, SqlDatabaseInfoObject), Nothing, False)
                    ElseIf TypeOf dbInfo Is SqlMTDatabaseInfoObject Then
                        tmpDataInstance = New FFIMTDataInstance(DirectCast(dbInfo, SqlMTDatabaseInfoObject), Nothing, False)
                    End If

                    Dim saveReport As New System.Windows.Forms.SaveFileDialog
                    Dim tmpFileName As String
                    With saveReport
                        saveReport = New SaveFileDialog
                        saveReport.Filter = "CSV File(*.csv)|*.csv|All Files(*.*)|*.*"
                        saveReport.InitialDirectory = ""
                        saveReport.DefaultExt = ".csv"
                        saveReport.AddExtension = True
                    End With
                    If saveReport.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        tmpFileName = saveReport.FileName
                    Else
                        Exit Sub
                    End If

                    ' The wait cursor is set only after a file name is chosen, so it does not show
                    ' while the save dialog is open.
                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                    Using dbConnection As New SqlClient.SqlConnection(dbInfo.ConnectionString)
                        dbConnection.Open()
                        Using dbCommand As New SqlClient.SqlCommand()
                            dbCommand.Connection = dbConnection
                            ' CommandTimeout is in seconds, so each command the report runs on
                            ' this SqlCommand may take up to 10 minutes before it times out.
                            dbCommand.CommandTimeout = 600
                            ' The report writer gets the file name, the open command and the data
                            ' instance's ProtocolDataInstance. Both Using blocks close the command
                            ' and the connection when it returns or throws.
                            ClassLibrary.Utils.DataCountReport.WriteDataCountReport(tmpFileName, dbCommand, tmpDataInstance.ProtocolDataInstance)
                        End Using
                    End Using
                Else
                    Windows.Forms.MessageBox.Show("There is no PELTALIN database selected to generate the Data Count Report." & System.Environment.NewLine & "Please select an PELTALIN database in the tree view and try again.", "No PELTALIN Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
                End If
            Else
                Windows.Forms.MessageBox.Show("There is no PELTALIN database selected to generate the Data Count Report." & System.Environment.NewLine & "Please select an PELTALIN database in the tree view and try again.", "No PELTALIN Database Selected", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex)
        Finally
            Windows.Forms.Cursor.Current = PrevCursor
        End Try

    End Sub

End Class
