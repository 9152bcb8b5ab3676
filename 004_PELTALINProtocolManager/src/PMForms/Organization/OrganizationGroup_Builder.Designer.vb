Namespace PMForms.Organization
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrganizationGroup_Builder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrganizationGroup_Builder))
        Me.gbxName = New System.Windows.Forms.GroupBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.gbxDescription = New System.Windows.Forms.GroupBox
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.OrganizationGroupErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OrganizationGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbxName.SuspendLayout()
        Me.gbxDescription.SuspendLayout()
        CType(Me.OrganizationGroupErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrganizationGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(293, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 248)
        '
        'gbxName
        '
        Me.gbxName.Controls.Add(Me.txtName)
        Me.gbxName.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxName.Location = New System.Drawing.Point(0, 0)
        Me.gbxName.Name = "gbxName"
        Me.gbxName.Padding = New System.Windows.Forms.Padding(10, 3, 20, 3)
        Me.gbxName.Size = New System.Drawing.Size(293, 42)
        Me.gbxName.TabIndex = 0
        Me.gbxName.TabStop = False
        Me.gbxName.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.Location = New System.Drawing.Point(10, 16)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(263, 20)
        Me.txtName.TabIndex = 0
        '
        'gbxDescription
        '
        Me.gbxDescription.Controls.Add(Me.txtDescription)
        Me.gbxDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxDescription.Location = New System.Drawing.Point(0, 42)
        Me.gbxDescription.Name = "gbxDescription"
        Me.gbxDescription.Padding = New System.Windows.Forms.Padding(10, 3, 20, 3)
        Me.gbxDescription.Size = New System.Drawing.Size(293, 206)
        Me.gbxDescription.TabIndex = 1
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
        Me.txtDescription.Size = New System.Drawing.Size(263, 187)
        Me.txtDescription.TabIndex = 0
        '
        'OrganizationGroupErrorProvider
        '
        Me.OrganizationGroupErrorProvider.ContainerControl = Me
        '
        'OrganizationGroup_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(409, 266)
        Me.Controls.Add(Me.gbxDescription)
        Me.Controls.Add(Me.gbxName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "OrganizationGroup_Builder"
        Me.SaveButton = True
        Me.ShowInTaskbar = False
        Me.Text = "Organization Group Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.gbxName, 0)
        Me.Controls.SetChildIndex(Me.gbxDescription, 0)
        Me.gbxName.ResumeLayout(False)
        Me.gbxName.PerformLayout()
        Me.gbxDescription.ResumeLayout(False)
        Me.gbxDescription.PerformLayout()
        CType(Me.OrganizationGroupErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrganizationGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxDescription As System.Windows.Forms.GroupBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents gbxName As System.Windows.Forms.GroupBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents OrganizationGroupErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents OrganizationGroupBindingSource As System.Windows.Forms.BindingSource

End Class
End Namespace
