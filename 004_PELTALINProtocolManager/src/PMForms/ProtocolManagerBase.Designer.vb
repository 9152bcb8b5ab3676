Imports TD.SandBar
Namespace PMForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProtocolManagerBase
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

    'Windows Form Designer requires the following procedure
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProtocolManagerBase))
        Me.StatusBar1 = New TD.SandBar.StatusBar
        Me.sbiServerLabel = New TD.SandBar.StatusBarItem
        Me.sbiDatabaseLabel = New TD.SandBar.StatusBarItem
        Me.pmcProgramProjectManager1 = New PELTALIN.ProtocolManager.PMControls.ManagerControls.ProgramProjectManager
        Me.pmcProtocolManager1 = New PELTALIN.ProtocolManager.PMControls.ManagerControls.ProtocolManager
        Me.pmcMethodManager1 = New PELTALIN.ProtocolManager.PMControls.ManagerControls.MethodManager
        Me.tabcManager = New System.Windows.Forms.TabControl
        Me.tabProgramsProjects = New System.Windows.Forms.TabPage
        Me.tabProtocol = New System.Windows.Forms.TabPage
        Me.tabMethod = New System.Windows.Forms.TabPage
        Me.imlTabIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.mnbForm = New TD.SandBar.MenuBar
        Me.mndDatabase = New TD.SandBar.DropDownMenuItem
        Me.mnbDatabase_ConnectTo = New TD.SandBar.MenuButtonItem
        Me.mnbDatabase_Refresh = New TD.SandBar.MenuButtonItem
        Me.mnbDatabase_Import = New TD.SandBar.MenuButtonItem
        Me.mnbExport = New TD.SandBar.MenuButtonItem
        Me.mnbDatabase_Export = New TD.SandBar.MenuButtonItem
        Me.mnbSingleProject = New TD.SandBar.MenuButtonItem
        Me.mndProgram = New TD.SandBar.DropDownMenuItem
        Me.mnbProgram_New = New TD.SandBar.MenuButtonItem
        Me.mnbProgram_Edit = New TD.SandBar.MenuButtonItem
        Me.mnbProgram_Delete = New TD.SandBar.MenuButtonItem
        Me.mnbProgram_Properties = New TD.SandBar.MenuButtonItem
        Me.mndProject = New TD.SandBar.DropDownMenuItem
        Me.mnbProject_New = New TD.SandBar.MenuButtonItem
        Me.mnbProject_Edit = New TD.SandBar.MenuButtonItem
        Me.mnbProject_Protocols = New TD.SandBar.MenuButtonItem
        Me.mnbProject_Delete = New TD.SandBar.MenuButtonItem
        Me.mnbProject_Properties = New TD.SandBar.MenuButtonItem
        Me.mndProtocol = New TD.SandBar.DropDownMenuItem
        Me.mnbProtocol_New = New TD.SandBar.MenuButtonItem
        Me.mnbProtocol_Edit = New TD.SandBar.MenuButtonItem
        Me.mnbProtocol_Methods = New TD.SandBar.MenuButtonItem
        Me.mnbProtocol_Delete = New TD.SandBar.MenuButtonItem
        Me.mnbProtocol_Duplicate = New TD.SandBar.MenuButtonItem
        Me.mnbProtocol_Promote = New TD.SandBar.MenuButtonItem
        Me.mnbProtocol_Properties = New TD.SandBar.MenuButtonItem
        Me.mndMethod = New TD.SandBar.DropDownMenuItem
        Me.mnbMethod_New = New TD.SandBar.MenuButtonItem
        Me.mnbMethod_Edit = New TD.SandBar.MenuButtonItem
        Me.mnbMethod_Delete = New TD.SandBar.MenuButtonItem
        Me.mnbMethod_Duplicate = New TD.SandBar.MenuButtonItem
        Me.mnbMethod_Export = New TD.SandBar.MenuButtonItem
        Me.mnbMethod_Promote = New TD.SandBar.MenuButtonItem
        Me.mnbMethod_Properties = New TD.SandBar.MenuButtonItem
        Me.mnbMethod_MethodAtt_Properties = New TD.SandBar.MenuButtonItem
        Me.mndReports = New TD.SandBar.DropDownMenuItem
        Me.mnbProgramProjectProtocolReporting = New TD.SandBar.MenuButtonItem
        Me.mnbMethodReporting = New TD.SandBar.MenuButtonItem
        Me.mnbOrganizationReporting = New TD.SandBar.MenuButtonItem
        Me.mndTool = New TD.SandBar.DropDownMenuItem
        Me.mnbTools_Organization_Manage = New TD.SandBar.MenuButtonItem
        Me.mnbManageReferences = New TD.SandBar.MenuButtonItem
        Me.mnbCheckForErrors = New TD.SandBar.MenuButtonItem
        Me.mndHelp = New TD.SandBar.DropDownMenuItem
        Me.mnbHelp_OpenLogFile = New TD.SandBar.MenuButtonItem
        Me.mnbUserGuide = New TD.SandBar.MenuButtonItem
        Me.mnbHelp_About = New TD.SandBar.MenuButtonItem
        Me.imgTreeIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.ProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabcManager.SuspendLayout()
        Me.tabProgramsProjects.SuspendLayout()
        Me.tabProtocol.SuspendLayout()
        Me.tabMethod.SuspendLayout()
        CType(Me.ProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        CType(Me.StatusBar1, TD.SandBar.ToolBar).Dock = System.Windows.Forms.DockStyle.Bottom
        CType(Me.StatusBar1, TD.SandBar.ToolBar).Guid = New System.Guid("d331f0f9-2f17-4349-abca-483607398ad4")
        CType(Me.StatusBar1, TD.SandBar.ToolBar).Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.sbiServerLabel, Me.sbiDatabaseLabel})
        Me.StatusBar1.Location = New System.Drawing.Point(0, 356)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.OwnerForm = Me
        Me.StatusBar1.Size = New System.Drawing.Size(620, 20)
        Me.StatusBar1.TabIndex = 2
        Me.StatusBar1.Text = "StatusBar1"
        '
        'sbiServerLabel
        '
        CType(Me.sbiServerLabel, TD.SandBar.ImageItemBase).Image = My.Resources.Resources.Server
        Me.sbiServerLabel.MinimumSize = 150
        CType(Me.sbiServerLabel, TD.SandBar.LabelItem).Text = "No Server Connected"
        '
        'sbiDatabaseLabel
        '
        CType(Me.sbiDatabaseLabel, TD.SandBar.ImageItemBase).Image = My.Resources.Resources.Database
        CType(Me.sbiDatabaseLabel, TD.SandBar.ToolbarItemBase).Stretch = True
        CType(Me.sbiDatabaseLabel, TD.SandBar.LabelItem).Text = "No Database Connection"
        '
        'pmcProgramProjectManager1
        '
        Me.pmcProgramProjectManager1.BackColor = System.Drawing.Color.Transparent
        Me.pmcProgramProjectManager1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcProgramProjectManager1.Location = New System.Drawing.Point(0, 0)
        Me.pmcProgramProjectManager1.Name = "pmcProgramProjectManager1"
        Me.pmcProgramProjectManager1.Size = New System.Drawing.Size(612, 294)
        Me.pmcProgramProjectManager1.TabIndex = 0
        '
        'pmcProtocolManager1
        '
        Me.pmcProtocolManager1.BackColor = System.Drawing.Color.Transparent
        Me.pmcProtocolManager1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcProtocolManager1.Location = New System.Drawing.Point(0, 0)
        Me.pmcProtocolManager1.Name = "pmcProtocolManager1"
        Me.pmcProtocolManager1.Size = New System.Drawing.Size(612, 294)
        Me.pmcProtocolManager1.TabIndex = 0
        '
        'pmcMethodManager1
        '
        Me.pmcMethodManager1.BackColor = System.Drawing.Color.Transparent
        Me.pmcMethodManager1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcMethodManager1.Location = New System.Drawing.Point(0, 0)
        Me.pmcMethodManager1.Name = "pmcMethodManager1"
        Me.pmcMethodManager1.Size = New System.Drawing.Size(612, 294)
        Me.pmcMethodManager1.TabIndex = 0
        '
        'tabcManager
        '
        Me.tabcManager.Controls.Add(Me.tabProgramsProjects)
        Me.tabcManager.Controls.Add(Me.tabProtocol)
        Me.tabcManager.Controls.Add(Me.tabMethod)
        Me.tabcManager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcManager.ImageList = Me.imlTabIcons
        Me.tabcManager.ItemSize = New System.Drawing.Size(200, 30)
        Me.tabcManager.Location = New System.Drawing.Point(0, 24)
        Me.tabcManager.Name = "tabcManager"
        Me.tabcManager.SelectedIndex = 0
        Me.tabcManager.Size = New System.Drawing.Size(620, 332)
        Me.tabcManager.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabcManager.TabIndex = 1
        '
        'tabProgramsProjects
        '
        Me.tabProgramsProjects.Controls.Add(Me.pmcProgramProjectManager1)
        Me.tabProgramsProjects.ImageIndex = 0
        Me.tabProgramsProjects.Location = New System.Drawing.Point(4, 34)
        Me.tabProgramsProjects.Name = "tabProgramsProjects"
        Me.tabProgramsProjects.Size = New System.Drawing.Size(612, 294)
        Me.tabProgramsProjects.TabIndex = 3
        Me.tabProgramsProjects.Text = "Programs && Projects"
        Me.tabProgramsProjects.UseVisualStyleBackColor = True
        '
        'tabProtocol
        '
        Me.tabProtocol.Controls.Add(Me.pmcProtocolManager1)
        Me.tabProtocol.ImageIndex = 1
        Me.tabProtocol.Location = New System.Drawing.Point(4, 34)
        Me.tabProtocol.Name = "tabProtocol"
        Me.tabProtocol.Size = New System.Drawing.Size(612, 294)
        Me.tabProtocol.TabIndex = 1
        Me.tabProtocol.Text = "Protocols"
        Me.tabProtocol.UseVisualStyleBackColor = True
        '
        'tabMethod
        '
        Me.tabMethod.Controls.Add(Me.pmcMethodManager1)
        Me.tabMethod.ImageIndex = 2
        Me.tabMethod.Location = New System.Drawing.Point(4, 34)
        Me.tabMethod.Name = "tabMethod"
        Me.tabMethod.Size = New System.Drawing.Size(612, 294)
        Me.tabMethod.TabIndex = 2
        Me.tabMethod.Text = "Methods"
        Me.tabMethod.UseVisualStyleBackColor = True
        '
        'imlTabIcons
        '
        Me.imlTabIcons.ImageStream = CType(resources.GetObject("imlTabIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlTabIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imlTabIcons.Images.SetKeyName(0, "")
        Me.imlTabIcons.Images.SetKeyName(1, "")
        Me.imlTabIcons.Images.SetKeyName(2, "")
        '
        'mnbForm
        '
        CType(Me.mnbForm, TD.SandBar.ToolBar).Guid = New System.Guid("2d96b297-5410-4938-a1f2-c1bbdd38bb6d")
        CType(Me.mnbForm, TD.SandBar.ToolBar).Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mndDatabase, Me.mndProgram, Me.mndProject, Me.mndProtocol, Me.mndMethod, Me.mndReports, Me.mndTool, Me.mndHelp})
        Me.mnbForm.Location = New System.Drawing.Point(0, 0)
        Me.mnbForm.Name = "mnbForm"
        Me.mnbForm.OwnerForm = Me
        CType(Me.mnbForm, TD.SandBar.ToolBar).Renderer = New TD.SandBar.Office2002Renderer
        Me.mnbForm.Size = New System.Drawing.Size(620, 24)
        Me.mnbForm.TabIndex = 0
        Me.mnbForm.Text = "Main Menu"
        '
        'mndDatabase
        '
        CType(Me.mndDatabase, TD.SandBar.ToolbarItemBase).BeginGroup = True
        CType(Me.mndDatabase, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mndDatabase.Image"), System.Drawing.Image)
        CType(CType(Me.mndDatabase, TD.SandBar.MenuItemBase).Items, TD.SandBar.ToolbarItemBaseCollection).AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbDatabase_ConnectTo, Me.mnbDatabase_Refresh, Me.mnbDatabase_Import, Me.mnbExport})
        CType(Me.mndDatabase, TD.SandBar.TopLevelMenuItemBase).Text = "Database"
        '
        'mnbDatabase_ConnectTo
        '
        CType(Me.mnbDatabase_ConnectTo, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbDatabase_ConnectTo.Image"), System.Drawing.Image)
        CType(Me.mnbDatabase_ConnectTo, TD.SandBar.ToolbarItemBase).Text = "Connect To ..."
        '
        'mnbDatabase_Refresh
        '
        CType(Me.mnbDatabase_Refresh, TD.SandBar.ToolbarItemBase).Text = "Refresh"
        '
        'mnbDatabase_Import
        '
        CType(Me.mnbDatabase_Import, TD.SandBar.ToolbarItemBase).Text = "Import ..."
        '
        'mnbExport
        '
        CType(Me.mnbExport, TD.SandBar.MenuItemBase).Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbDatabase_Export, Me.mnbSingleProject})
        CType(Me.mnbExport, TD.SandBar.ToolbarItemBase).Text = "Export..."
        '
        'mnbDatabase_Export
        '
        CType(Me.mnbDatabase_Export, TD.SandBar.ToolbarItemBase).BeginGroup = True
        CType(Me.mnbDatabase_Export, TD.SandBar.ToolbarItemBase).Text = "All Data"
        '
        'mnbSingleProject
        '
        CType(Me.mnbSingleProject, TD.SandBar.ToolbarItemBase).Text = "Single Project"
        '
        'mndProgram
        '
        CType(Me.mndProgram, TD.SandBar.ToolbarItemBase).BeginGroup = True
        CType(Me.mndProgram, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mndProgram.Image"), System.Drawing.Image)
        CType(CType(Me.mndProgram, TD.SandBar.MenuItemBase).Items, TD.SandBar.ToolbarItemBaseCollection).AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbProgram_New, Me.mnbProgram_Edit, Me.mnbProgram_Delete, Me.mnbProgram_Properties})
        CType(Me.mndProgram, TD.SandBar.TopLevelMenuItemBase).Text = "Programs"
        '
        'mnbProgram_New
        '
        CType(Me.mnbProgram_New, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProgram_New.Image"), System.Drawing.Image)
        CType(Me.mnbProgram_New, TD.SandBar.ToolbarItemBase).Text = "New"
        '
        'mnbProgram_Edit
        '
        CType(Me.mnbProgram_Edit, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProgram_Edit.Image"), System.Drawing.Image)
        CType(Me.mnbProgram_Edit, TD.SandBar.ToolbarItemBase).Text = "Edit"
        '
        'mnbProgram_Delete
        '
        CType(Me.mnbProgram_Delete, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProgram_Delete.Image"), System.Drawing.Image)
        CType(Me.mnbProgram_Delete, TD.SandBar.ToolbarItemBase).Text = "Delete"
        '
        'mnbProgram_Properties
        '
        CType(Me.mnbProgram_Properties, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProgram_Properties.Image"), System.Drawing.Image)
        CType(Me.mnbProgram_Properties, TD.SandBar.ToolbarItemBase).Text = "Properties"
        '
        'mndProject
        '
        CType(Me.mndProject, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mndProject.Image"), System.Drawing.Image)
        CType(CType(Me.mndProject, TD.SandBar.MenuItemBase).Items, TD.SandBar.ToolbarItemBaseCollection).AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbProject_New, Me.mnbProject_Edit, Me.mnbProject_Protocols, Me.mnbProject_Delete, Me.mnbProject_Properties})
        CType(Me.mndProject, TD.SandBar.TopLevelMenuItemBase).Text = "Projects"
        '
        'mnbProject_New
        '
        CType(Me.mnbProject_New, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProject_New.Image"), System.Drawing.Image)
        CType(Me.mnbProject_New, TD.SandBar.ToolbarItemBase).Text = "New"
        '
        'mnbProject_Edit
        '
        CType(Me.mnbProject_Edit, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProject_Edit.Image"), System.Drawing.Image)
        CType(Me.mnbProject_Edit, TD.SandBar.ToolbarItemBase).Text = "Edit"
        '
        'mnbProject_Protocols
        '
        CType(Me.mnbProject_Protocols, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProject_Protocols.Image"), System.Drawing.Image)
        CType(Me.mnbProject_Protocols, TD.SandBar.ToolbarItemBase).Text = "Add/Remove Project Protocols"
        '
        'mnbProject_Delete
        '
        CType(Me.mnbProject_Delete, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProject_Delete.Image"), System.Drawing.Image)
        CType(Me.mnbProject_Delete, TD.SandBar.ToolbarItemBase).Text = "Delete"
        '
        'mnbProject_Properties
        '
        CType(Me.mnbProject_Properties, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProject_Properties.Image"), System.Drawing.Image)
        CType(Me.mnbProject_Properties, TD.SandBar.ToolbarItemBase).Text = "Properties"
        '
        'mndProtocol
        '
        CType(Me.mndProtocol, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mndProtocol.Image"), System.Drawing.Image)
        CType(CType(Me.mndProtocol, TD.SandBar.MenuItemBase).Items, TD.SandBar.ToolbarItemBaseCollection).AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbProtocol_New, Me.mnbProtocol_Edit, Me.mnbProtocol_Methods, Me.mnbProtocol_Delete, Me.mnbProtocol_Duplicate, Me.mnbProtocol_Promote, Me.mnbProtocol_Properties})
        CType(Me.mndProtocol, TD.SandBar.TopLevelMenuItemBase).Text = "Protocols"
        '
        'mnbProtocol_New
        '
        CType(Me.mnbProtocol_New, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProtocol_New.Image"), System.Drawing.Image)
        CType(Me.mnbProtocol_New, TD.SandBar.ToolbarItemBase).Text = "New"
        '
        'mnbProtocol_Edit
        '
        CType(Me.mnbProtocol_Edit, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProtocol_Edit.Image"), System.Drawing.Image)
        CType(Me.mnbProtocol_Edit, TD.SandBar.ToolbarItemBase).Text = "Edit"
        '
        'mnbProtocol_Methods
        '
        CType(Me.mnbProtocol_Methods, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProtocol_Methods.Image"), System.Drawing.Image)
        CType(Me.mnbProtocol_Methods, TD.SandBar.ToolbarItemBase).Text = "Add/Remove Protocol Methods"
        '
        'mnbProtocol_Delete
        '
        CType(Me.mnbProtocol_Delete, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProtocol_Delete.Image"), System.Drawing.Image)
        CType(Me.mnbProtocol_Delete, TD.SandBar.ToolbarItemBase).Text = "Delete"
        '
        'mnbProtocol_Duplicate
        '
        CType(Me.mnbProtocol_Duplicate, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProtocol_Duplicate.Image"), System.Drawing.Image)
        CType(Me.mnbProtocol_Duplicate, TD.SandBar.ToolbarItemBase).Text = "Duplicate"
        '
        'mnbProtocol_Promote
        '
        CType(Me.mnbProtocol_Promote, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProtocol_Promote.Image"), System.Drawing.Image)
        CType(Me.mnbProtocol_Promote, TD.SandBar.ToolbarItemBase).Text = "Promote"
        '
        'mnbProtocol_Properties
        '
        CType(Me.mnbProtocol_Properties, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbProtocol_Properties.Image"), System.Drawing.Image)
        CType(Me.mnbProtocol_Properties, TD.SandBar.ToolbarItemBase).Text = "Properties"
        '
        'mndMethod
        '
        CType(Me.mndMethod, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mndMethod.Image"), System.Drawing.Image)
        CType(CType(Me.mndMethod, TD.SandBar.MenuItemBase).Items, TD.SandBar.ToolbarItemBaseCollection).AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbMethod_New, Me.mnbMethod_Edit, Me.mnbMethod_Delete, Me.mnbMethod_Duplicate, Me.mnbMethod_Export, Me.mnbMethod_Promote, Me.mnbMethod_Properties, Me.mnbMethod_MethodAtt_Properties})
        CType(Me.mndMethod, TD.SandBar.TopLevelMenuItemBase).Text = "Methods"
        '
        'mnbMethod_New
        '
        CType(Me.mnbMethod_New, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbMethod_New.Image"), System.Drawing.Image)
        CType(Me.mnbMethod_New, TD.SandBar.ToolbarItemBase).Text = "New"
        '
        'mnbMethod_Edit
        '
        CType(Me.mnbMethod_Edit, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbMethod_Edit.Image"), System.Drawing.Image)
        CType(Me.mnbMethod_Edit, TD.SandBar.ToolbarItemBase).Text = "Edit"
        '
        'mnbMethod_Delete
        '
        CType(Me.mnbMethod_Delete, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbMethod_Delete.Image"), System.Drawing.Image)
        CType(Me.mnbMethod_Delete, TD.SandBar.ToolbarItemBase).Text = "Delete"
        '
        'mnbMethod_Duplicate
        '
        CType(Me.mnbMethod_Duplicate, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbMethod_Duplicate.Image"), System.Drawing.Image)
        CType(Me.mnbMethod_Duplicate, TD.SandBar.ToolbarItemBase).Text = "Duplicate"
        '
        'mnbMethod_Export
        '
        CType(Me.mnbMethod_Export, TD.SandBar.ImageItemBase).Image = My.Resources.Resources.Method_Export
        CType(Me.mnbMethod_Export, TD.SandBar.ToolbarItemBase).Text = "Export Method"
        '
        'mnbMethod_Promote
        '
        CType(Me.mnbMethod_Promote, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbMethod_Promote.Image"), System.Drawing.Image)
        CType(Me.mnbMethod_Promote, TD.SandBar.ToolbarItemBase).Text = "Promote"
        '
        'mnbMethod_Properties
        '
        CType(Me.mnbMethod_Properties, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbMethod_Properties.Image"), System.Drawing.Image)
        CType(Me.mnbMethod_Properties, TD.SandBar.ToolbarItemBase).Text = "Properties"
        '
        'mnbMethod_MethodAtt_Properties
        '
        CType(Me.mnbMethod_MethodAtt_Properties, TD.SandBar.ToolbarItemBase).BeginGroup = True
        CType(Me.mnbMethod_MethodAtt_Properties, TD.SandBar.ImageItemBase).Image = CType(resources.GetObject("mnbMethod_MethodAtt_Properties.Image"), System.Drawing.Image)
        CType(Me.mnbMethod_MethodAtt_Properties, TD.SandBar.ToolbarItemBase).Text = "Attribute Properties"
        '
        'mndReports
        '
        CType(Me.mndReports, TD.SandBar.ToolbarItemBase).BeginGroup = True
        CType(CType(Me.mndReports, TD.SandBar.MenuItemBase).Items, TD.SandBar.ToolbarItemBaseCollection).AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbProgramProjectProtocolReporting, Me.mnbMethodReporting, Me.mnbOrganizationReporting})
        CType(Me.mndReports, TD.SandBar.TopLevelMenuItemBase).Text = "Reports"
        '
        'mnbProgramProjectProtocolReporting
        '
        CType(Me.mnbProgramProjectProtocolReporting, TD.SandBar.ToolbarItemBase).Text = "Program, Project, and Protocol Reports"
        '
        'mnbMethodReporting
        '
        CType(Me.mnbMethodReporting, TD.SandBar.ToolbarItemBase).Text = "Method Reports"
        '
        'mnbOrganizationReporting
        '
        CType(Me.mnbOrganizationReporting, TD.SandBar.ToolbarItemBase).Text = "Organization Reports"
        '
        'mndTool
        '
        CType(Me.mndTool, TD.SandBar.ToolbarItemBase).BeginGroup = True
        CType(CType(Me.mndTool, TD.SandBar.MenuItemBase).Items, TD.SandBar.ToolbarItemBaseCollection).AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbTools_Organization_Manage, Me.mnbManageReferences, Me.mnbCheckForErrors})
        CType(Me.mndTool, TD.SandBar.TopLevelMenuItemBase).Text = "Tools"
        '
        'mnbTools_Organization_Manage
        '
        CType(Me.mnbTools_Organization_Manage, TD.SandBar.ToolbarItemBase).BeginGroup = True
        CType(Me.mnbTools_Organization_Manage, TD.SandBar.ToolbarItemBase).Text = "Manage Organizations"
        '
        'mnbManageReferences
        '
        CType(Me.mnbManageReferences, TD.SandBar.ToolbarItemBase).Text = "Manage References"
        '
        'mnbCheckForErrors
        '
        CType(Me.mnbCheckForErrors, TD.SandBar.ToolbarItemBase).Text = "Check for Errors"
        '
        'mndHelp
        '
        CType(Me.mndHelp, TD.SandBar.ToolbarItemBase).BeginGroup = True
        CType(CType(Me.mndHelp, TD.SandBar.MenuItemBase).Items, TD.SandBar.ToolbarItemBaseCollection).AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbHelp_OpenLogFile, Me.mnbUserGuide, Me.mnbHelp_About})
        CType(Me.mndHelp, TD.SandBar.TopLevelMenuItemBase).Text = "Help"
        '
        'mnbHelp_OpenLogFile
        '
        CType(Me.mnbHelp_OpenLogFile, TD.SandBar.ToolbarItemBase).Text = "Open Log File"
        '
        'mnbUserGuide
        '
        CType(Me.mnbUserGuide, TD.SandBar.ToolbarItemBase).Text = "Online user guide..."
        CType(Me.mnbUserGuide, TD.SandBar.ToolbarItemBase).Visible = False
        '
        'mnbHelp_About
        '
        CType(Me.mnbHelp_About, TD.SandBar.ToolbarItemBase).BeginGroup = True
        CType(Me.mnbHelp_About, TD.SandBar.ToolbarItemBase).Text = "About"
        '
        'imgTreeIcons
        '
        Me.imgTreeIcons.ImageStream = CType(resources.GetObject("imgTreeIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgTreeIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imgTreeIcons.Images.SetKeyName(0, "")
        Me.imgTreeIcons.Images.SetKeyName(1, "")
        Me.imgTreeIcons.Images.SetKeyName(2, "")
        Me.imgTreeIcons.Images.SetKeyName(3, "")
        Me.imgTreeIcons.Images.SetKeyName(4, "")
        '
        'ProtocolManagerBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 376)
        Me.Controls.Add(Me.tabcManager)
        Me.Controls.Add(Me.mnbForm)
        Me.Controls.Add(Me.StatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(628, 403)
        Me.Name = "ProtocolManagerBase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELTALIN | Protocol Manager"
        Me.tabcManager.ResumeLayout(False)
        Me.tabProgramsProjects.ResumeLayout(False)
        Me.tabProtocol.ResumeLayout(False)
        Me.tabMethod.ResumeLayout(False)
        CType(Me.ProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ProgramBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusBar1 As TD.SandBar.StatusBar
    Friend WithEvents sbiServerLabel As TD.SandBar.StatusBarItem
    Friend WithEvents sbiDatabaseLabel As TD.SandBar.StatusBarItem
    Friend WithEvents pmcProgramProjectManager1 As PELTALIN.ProtocolManager.PMControls.ManagerControls.ProgramProjectManager
    Friend WithEvents pmcProtocolManager1 As PELTALIN.ProtocolManager.PMControls.ManagerControls.ProtocolManager
    Friend WithEvents pmcMethodManager1 As PELTALIN.ProtocolManager.PMControls.ManagerControls.MethodManager
    Friend WithEvents tabcManager As System.Windows.Forms.TabControl
    Friend WithEvents tabProtocol As System.Windows.Forms.TabPage
    Friend WithEvents tabMethod As System.Windows.Forms.TabPage
    Friend WithEvents mnbForm As TD.SandBar.MenuBar
    Friend WithEvents imlTabIcons As System.Windows.Forms.ImageList
    Friend WithEvents imgTreeIcons As System.Windows.Forms.ImageList
    Friend WithEvents mndDatabase As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbDatabase_ConnectTo As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbDatabase_Refresh As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbDatabase_Export As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbDatabase_Import As TD.SandBar.MenuButtonItem
    Friend WithEvents mndProgram As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbProgram_New As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProgram_Edit As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProgram_Delete As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProgram_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents mndProject As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbProject_New As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProject_Edit As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProject_Protocols As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProject_Delete As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProject_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents mndProtocol As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbProtocol_New As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProtocol_Edit As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProtocol_Methods As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProtocol_Delete As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProtocol_Duplicate As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProtocol_Promote As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbProtocol_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents mndMethod As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbMethod_New As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMethod_Edit As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMethod_Delete As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMethod_Duplicate As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMethod_Promote As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMethod_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMethod_MethodAtt_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents mndTool As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbTools_Organization_Manage As TD.SandBar.MenuButtonItem
    Friend WithEvents mndHelp As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbHelp_OpenLogFile As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbHelp_About As TD.SandBar.MenuButtonItem
    Friend WithEvents tabProgramsProjects As System.Windows.Forms.TabPage
    Friend WithEvents mnbManageReferences As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMethod_Export As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbCheckForErrors As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbExport As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbSingleProject As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbUserGuide As TD.SandBar.MenuButtonItem
    Friend WithEvents mndReports As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbProgramProjectProtocolReporting As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMethodReporting As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbOrganizationReporting As TD.SandBar.MenuButtonItem


End Class
End Namespace
