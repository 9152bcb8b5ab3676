Namespace PMControls.ManagerControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgramProjectManager
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramProjectManager))
        Me.lblDataGridViewHeading = New System.Windows.Forms.Label
        Me.dtgChildView = New System.Windows.Forms.DataGridView
        Me.trvProgramsProjects = New System.Windows.Forms.TreeView
        Me.imgTreeIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.mnbProgram_New = New TD.SandBar.ButtonItem
        Me.mnbProgram_Edit = New TD.SandBar.ButtonItem
        Me.mnbProgram_Delete = New TD.SandBar.ButtonItem
        Me.mnbProgram_Properties = New TD.SandBar.ButtonItem
        Me.mnbProject_New = New TD.SandBar.ButtonItem
        Me.mnbProject_Edit = New TD.SandBar.ButtonItem
        Me.mnbProject_Protocols = New TD.SandBar.ButtonItem
        Me.mnbProject_Delete = New TD.SandBar.ButtonItem
        Me.mnbProject_Properties = New TD.SandBar.ButtonItem
        Me.mnbProtocol_Properties = New TD.SandBar.ButtonItem
        Me.mnbMethod_Properties = New TD.SandBar.ButtonItem
        Me.mnbMethodAttribute_Properties = New TD.SandBar.ButtonItem
        Me.ctmProgramProject_Manager = New TD.SandBar.ContextMenuBarItem
        Me.cmiProgram_New = New TD.SandBar.MenuButtonItem
        Me.cmiProgram_Edit = New TD.SandBar.MenuButtonItem
        Me.cmiProgram_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiProgram_Delete = New TD.SandBar.MenuButtonItem
        Me.cmiProject_New = New TD.SandBar.MenuButtonItem
        Me.cmiProject_Edit = New TD.SandBar.MenuButtonItem
        Me.cmiProject_Protocols = New TD.SandBar.MenuButtonItem
        Me.cmiProject_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiProject_Delete = New TD.SandBar.MenuButtonItem
        Me.cmiProtocol_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiMethod_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiMethodAttribute_Properties = New TD.SandBar.MenuButtonItem
        Me.ChildBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProgramProjectManagerToolBar = New TD.SandBar.ToolBar
        Me.spltTreeChildVertical = New System.Windows.Forms.SplitContainer
        CType(Me.dtgChildView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spltTreeChildVertical.Panel1.SuspendLayout()
        Me.spltTreeChildVertical.Panel2.SuspendLayout()
        Me.spltTreeChildVertical.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDataGridViewHeading
        '
        Me.lblDataGridViewHeading.BackColor = System.Drawing.Color.Transparent
        Me.lblDataGridViewHeading.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataGridViewHeading.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDataGridViewHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataGridViewHeading.Location = New System.Drawing.Point(0, 0)
        Me.lblDataGridViewHeading.Name = "lblDataGridViewHeading"
        Me.lblDataGridViewHeading.Size = New System.Drawing.Size(389, 20)
        Me.lblDataGridViewHeading.TabIndex = 2
        Me.lblDataGridViewHeading.Text = "DataGridView Heading"
        Me.lblDataGridViewHeading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtgChildView
        '
        Me.dtgChildView.AllowUserToAddRows = False
        Me.dtgChildView.AllowUserToDeleteRows = False
        Me.dtgChildView.AllowUserToResizeRows = False
        Me.dtgChildView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dtgChildView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgChildView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgChildView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dtgChildView.Location = New System.Drawing.Point(0, 20)
        Me.dtgChildView.MultiSelect = False
        Me.dtgChildView.Name = "dtgChildView"
        Me.dtgChildView.RowHeadersVisible = False
        Me.dtgChildView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgChildView.Size = New System.Drawing.Size(389, 313)
        Me.dtgChildView.TabIndex = 1
        '
        'trvProgramsProjects
        '
        Me.trvProgramsProjects.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvProgramsProjects.FullRowSelect = True
        Me.trvProgramsProjects.HideSelection = False
        Me.trvProgramsProjects.ImageIndex = 0
        Me.trvProgramsProjects.ImageList = Me.imgTreeIcons
        Me.trvProgramsProjects.Location = New System.Drawing.Point(0, 0)
        Me.trvProgramsProjects.Name = "trvProgramsProjects"
        Me.trvProgramsProjects.SelectedImageIndex = 0
        Me.trvProgramsProjects.Size = New System.Drawing.Size(214, 333)
        Me.trvProgramsProjects.TabIndex = 0
        '
        'imgTreeIcons
        '
        Me.imgTreeIcons.ImageStream = CType(resources.GetObject("imgTreeIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgTreeIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imgTreeIcons.Images.SetKeyName(0, "")
        Me.imgTreeIcons.Images.SetKeyName(1, "")
        Me.imgTreeIcons.Images.SetKeyName(2, "")
        Me.imgTreeIcons.Images.SetKeyName(3, "Protocol_Development.gif")
        Me.imgTreeIcons.Images.SetKeyName(4, "")
        Me.imgTreeIcons.Images.SetKeyName(5, "Method_Development.gif")
        Me.imgTreeIcons.Images.SetKeyName(6, "")
        '
        'mnbProgram_New
        '
        Me.mnbProgram_New.Image = CType(resources.GetObject("mnbProgram_New.Image"), System.Drawing.Image)
        Me.mnbProgram_New.ToolTipText = "Add a new Program"
        '
        'mnbProgram_Edit
        '
        Me.mnbProgram_Edit.Image = CType(resources.GetObject("mnbProgram_Edit.Image"), System.Drawing.Image)
        Me.mnbProgram_Edit.ToolTipText = "Edit the selected Program"
        '
        'mnbProgram_Delete
        '
        Me.mnbProgram_Delete.Image = CType(resources.GetObject("mnbProgram_Delete.Image"), System.Drawing.Image)
        Me.mnbProgram_Delete.ToolTipText = "Delete the selected Program"
        '
        'mnbProgram_Properties
        '
        Me.mnbProgram_Properties.Image = CType(resources.GetObject("mnbProgram_Properties.Image"), System.Drawing.Image)
        Me.mnbProgram_Properties.ToolTipText = "View selected Program Properties"
        '
        'mnbProject_New
        '
        Me.mnbProject_New.BeginGroup = True
        Me.mnbProject_New.Image = CType(resources.GetObject("mnbProject_New.Image"), System.Drawing.Image)
        Me.mnbProject_New.ToolTipText = "Add a new Project"
        '
        'mnbProject_Edit
        '
        Me.mnbProject_Edit.Image = CType(resources.GetObject("mnbProject_Edit.Image"), System.Drawing.Image)
        Me.mnbProject_Edit.ToolTipText = "Edit the selected Project"
        '
        'mnbProject_Protocols
        '
        Me.mnbProject_Protocols.Image = CType(resources.GetObject("mnbProject_Protocols.Image"), System.Drawing.Image)
        Me.mnbProject_Protocols.ToolTipText = "Add/Remove Project Protocols"
        '
        'mnbProject_Delete
        '
        Me.mnbProject_Delete.Image = CType(resources.GetObject("mnbProject_Delete.Image"), System.Drawing.Image)
        Me.mnbProject_Delete.ToolTipText = "Delete the selected Project"
        '
        'mnbProject_Properties
        '
        Me.mnbProject_Properties.Image = CType(resources.GetObject("mnbProject_Properties.Image"), System.Drawing.Image)
        Me.mnbProject_Properties.ToolTipText = "View the selected Project Properties"
        '
        'mnbProtocol_Properties
        '
        Me.mnbProtocol_Properties.BeginGroup = True
        Me.mnbProtocol_Properties.Image = CType(resources.GetObject("mnbProtocol_Properties.Image"), System.Drawing.Image)
        Me.mnbProtocol_Properties.ToolTipText = "View the selected Protocol Properties"
        '
        'mnbMethod_Properties
        '
        Me.mnbMethod_Properties.BeginGroup = True
        Me.mnbMethod_Properties.Image = CType(resources.GetObject("mnbMethod_Properties.Image"), System.Drawing.Image)
        Me.mnbMethod_Properties.ToolTipText = "View the selected Method Properties"
        '
        'mnbMethodAttribute_Properties
        '
        Me.mnbMethodAttribute_Properties.BeginGroup = True
        Me.mnbMethodAttribute_Properties.Image = CType(resources.GetObject("mnbMethodAttribute_Properties.Image"), System.Drawing.Image)
        Me.mnbMethodAttribute_Properties.ToolTipText = "View the selected Method Attribute Properties"
        '
        'ctmProgramProject_Manager
        '
        Me.ctmProgramProject_Manager.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.cmiProgram_New, Me.cmiProgram_Edit, Me.cmiProgram_Properties, Me.cmiProgram_Delete, Me.cmiProject_New, Me.cmiProject_Edit, Me.cmiProject_Protocols, Me.cmiProject_Properties, Me.cmiProject_Delete, Me.cmiProtocol_Properties, Me.cmiMethod_Properties, Me.cmiMethodAttribute_Properties})
        '
        'cmiProgram_New
        '
        Me.cmiProgram_New.Image = CType(resources.GetObject("cmiProgram_New.Image"), System.Drawing.Image)
        Me.cmiProgram_New.Text = "New Program"
        '
        'cmiProgram_Edit
        '
        Me.cmiProgram_Edit.Image = CType(resources.GetObject("cmiProgram_Edit.Image"), System.Drawing.Image)
        Me.cmiProgram_Edit.Text = "Edit Program"
        '
        'cmiProgram_Properties
        '
        Me.cmiProgram_Properties.Image = CType(resources.GetObject("cmiProgram_Properties.Image"), System.Drawing.Image)
        Me.cmiProgram_Properties.Text = "Program Properties"
        '
        'cmiProgram_Delete
        '
        Me.cmiProgram_Delete.Image = CType(resources.GetObject("cmiProgram_Delete.Image"), System.Drawing.Image)
        Me.cmiProgram_Delete.Text = "Delete Program"
        '
        'cmiProject_New
        '
        Me.cmiProject_New.BeginGroup = True
        Me.cmiProject_New.Image = CType(resources.GetObject("cmiProject_New.Image"), System.Drawing.Image)
        Me.cmiProject_New.Text = "New Project"
        '
        'cmiProject_Edit
        '
        Me.cmiProject_Edit.Image = CType(resources.GetObject("cmiProject_Edit.Image"), System.Drawing.Image)
        Me.cmiProject_Edit.Text = "Edit Project"
        '
        'cmiProject_Protocols
        '
        Me.cmiProject_Protocols.Image = CType(resources.GetObject("cmiProject_Protocols.Image"), System.Drawing.Image)
        Me.cmiProject_Protocols.Text = "Add/Remove Project Protocols"
        '
        'cmiProject_Properties
        '
        Me.cmiProject_Properties.Image = CType(resources.GetObject("cmiProject_Properties.Image"), System.Drawing.Image)
        Me.cmiProject_Properties.Text = "Project Properties"
        '
        'cmiProject_Delete
        '
        Me.cmiProject_Delete.Image = CType(resources.GetObject("cmiProject_Delete.Image"), System.Drawing.Image)
        Me.cmiProject_Delete.Text = "Delete Project"
        '
        'cmiProtocol_Properties
        '
        Me.cmiProtocol_Properties.BeginGroup = True
        Me.cmiProtocol_Properties.Image = CType(resources.GetObject("cmiProtocol_Properties.Image"), System.Drawing.Image)
        Me.cmiProtocol_Properties.Text = "Protocol Properties"
        '
        'cmiMethod_Properties
        '
        Me.cmiMethod_Properties.BeginGroup = True
        Me.cmiMethod_Properties.Image = CType(resources.GetObject("cmiMethod_Properties.Image"), System.Drawing.Image)
        Me.cmiMethod_Properties.Text = "Method Properties"
        '
        'cmiMethodAttribute_Properties
        '
        Me.cmiMethodAttribute_Properties.BeginGroup = True
        Me.cmiMethodAttribute_Properties.Image = CType(resources.GetObject("cmiMethodAttribute_Properties.Image"), System.Drawing.Image)
        Me.cmiMethodAttribute_Properties.Text = "Method Attribute Properties"
        '
        'ProgramProjectManagerToolBar
        '
        Me.ProgramProjectManagerToolBar.Guid = New System.Guid("28e6087c-7a25-443f-8149-3fa892ab7159")
        Me.ProgramProjectManagerToolBar.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbProgram_New, Me.mnbProgram_Edit, Me.mnbProgram_Properties, Me.mnbProgram_Delete, Me.mnbProject_New, Me.mnbProject_Edit, Me.mnbProject_Protocols, Me.mnbProject_Properties, Me.mnbProject_Delete, Me.mnbProtocol_Properties, Me.mnbMethod_Properties, Me.mnbMethodAttribute_Properties, Me.ctmProgramProject_Manager})
        Me.ProgramProjectManagerToolBar.Location = New System.Drawing.Point(0, 0)
        Me.ProgramProjectManagerToolBar.Name = "ProgramProjectManagerToolBar"
        Me.ProgramProjectManagerToolBar.Renderer = New TD.SandBar.WhidbeyRenderer
        Me.ProgramProjectManagerToolBar.Size = New System.Drawing.Size(607, 24)
        Me.ProgramProjectManagerToolBar.TabIndex = 2
        Me.ProgramProjectManagerToolBar.Text = "ProgramProjectManagerToolBar"
        '
        'spltTreeChildVertical
        '
        Me.spltTreeChildVertical.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltTreeChildVertical.Location = New System.Drawing.Point(0, 24)
        Me.spltTreeChildVertical.Name = "spltTreeChildVertical"
        '
        'spltTreeChildVertical.Panel1
        '
        Me.spltTreeChildVertical.Panel1.Controls.Add(Me.trvProgramsProjects)
        '
        'spltTreeChildVertical.Panel2
        '
        Me.spltTreeChildVertical.Panel2.Controls.Add(Me.dtgChildView)
        Me.spltTreeChildVertical.Panel2.Controls.Add(Me.lblDataGridViewHeading)
        Me.spltTreeChildVertical.Size = New System.Drawing.Size(607, 333)
        Me.spltTreeChildVertical.SplitterDistance = 214
        Me.spltTreeChildVertical.TabIndex = 3
        '
        'ProgramProjectManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.spltTreeChildVertical)
        Me.Controls.Add(Me.ProgramProjectManagerToolBar)
        Me.Name = "ProgramProjectManager"
        Me.Size = New System.Drawing.Size(607, 357)
        CType(Me.dtgChildView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spltTreeChildVertical.Panel1.ResumeLayout(False)
        Me.spltTreeChildVertical.Panel2.ResumeLayout(False)
        Me.spltTreeChildVertical.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents trvProgramsProjects As System.Windows.Forms.TreeView
    Friend WithEvents mnbProgram_New As TD.SandBar.ButtonItem
    Friend WithEvents mnbProgram_Edit As TD.SandBar.ButtonItem
    Friend WithEvents mnbProgram_Delete As TD.SandBar.ButtonItem
    Friend WithEvents mnbProgram_Properties As TD.SandBar.ButtonItem
    Friend WithEvents mnbProject_New As TD.SandBar.ButtonItem
    Friend WithEvents mnbProject_Edit As TD.SandBar.ButtonItem
    Friend WithEvents mnbProject_Protocols As TD.SandBar.ButtonItem
    Friend WithEvents mnbProject_Delete As TD.SandBar.ButtonItem
    Friend WithEvents mnbProject_Properties As TD.SandBar.ButtonItem
    Friend WithEvents mnbProtocol_Properties As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethod_Properties As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethodAttribute_Properties As TD.SandBar.ButtonItem
    Friend WithEvents ctmProgramProject_Manager As TD.SandBar.ContextMenuBarItem
    Friend WithEvents cmiProgram_New As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProgram_Edit As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProgram_Delete As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProgram_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProject_New As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProject_Edit As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProject_Delete As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProject_Protocols As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProject_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProtocol_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethod_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethodAttribute_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents ChildBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtgChildView As System.Windows.Forms.DataGridView
    Friend WithEvents imgTreeIcons As System.Windows.Forms.ImageList
    Friend WithEvents lblDataGridViewHeading As System.Windows.Forms.Label
    Friend WithEvents ProgramProjectManagerToolBar As TD.SandBar.ToolBar
    Friend WithEvents spltTreeChildVertical As System.Windows.Forms.SplitContainer
End Class
End Namespace
