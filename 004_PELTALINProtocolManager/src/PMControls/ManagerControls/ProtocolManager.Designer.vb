Namespace PMControls.ManagerControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProtocolManager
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProtocolManager))
        Me.lblDataGridViewHeading = New System.Windows.Forms.Label()
        Me.trvProtocols = New System.Windows.Forms.TreeView()
        Me.imgTreeIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.dtgChildView = New System.Windows.Forms.DataGridView()
        Me.lblOrganization_Filtering = New System.Windows.Forms.Label()
        Me.ChildBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.mnbProtocol_New = New TD.SandBar.ButtonItem()
        Me.mnbProtocol_Edit = New TD.SandBar.ButtonItem()
        Me.mnbProtocol_Methods = New TD.SandBar.ButtonItem()
        Me.mnbProtocol_Delete = New TD.SandBar.ButtonItem()
        Me.mnbProtocol_Duplicate = New TD.SandBar.ButtonItem()
        Me.mnbProtocol_Promote = New TD.SandBar.ButtonItem()
        Me.mnbProtocol_Properties = New TD.SandBar.ButtonItem()
        Me.mnbMethod_Properties = New TD.SandBar.ButtonItem()
        Me.mnbMethodAttribute_Properties = New TD.SandBar.ButtonItem()
        Me.mndFilters = New TD.SandBar.DropDownMenuItem()
        Me.mnbFilter = New TD.SandBar.ButtonItem()
        Me.ctmProtocol_Manager = New TD.SandBar.ContextMenuBarItem()
        Me.cmiProtocol_New = New TD.SandBar.MenuButtonItem()
        Me.cmiProtocol_Edit = New TD.SandBar.MenuButtonItem()
        Me.cmiProtocol_Methods = New TD.SandBar.MenuButtonItem()
        Me.cmiProtocol_Duplicate = New TD.SandBar.MenuButtonItem()
        Me.cmiProtocol_Promote = New TD.SandBar.MenuButtonItem()
        Me.cmiProtocol_Properties = New TD.SandBar.MenuButtonItem()
        Me.cmiProtocol_Delete = New TD.SandBar.MenuButtonItem()
        Me.cmiMethod_Properties = New TD.SandBar.MenuButtonItem()
        Me.cmiMethodAttribute_Properties = New TD.SandBar.MenuButtonItem()
        Me.ProtocolManagerToolBar = New TD.SandBar.ToolBar()
        Me.ButtonItem1 = New TD.SandBar.ButtonItem()
        Me.spltFilterManagerHorizontal = New System.Windows.Forms.SplitContainer()
        Me.ProtocolFilterBar = New PELTALIN.ProtocolManager.PMControls.OrganizationControls.FilterBar()
        Me.spltTreeChildVertical = New System.Windows.Forms.SplitContainer()
        CType(Me.dtgChildView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spltFilterManagerHorizontal.Panel1.SuspendLayout()
        Me.spltFilterManagerHorizontal.Panel2.SuspendLayout()
        Me.spltFilterManagerHorizontal.SuspendLayout()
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
        Me.lblDataGridViewHeading.Size = New System.Drawing.Size(406, 20)
        Me.lblDataGridViewHeading.TabIndex = 2
        Me.lblDataGridViewHeading.Text = "DataGridView Heading"
        Me.lblDataGridViewHeading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trvProtocols
        '
        Me.trvProtocols.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvProtocols.FullRowSelect = True
        Me.trvProtocols.HideSelection = False
        Me.trvProtocols.ImageIndex = 0
        Me.trvProtocols.ImageList = Me.imgTreeIcons
        Me.trvProtocols.Location = New System.Drawing.Point(0, 0)
        Me.trvProtocols.Name = "trvProtocols"
        Me.trvProtocols.SelectedImageIndex = 0
        Me.trvProtocols.Size = New System.Drawing.Size(197, 194)
        Me.trvProtocols.TabIndex = 1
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
        Me.dtgChildView.Size = New System.Drawing.Size(406, 174)
        Me.dtgChildView.TabIndex = 0
        '
        'lblOrganization_Filtering
        '
        Me.lblOrganization_Filtering.BackColor = System.Drawing.Color.Transparent
        Me.lblOrganization_Filtering.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOrganization_Filtering.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblOrganization_Filtering.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrganization_Filtering.Location = New System.Drawing.Point(0, 0)
        Me.lblOrganization_Filtering.Name = "lblOrganization_Filtering"
        Me.lblOrganization_Filtering.Size = New System.Drawing.Size(607, 20)
        Me.lblOrganization_Filtering.TabIndex = 3
        Me.lblOrganization_Filtering.Text = "Filtering"
        Me.lblOrganization_Filtering.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mnbProtocol_New
        '
        Me.mnbProtocol_New.Image = CType(resources.GetObject("mnbProtocol_New.Image"), System.Drawing.Image)
        Me.mnbProtocol_New.ToolTipText = "Add a new Protocol"
        '
        'mnbProtocol_Edit
        '
        Me.mnbProtocol_Edit.Image = CType(resources.GetObject("mnbProtocol_Edit.Image"), System.Drawing.Image)
        Me.mnbProtocol_Edit.ToolTipText = "Edit the selected Protocol properties"
        '
        'mnbProtocol_Methods
        '
        Me.mnbProtocol_Methods.Image = CType(resources.GetObject("mnbProtocol_Methods.Image"), System.Drawing.Image)
        Me.mnbProtocol_Methods.ToolTipText = "Add/Remove Protocol Methods"
        '
        'mnbProtocol_Delete
        '
        Me.mnbProtocol_Delete.Image = CType(resources.GetObject("mnbProtocol_Delete.Image"), System.Drawing.Image)
        Me.mnbProtocol_Delete.ToolTipText = "Delete the selected Protocol"
        '
        'mnbProtocol_Duplicate
        '
        Me.mnbProtocol_Duplicate.Image = CType(resources.GetObject("mnbProtocol_Duplicate.Image"), System.Drawing.Image)
        Me.mnbProtocol_Duplicate.ToolTipText = "Duplicate the selected Protocol"
        '
        'mnbProtocol_Promote
        '
        Me.mnbProtocol_Promote.Image = CType(resources.GetObject("mnbProtocol_Promote.Image"), System.Drawing.Image)
        Me.mnbProtocol_Promote.ToolTipText = "Promote the selected Protocol to production"
        '
        'mnbProtocol_Properties
        '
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
        'mndFilters
        '
        Me.mndFilters.BeginGroup = True
        Me.mndFilters.Image = CType(resources.GetObject("mndFilters.Image"), System.Drawing.Image)
        Me.mndFilters.Text = "Filters"
        '
        'mnbFilter
        '
        Me.mnbFilter.Image = CType(resources.GetObject("mnbFilter.Image"), System.Drawing.Image)
        Me.mnbFilter.ToolTipText = "Filter visible Protocols"
        '
        'ctmProtocol_Manager
        '
        Me.ctmProtocol_Manager.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.cmiProtocol_New, Me.cmiProtocol_Edit, Me.cmiProtocol_Methods, Me.cmiProtocol_Duplicate, Me.cmiProtocol_Promote, Me.cmiProtocol_Properties, Me.cmiProtocol_Delete, Me.cmiMethod_Properties, Me.cmiMethodAttribute_Properties})
        '
        'cmiProtocol_New
        '
        Me.cmiProtocol_New.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.Protocol_New
        Me.cmiProtocol_New.Text = "New Protocol"
        '
        'cmiProtocol_Edit
        '
        Me.cmiProtocol_Edit.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.Protocol_Edit
        Me.cmiProtocol_Edit.Text = "Edit Protocol"
        '
        'cmiProtocol_Methods
        '
        Me.cmiProtocol_Methods.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.Protocol_Methods
        Me.cmiProtocol_Methods.Text = "Add/Remove Protocol Methods"
        '
        'cmiProtocol_Duplicate
        '
        Me.cmiProtocol_Duplicate.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.Protocol_Duplicate
        Me.cmiProtocol_Duplicate.Text = "Duplicate Protocol"
        '
        'cmiProtocol_Promote
        '
        Me.cmiProtocol_Promote.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.Protocol_Promote
        Me.cmiProtocol_Promote.Text = "Promote Protocol"
        '
        'cmiProtocol_Properties
        '
        Me.cmiProtocol_Properties.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.Protocol_Properties
        Me.cmiProtocol_Properties.Text = "Protocol Properties"
        '
        'cmiProtocol_Delete
        '
        Me.cmiProtocol_Delete.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.Protocol_Delete
        Me.cmiProtocol_Delete.Text = "Delete Protocol"
        '
        'cmiMethod_Properties
        '
        Me.cmiMethod_Properties.BeginGroup = True
        Me.cmiMethod_Properties.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.Method_Properties
        Me.cmiMethod_Properties.Text = "Method Properties"
        '
        'cmiMethodAttribute_Properties
        '
        Me.cmiMethodAttribute_Properties.BeginGroup = True
        Me.cmiMethodAttribute_Properties.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.MethodAttribute_Properties
        Me.cmiMethodAttribute_Properties.Text = "MethodAttribute Properties"
        '
        'ProtocolManagerToolBar
        '
        Me.ProtocolManagerToolBar.Guid = New System.Guid("8aedacdf-ca3a-4826-a23a-5a1c80617c08")
        Me.ProtocolManagerToolBar.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbProtocol_New, Me.mnbProtocol_Edit, Me.mnbProtocol_Methods, Me.mnbProtocol_Duplicate, Me.mnbProtocol_Promote, Me.mnbProtocol_Properties, Me.mnbProtocol_Delete, Me.mnbMethod_Properties, Me.mnbMethodAttribute_Properties, Me.mndFilters, Me.mnbFilter, Me.ctmProtocol_Manager})
        Me.ProtocolManagerToolBar.Location = New System.Drawing.Point(0, 0)
        Me.ProtocolManagerToolBar.Name = "ProtocolManagerToolBar"
        Me.ProtocolManagerToolBar.Renderer = New TD.SandBar.WhidbeyRenderer()
        Me.ProtocolManagerToolBar.Size = New System.Drawing.Size(607, 24)
        Me.ProtocolManagerToolBar.TabIndex = 25
        Me.ProtocolManagerToolBar.Text = "ProtocolManagerToolBar"
        '
        'spltFilterManagerHorizontal
        '
        Me.spltFilterManagerHorizontal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltFilterManagerHorizontal.Location = New System.Drawing.Point(0, 24)
        Me.spltFilterManagerHorizontal.Name = "spltFilterManagerHorizontal"
        Me.spltFilterManagerHorizontal.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spltFilterManagerHorizontal.Panel1
        '
        Me.spltFilterManagerHorizontal.Panel1.Controls.Add(Me.ProtocolFilterBar)
        Me.spltFilterManagerHorizontal.Panel1.Controls.Add(Me.lblOrganization_Filtering)
        '
        'spltFilterManagerHorizontal.Panel2
        '
        Me.spltFilterManagerHorizontal.Panel2.Controls.Add(Me.spltTreeChildVertical)
        Me.spltFilterManagerHorizontal.Size = New System.Drawing.Size(607, 333)
        Me.spltFilterManagerHorizontal.SplitterDistance = 135
        Me.spltFilterManagerHorizontal.TabIndex = 26
        '
        'ProtocolFilterBar
        '
        Me.ProtocolFilterBar.AutoScroll = True
        Me.ProtocolFilterBar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ProtocolFilterBar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProtocolFilterBar.DataSource = Nothing
        Me.ProtocolFilterBar.DisplayCount = True
        Me.ProtocolFilterBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProtocolFilterBar.FilterObject = PELTALIN.ProtocolManager.PMControls.OrganizationControls.FilterBar.FilterObjects.Protocols
        Me.ProtocolFilterBar.Location = New System.Drawing.Point(0, 20)
        Me.ProtocolFilterBar.Name = "ProtocolFilterBar"
        Me.ProtocolFilterBar.Size = New System.Drawing.Size(607, 115)
        Me.ProtocolFilterBar.TabIndex = 2
        '
        'spltTreeChildVertical
        '
        Me.spltTreeChildVertical.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltTreeChildVertical.Location = New System.Drawing.Point(0, 0)
        Me.spltTreeChildVertical.Name = "spltTreeChildVertical"
        '
        'spltTreeChildVertical.Panel1
        '
        Me.spltTreeChildVertical.Panel1.Controls.Add(Me.trvProtocols)
        '
        'spltTreeChildVertical.Panel2
        '
        Me.spltTreeChildVertical.Panel2.Controls.Add(Me.dtgChildView)
        Me.spltTreeChildVertical.Panel2.Controls.Add(Me.lblDataGridViewHeading)
        Me.spltTreeChildVertical.Size = New System.Drawing.Size(607, 194)
        Me.spltTreeChildVertical.SplitterDistance = 197
        Me.spltTreeChildVertical.TabIndex = 0
        '
        'ProtocolManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.spltFilterManagerHorizontal)
        Me.Controls.Add(Me.ProtocolManagerToolBar)
        Me.Name = "ProtocolManager"
        Me.Size = New System.Drawing.Size(607, 357)
        CType(Me.dtgChildView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spltFilterManagerHorizontal.Panel1.ResumeLayout(False)
        Me.spltFilterManagerHorizontal.Panel2.ResumeLayout(False)
        Me.spltFilterManagerHorizontal.ResumeLayout(False)
        Me.spltTreeChildVertical.Panel1.ResumeLayout(False)
        Me.spltTreeChildVertical.Panel2.ResumeLayout(False)
        Me.spltTreeChildVertical.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents trvProtocols As System.Windows.Forms.TreeView
    Friend WithEvents dtgChildView As System.Windows.Forms.DataGridView
    Friend WithEvents mnbProtocol_New As TD.SandBar.ButtonItem
    Friend WithEvents mnbProtocol_Edit As TD.SandBar.ButtonItem
    Friend WithEvents mnbProtocol_Methods As TD.SandBar.ButtonItem
    Friend WithEvents mnbProtocol_Delete As TD.SandBar.ButtonItem
    Friend WithEvents mnbProtocol_Duplicate As TD.SandBar.ButtonItem
    Friend WithEvents mnbProtocol_Promote As TD.SandBar.ButtonItem
    Friend WithEvents mnbProtocol_Properties As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethod_Properties As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethodAttribute_Properties As TD.SandBar.ButtonItem
    Friend WithEvents mndFilters As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbFilter As TD.SandBar.ButtonItem
    Friend WithEvents ctmProtocol_Manager As TD.SandBar.ContextMenuBarItem
    Friend WithEvents cmiProtocol_New As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProtocol_Edit As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProtocol_Methods As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProtocol_Delete As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProtocol_Duplicate As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProtocol_Promote As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProtocol_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethod_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethodAttribute_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents imgTreeIcons As System.Windows.Forms.ImageList
    Friend WithEvents ChildBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProtocolFilterBar As PELTALIN.ProtocolManager.PMControls.OrganizationControls.FilterBar
    Friend WithEvents lblOrganization_Filtering As Label
    Friend WithEvents lblDataGridViewHeading As System.Windows.Forms.Label
    Friend WithEvents ProtocolManagerToolBar As TD.SandBar.ToolBar
    Friend WithEvents ButtonItem1 As TD.SandBar.ButtonItem
    Friend WithEvents spltFilterManagerHorizontal As System.Windows.Forms.SplitContainer
    Friend WithEvents spltTreeChildVertical As System.Windows.Forms.SplitContainer

End Class
End Namespace
