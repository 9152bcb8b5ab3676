Namespace PMForms.Organization
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Organization_Manager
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.trvOrganizations = New System.Windows.Forms.TreeView
        Me.pnlCommands = New System.Windows.Forms.Panel
        Me.btnNewGroup = New System.Windows.Forms.Button
        Me.btnNewOrganization = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnProperties = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.pnlCommands.SuspendLayout()
        Me.SuspendLayout()
        '
        'trvOrganizations
        '
        Me.trvOrganizations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvOrganizations.HideSelection = False
        Me.trvOrganizations.Name = "trvOrganizations"
        Me.trvOrganizations.TabIndex = 0
        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.btnClose)
        Me.pnlCommands.Controls.Add(Me.btnProperties)
        Me.pnlCommands.Controls.Add(Me.btnDelete)
        Me.pnlCommands.Controls.Add(Me.btnEdit)
        Me.pnlCommands.Controls.Add(Me.btnNewOrganization)
        Me.pnlCommands.Controls.Add(Me.btnNewGroup)
        Me.pnlCommands.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Padding = New System.Windows.Forms.Padding(6)
        Me.pnlCommands.Size = New System.Drawing.Size(120, 380)
        Me.pnlCommands.TabIndex = 1
        '
        'btnNewGroup
        '
        Me.btnNewGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnNewGroup.Name = "btnNewGroup"
        Me.btnNewGroup.Size = New System.Drawing.Size(108, 26)
        Me.btnNewGroup.TabIndex = 0
        Me.btnNewGroup.Text = "New Group"
        '
        'btnNewOrganization
        '
        Me.btnNewOrganization.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnNewOrganization.Name = "btnNewOrganization"
        Me.btnNewOrganization.Size = New System.Drawing.Size(108, 26)
        Me.btnNewOrganization.TabIndex = 1
        Me.btnNewOrganization.Text = "New Organization"
        '
        'btnEdit
        '
        Me.btnEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(108, 26)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "Edit"
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(108, 26)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "Delete"
        '
        'btnProperties
        '
        Me.btnProperties.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnProperties.Name = "btnProperties"
        Me.btnProperties.Size = New System.Drawing.Size(108, 26)
        Me.btnProperties.TabIndex = 4
        Me.btnProperties.Text = "Properties"
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(108, 26)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "Close"
        '
        'Organization_Manager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(460, 380)
        Me.Controls.Add(Me.trvOrganizations)
        Me.Controls.Add(Me.pnlCommands)
        Me.MinimumSize = New System.Drawing.Size(310, 230)
        Me.Name = "Organization_Manager"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Organization Manager"
        Me.pnlCommands.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents trvOrganizations As System.Windows.Forms.TreeView
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnNewGroup As System.Windows.Forms.Button
    Friend WithEvents btnNewOrganization As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnProperties As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
End Namespace
