Namespace PMForms.Program
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Program_Builder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Program_Builder))
        Me.ProgramErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabObjective = New System.Windows.Forms.TabPage
        Me.txtObjective = New System.Windows.Forms.TextBox
        Me.tabDescription = New System.Windows.Forms.TabPage
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.tabContact = New System.Windows.Forms.TabPage
        Me.pmcContactControl = New PELTALIN.ProtocolManager.PMControls.ContactControl
        Me.ProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbxProgramInfo = New System.Windows.Forms.GroupBox
        Me.pnlProgramName = New System.Windows.Forms.Panel
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.gbxProgram_Properties = New System.Windows.Forms.GroupBox
        Me.tbcProgramProperties = New System.Windows.Forms.TabControl
        Me.ErrorImageList = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.ProgramErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabObjective.SuspendLayout()
        Me.tabDescription.SuspendLayout()
        Me.tabContact.SuspendLayout()
        CType(Me.ProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxProgramInfo.SuspendLayout()
        Me.pnlProgramName.SuspendLayout()
        Me.gbxProgram_Properties.SuspendLayout()
        Me.tbcProgramProperties.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(352, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 296)
        '
        'ProgramErrorProvider
        '
        Me.ProgramErrorProvider.ContainerControl = Me
        '
        'tabObjective
        '
        Me.tabObjective.Controls.Add(Me.txtObjective)
        Me.tabObjective.Location = New System.Drawing.Point(4, 23)
        Me.tabObjective.Name = "tabObjective"
        Me.tabObjective.Size = New System.Drawing.Size(338, 202)
        Me.tabObjective.TabIndex = 0
        Me.tabObjective.Text = "Objective"
        Me.tabObjective.UseVisualStyleBackColor = True
        '
        'txtObjective
        '
        Me.txtObjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObjective.Location = New System.Drawing.Point(0, 0)
        Me.txtObjective.MaxLength = 400000
        Me.txtObjective.Multiline = True
        Me.txtObjective.Name = "txtObjective"
        Me.txtObjective.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtObjective.Size = New System.Drawing.Size(338, 202)
        Me.txtObjective.TabIndex = 0
        '
        'tabDescription
        '
        Me.tabDescription.Controls.Add(Me.txtDescription)
        Me.tabDescription.Location = New System.Drawing.Point(4, 23)
        Me.tabDescription.Name = "tabDescription"
        Me.tabDescription.Size = New System.Drawing.Size(338, 202)
        Me.tabDescription.TabIndex = 1
        Me.tabDescription.Text = "Description"
        Me.tabDescription.UseVisualStyleBackColor = True
        '
        'txtDescription
        '
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescription.Location = New System.Drawing.Point(0, 0)
        Me.txtDescription.MaxLength = 400000
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDescription.Size = New System.Drawing.Size(338, 202)
        Me.txtDescription.TabIndex = 0
        '
        'tabContact
        '
        Me.tabContact.Controls.Add(Me.pmcContactControl)
        Me.tabContact.Location = New System.Drawing.Point(4, 23)
        Me.tabContact.Name = "tabContact"
        Me.tabContact.Size = New System.Drawing.Size(338, 202)
        Me.tabContact.TabIndex = 2
        Me.tabContact.Text = "Contact"
        Me.tabContact.UseVisualStyleBackColor = True
        '
        'pmcContactControl
        '
        Me.pmcContactControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcContactControl.Location = New System.Drawing.Point(0, 0)
        Me.pmcContactControl.Name = "pmcContactControl"
        Me.pmcContactControl.ReadOnlyControl = False
        Me.pmcContactControl.Size = New System.Drawing.Size(338, 202)
        Me.pmcContactControl.TabIndex = 0
        '
        'ProgramBindingSource
        '
        '
        'gbxProgramInfo
        '
        Me.gbxProgramInfo.Controls.Add(Me.pnlProgramName)
        Me.gbxProgramInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxProgramInfo.Location = New System.Drawing.Point(0, 0)
        Me.gbxProgramInfo.Name = "gbxProgramInfo"
        Me.gbxProgramInfo.Size = New System.Drawing.Size(352, 48)
        Me.gbxProgramInfo.TabIndex = 0
        Me.gbxProgramInfo.TabStop = False
        Me.gbxProgramInfo.Text = "Program Info"
        '
        'pnlProgramName
        '
        Me.pnlProgramName.Controls.Add(Me.txtName)
        Me.pnlProgramName.Controls.Add(Me.lblName)
        Me.pnlProgramName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlProgramName.Location = New System.Drawing.Point(3, 16)
        Me.pnlProgramName.Name = "pnlProgramName"
        Me.pnlProgramName.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlProgramName.Size = New System.Drawing.Size(346, 25)
        Me.pnlProgramName.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.Location = New System.Drawing.Point(97, 3)
        Me.txtName.MaxLength = 512
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(234, 20)
        Me.txtName.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblName.Location = New System.Drawing.Point(3, 3)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(94, 19)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Program Name:"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxProgram_Properties
        '
        Me.gbxProgram_Properties.Controls.Add(Me.tbcProgramProperties)
        Me.gbxProgram_Properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxProgram_Properties.Location = New System.Drawing.Point(0, 48)
        Me.gbxProgram_Properties.Name = "gbxProgram_Properties"
        Me.gbxProgram_Properties.Size = New System.Drawing.Size(352, 248)
        Me.gbxProgram_Properties.TabIndex = 1
        Me.gbxProgram_Properties.TabStop = False
        Me.gbxProgram_Properties.Text = "Program Properties"
        '
        'tbcProgramProperties
        '
        Me.tbcProgramProperties.Controls.Add(Me.tabObjective)
        Me.tbcProgramProperties.Controls.Add(Me.tabDescription)
        Me.tbcProgramProperties.Controls.Add(Me.tabContact)
        Me.tbcProgramProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcProgramProperties.ImageList = Me.ErrorImageList
        Me.tbcProgramProperties.Location = New System.Drawing.Point(3, 16)
        Me.tbcProgramProperties.Name = "tbcProgramProperties"
        Me.tbcProgramProperties.SelectedIndex = 0
        Me.tbcProgramProperties.Size = New System.Drawing.Size(346, 229)
        Me.tbcProgramProperties.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tbcProgramProperties.TabIndex = 0
        '
        'ErrorImageList
        '
        Me.ErrorImageList.ImageStream = CType(resources.GetObject("ErrorImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ErrorImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ErrorImageList.Images.SetKeyName(0, "Error.gif")
        '
        'Program_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 314)
        Me.Controls.Add(Me.gbxProgram_Properties)
        Me.Controls.Add(Me.gbxProgramInfo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(476, 341)
        Me.Name = "Program_Builder"
        Me.SaveButton = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Program Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.gbxProgramInfo, 0)
        Me.Controls.SetChildIndex(Me.gbxProgram_Properties, 0)
        CType(Me.ProgramErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabObjective.ResumeLayout(False)
        Me.tabObjective.PerformLayout()
        Me.tabDescription.ResumeLayout(False)
        Me.tabDescription.PerformLayout()
        Me.tabContact.ResumeLayout(False)
        CType(Me.ProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxProgramInfo.ResumeLayout(False)
        Me.pnlProgramName.ResumeLayout(False)
        Me.pnlProgramName.PerformLayout()
        Me.gbxProgram_Properties.ResumeLayout(False)
        Me.tbcProgramProperties.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxProgram_Properties As System.Windows.Forms.GroupBox
    Friend WithEvents tbcProgramProperties As System.Windows.Forms.TabControl
    Friend WithEvents tabObjective As System.Windows.Forms.TabPage
    Friend WithEvents txtObjective As System.Windows.Forms.TextBox
    Friend WithEvents tabDescription As System.Windows.Forms.TabPage
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents tabContact As System.Windows.Forms.TabPage
    Friend WithEvents gbxProgramInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents ProgramErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents pmcContactControl As PELTALIN.ProtocolManager.PMControls.ContactControl
    Friend WithEvents ProgramBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorImageList As System.Windows.Forms.ImageList
    Friend WithEvents pnlProgramName As System.Windows.Forms.Panel

End Class
End Namespace
