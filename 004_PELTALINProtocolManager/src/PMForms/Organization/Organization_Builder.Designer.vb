Namespace PMForms.Organization
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Organization_Builder
    Inherits PELTALIN.ClassLibrary.WinForms.Abstract_Builder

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Organization_Builder))
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.gbxName = New System.Windows.Forms.GroupBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.gbxOrganizationGroup = New System.Windows.Forms.GroupBox
        Me.cboOrganizationGroup = New System.Windows.Forms.ComboBox
        Me.gbxDescription = New System.Windows.Forms.GroupBox
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.OrganizationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrganizationErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbxName.SuspendLayout()
        Me.gbxOrganizationGroup.SuspendLayout()
        Me.gbxDescription.SuspendLayout()
        CType(Me.OrganizationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrganizationErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(424, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 276)
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 52)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(92, 20)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Location = New System.Drawing.Point(12, 16)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(92, 23)
        Me.btnSaveAndClose.TabIndex = 11
        Me.btnSaveAndClose.Text = "Save && Close"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 84)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 20)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'gbxName
        '
        Me.gbxName.Controls.Add(Me.txtName)
        Me.gbxName.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxName.Location = New System.Drawing.Point(0, 0)
        Me.gbxName.Name = "gbxName"
        Me.gbxName.Padding = New System.Windows.Forms.Padding(10, 3, 20, 3)
        Me.gbxName.Size = New System.Drawing.Size(424, 42)
        Me.gbxName.TabIndex = 0
        Me.gbxName.TabStop = False
        Me.gbxName.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.Location = New System.Drawing.Point(10, 16)
        Me.txtName.MaxLength = 100
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(394, 20)
        Me.txtName.TabIndex = 0
        '
        'gbxOrganizationGroup
        '
        Me.gbxOrganizationGroup.Controls.Add(Me.cboOrganizationGroup)
        Me.gbxOrganizationGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxOrganizationGroup.Location = New System.Drawing.Point(0, 42)
        Me.gbxOrganizationGroup.Name = "gbxOrganizationGroup"
        Me.gbxOrganizationGroup.Padding = New System.Windows.Forms.Padding(10, 3, 20, 3)
        Me.gbxOrganizationGroup.Size = New System.Drawing.Size(424, 42)
        Me.gbxOrganizationGroup.TabIndex = 1
        Me.gbxOrganizationGroup.TabStop = False
        Me.gbxOrganizationGroup.Text = "Organization Group"
        '
        'cboOrganizationGroup
        '
        Me.cboOrganizationGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboOrganizationGroup.FormattingEnabled = True
        Me.cboOrganizationGroup.Location = New System.Drawing.Point(10, 16)
        Me.cboOrganizationGroup.Name = "cboOrganizationGroup"
        Me.cboOrganizationGroup.Size = New System.Drawing.Size(394, 21)
        Me.cboOrganizationGroup.TabIndex = 0
        '
        'gbxDescription
        '
        Me.gbxDescription.Controls.Add(Me.txtDescription)
        Me.gbxDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxDescription.Location = New System.Drawing.Point(0, 84)
        Me.gbxDescription.Name = "gbxDescription"
        Me.gbxDescription.Padding = New System.Windows.Forms.Padding(10, 3, 20, 3)
        Me.gbxDescription.Size = New System.Drawing.Size(424, 192)
        Me.gbxDescription.TabIndex = 2
        Me.gbxDescription.TabStop = False
        Me.gbxDescription.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescription.Location = New System.Drawing.Point(10, 16)
        Me.txtDescription.MaxLength = 4000
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(394, 173)
        Me.txtDescription.TabIndex = 0
        '
        'OrganizationErrorProvider
        '
        Me.OrganizationErrorProvider.ContainerControl = Me
        '
        'Organization_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 294)
        Me.Controls.Add(Me.gbxDescription)
        Me.Controls.Add(Me.gbxOrganizationGroup)
        Me.Controls.Add(Me.gbxName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Organization_Builder"
        Me.ShowInTaskbar = False
        Me.Text = "Organization Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.gbxName, 0)
        Me.Controls.SetChildIndex(Me.gbxOrganizationGroup, 0)
        Me.Controls.SetChildIndex(Me.gbxDescription, 0)
        Me.gbxName.ResumeLayout(False)
        Me.gbxName.PerformLayout()
        Me.gbxOrganizationGroup.ResumeLayout(False)
        Me.gbxDescription.ResumeLayout(False)
        Me.gbxDescription.PerformLayout()
        CType(Me.OrganizationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrganizationErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents gbxOrganizationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents cboOrganizationGroup As System.Windows.Forms.ComboBox
    Friend WithEvents gbxName As System.Windows.Forms.GroupBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents gbxDescription As System.Windows.Forms.GroupBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents OrganizationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrganizationErrorProvider As System.Windows.Forms.ErrorProvider

End Class
End Namespace
