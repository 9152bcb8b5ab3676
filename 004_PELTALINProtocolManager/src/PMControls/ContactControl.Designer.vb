Namespace PMControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContactControl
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
        Me.txtContactPhone = New System.Windows.Forms.TextBox
        Me.txtContactEmail = New System.Windows.Forms.TextBox
        Me.txtContactTitle = New System.Windows.Forms.TextBox
        Me.txtContactName = New System.Windows.Forms.TextBox
        Me.lblContactPhone = New System.Windows.Forms.Label
        Me.lblContactEmail = New System.Windows.Forms.Label
        Me.lblContactTitle = New System.Windows.Forms.Label
        Me.lblContactName = New System.Windows.Forms.Label
        Me.LU_ContactErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.LU_ContactBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblContactAddress = New System.Windows.Forms.Label
        Me.lblContactURL = New System.Windows.Forms.Label
        Me.txtContactAddress = New System.Windows.Forms.TextBox
        Me.txtContactURL = New System.Windows.Forms.TextBox
        Me.pnlName = New System.Windows.Forms.Panel
        Me.pnlTitle = New System.Windows.Forms.Panel
        Me.pnlEMail = New System.Windows.Forms.Panel
        Me.pnlPhone = New System.Windows.Forms.Panel
        Me.pnlURL = New System.Windows.Forms.Panel
        Me.pnlAddress = New System.Windows.Forms.Panel
        CType(Me.LU_ContactErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LU_ContactBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlName.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        Me.pnlEMail.SuspendLayout()
        Me.pnlPhone.SuspendLayout()
        Me.pnlURL.SuspendLayout()
        Me.pnlAddress.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtContactPhone
        '
        Me.txtContactPhone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContactPhone.Location = New System.Drawing.Point(57, 3)
        Me.txtContactPhone.MaxLength = 50
        Me.txtContactPhone.Name = "txtContactPhone"
        Me.txtContactPhone.Size = New System.Drawing.Size(213, 20)
        Me.txtContactPhone.TabIndex = 1
        '
        'txtContactEmail
        '
        Me.txtContactEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContactEmail.Location = New System.Drawing.Point(57, 3)
        Me.txtContactEmail.MaxLength = 100
        Me.txtContactEmail.Name = "txtContactEmail"
        Me.txtContactEmail.Size = New System.Drawing.Size(213, 20)
        Me.txtContactEmail.TabIndex = 1
        '
        'txtContactTitle
        '
        Me.txtContactTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContactTitle.Location = New System.Drawing.Point(57, 3)
        Me.txtContactTitle.MaxLength = 100
        Me.txtContactTitle.Name = "txtContactTitle"
        Me.txtContactTitle.Size = New System.Drawing.Size(213, 20)
        Me.txtContactTitle.TabIndex = 1
        '
        'txtContactName
        '
        Me.txtContactName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContactName.Location = New System.Drawing.Point(57, 3)
        Me.txtContactName.MaxLength = 200
        Me.txtContactName.Name = "txtContactName"
        Me.txtContactName.Size = New System.Drawing.Size(213, 20)
        Me.txtContactName.TabIndex = 1
        '
        'lblContactPhone
        '
        Me.lblContactPhone.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblContactPhone.Location = New System.Drawing.Point(3, 3)
        Me.lblContactPhone.Name = "lblContactPhone"
        Me.lblContactPhone.Size = New System.Drawing.Size(54, 19)
        Me.lblContactPhone.TabIndex = 0
        Me.lblContactPhone.Text = "Phone:"
        Me.lblContactPhone.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContactEmail
        '
        Me.lblContactEmail.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblContactEmail.Location = New System.Drawing.Point(3, 3)
        Me.lblContactEmail.Name = "lblContactEmail"
        Me.lblContactEmail.Size = New System.Drawing.Size(54, 19)
        Me.lblContactEmail.TabIndex = 0
        Me.lblContactEmail.Text = "E-Mail:"
        Me.lblContactEmail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContactTitle
        '
        Me.lblContactTitle.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblContactTitle.Location = New System.Drawing.Point(3, 3)
        Me.lblContactTitle.Name = "lblContactTitle"
        Me.lblContactTitle.Size = New System.Drawing.Size(54, 19)
        Me.lblContactTitle.TabIndex = 0
        Me.lblContactTitle.Text = "Title:"
        Me.lblContactTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContactName
        '
        Me.lblContactName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblContactName.Location = New System.Drawing.Point(3, 3)
        Me.lblContactName.Name = "lblContactName"
        Me.lblContactName.Size = New System.Drawing.Size(54, 19)
        Me.lblContactName.TabIndex = 0
        Me.lblContactName.Text = "Name:"
        Me.lblContactName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LU_ContactErrorProvider
        '
        Me.LU_ContactErrorProvider.ContainerControl = Me
        '
        'lblContactAddress
        '
        Me.lblContactAddress.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblContactAddress.Location = New System.Drawing.Point(3, 3)
        Me.lblContactAddress.Name = "lblContactAddress"
        Me.lblContactAddress.Size = New System.Drawing.Size(54, 109)
        Me.lblContactAddress.TabIndex = 0
        Me.lblContactAddress.Text = "Address:"
        Me.lblContactAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblContactURL
        '
        Me.lblContactURL.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblContactURL.Location = New System.Drawing.Point(3, 3)
        Me.lblContactURL.Name = "lblContactURL"
        Me.lblContactURL.Size = New System.Drawing.Size(54, 19)
        Me.lblContactURL.TabIndex = 0
        Me.lblContactURL.Text = "URL:"
        Me.lblContactURL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtContactAddress
        '
        Me.txtContactAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContactAddress.Location = New System.Drawing.Point(57, 3)
        Me.txtContactAddress.MaxLength = 500
        Me.txtContactAddress.Multiline = True
        Me.txtContactAddress.Name = "txtContactAddress"
        Me.txtContactAddress.Size = New System.Drawing.Size(213, 109)
        Me.txtContactAddress.TabIndex = 1
        '
        'txtContactURL
        '
        Me.txtContactURL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContactURL.Location = New System.Drawing.Point(57, 3)
        Me.txtContactURL.MaxLength = 200
        Me.txtContactURL.Name = "txtContactURL"
        Me.txtContactURL.Size = New System.Drawing.Size(213, 20)
        Me.txtContactURL.TabIndex = 1
        '
        'pnlName
        '
        Me.pnlName.Controls.Add(Me.txtContactName)
        Me.pnlName.Controls.Add(Me.lblContactName)
        Me.pnlName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlName.Location = New System.Drawing.Point(0, 0)
        Me.pnlName.Name = "pnlName"
        Me.pnlName.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlName.Size = New System.Drawing.Size(285, 25)
        Me.pnlName.TabIndex = 0
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.txtContactTitle)
        Me.pnlTitle.Controls.Add(Me.lblContactTitle)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitle.Location = New System.Drawing.Point(0, 25)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlTitle.Size = New System.Drawing.Size(285, 25)
        Me.pnlTitle.TabIndex = 1
        '
        'pnlEMail
        '
        Me.pnlEMail.Controls.Add(Me.txtContactEmail)
        Me.pnlEMail.Controls.Add(Me.lblContactEmail)
        Me.pnlEMail.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlEMail.Location = New System.Drawing.Point(0, 50)
        Me.pnlEMail.Name = "pnlEMail"
        Me.pnlEMail.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlEMail.Size = New System.Drawing.Size(285, 25)
        Me.pnlEMail.TabIndex = 2
        '
        'pnlPhone
        '
        Me.pnlPhone.Controls.Add(Me.txtContactPhone)
        Me.pnlPhone.Controls.Add(Me.lblContactPhone)
        Me.pnlPhone.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPhone.Location = New System.Drawing.Point(0, 75)
        Me.pnlPhone.Name = "pnlPhone"
        Me.pnlPhone.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlPhone.Size = New System.Drawing.Size(285, 25)
        Me.pnlPhone.TabIndex = 3
        '
        'pnlURL
        '
        Me.pnlURL.Controls.Add(Me.txtContactURL)
        Me.pnlURL.Controls.Add(Me.lblContactURL)
        Me.pnlURL.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlURL.Location = New System.Drawing.Point(0, 100)
        Me.pnlURL.Name = "pnlURL"
        Me.pnlURL.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlURL.Size = New System.Drawing.Size(285, 25)
        Me.pnlURL.TabIndex = 4
        '
        'pnlAddress
        '
        Me.pnlAddress.AutoScroll = True
        Me.pnlAddress.Controls.Add(Me.txtContactAddress)
        Me.pnlAddress.Controls.Add(Me.lblContactAddress)
        Me.pnlAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAddress.Location = New System.Drawing.Point(0, 125)
        Me.pnlAddress.Name = "pnlAddress"
        Me.pnlAddress.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlAddress.Size = New System.Drawing.Size(285, 115)
        Me.pnlAddress.TabIndex = 5
        '
        'ContactControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlAddress)
        Me.Controls.Add(Me.pnlURL)
        Me.Controls.Add(Me.pnlPhone)
        Me.Controls.Add(Me.pnlEMail)
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.pnlName)
        Me.Name = "ContactControl"
        Me.Size = New System.Drawing.Size(285, 240)
        CType(Me.LU_ContactErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LU_ContactBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlName.ResumeLayout(False)
        Me.pnlName.PerformLayout()
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        Me.pnlEMail.ResumeLayout(False)
        Me.pnlEMail.PerformLayout()
        Me.pnlPhone.ResumeLayout(False)
        Me.pnlPhone.PerformLayout()
        Me.pnlURL.ResumeLayout(False)
        Me.pnlURL.PerformLayout()
        Me.pnlAddress.ResumeLayout(False)
        Me.pnlAddress.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents lblContactPhone As System.Windows.Forms.Label
    Private WithEvents lblContactEmail As System.Windows.Forms.Label
    Private WithEvents lblContactTitle As System.Windows.Forms.Label
    Private WithEvents lblContactName As System.Windows.Forms.Label
    Private WithEvents txtContactPhone As System.Windows.Forms.TextBox
    Private WithEvents txtContactEmail As System.Windows.Forms.TextBox
    Private WithEvents txtContactTitle As System.Windows.Forms.TextBox
    Private WithEvents txtContactName As System.Windows.Forms.TextBox
    Private WithEvents LU_ContactErrorProvider As System.Windows.Forms.ErrorProvider
    Private WithEvents LU_ContactBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents txtContactURL As System.Windows.Forms.TextBox
    Private WithEvents lblContactURL As System.Windows.Forms.Label
    Private WithEvents lblContactAddress As System.Windows.Forms.Label
    Private WithEvents txtContactAddress As System.Windows.Forms.TextBox
    Friend WithEvents pnlAddress As System.Windows.Forms.Panel
    Friend WithEvents pnlURL As System.Windows.Forms.Panel
    Friend WithEvents pnlPhone As System.Windows.Forms.Panel
    Friend WithEvents pnlEMail As System.Windows.Forms.Panel
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents pnlName As System.Windows.Forms.Panel

End Class
End Namespace
