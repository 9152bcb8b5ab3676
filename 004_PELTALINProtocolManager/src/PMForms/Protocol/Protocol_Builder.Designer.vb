Namespace PMForms.Protocol
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Protocol_Builder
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ProtocolErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ProtocolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbxProtocolInfo = New System.Windows.Forms.GroupBox
        Me.pnlProtocolName = New System.Windows.Forms.Panel
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.gbxProtocol_Properties = New System.Windows.Forms.GroupBox
        Me.tbcProtocolProperties = New System.Windows.Forms.TabControl
        Me.tabDescription = New System.Windows.Forms.TabPage
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.tabContact = New System.Windows.Forms.TabPage
        Me.pmcContactControl = New PELTALIN.ProtocolManager.PMControls.ContactControl
        CType(Me.ProtocolErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProtocolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxProtocolInfo.SuspendLayout()
        Me.pnlProtocolName.SuspendLayout()
        Me.gbxProtocol_Properties.SuspendLayout()
        Me.tbcProtocolProperties.SuspendLayout()
        Me.tabDescription.SuspendLayout()
        Me.tabContact.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(352, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 320)
        '
        'ProtocolErrorProvider
        '
        Me.ProtocolErrorProvider.ContainerControl = Me
        '
        'gbxProtocolInfo
        '
        Me.gbxProtocolInfo.Controls.Add(Me.pnlProtocolName)
        Me.gbxProtocolInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxProtocolInfo.Location = New System.Drawing.Point(0, 0)
        Me.gbxProtocolInfo.Name = "gbxProtocolInfo"
        Me.gbxProtocolInfo.Size = New System.Drawing.Size(352, 48)
        Me.gbxProtocolInfo.TabIndex = 0
        Me.gbxProtocolInfo.TabStop = False
        Me.gbxProtocolInfo.Text = "Protocol Info"
        '
        '
        '
        '
        'pnlProtocolName
        '
        Me.pnlProtocolName.Controls.Add(Me.txtName)
        Me.pnlProtocolName.Controls.Add(Me.lblName)
        Me.pnlProtocolName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlProtocolName.Location = New System.Drawing.Point(3, 16)
        Me.pnlProtocolName.Name = "pnlProtocolName"
        Me.pnlProtocolName.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlProtocolName.Size = New System.Drawing.Size(346, 25)
        Me.pnlProtocolName.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.MaxLength = 512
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
        'gbxProtocol_Properties
        '
        Me.gbxProtocol_Properties.Controls.Add(Me.tbcProtocolProperties)
        Me.gbxProtocol_Properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxProtocol_Properties.Name = "gbxProtocol_Properties"
        Me.gbxProtocol_Properties.TabIndex = 1
        Me.gbxProtocol_Properties.TabStop = False
        Me.gbxProtocol_Properties.Text = "Protocol Properties"
        '
        'tbcProtocolProperties
        '
        Me.tbcProtocolProperties.Controls.Add(Me.tabDescription)
        Me.tbcProtocolProperties.Controls.Add(Me.tabContact)
        Me.tbcProtocolProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcProtocolProperties.Name = "tbcProtocolProperties"
        Me.tbcProtocolProperties.SelectedIndex = 0
        Me.tbcProtocolProperties.TabIndex = 0
        '
        '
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
        Me.txtDescription.MaxLength = 400000
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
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
        Me.pmcContactControl.ReadOnlyControl = False
        Me.pmcContactControl.TabIndex = 0
        '
        'Protocol_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 338)
        Me.Controls.Add(Me.gbxProtocol_Properties)
        Me.Controls.Add(Me.gbxProtocolInfo)
        Me.MinimumSize = New System.Drawing.Size(476, 365)
        Me.Name = "Protocol_Builder"
        Me.SaveButton = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Protocol Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.gbxProtocolInfo, 0)
        Me.Controls.SetChildIndex(Me.gbxProtocol_Properties, 0)
        CType(Me.ProtocolErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProtocolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxProtocolInfo.ResumeLayout(False)
        Me.pnlProtocolName.ResumeLayout(False)
        Me.pnlProtocolName.PerformLayout()
        Me.gbxProtocol_Properties.ResumeLayout(False)
        Me.tbcProtocolProperties.ResumeLayout(False)
        Me.tabDescription.ResumeLayout(False)
        Me.tabDescription.PerformLayout()
        Me.tabContact.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProtocolErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ProtocolBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gbxProtocolInfo As System.Windows.Forms.GroupBox
    Friend WithEvents pnlProtocolName As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents gbxProtocol_Properties As System.Windows.Forms.GroupBox
    Friend WithEvents tbcProtocolProperties As System.Windows.Forms.TabControl
    Friend WithEvents tabDescription As System.Windows.Forms.TabPage
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents tabContact As System.Windows.Forms.TabPage
    Friend WithEvents pmcContactControl As PELTALIN.ProtocolManager.PMControls.ContactControl

End Class
End Namespace
