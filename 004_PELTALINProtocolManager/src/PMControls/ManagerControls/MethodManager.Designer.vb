Namespace PMControls.ManagerControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MethodManager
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MethodManager))
        Me.mnbMethod_New = New TD.SandBar.ButtonItem
        Me.mnbMethod_Edit = New TD.SandBar.ButtonItem
        Me.mnbMethod_Delete = New TD.SandBar.ButtonItem
        Me.mnbMethod_Duplicate = New TD.SandBar.ButtonItem
        Me.mnbMethod_Properties = New TD.SandBar.ButtonItem
        Me.mnbMethod_Promote = New TD.SandBar.ButtonItem
        Me.mnbMethodAttribute_Properties = New TD.SandBar.ButtonItem
        Me.mndFilters = New TD.SandBar.DropDownMenuItem
        Me.mnbFilter = New TD.SandBar.ButtonItem
        Me.ctmMethod_Manager = New TD.SandBar.ContextMenuBarItem
        Me.cmiMethod_New = New TD.SandBar.MenuButtonItem
        Me.cmiMethod_Edit = New TD.SandBar.MenuButtonItem
        Me.cmiMethod_Duplicate = New TD.SandBar.MenuButtonItem
        Me.cmiMethod_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiMethod_Promote = New TD.SandBar.MenuButtonItem
        Me.cmiMethod_Delete = New TD.SandBar.MenuButtonItem
        Me.cmiMethodAttribute_Properties = New TD.SandBar.MenuButtonItem
        Me.lblOrganization_Filtering = New System.Windows.Forms.Label
        Me.dtgMethodAttributes = New System.Windows.Forms.DataGridView
        Me.MethodAttributesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblMethodAttributeGridHeadLabel = New System.Windows.Forms.Label
        Me.trvMethods = New System.Windows.Forms.TreeView
        Me.imgTreeIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.MethodManagerToolBar = New TD.SandBar.ToolBar
        Me.mnbMethod_Export = New TD.SandBar.ButtonItem
        Me.spltTreeChildVertical = New System.Windows.Forms.SplitContainer
        Me.spltChildViewsHorizontal = New System.Windows.Forms.SplitContainer
        Me.dtgSampleAttributes = New System.Windows.Forms.DataGridView
        Me.lblSampleAttributeGridHeadLabel = New System.Windows.Forms.Label
        Me.SampleAttributesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.spltBaseHorizontal = New System.Windows.Forms.SplitContainer
        Me.MethodFilterBar = New PELTALIN.ProtocolManager.PMControls.OrganizationControls.FilterBar
        Me.cmiMethod_Export = New TD.SandBar.MenuButtonItem
        CType(Me.dtgMethodAttributes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MethodAttributesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spltTreeChildVertical.Panel1.SuspendLayout()
        Me.spltTreeChildVertical.Panel2.SuspendLayout()
        Me.spltTreeChildVertical.SuspendLayout()
        Me.spltChildViewsHorizontal.Panel1.SuspendLayout()
        Me.spltChildViewsHorizontal.Panel2.SuspendLayout()
        Me.spltChildViewsHorizontal.SuspendLayout()
        CType(Me.dtgSampleAttributes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SampleAttributesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spltBaseHorizontal.Panel1.SuspendLayout()
        Me.spltBaseHorizontal.Panel2.SuspendLayout()
        Me.spltBaseHorizontal.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnbMethod_New
        '
        Me.mnbMethod_New.Image = CType(resources.GetObject("mnbMethod_New.Image"), System.Drawing.Image)
        Me.mnbMethod_New.ToolTipText = "Add a new Method"
        '
        'mnbMethod_Edit
        '
        Me.mnbMethod_Edit.Image = CType(resources.GetObject("mnbMethod_Edit.Image"), System.Drawing.Image)
        Me.mnbMethod_Edit.ToolTipText = "Edit the selected Method"
        '
        'mnbMethod_Delete
        '
        Me.mnbMethod_Delete.Image = CType(resources.GetObject("mnbMethod_Delete.Image"), System.Drawing.Image)
        Me.mnbMethod_Delete.ToolTipText = "Delete the selected Method"
        '
        'mnbMethod_Duplicate
        '
        Me.mnbMethod_Duplicate.Image = CType(resources.GetObject("mnbMethod_Duplicate.Image"), System.Drawing.Image)
        Me.mnbMethod_Duplicate.ToolTipText = "Duplicate the selected Method"
        '
        'mnbMethod_Properties
        '
        Me.mnbMethod_Properties.Image = CType(resources.GetObject("mnbMethod_Properties.Image"), System.Drawing.Image)
        Me.mnbMethod_Properties.ToolTipText = "View the selected Method Properties"
        '
        'mnbMethod_Promote
        '
        Me.mnbMethod_Promote.Image = CType(resources.GetObject("mnbMethod_Promote.Image"), System.Drawing.Image)
        Me.mnbMethod_Promote.ToolTipText = "Promote the selected Method"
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
        Me.mnbFilter.ToolTipText = "Filter the visible Methods"
        '
        'ctmMethod_Manager
        '
        Me.ctmMethod_Manager.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.cmiMethod_New, Me.cmiMethod_Edit, Me.cmiMethod_Duplicate, Me.cmiMethod_Promote, Me.cmiMethod_Export, Me.cmiMethod_Properties, Me.cmiMethod_Delete, Me.cmiMethodAttribute_Properties})
        '
        'cmiMethod_New
        '
        Me.cmiMethod_New.BeginGroup = True
        Me.cmiMethod_New.Image = CType(resources.GetObject("cmiMethod_New.Image"), System.Drawing.Image)
        Me.cmiMethod_New.Text = "New Method"
        '
        'cmiMethod_Edit
        '
        Me.cmiMethod_Edit.Image = CType(resources.GetObject("cmiMethod_Edit.Image"), System.Drawing.Image)
        Me.cmiMethod_Edit.Text = "Edit Method"
        '
        'cmiMethod_Duplicate
        '
        Me.cmiMethod_Duplicate.Image = CType(resources.GetObject("cmiMethod_Duplicate.Image"), System.Drawing.Image)
        Me.cmiMethod_Duplicate.Text = "Duplicate Method"
        '
        'cmiMethod_Properties
        '
        Me.cmiMethod_Properties.Image = CType(resources.GetObject("cmiMethod_Properties.Image"), System.Drawing.Image)
        Me.cmiMethod_Properties.Text = "Method Properties"
        '
        'cmiMethod_Promote
        '
        Me.cmiMethod_Promote.Image = CType(resources.GetObject("cmiMethod_Promote.Image"), System.Drawing.Image)
        Me.cmiMethod_Promote.Text = "Promote Method"
        '
        'cmiMethod_Delete
        '
        Me.cmiMethod_Delete.Image = CType(resources.GetObject("cmiMethod_Delete.Image"), System.Drawing.Image)
        Me.cmiMethod_Delete.Text = "Delete Method"
        '
        'cmiMethodAttribute_Properties
        '
        Me.cmiMethodAttribute_Properties.BeginGroup = True
        Me.cmiMethodAttribute_Properties.Image = CType(resources.GetObject("cmiMethodAttribute_Properties.Image"), System.Drawing.Image)
        Me.cmiMethodAttribute_Properties.Text = "Attribute Properties"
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
        Me.lblOrganization_Filtering.TabIndex = 4
        Me.lblOrganization_Filtering.Text = "Filtering"
        Me.lblOrganization_Filtering.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtgMethodAttributes
        '
        Me.dtgMethodAttributes.AllowUserToAddRows = False
        Me.dtgMethodAttributes.AllowUserToDeleteRows = False
        Me.dtgMethodAttributes.AllowUserToResizeRows = False
        Me.dtgMethodAttributes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dtgMethodAttributes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgMethodAttributes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgMethodAttributes.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dtgMethodAttributes.Location = New System.Drawing.Point(0, 20)
        Me.dtgMethodAttributes.MultiSelect = False
        Me.dtgMethodAttributes.Name = "dtgMethodAttributes"
        Me.dtgMethodAttributes.RowHeadersVisible = False
        Me.dtgMethodAttributes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgMethodAttributes.Size = New System.Drawing.Size(357, 98)
        Me.dtgMethodAttributes.TabIndex = 3
        '
        'MethodAttributesBindingSource
        '
        '
        'lblMethodAttributeGridHeadLabel
        '
        Me.lblMethodAttributeGridHeadLabel.BackColor = System.Drawing.Color.Transparent
        Me.lblMethodAttributeGridHeadLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMethodAttributeGridHeadLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMethodAttributeGridHeadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMethodAttributeGridHeadLabel.Location = New System.Drawing.Point(0, 0)
        Me.lblMethodAttributeGridHeadLabel.Name = "lblMethodAttributeGridHeadLabel"
        Me.lblMethodAttributeGridHeadLabel.Size = New System.Drawing.Size(357, 20)
        Me.lblMethodAttributeGridHeadLabel.TabIndex = 2
        Me.lblMethodAttributeGridHeadLabel.Text = "Method Attributes"
        Me.lblMethodAttributeGridHeadLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trvMethods
        '
        Me.trvMethods.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvMethods.HideSelection = False
        Me.trvMethods.ImageIndex = 0
        Me.trvMethods.ImageList = Me.imgTreeIcons
        Me.trvMethods.Location = New System.Drawing.Point(0, 0)
        Me.trvMethods.Name = "trvMethods"
        Me.trvMethods.SelectedImageIndex = 0
        Me.trvMethods.Size = New System.Drawing.Size(246, 212)
        Me.trvMethods.TabIndex = 0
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
        'MethodManagerToolBar
        '
        Me.MethodManagerToolBar.Guid = New System.Guid("50434cfa-a21f-48dd-aa4d-33152f58a9e3")
        Me.MethodManagerToolBar.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbMethod_New, Me.mnbMethod_Edit, Me.mnbMethod_Duplicate, Me.mnbMethod_Promote, Me.mnbMethod_Export, Me.mnbMethod_Properties, Me.mnbMethod_Delete, Me.mnbMethodAttribute_Properties, Me.mndFilters, Me.mnbFilter, Me.ctmMethod_Manager})
        Me.MethodManagerToolBar.Location = New System.Drawing.Point(0, 0)
        Me.MethodManagerToolBar.Name = "MethodManagerToolBar"
        Me.MethodManagerToolBar.Renderer = New TD.SandBar.WhidbeyRenderer
        Me.MethodManagerToolBar.Size = New System.Drawing.Size(607, 24)
        Me.MethodManagerToolBar.TabIndex = 5
        Me.MethodManagerToolBar.Text = "MethodManagerToolBar"
        '
        'mnbMethod_Export
        '
        Me.mnbMethod_Export.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.Method_Export
        Me.mnbMethod_Export.ToolTipText = "Export Selected Method"
        '
        'spltTreeChildVertical
        '
        Me.spltTreeChildVertical.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltTreeChildVertical.Location = New System.Drawing.Point(0, 0)
        Me.spltTreeChildVertical.Name = "spltTreeChildVertical"
        '
        'spltTreeChildVertical.Panel1
        '
        Me.spltTreeChildVertical.Panel1.Controls.Add(Me.trvMethods)
        '
        'spltTreeChildVertical.Panel2
        '
        Me.spltTreeChildVertical.Panel2.Controls.Add(Me.spltChildViewsHorizontal)
        Me.spltTreeChildVertical.Size = New System.Drawing.Size(607, 212)
        Me.spltTreeChildVertical.SplitterDistance = 246
        Me.spltTreeChildVertical.TabIndex = 6
        '
        'spltChildViewsHorizontal
        '
        Me.spltChildViewsHorizontal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltChildViewsHorizontal.Location = New System.Drawing.Point(0, 0)
        Me.spltChildViewsHorizontal.Name = "spltChildViewsHorizontal"
        Me.spltChildViewsHorizontal.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spltChildViewsHorizontal.Panel1
        '
        Me.spltChildViewsHorizontal.Panel1.Controls.Add(Me.dtgSampleAttributes)
        Me.spltChildViewsHorizontal.Panel1.Controls.Add(Me.lblSampleAttributeGridHeadLabel)
        '
        'spltChildViewsHorizontal.Panel2
        '
        Me.spltChildViewsHorizontal.Panel2.Controls.Add(Me.dtgMethodAttributes)
        Me.spltChildViewsHorizontal.Panel2.Controls.Add(Me.lblMethodAttributeGridHeadLabel)
        Me.spltChildViewsHorizontal.Size = New System.Drawing.Size(357, 212)
        Me.spltChildViewsHorizontal.SplitterDistance = 90
        Me.spltChildViewsHorizontal.TabIndex = 4
        '
        'dtgSampleAttributes
        '
        Me.dtgSampleAttributes.AllowUserToAddRows = False
        Me.dtgSampleAttributes.AllowUserToDeleteRows = False
        Me.dtgSampleAttributes.AllowUserToResizeRows = False
        Me.dtgSampleAttributes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dtgSampleAttributes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgSampleAttributes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgSampleAttributes.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dtgSampleAttributes.Location = New System.Drawing.Point(0, 20)
        Me.dtgSampleAttributes.MultiSelect = False
        Me.dtgSampleAttributes.Name = "dtgSampleAttributes"
        Me.dtgSampleAttributes.RowHeadersVisible = False
        Me.dtgSampleAttributes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgSampleAttributes.Size = New System.Drawing.Size(357, 70)
        Me.dtgSampleAttributes.TabIndex = 1
        '
        'lblSampleAttributeGridHeadLabel
        '
        Me.lblSampleAttributeGridHeadLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSampleAttributeGridHeadLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSampleAttributeGridHeadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSampleAttributeGridHeadLabel.Location = New System.Drawing.Point(0, 0)
        Me.lblSampleAttributeGridHeadLabel.Name = "lblSampleAttributeGridHeadLabel"
        Me.lblSampleAttributeGridHeadLabel.Size = New System.Drawing.Size(357, 20)
        Me.lblSampleAttributeGridHeadLabel.TabIndex = 0
        Me.lblSampleAttributeGridHeadLabel.Text = "Sample Attributes"
        Me.lblSampleAttributeGridHeadLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SampleAttributesBindingSource
        '
        '
        'spltBaseHorizontal
        '
        Me.spltBaseHorizontal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltBaseHorizontal.Location = New System.Drawing.Point(0, 24)
        Me.spltBaseHorizontal.Name = "spltBaseHorizontal"
        Me.spltBaseHorizontal.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spltBaseHorizontal.Panel1
        '
        Me.spltBaseHorizontal.Panel1.Controls.Add(Me.MethodFilterBar)
        Me.spltBaseHorizontal.Panel1.Controls.Add(Me.lblOrganization_Filtering)
        '
        'spltBaseHorizontal.Panel2
        '
        Me.spltBaseHorizontal.Panel2.Controls.Add(Me.spltTreeChildVertical)
        Me.spltBaseHorizontal.Size = New System.Drawing.Size(607, 333)
        Me.spltBaseHorizontal.SplitterDistance = 117
        Me.spltBaseHorizontal.TabIndex = 7
        '
        'MethodFilterBar
        '
        Me.MethodFilterBar.AutoScroll = True
        Me.MethodFilterBar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.MethodFilterBar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MethodFilterBar.DataSource = Nothing
        Me.MethodFilterBar.DisplayCount = True
        Me.MethodFilterBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MethodFilterBar.FilterObject = PELTALIN.ProtocolManager.PMControls.OrganizationControls.FilterBar.FilterObjects.Methods
        Me.MethodFilterBar.Location = New System.Drawing.Point(0, 20)
        Me.MethodFilterBar.Name = "MethodFilterBar"
        Me.MethodFilterBar.Size = New System.Drawing.Size(607, 97)
        Me.MethodFilterBar.TabIndex = 3
        '
        'cmiMethod_Export
        '
        Me.cmiMethod_Export.Image = Global.PELTALIN.ProtocolManager.My.Resources.Resources.Method_Export
        Me.cmiMethod_Export.Text = "Export Method"
        '
        'MethodManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.spltBaseHorizontal)
        Me.Controls.Add(Me.MethodManagerToolBar)
        Me.Name = "MethodManager"
        Me.Size = New System.Drawing.Size(607, 357)
        CType(Me.dtgMethodAttributes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MethodAttributesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spltTreeChildVertical.Panel1.ResumeLayout(False)
        Me.spltTreeChildVertical.Panel2.ResumeLayout(False)
        Me.spltTreeChildVertical.ResumeLayout(False)
        Me.spltChildViewsHorizontal.Panel1.ResumeLayout(False)
        Me.spltChildViewsHorizontal.Panel2.ResumeLayout(False)
        Me.spltChildViewsHorizontal.ResumeLayout(False)
        CType(Me.dtgSampleAttributes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SampleAttributesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spltBaseHorizontal.Panel1.ResumeLayout(False)
        Me.spltBaseHorizontal.Panel2.ResumeLayout(False)
        Me.spltBaseHorizontal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnbMethod_New As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethod_Edit As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethod_Delete As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethod_Duplicate As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethod_Properties As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethod_Promote As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethodAttribute_Properties As TD.SandBar.ButtonItem
    Friend WithEvents mndFilters As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbFilter As TD.SandBar.ButtonItem
    Friend WithEvents ctmMethod_Manager As TD.SandBar.ContextMenuBarItem
    Friend WithEvents cmiMethod_New As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethod_Edit As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethod_Delete As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethod_Duplicate As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethod_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethod_Promote As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethodAttribute_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents trvMethods As System.Windows.Forms.TreeView
    Friend WithEvents MethodFilterBar As PELTALIN.ProtocolManager.PMControls.OrganizationControls.FilterBar
    Friend WithEvents lblMethodAttributeGridHeadLabel As System.Windows.Forms.Label
    Friend WithEvents lblOrganization_Filtering As System.Windows.Forms.Label
    Friend WithEvents dtgMethodAttributes As System.Windows.Forms.DataGridView
    Friend WithEvents MethodAttributesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents imgTreeIcons As System.Windows.Forms.ImageList
    Friend WithEvents MethodManagerToolBar As TD.SandBar.ToolBar
    Friend WithEvents spltTreeChildVertical As System.Windows.Forms.SplitContainer
    Friend WithEvents spltBaseHorizontal As System.Windows.Forms.SplitContainer
    Friend WithEvents spltChildViewsHorizontal As System.Windows.Forms.SplitContainer
    Friend WithEvents lblSampleAttributeGridHeadLabel As System.Windows.Forms.Label
    Friend WithEvents dtgSampleAttributes As System.Windows.Forms.DataGridView
    Friend WithEvents SampleAttributesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents mnbMethod_Export As TD.SandBar.ButtonItem
    Friend WithEvents cmiMethod_Export As TD.SandBar.MenuButtonItem
End Class
End Namespace
