Namespace PMForms.Protocol
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Protocol_Properties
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
        Me.components = New System.ComponentModel.Container
        Me.ProtocolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbxProtocolInfo = New System.Windows.Forms.GroupBox
        Me.pnlName = New System.Windows.Forms.Panel
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlProduction = New System.Windows.Forms.Panel
        Me.chkProduction = New System.Windows.Forms.CheckBox
        Me.lblProduction = New System.Windows.Forms.Label
        Me.pnlRetired = New System.Windows.Forms.Panel
        Me.chkRetired = New System.Windows.Forms.CheckBox
        Me.lblRetired = New System.Windows.Forms.Label
        Me.tbcProtocolProperties = New System.Windows.Forms.TabControl
        Me.tabDescription = New System.Windows.Forms.TabPage
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.tabContact = New System.Windows.Forms.TabPage
        Me.pmcContactControl = New PELTALIN.ProtocolManager.PMControls.ContactControl
        Me.tabMethods = New System.Windows.Forms.TabPage
        Me.lstMethods = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'gbxProtocolInfo
        '
        Me.gbxProtocolInfo.Controls.Add(Me.pnlRetired)
        Me.gbxProtocolInfo.Controls.Add(Me.pnlProduction)
        Me.gbxProtocolInfo.Controls.Add(Me.pnlName)
        Me.gbxProtocolInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxProtocolInfo.Name = "gbxProtocolInfo"
        Me.gbxProtocolInfo.Size = New System.Drawing.Size(408, 98)
        Me.gbxProtocolInfo.TabIndex = 0
        Me.gbxProtocolInfo.TabStop = False
        Me.gbxProtocolInfo.Text = "Protocol Info"
        '
        'pnlName
        '
        Me.pnlName.Controls.Add(Me.txtName)
        Me.pnlName.Controls.Add(Me.lblName)
        Me.pnlName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlName.Name = "pnlName"
        Me.pnlName.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlName.Size = New System.Drawing.Size(402, 25)
        Me.pnlName.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.MaxLength = 50
        Me.txtName.ReadOnly = True
        Me.txtName.Name = "txtName"
        Me.txtName.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(94, 19)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Protocol Name:"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlProduction
        '
        Me.pnlProduction.Controls.Add(Me.chkProduction)
        Me.pnlProduction.Controls.Add(Me.lblProduction)
        Me.pnlProduction.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlProduction.Name = "pnlProduction"
        Me.pnlProduction.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlProduction.Size = New System.Drawing.Size(402, 25)
        Me.pnlProduction.TabIndex = 1
        '
        'chkProduction
        '
        Me.chkProduction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkProduction.Enabled = False
        Me.chkProduction.Name = "chkProduction"
        Me.chkProduction.TabIndex = 1
        '
        'lblProduction
        '
        Me.lblProduction.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblProduction.Name = "lblProduction"
        Me.lblProduction.Size = New System.Drawing.Size(94, 19)
        Me.lblProduction.TabIndex = 0
        Me.lblProduction.Text = "Production:"
        Me.lblProduction.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlRetired
        '
        Me.pnlRetired.Controls.Add(Me.chkRetired)
        Me.pnlRetired.Controls.Add(Me.lblRetired)
        Me.pnlRetired.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlRetired.Name = "pnlRetired"
        Me.pnlRetired.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlRetired.Size = New System.Drawing.Size(402, 25)
        Me.pnlRetired.TabIndex = 2
        '
        'chkRetired
        '
        Me.chkRetired.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkRetired.Enabled = False
        Me.chkRetired.Name = "chkRetired"
        Me.chkRetired.TabIndex = 1
        '
        'lblRetired
        '
        Me.lblRetired.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblRetired.Name = "lblRetired"
        Me.lblRetired.Size = New System.Drawing.Size(94, 19)
        Me.lblRetired.TabIndex = 0
        Me.lblRetired.Text = "Retired:"
        Me.lblRetired.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbcProtocolProperties
        '
        Me.tbcProtocolProperties.Controls.Add(Me.tabDescription)
        Me.tbcProtocolProperties.Controls.Add(Me.tabContact)
        Me.tbcProtocolProperties.Controls.Add(Me.tabMethods)
        Me.tbcProtocolProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcProtocolProperties.Name = "tbcProtocolProperties"
        Me.tbcProtocolProperties.SelectedIndex = 0
        Me.tbcProtocolProperties.TabIndex = 1
        '
        'tabDescription
        '
        Me.tabDescription.Controls.Add(Me.txtDescription)
        Me.tabDescription.Name = "tabDescription"
        Me.tabDescription.TabIndex = 0
        Me.tabDescription.Text = "Description"
        Me.tabDescription.UseVisualStyleBackColor = True
        '
        'txtDescription
        '
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescription.MaxLength = 4000
        Me.txtDescription.Multiline = True
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.TabIndex = 0
        '
        'tabContact
        '
        Me.tabContact.Controls.Add(Me.pmcContactControl)
        Me.tabContact.Name = "tabContact"
        Me.tabContact.TabIndex = 1
        Me.tabContact.Text = "Contact"
        Me.tabContact.UseVisualStyleBackColor = True
        '
        'pmcContactControl
        '
        Me.pmcContactControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcContactControl.Name = "pmcContactControl"
        Me.pmcContactControl.TabIndex = 0
        '
        'tabMethods
        '
        Me.tabMethods.Controls.Add(Me.lstMethods)
        Me.tabMethods.Name = "tabMethods"
        Me.tabMethods.TabIndex = 2
        Me.tabMethods.Text = "Methods"
        Me.tabMethods.UseVisualStyleBackColor = True
        '
        'lstMethods
        '
        Me.lstMethods.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstMethods.IntegralHeight = False
        Me.lstMethods.Name = "lstMethods"
        Me.lstMethods.TabIndex = 0
        '
        'Protocol_Properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 460)
        Me.Controls.Add(Me.tbcProtocolProperties)
        Me.Controls.Add(Me.gbxProtocolInfo)
        Me.MinimumSize = New System.Drawing.Size(424, 360)
        Me.Name = "Protocol_Properties"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Protocol Properties"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProtocolBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gbxProtocolInfo As System.Windows.Forms.GroupBox
    Friend WithEvents pnlName As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents pnlProduction As System.Windows.Forms.Panel
    Friend WithEvents chkProduction As System.Windows.Forms.CheckBox
    Friend WithEvents lblProduction As System.Windows.Forms.Label
    Friend WithEvents pnlRetired As System.Windows.Forms.Panel
    Friend WithEvents chkRetired As System.Windows.Forms.CheckBox
    Friend WithEvents lblRetired As System.Windows.Forms.Label
    Friend WithEvents tbcProtocolProperties As System.Windows.Forms.TabControl
    Friend WithEvents tabDescription As System.Windows.Forms.TabPage
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents tabContact As System.Windows.Forms.TabPage
    Friend WithEvents pmcContactControl As PELTALIN.ProtocolManager.PMControls.ContactControl
    Friend WithEvents tabMethods As System.Windows.Forms.TabPage
    Friend WithEvents lstMethods As System.Windows.Forms.ListBox

End Class
End Namespace
