Namespace DataAccessModule.WinForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatabaseRoles
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblRoles = New System.Windows.Forms.Label
        Me.lstRoles = New System.Windows.Forms.ListBox
        Me.lblRoleName = New System.Windows.Forms.Label
        Me.txtRoleName = New System.Windows.Forms.TextBox
        Me.chkWrite = New System.Windows.Forms.CheckBox
        Me.btnAddRole = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblRoles
        '
        Me.lblRoles.AutoSize = True
        Me.lblRoles.Location = New System.Drawing.Point(12, 9)
        Me.lblRoles.Name = "lblRoles"
        Me.lblRoles.Size = New System.Drawing.Size(80, 13)
        Me.lblRoles.TabIndex = 0
        Me.lblRoles.Text = "Existing roles:"
        '
        'lstRoles
        '
        Me.lstRoles.Location = New System.Drawing.Point(12, 25)
        Me.lstRoles.Name = "lstRoles"
        Me.lstRoles.Size = New System.Drawing.Size(260, 134)
        Me.lstRoles.TabIndex = 1
        Me.lstRoles.TabStop = False
        '
        'lblRoleName
        '
        Me.lblRoleName.AutoSize = True
        Me.lblRoleName.Location = New System.Drawing.Point(12, 170)
        Me.lblRoleName.Name = "lblRoleName"
        Me.lblRoleName.Size = New System.Drawing.Size(80, 13)
        Me.lblRoleName.TabIndex = 2
        Me.lblRoleName.Text = "New role name:"
        '
        'txtRoleName
        '
        Me.txtRoleName.Location = New System.Drawing.Point(12, 186)
        Me.txtRoleName.Name = "txtRoleName"
        Me.txtRoleName.Size = New System.Drawing.Size(260, 20)
        Me.txtRoleName.TabIndex = 3
        '
        'chkWrite
        '
        Me.chkWrite.AutoSize = True
        Me.chkWrite.Location = New System.Drawing.Point(12, 212)
        Me.chkWrite.Name = "chkWrite"
        Me.chkWrite.Size = New System.Drawing.Size(200, 17)
        Me.chkWrite.TabIndex = 4
        Me.chkWrite.Text = "Members may change data"
        '
        'btnAddRole
        '
        Me.btnAddRole.Location = New System.Drawing.Point(116, 240)
        Me.btnAddRole.Name = "btnAddRole"
        Me.btnAddRole.Size = New System.Drawing.Size(75, 23)
        Me.btnAddRole.TabIndex = 5
        Me.btnAddRole.Text = "Add Role"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(197, 240)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        '
        'DatabaseRoles
        '
        Me.AcceptButton = Me.btnAddRole
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(284, 275)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAddRole)
        Me.Controls.Add(Me.chkWrite)
        Me.Controls.Add(Me.txtRoleName)
        Me.Controls.Add(Me.lblRoleName)
        Me.Controls.Add(Me.lstRoles)
        Me.Controls.Add(Me.lblRoles)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DatabaseRoles"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Database Role"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblRoles As System.Windows.Forms.Label
    Friend WithEvents lstRoles As System.Windows.Forms.ListBox
    Friend WithEvents lblRoleName As System.Windows.Forms.Label
    Friend WithEvents txtRoleName As System.Windows.Forms.TextBox
    Friend WithEvents chkWrite As System.Windows.Forms.CheckBox
    Friend WithEvents btnAddRole As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
End Namespace
