Namespace PMControls.ManagerControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MethodAttributeManager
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MethodAttributeManager))
        Me.tbrMethodAttribute = New TD.SandBar.ToolBar()
        Me.mnbMethodAttribute_Edit = New TD.SandBar.ButtonItem()
        Me.mnbMethodAttribute_Delete = New TD.SandBar.ButtonItem()
        Me.mnbMethodAttribute_Properties = New TD.SandBar.ButtonItem()
        Me.mndOrderAttributes = New TD.SandBar.DropDownMenuItem()
        Me.mnbMoveAttributeUp = New TD.SandBar.MenuButtonItem()
        Me.mnbMoveAttributeDown = New TD.SandBar.MenuButtonItem()
        Me.ctmMethodAttributeCommands = New TD.SandBar.ContextMenuBarItem()
        Me.cmiMethodAttribute_Edit = New TD.SandBar.MenuButtonItem()
        Me.cmiMethodAttribute_Delete = New TD.SandBar.MenuButtonItem()
        Me.cmiMethodAttribute_Properties = New TD.SandBar.MenuButtonItem()
        Me.cmiMoveAttributeUp = New TD.SandBar.MenuButtonItem()
        Me.cmiMoveAttributeDown = New TD.SandBar.MenuButtonItem()
        Me.dtgMethodAttributes = New System.Windows.Forms.DataGridView()
        Me.MethodAttributeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MethodAttributeErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.mnbMethodAttribute_NewAdvanced = New TD.SandBar.MenuButtonItem()
        Me.mnbMethodAttribute_New = New TD.SandBar.ButtonItem()
        CType(Me.dtgMethodAttributes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MethodAttributeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MethodAttributeErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbrMethodAttribute
        '
        Me.tbrMethodAttribute.Guid = New System.Guid("5629b771-a688-4793-85dc-73490a7a8f81")
        Me.tbrMethodAttribute.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbMethodAttribute_New, Me.mnbMethodAttribute_Edit, Me.mnbMethodAttribute_Delete, Me.mnbMethodAttribute_Properties, Me.mndOrderAttributes, Me.ctmMethodAttributeCommands})
        Me.tbrMethodAttribute.Location = New System.Drawing.Point(0, 0)
        Me.tbrMethodAttribute.Name = "tbrMethodAttribute"
        Me.tbrMethodAttribute.Renderer = New TD.SandBar.WhidbeyRenderer()
        Me.tbrMethodAttribute.Size = New System.Drawing.Size(414, 24)
        Me.tbrMethodAttribute.TabIndex = 0
        Me.tbrMethodAttribute.Text = ""
        '
        'mnbMethodAttribute_Edit
        '
        Me.mnbMethodAttribute_Edit.Image = My.Resources.Resources.MethodAttribute_Edit
        Me.mnbMethodAttribute_Edit.ToolTipText = "Edit Selected Method Attribute"
        '
        'mnbMethodAttribute_Delete
        '
        Me.mnbMethodAttribute_Delete.Image = My.Resources.Resources.MethodAttribute_Delete
        Me.mnbMethodAttribute_Delete.ToolTipText = "Delete Selected Method Attribute"
        '
        'mnbMethodAttribute_Properties
        '
        Me.mnbMethodAttribute_Properties.Image = My.Resources.Resources.MethodAttribute_Properties
        Me.mnbMethodAttribute_Properties.ToolTipText = "Show Selected Method Attribute Properties"
        '
        'mndOrderAttributes
        '
        Me.mndOrderAttributes.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbMoveAttributeUp, Me.mnbMoveAttributeDown})
        Me.mndOrderAttributes.Text = "Order Attributes"
        '
        'mnbMoveAttributeUp
        '
        Me.mnbMoveAttributeUp.Text = "Move Attribute Up"
        '
        'mnbMoveAttributeDown
        '
        Me.mnbMoveAttributeDown.Text = "Move Attribute Down"
        '
        'ctmMethodAttributeCommands
        '
        Me.ctmMethodAttributeCommands.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.cmiMethodAttribute_Edit, Me.cmiMethodAttribute_Delete, Me.cmiMethodAttribute_Properties, Me.cmiMoveAttributeUp, Me.cmiMoveAttributeDown})
        '
        'cmiMethodAttribute_Edit
        '
        Me.cmiMethodAttribute_Edit.Image = CType(resources.GetObject("cmiMethodAttribute_Edit.Image"), System.Drawing.Image)
        Me.cmiMethodAttribute_Edit.Text = "Edit Attribute"
        '
        'cmiMethodAttribute_Delete
        '
        Me.cmiMethodAttribute_Delete.Image = CType(resources.GetObject("cmiMethodAttribute_Delete.Image"), System.Drawing.Image)
        Me.cmiMethodAttribute_Delete.Text = "Delete Attribute"
        '
        'cmiMethodAttribute_Properties
        '
        Me.cmiMethodAttribute_Properties.Image = CType(resources.GetObject("cmiMethodAttribute_Properties.Image"), System.Drawing.Image)
        Me.cmiMethodAttribute_Properties.Text = "Attribute Properties"
        '
        'cmiMoveAttributeUp
        '
        Me.cmiMoveAttributeUp.BeginGroup = True
        Me.cmiMoveAttributeUp.Text = "Move Attribute Up"
        '
        'cmiMoveAttributeDown
        '
        Me.cmiMoveAttributeDown.Text = "Move Attribute Down"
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
        Me.dtgMethodAttributes.Location = New System.Drawing.Point(0, 24)
        Me.dtgMethodAttributes.MultiSelect = False
        Me.dtgMethodAttributes.Name = "dtgMethodAttributes"
        Me.dtgMethodAttributes.ReadOnly = True
        Me.dtgMethodAttributes.RowHeadersVisible = False
        Me.dtgMethodAttributes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgMethodAttributes.Size = New System.Drawing.Size(414, 170)
        Me.dtgMethodAttributes.TabIndex = 1
        '
        'MethodAttributeErrorProvider
        '
        Me.MethodAttributeErrorProvider.ContainerControl = Me
        '
        'mnbMethodAttribute_NewAdvanced
        '
        Me.mnbMethodAttribute_NewAdvanced.Image = My.Resources.Resources.MethodAttribute_New
        Me.mnbMethodAttribute_NewAdvanced.Text = "Advanced"
        '
        'mnbMethodAttribute_New
        '
        Me.mnbMethodAttribute_New.Image = My.Resources.Resources.MethodAttribute_New
        Me.mnbMethodAttribute_New.ToolTipText = "New Method Attribute"
        '
        'MethodAttributeManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dtgMethodAttributes)
        Me.Controls.Add(Me.tbrMethodAttribute)
        Me.Name = "MethodAttributeManager"
        Me.Size = New System.Drawing.Size(414, 194)
        CType(Me.dtgMethodAttributes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MethodAttributeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MethodAttributeErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbrMethodAttribute As TD.SandBar.ToolBar
    Friend WithEvents dtgMethodAttributes As System.Windows.Forms.DataGridView
    Friend WithEvents mnbMethodAttribute_Edit As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethodAttribute_Delete As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethodAttribute_Properties As TD.SandBar.ButtonItem
    Friend WithEvents ctmMethodAttributeCommands As TD.SandBar.ContextMenuBarItem
    Friend WithEvents cmiMethodAttribute_Edit As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethodAttribute_Delete As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethodAttribute_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents MethodAttributeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MethodAttributeErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents mndOrderAttributes As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbMoveAttributeDown As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMoveAttributeUp As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMoveAttributeUp As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMoveAttributeDown As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMethodAttribute_New As TD.SandBar.ButtonItem
    Friend WithEvents mnbMethodAttribute_NewAdvanced As TD.SandBar.MenuButtonItem

End Class
End Namespace
