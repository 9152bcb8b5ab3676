Namespace PMForms.Project
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Project_Builder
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
        Me.ProjectErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ProjectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbxProjectInfo = New System.Windows.Forms.GroupBox
        Me.pnlProgram = New System.Windows.Forms.Panel
        Me.cboProgram = New System.Windows.Forms.ComboBox
        Me.lblProgram = New System.Windows.Forms.Label
        Me.pnlProjectName = New System.Windows.Forms.Panel
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.gbxProject_Properties = New System.Windows.Forms.GroupBox
        Me.tbcProjectProperties = New System.Windows.Forms.TabControl
        Me.tabObjective = New System.Windows.Forms.TabPage
        Me.txtObjective = New System.Windows.Forms.TextBox
        Me.tabDescription = New System.Windows.Forms.TabPage
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.tabContact = New System.Windows.Forms.TabPage
        Me.pmcContactControl = New PELTALIN.ProtocolManager.PMControls.ContactControl
        CType(Me.ProjectErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxProjectInfo.SuspendLayout()
        Me.pnlProgram.SuspendLayout()
        Me.pnlProjectName.SuspendLayout()
        Me.gbxProject_Properties.SuspendLayout()
        Me.tbcProjectProperties.SuspendLayout()
        Me.tabObjective.SuspendLayout()
        Me.tabDescription.SuspendLayout()
        Me.tabContact.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(352, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 320)
        '
        'ProjectErrorProvider
        '
        Me.ProjectErrorProvider.ContainerControl = Me
        '
        'gbxProjectInfo
        '
        Me.gbxProjectInfo.Controls.Add(Me.pnlProgram)
        Me.gbxProjectInfo.Controls.Add(Me.pnlProjectName)
        Me.gbxProjectInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxProjectInfo.Location = New System.Drawing.Point(0, 0)
        Me.gbxProjectInfo.Name = "gbxProjectInfo"
        Me.gbxProjectInfo.Size = New System.Drawing.Size(352, 72)
        Me.gbxProjectInfo.TabIndex = 0
        Me.gbxProjectInfo.TabStop = False
        Me.gbxProjectInfo.Text = "Project Info"
        '
        'pnlProgram
        '
        Me.pnlProgram.Controls.Add(Me.cboProgram)
        Me.pnlProgram.Controls.Add(Me.lblProgram)
        Me.pnlProgram.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlProgram.Location = New System.Drawing.Point(3, 41)
        Me.pnlProgram.Name = "pnlProgram"
        Me.pnlProgram.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlProgram.Size = New System.Drawing.Size(346, 25)
        Me.pnlProgram.TabIndex = 1
        '
        'cboProgram
        '
        Me.cboProgram.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboProgram.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProgram.Name = "cboProgram"
        Me.cboProgram.TabIndex = 1
        '
        'lblProgram
        '
        Me.lblProgram.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblProgram.Name = "lblProgram"
        Me.lblProgram.Size = New System.Drawing.Size(94, 19)
        Me.lblProgram.TabIndex = 0
        Me.lblProgram.Text = "Program:"
        Me.lblProgram.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlProjectName
        '
        Me.pnlProjectName.Controls.Add(Me.txtName)
        Me.pnlProjectName.Controls.Add(Me.lblName)
        Me.pnlProjectName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlProjectName.Location = New System.Drawing.Point(3, 16)
        Me.pnlProjectName.Name = "pnlProjectName"
        Me.pnlProjectName.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlProjectName.Size = New System.Drawing.Size(346, 25)
        Me.pnlProjectName.TabIndex = 0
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
        Me.lblName.Text = "Project Name:"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxProject_Properties
        '
        Me.gbxProject_Properties.Controls.Add(Me.tbcProjectProperties)
        Me.gbxProject_Properties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxProject_Properties.Name = "gbxProject_Properties"
        Me.gbxProject_Properties.TabIndex = 1
        Me.gbxProject_Properties.TabStop = False
        Me.gbxProject_Properties.Text = "Project Properties"
        '
        'tbcProjectProperties
        '
        Me.tbcProjectProperties.Controls.Add(Me.tabObjective)
        Me.tbcProjectProperties.Controls.Add(Me.tabDescription)
        Me.tbcProjectProperties.Controls.Add(Me.tabContact)
        Me.tbcProjectProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcProjectProperties.Name = "tbcProjectProperties"
        Me.tbcProjectProperties.SelectedIndex = 0
        Me.tbcProjectProperties.TabIndex = 0
        '
        'tabObjective
        '
        Me.tabObjective.Controls.Add(Me.txtObjective)
        Me.tabObjective.Name = "tabObjective"
        Me.tabObjective.TabIndex = 0
        Me.tabObjective.Text = "Objective"
        Me.tabObjective.UseVisualStyleBackColor = True
        '
        'txtObjective
        '
        Me.txtObjective.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObjective.MaxLength = 400000
        Me.txtObjective.Multiline = True
        Me.txtObjective.Name = "txtObjective"
        Me.txtObjective.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtObjective.TabIndex = 0
        '
        'tabDescription
        '
        Me.tabDescription.Controls.Add(Me.txtDescription)
        Me.tabDescription.Name = "tabDescription"
        Me.tabDescription.TabIndex = 1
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
        Me.tabContact.TabIndex = 2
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
        'Project_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 338)
        Me.Controls.Add(Me.gbxProject_Properties)
        Me.Controls.Add(Me.gbxProjectInfo)
        Me.MinimumSize = New System.Drawing.Size(476, 365)
        Me.Name = "Project_Builder"
        Me.SaveButton = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Project Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.gbxProjectInfo, 0)
        Me.Controls.SetChildIndex(Me.gbxProject_Properties, 0)
        CType(Me.ProjectErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxProjectInfo.ResumeLayout(False)
        Me.pnlProgram.ResumeLayout(False)
        Me.pnlProjectName.ResumeLayout(False)
        Me.pnlProjectName.PerformLayout()
        Me.gbxProject_Properties.ResumeLayout(False)
        Me.tbcProjectProperties.ResumeLayout(False)
        Me.tabObjective.ResumeLayout(False)
        Me.tabObjective.PerformLayout()
        Me.tabDescription.ResumeLayout(False)
        Me.tabDescription.PerformLayout()
        Me.tabContact.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProjectErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ProjectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProgramBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gbxProjectInfo As System.Windows.Forms.GroupBox
    Friend WithEvents pnlProgram As System.Windows.Forms.Panel
    Friend WithEvents cboProgram As System.Windows.Forms.ComboBox
    Friend WithEvents lblProgram As System.Windows.Forms.Label
    Friend WithEvents pnlProjectName As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents gbxProject_Properties As System.Windows.Forms.GroupBox
    Friend WithEvents tbcProjectProperties As System.Windows.Forms.TabControl
    Friend WithEvents tabObjective As System.Windows.Forms.TabPage
    Friend WithEvents txtObjective As System.Windows.Forms.TextBox
    Friend WithEvents tabDescription As System.Windows.Forms.TabPage
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents tabContact As System.Windows.Forms.TabPage
    Friend WithEvents pmcContactControl As PELTALIN.ProtocolManager.PMControls.ContactControl

End Class
End Namespace
