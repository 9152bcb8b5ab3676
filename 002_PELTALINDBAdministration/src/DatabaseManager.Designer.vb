<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatabaseManager
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DatabaseManager))
        Me.spltBaseVertical = New System.Windows.Forms.SplitContainer()
        Me.trvServerExplorer = New System.Windows.Forms.TreeView()
        Me.TreeViewImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.hdcServerInformation = New TD.Eyefinder.HeaderControl()
        Me.pgrdInformation = New System.Windows.Forms.PropertyGrid()
        Me.mndConnectCommands = New TD.SandBar.DropDownMenuItem()
        Me.mnbConnectSQLServer = New TD.SandBar.MenuButtonItem()
        Me.StatusBar1 = New TD.SandBar.StatusBar()
        Me.mnuMainMenu = New TD.SandBar.MenuBar()
        Me.mndServerCommands = New TD.SandBar.DropDownMenuItem()
        Me.mnbPatchAllDatabases = New TD.SandBar.MenuButtonItem()
        Me.mnbDatabaseCreate = New TD.SandBar.MenuButtonItem()
        Me.mbiProtocolManagerCreate = New TD.SandBar.MenuButtonItem()
        Me.mbiCreatePELTALINDatabase = New TD.SandBar.MenuButtonItem()
        Me.mbiCreateFFIMTDatabase = New TD.SandBar.MenuButtonItem()
        Me.mnbDatabaseRestore = New TD.SandBar.MenuButtonItem()
        Me.mnbDatabaseDelete = New TD.SandBar.MenuButtonItem()
        Me.mndDatabaseCommands = New TD.SandBar.DropDownMenuItem()
        Me.mbiDatabaseBackup = New TD.SandBar.MenuButtonItem()
        Me.mbiDatabasePatch = New TD.SandBar.MenuButtonItem()
        Me.mbiAddLogin = New TD.SandBar.MenuButtonItem()
        Me.mbiAddRole = New TD.SandBar.MenuButtonItem()
        Me.mbiDeleteUser = New TD.SandBar.MenuButtonItem()
        Me.mbiDeleteRole = New TD.SandBar.MenuButtonItem()
        Me.mbiDatabaseImport = New TD.SandBar.MenuButtonItem()
        Me.mbiDatabaseExport = New TD.SandBar.MenuButtonItem()
        Me.mnbRebuildIndexes = New TD.SandBar.MenuButtonItem()
        Me.mnbToggleAuditing = New TD.SandBar.MenuButtonItem()
        Me.mnbDataCountReport = New TD.SandBar.MenuButtonItem()
        Me.mndUpdate = New TD.SandBar.DropDownMenuItem()
        Me.mnbImport75pbd = New TD.SandBar.MenuButtonItem()
        Me.mndUpdateShrubBeltIndex = New TD.SandBar.MenuButtonItem()
        Me.mndUpdateCoverPointsTape = New TD.SandBar.MenuButtonItem()
        Me.mncServerCommands = New TD.SandBar.ContextMenuBarItem()
        Me.cbiPatchAllDatabases = New TD.SandBar.MenuButtonItem()
        Me.cbiDatabaseCreate = New TD.SandBar.MenuButtonItem()
        Me.cbiCreateProtocolManager = New TD.SandBar.MenuButtonItem()
        Me.cbiCreatePELTALIN = New TD.SandBar.MenuButtonItem()
        Me.cbiCreateFFIMT = New TD.SandBar.MenuButtonItem()
        Me.cbiDatabaseRestore = New TD.SandBar.MenuButtonItem()
        Me.cbiDatabaseDelete = New TD.SandBar.MenuButtonItem()
        Me.mncDatabaseCommands = New TD.SandBar.ContextMenuBarItem()
        Me.cbiDatabaseBackup = New TD.SandBar.MenuButtonItem()
        Me.cbiDatabasePatch = New TD.SandBar.MenuButtonItem()
        Me.cbiToggleAuditing = New TD.SandBar.MenuButtonItem()
        Me.cbiDataCountReport = New TD.SandBar.MenuButtonItem()
        Me.ToolBar1 = New TD.SandBar.ToolBar()
        Me.spltBaseVertical.Panel1.SuspendLayout()
        Me.spltBaseVertical.Panel2.SuspendLayout()
        Me.spltBaseVertical.SuspendLayout()
        Me.hdcServerInformation.SuspendLayout()
        Me.SuspendLayout()
        '
        'spltBaseVertical
        '
        Me.spltBaseVertical.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltBaseVertical.Location = New System.Drawing.Point(0, 43)
        Me.spltBaseVertical.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spltBaseVertical.Name = "spltBaseVertical"
        '
        'spltBaseVertical.Panel1
        '
        Me.spltBaseVertical.Panel1.Controls.Add(Me.trvServerExplorer)
        '
        'spltBaseVertical.Panel2
        '
        Me.spltBaseVertical.Panel2.Controls.Add(Me.hdcServerInformation)
        Me.spltBaseVertical.Size = New System.Drawing.Size(880, 522)
        Me.spltBaseVertical.SplitterDistance = 329
        Me.spltBaseVertical.SplitterWidth = 5
        Me.spltBaseVertical.TabIndex = 1
        '
        'trvServerExplorer
        '
        Me.trvServerExplorer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvServerExplorer.ImageIndex = 0
        Me.trvServerExplorer.ImageList = Me.TreeViewImageList
        Me.trvServerExplorer.Location = New System.Drawing.Point(0, 0)
        Me.trvServerExplorer.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.trvServerExplorer.Name = "trvServerExplorer"
        Me.trvServerExplorer.SelectedImageIndex = 0
        Me.trvServerExplorer.Size = New System.Drawing.Size(329, 522)
        Me.trvServerExplorer.TabIndex = 2
        '
        'TreeViewImageList
        '
        Me.TreeViewImageList.ImageStream = CType(resources.GetObject("TreeViewImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TreeViewImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.TreeViewImageList.Images.SetKeyName(0, "Server.gif")
        Me.TreeViewImageList.Images.SetKeyName(1, "dbs.ico")
        Me.TreeViewImageList.Images.SetKeyName(2, "Database.gif")
        Me.TreeViewImageList.Images.SetKeyName(3, "user.ico")
        Me.TreeViewImageList.Images.SetKeyName(4, "users.ico")
        '
        'hdcServerInformation
        '
        Me.hdcServerInformation.Controls.Add(Me.pgrdInformation)
        Me.hdcServerInformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hdcServerInformation.HeaderFont = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.hdcServerInformation.Location = New System.Drawing.Point(0, 0)
        Me.hdcServerInformation.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.hdcServerInformation.Name = "hdcServerInformation"
        Me.hdcServerInformation.Size = New System.Drawing.Size(546, 522)
        Me.hdcServerInformation.TabIndex = 1
        Me.hdcServerInformation.Text = "Server Name"
        '
        'pgrdInformation
        '
        Me.pgrdInformation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pgrdInformation.Location = New System.Drawing.Point(-1, 36)
        Me.pgrdInformation.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.pgrdInformation.Name = "pgrdInformation"
        Me.pgrdInformation.Size = New System.Drawing.Size(544, 487)
        Me.pgrdInformation.TabIndex = 0
        Me.pgrdInformation.TabStop = False
        '
        'mndConnectCommands
        '
        Me.mndConnectCommands.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbConnectSQLServer})
        Me.mndConnectCommands.Text = "&Connect"
        '
        'mnbConnectSQLServer
        '
        Me.mnbConnectSQLServer.Text = "SQL Server..."
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Guid = New System.Guid("d3a1a307-5d80-4748-bfca-bb8b67919b0d")
        Me.StatusBar1.Location = New System.Drawing.Point(0, 565)
        Me.StatusBar1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.OwnerForm = Me
        Me.StatusBar1.Size = New System.Drawing.Size(880, 18)
        Me.StatusBar1.TabIndex = 2
        Me.StatusBar1.Text = "StatusBar1"
        '
        'mnuMainMenu
        '
        Me.mnuMainMenu.Guid = New System.Guid("798e5813-b559-44ba-8053-8b4d8828fd1f")
        Me.mnuMainMenu.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mndConnectCommands, Me.mndServerCommands, Me.mndDatabaseCommands, Me.mndUpdate, Me.mncServerCommands, Me.mncDatabaseCommands})
        Me.mnuMainMenu.Location = New System.Drawing.Point(0, 0)
        Me.mnuMainMenu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.mnuMainMenu.Name = "mnuMainMenu"
        Me.mnuMainMenu.OwnerForm = Me
        Me.mnuMainMenu.Renderer = New TD.SandBar.WhidbeyRenderer
        Me.mnuMainMenu.Size = New System.Drawing.Size(880, 25)
        Me.mnuMainMenu.TabIndex = 3
        Me.mnuMainMenu.Text = ""
        '
        'mndServerCommands
        '
        Me.mndServerCommands.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbPatchAllDatabases, Me.mnbDatabaseCreate, Me.mnbDatabaseRestore, Me.mnbDatabaseDelete})
        Me.mndServerCommands.Text = "&Server"
        '
        'mnbPatchAllDatabases
        '
        Me.mnbPatchAllDatabases.Text = "Patch All Databases"
        '
        'mnbDatabaseCreate
        '
        Me.mnbDatabaseCreate.BeginGroup = True
        Me.mnbDatabaseCreate.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mbiProtocolManagerCreate, Me.mbiCreatePELTALINDatabase, Me.mbiCreateFFIMTDatabase})
        Me.mnbDatabaseCreate.Text = "Create Database"
        '
        'mbiProtocolManagerCreate
        '
        Me.mbiProtocolManagerCreate.Text = "Protocol Manager"
        '
        'mbiCreatePELTALINDatabase
        '
        Me.mbiCreatePELTALINDatabase.Text = "PELTALIN"
        '
        'mbiCreateFFIMTDatabase
        '
        Me.mbiCreateFFIMTDatabase.Text = "PELTALIN MT"
        '
        'mnbDatabaseRestore
        '
        Me.mnbDatabaseRestore.BeginGroup = True
        Me.mnbDatabaseRestore.Text = "Restore Database"
        '
        'mnbDatabaseDelete
        '
        Me.mnbDatabaseDelete.BeginGroup = True
        Me.mnbDatabaseDelete.Text = "Delete Database"
        '
        'mndDatabaseCommands
        '
        Me.mndDatabaseCommands.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mbiDatabaseBackup, Me.mbiDatabasePatch, Me.mbiAddLogin, Me.mbiAddRole, Me.mbiDeleteUser, Me.mbiDeleteRole, Me.mbiDatabaseImport, Me.mbiDatabaseExport, Me.mnbRebuildIndexes, Me.mnbToggleAuditing, Me.mnbDataCountReport})
        Me.mndDatabaseCommands.Text = "&Database"
        '
        'mbiDatabaseBackup
        '
        Me.mbiDatabaseBackup.Text = "Backup Database"
        '
        'mbiDatabasePatch
        '
        Me.mbiDatabasePatch.Text = "Patch Database"
        '
        'mbiAddLogin
        '
        Me.mbiAddLogin.Text = "Add User"
        '
        'mbiAddRole
        '
        Me.mbiAddRole.Text = "Add Role"
        '
        'mbiDeleteUser
        '
        Me.mbiDeleteUser.Text = "Delete User"
        '
        'mbiDeleteRole
        '
        Me.mbiDeleteRole.Text = "Delete Role"
        '
        'mbiDatabaseImport
        '
        Me.mbiDatabaseImport.Text = "Import Data"
        Me.mbiDatabaseImport.Visible = False
        '
        'mbiDatabaseExport
        '
        Me.mbiDatabaseExport.Text = "Export Data"
        Me.mbiDatabaseExport.Visible = False
        '
        'mnbRebuildIndexes
        '
        Me.mnbRebuildIndexes.Text = "Rebuild Indexes"
        '
        'mnbToggleAuditing
        '
        Me.mnbToggleAuditing.Enabled = False
        Me.mnbToggleAuditing.Text = "Enable Auditing"
        '
        'mnbDataCountReport
        '
        Me.mnbDataCountReport.Enabled = False
        Me.mnbDataCountReport.Text = "Data Count Report"
        '
        'mndUpdate
        '
        Me.mndUpdate.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbImport75pbd, Me.mndUpdateShrubBeltIndex, Me.mndUpdateCoverPointsTape})
        Me.mndUpdate.Text = "Update"
        Me.mndUpdate.Visible = False
        '
        'mnbImport75pbd
        '
        Me.mnbImport75pbd.Text = "Import .75 pbd"
        '
        'mndUpdateShrubBeltIndex
        '
        Me.mndUpdateShrubBeltIndex.Text = "Update Density-Belts Index"
        '
        'mndUpdateCoverPointsTape
        '
        Me.mndUpdateCoverPointsTape.Text = "Update Cover-Points (Metric) Tape"
        '
        'mncServerCommands
        '
        Me.mncServerCommands.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.cbiPatchAllDatabases, Me.cbiDatabaseCreate, Me.cbiDatabaseRestore, Me.cbiDatabaseDelete})
        '
        'cbiPatchAllDatabases
        '
        Me.cbiPatchAllDatabases.Text = "Patch All Databases"
        '
        'cbiDatabaseCreate
        '
        Me.cbiDatabaseCreate.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.cbiCreateProtocolManager, Me.cbiCreatePELTALIN, Me.cbiCreateFFIMT})
        Me.cbiDatabaseCreate.Text = "Create Database"
        '
        'cbiCreateProtocolManager
        '
        Me.cbiCreateProtocolManager.Text = "Protocol Manager"
        '
        'cbiCreatePELTALIN
        '
        Me.cbiCreatePELTALIN.Text = "PELTALIN"
        '
        'cbiCreateFFIMT
        '
        Me.cbiCreateFFIMT.Text = "PELTALIN MT"
        '
        'cbiDatabaseRestore
        '
        Me.cbiDatabaseRestore.Text = "Restore Database"
        '
        'cbiDatabaseDelete
        '
        Me.cbiDatabaseDelete.Text = "Delete Database"
        '
        'mncDatabaseCommands
        '
        Me.mncDatabaseCommands.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.cbiDatabaseBackup, Me.cbiDatabasePatch, Me.cbiToggleAuditing, Me.cbiDataCountReport})
        '
        'cbiDatabaseBackup
        '
        Me.cbiDatabaseBackup.Text = "Backup Database"
        '
        'cbiDatabasePatch
        '
        Me.cbiDatabasePatch.Text = "Patch Database"
        '
        'cbiToggleAuditing
        '
        Me.cbiToggleAuditing.Enabled = False
        Me.cbiToggleAuditing.Text = "Enable Auditing"
        '
        'cbiDataCountReport
        '
        Me.cbiDataCountReport.Enabled = False
        Me.cbiDataCountReport.Text = "Data Count Report"
        '
        'ToolBar1
        '
        Me.ToolBar1.Guid = New System.Guid("c5fb0d7c-961e-4334-8f02-e675f4c00635")
        Me.ToolBar1.Location = New System.Drawing.Point(0, 25)
        Me.ToolBar1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.Renderer = New TD.SandBar.WhidbeyRenderer
        Me.ToolBar1.Size = New System.Drawing.Size(880, 18)
        Me.ToolBar1.TabIndex = 4
        Me.ToolBar1.Text = "ToolBar1"
        '
        'DatabaseManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 583)
        Me.Controls.Add(Me.spltBaseVertical)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.mnuMainMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "DatabaseManager"
        Me.Text = "Database Manager"
        Me.spltBaseVertical.Panel1.ResumeLayout(False)
        Me.spltBaseVertical.Panel2.ResumeLayout(False)
        Me.spltBaseVertical.ResumeLayout(False)
        Me.hdcServerInformation.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents spltBaseVertical As System.Windows.Forms.SplitContainer
    Friend WithEvents mndConnectCommands As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbConnectSQLServer As TD.SandBar.MenuButtonItem
    Friend WithEvents TreeViewImageList As System.Windows.Forms.ImageList
    Friend WithEvents hdcServerInformation As TD.Eyefinder.HeaderControl
    Friend WithEvents pgrdInformation As System.Windows.Forms.PropertyGrid
    Friend WithEvents mncServerCommands As TD.SandBar.ContextMenuBarItem
    Friend WithEvents cbiDatabaseCreate As TD.SandBar.MenuButtonItem
    Friend WithEvents cbiDatabaseBackup As TD.SandBar.MenuButtonItem
    Friend WithEvents mndServerCommands As TD.SandBar.DropDownMenuItem
    Friend WithEvents mndDatabaseCommands As TD.SandBar.DropDownMenuItem
    Friend WithEvents mncDatabaseCommands As TD.SandBar.ContextMenuBarItem
    Friend WithEvents cbiDatabaseRestore As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbDatabaseCreate As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbDatabaseRestore As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiDatabaseBackup As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiDatabaseImport As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiDatabaseExport As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbDatabaseDelete As TD.SandBar.MenuButtonItem
    Friend WithEvents cbiDatabaseDelete As TD.SandBar.MenuButtonItem
    Friend WithEvents trvServerExplorer As System.Windows.Forms.TreeView
    Friend WithEvents mbiDatabasePatch As TD.SandBar.MenuButtonItem
    Friend WithEvents cbiDatabasePatch As TD.SandBar.MenuButtonItem
    Friend WithEvents cbiToggleAuditing As TD.SandBar.MenuButtonItem
    Friend WithEvents cbiDataCountReport As TD.SandBar.MenuButtonItem
    Friend WithEvents mndUpdate As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbImport75pbd As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiProtocolManagerCreate As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiCreatePELTALINDatabase As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiCreateFFIMTDatabase As TD.SandBar.MenuButtonItem
    Friend WithEvents cbiCreateProtocolManager As TD.SandBar.MenuButtonItem
    Friend WithEvents cbiCreatePELTALIN As TD.SandBar.MenuButtonItem
    Friend WithEvents cbiCreateFFIMT As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiAddLogin As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiAddRole As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiDeleteUser As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiDeleteRole As TD.SandBar.MenuButtonItem
    Friend WithEvents mndUpdateShrubBeltIndex As TD.SandBar.MenuButtonItem
    Private WithEvents StatusBar1 As TD.SandBar.StatusBar
    Private WithEvents mnuMainMenu As TD.SandBar.MenuBar
    Private WithEvents ToolBar1 As TD.SandBar.ToolBar
    Friend WithEvents mndUpdateCoverPointsTape As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbRebuildIndexes As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbToggleAuditing As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbDataCountReport As TD.SandBar.MenuButtonItem
    Friend WithEvents cbiPatchAllDatabases As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbPatchAllDatabases As TD.SandBar.MenuButtonItem


End Class
