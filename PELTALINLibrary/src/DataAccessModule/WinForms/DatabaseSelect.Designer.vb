Namespace DataAccessModule.WinForms

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class DatabaseSelect
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        Private components As System.ComponentModel.IContainer

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.lblServer = New System.Windows.Forms.Label
            Me.txtServer = New System.Windows.Forms.TextBox
            Me.lblLogin = New System.Windows.Forms.Label
            Me.txtLogin = New System.Windows.Forms.TextBox
            Me.lblPassword = New System.Windows.Forms.Label
            Me.txtPassword = New System.Windows.Forms.TextBox
            Me.btnConnect = New System.Windows.Forms.Button
            Me.lblModule = New System.Windows.Forms.Label
            Me.lstDatabases = New System.Windows.Forms.ListBox
            Me.lblStatus = New System.Windows.Forms.Label
            Me.btnOK = New System.Windows.Forms.Button
            Me.btnCancel = New System.Windows.Forms.Button
            Me.SuspendLayout()
            '
            'lblServer
            '
            Me.lblServer.AutoSize = True
            Me.lblServer.Location = New System.Drawing.Point(12, 15)
            Me.lblServer.Name = "lblServer"
            Me.lblServer.Text = "Server"
            '
            'txtServer
            '
            Me.txtServer.Location = New System.Drawing.Point(90, 12)
            Me.txtServer.Name = "txtServer"
            Me.txtServer.Size = New System.Drawing.Size(250, 20)
            Me.txtServer.TabIndex = 0
            Me.txtServer.Text = "127.0.0.1"
            '
            'lblLogin
            '
            Me.lblLogin.AutoSize = True
            Me.lblLogin.Location = New System.Drawing.Point(12, 41)
            Me.lblLogin.Name = "lblLogin"
            Me.lblLogin.Text = "Login"
            '
            'txtLogin
            '
            Me.txtLogin.Location = New System.Drawing.Point(90, 38)
            Me.txtLogin.Name = "txtLogin"
            Me.txtLogin.Size = New System.Drawing.Size(250, 20)
            Me.txtLogin.TabIndex = 1
            '
            'lblPassword
            '
            Me.lblPassword.AutoSize = True
            Me.lblPassword.Location = New System.Drawing.Point(12, 67)
            Me.lblPassword.Name = "lblPassword"
            Me.lblPassword.Text = "Password"
            '
            'txtPassword
            '
            Me.txtPassword.Location = New System.Drawing.Point(90, 64)
            Me.txtPassword.Name = "txtPassword"
            Me.txtPassword.Size = New System.Drawing.Size(250, 20)
            Me.txtPassword.TabIndex = 2
            Me.txtPassword.UseSystemPasswordChar = True
            '
            'btnConnect
            '
            Me.btnConnect.Location = New System.Drawing.Point(265, 90)
            Me.btnConnect.Name = "btnConnect"
            Me.btnConnect.Size = New System.Drawing.Size(75, 23)
            Me.btnConnect.TabIndex = 3
            Me.btnConnect.Text = "Connect"
            '
            'lblModule
            '
            Me.lblModule.AutoSize = True
            Me.lblModule.Location = New System.Drawing.Point(12, 100)
            Me.lblModule.Name = "lblModule"
            Me.lblModule.Text = "Databases"
            '
            'lstDatabases
            '
            Me.lstDatabases.Location = New System.Drawing.Point(12, 119)
            Me.lstDatabases.Name = "lstDatabases"
            Me.lstDatabases.Size = New System.Drawing.Size(328, 108)
            Me.lstDatabases.TabIndex = 4
            '
            'lblStatus
            '
            Me.lblStatus.Location = New System.Drawing.Point(12, 232)
            Me.lblStatus.Name = "lblStatus"
            Me.lblStatus.Size = New System.Drawing.Size(328, 30)
            Me.lblStatus.Text = "Not connected."
            '
            'btnOK
            '
            Me.btnOK.Location = New System.Drawing.Point(184, 268)
            Me.btnOK.Name = "btnOK"
            Me.btnOK.Size = New System.Drawing.Size(75, 23)
            Me.btnOK.TabIndex = 5
            Me.btnOK.Text = "OK"
            '
            'btnCancel
            '
            Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.btnCancel.Location = New System.Drawing.Point(265, 268)
            Me.btnCancel.Name = "btnCancel"
            Me.btnCancel.Size = New System.Drawing.Size(75, 23)
            Me.btnCancel.TabIndex = 6
            Me.btnCancel.Text = "Cancel"
            '
            'DatabaseSelect
            '
            Me.AcceptButton = Me.btnOK
            Me.CancelButton = Me.btnCancel
            Me.ClientSize = New System.Drawing.Size(352, 303)
            Me.Controls.Add(Me.lblServer)
            Me.Controls.Add(Me.txtServer)
            Me.Controls.Add(Me.lblLogin)
            Me.Controls.Add(Me.txtLogin)
            Me.Controls.Add(Me.lblPassword)
            Me.Controls.Add(Me.txtPassword)
            Me.Controls.Add(Me.btnConnect)
            Me.Controls.Add(Me.lblModule)
            Me.Controls.Add(Me.lstDatabases)
            Me.Controls.Add(Me.lblStatus)
            Me.Controls.Add(Me.btnOK)
            Me.Controls.Add(Me.btnCancel)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "DatabaseSelect"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "Select Database"
            Me.ResumeLayout(False)
            Me.PerformLayout()
        End Sub

        Friend WithEvents lblServer As System.Windows.Forms.Label
        Friend WithEvents txtServer As System.Windows.Forms.TextBox
        Friend WithEvents lblLogin As System.Windows.Forms.Label
        Friend WithEvents txtLogin As System.Windows.Forms.TextBox
        Friend WithEvents lblPassword As System.Windows.Forms.Label
        Friend WithEvents txtPassword As System.Windows.Forms.TextBox
        Friend WithEvents btnConnect As System.Windows.Forms.Button
        Friend WithEvents lblModule As System.Windows.Forms.Label
        Friend WithEvents lstDatabases As System.Windows.Forms.ListBox
        Friend WithEvents lblStatus As System.Windows.Forms.Label
        Friend WithEvents btnOK As System.Windows.Forms.Button
        Friend WithEvents btnCancel As System.Windows.Forms.Button

    End Class

End Namespace
