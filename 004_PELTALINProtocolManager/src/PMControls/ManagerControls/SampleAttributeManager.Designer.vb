Namespace PMControls.ManagerControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SampleAttributeManager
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SampleAttributeManager))
        Me.tbrSampleAttribute = New TD.SandBar.ToolBar
        Me.mnbSampleAttribute_Edit = New TD.SandBar.ButtonItem
        Me.mnbSampleAttribute_Delete = New TD.SandBar.ButtonItem
        Me.mnbSampleAttribute_Properties = New TD.SandBar.ButtonItem
        Me.mndOrderAttributes = New TD.SandBar.DropDownMenuItem
        Me.mnbMoveAttributeUp = New TD.SandBar.MenuButtonItem
        Me.mnbMoveAttributeDown = New TD.SandBar.MenuButtonItem
        Me.ctmSampleAttributeCommands = New TD.SandBar.ContextMenuBarItem
        Me.cmiSampleAttribute_Edit = New TD.SandBar.MenuButtonItem
        Me.cmiSampleAttribute_Delete = New TD.SandBar.MenuButtonItem
        Me.cmiSampleAttribute_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiMoveAttributeUp = New TD.SandBar.MenuButtonItem
        Me.cmiMoveAttributeDown = New TD.SandBar.MenuButtonItem
        Me.dtgSampleAttributes = New System.Windows.Forms.DataGridView
        Me.SampleAttributeErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SampleAttributeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.mnbSampleAttribute_New = New TD.SandBar.ButtonItem
        CType(Me.dtgSampleAttributes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SampleAttributeErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SampleAttributeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbrSampleAttribute
        '
        Me.tbrSampleAttribute.Guid = New System.Guid("e3bbe154-55b3-4096-9463-5e0a5022a336")
        Me.tbrSampleAttribute.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbSampleAttribute_New, Me.mnbSampleAttribute_Edit, Me.mnbSampleAttribute_Delete, Me.mnbSampleAttribute_Properties, Me.mndOrderAttributes, Me.ctmSampleAttributeCommands})
        Me.tbrSampleAttribute.Location = New System.Drawing.Point(0, 0)
        Me.tbrSampleAttribute.Name = "tbrSampleAttribute"
        Me.tbrSampleAttribute.Renderer = New TD.SandBar.WhidbeyRenderer
        Me.tbrSampleAttribute.Size = New System.Drawing.Size(405, 24)
        Me.tbrSampleAttribute.TabIndex = 0
        Me.tbrSampleAttribute.Text = ""
        '
        'mnbSampleAttribute_Edit
        '
        Me.mnbSampleAttribute_Edit.Image = My.Resources.Resources.MethodAttribute_Edit
        Me.mnbSampleAttribute_Edit.ToolTipText = "Edit Selected Sample Attribute"
        '
        'mnbSampleAttribute_Delete
        '
        Me.mnbSampleAttribute_Delete.Image = My.Resources.Resources.MethodAttribute_Delete
        Me.mnbSampleAttribute_Delete.ToolTipText = "Delete Selected Sample Attribute"
        '
        'mnbSampleAttribute_Properties
        '
        Me.mnbSampleAttribute_Properties.Image = My.Resources.Resources.MethodAttribute_Properties
        Me.mnbSampleAttribute_Properties.ToolTipText = "Show Selected Sample Attribute Properties"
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
        'ctmSampleAttributeCommands
        '
        Me.ctmSampleAttributeCommands.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.cmiSampleAttribute_Edit, Me.cmiSampleAttribute_Delete, Me.cmiSampleAttribute_Properties, Me.cmiMoveAttributeUp, Me.cmiMoveAttributeDown})
        '
        'cmiSampleAttribute_Edit
        '
        Me.cmiSampleAttribute_Edit.Image = CType(resources.GetObject("cmiSampleAttribute_Edit.Image"), System.Drawing.Image)
        Me.cmiSampleAttribute_Edit.Text = "Edit Attribute"
        '
        'cmiSampleAttribute_Delete
        '
        Me.cmiSampleAttribute_Delete.Image = CType(resources.GetObject("cmiSampleAttribute_Delete.Image"), System.Drawing.Image)
        Me.cmiSampleAttribute_Delete.Text = "Delete Attribute"
        '
        'cmiSampleAttribute_Properties
        '
        Me.cmiSampleAttribute_Properties.Image = CType(resources.GetObject("cmiSampleAttribute_Properties.Image"), System.Drawing.Image)
        Me.cmiSampleAttribute_Properties.Text = "Attribute Properties"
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
        'dtgSampleAttributes
        '
        Me.dtgSampleAttributes.AllowUserToAddRows = False
        Me.dtgSampleAttributes.AllowUserToDeleteRows = False
        Me.dtgSampleAttributes.AllowUserToResizeRows = False
        Me.dtgSampleAttributes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dtgSampleAttributes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgSampleAttributes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgSampleAttributes.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dtgSampleAttributes.Location = New System.Drawing.Point(0, 24)
        Me.dtgSampleAttributes.MultiSelect = False
        Me.dtgSampleAttributes.Name = "dtgSampleAttributes"
        Me.dtgSampleAttributes.RowHeadersVisible = False
        Me.dtgSampleAttributes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgSampleAttributes.Size = New System.Drawing.Size(405, 126)
        Me.dtgSampleAttributes.TabIndex = 1
        '
        'SampleAttributeErrorProvider
        '
        Me.SampleAttributeErrorProvider.ContainerControl = Me
        '
        'mnbSampleAttribute_New
        '
        Me.mnbSampleAttribute_New.Image = My.Resources.Resources.MethodAttribute_New
        Me.mnbSampleAttribute_New.ToolTipText = "New Sample Attribute"
        '
        'SampleAttributeManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dtgSampleAttributes)
        Me.Controls.Add(Me.tbrSampleAttribute)
        Me.Name = "SampleAttributeManager"
        Me.Size = New System.Drawing.Size(405, 150)
        CType(Me.dtgSampleAttributes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SampleAttributeErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SampleAttributeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbrSampleAttribute As TD.SandBar.ToolBar
    Friend WithEvents dtgSampleAttributes As DataGridView
    Friend WithEvents SampleAttributeErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents SampleAttributeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents mnbSampleAttribute_Edit As TD.SandBar.ButtonItem
    Friend WithEvents mnbSampleAttribute_Delete As TD.SandBar.ButtonItem
    Friend WithEvents mnbSampleAttribute_Properties As TD.SandBar.ButtonItem
    Friend WithEvents ctmSampleAttributeCommands As TD.SandBar.ContextMenuBarItem
    Friend WithEvents cmiSampleAttribute_Edit As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiSampleAttribute_Delete As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiSampleAttribute_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents mndOrderAttributes As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbMoveAttributeDown As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMoveAttributeUp As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMoveAttributeUp As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMoveAttributeDown As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbSampleAttribute_New As TD.SandBar.ButtonItem

End Class
End Namespace
