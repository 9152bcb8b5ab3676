Namespace PMForms.Project
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Project_Properties
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Project_Properties))
        Me.tabcProjectProperties = New System.Windows.Forms.TabControl
        Me.tabObjective = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblProjectName = New System.Windows.Forms.Label
        Me.lblProgramName = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.txtObjective = New System.Windows.Forms.TextBox
        Me.txtProjectName = New System.Windows.Forms.TextBox
        Me.txtProgramName = New System.Windows.Forms.TextBox
        Me.tabContact = New System.Windows.Forms.TabPage
        Me.ProjectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProgramBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pmcContactControl = New PELTALIN.ProtocolManager.PMControls.ContactControl
        Me.tabcProjectProperties.SuspendLayout()
        Me.tabObjective.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.tabContact.SuspendLayout()
        CType(Me.ProjectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabcProjectProperties
        '
        Me.tabcProjectProperties.Controls.Add(Me.tabObjective)
        Me.tabcProjectProperties.Controls.Add(Me.tabContact)
        Me.tabcProjectProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcProjectProperties.Location = New System.Drawing.Point(0, 0)
        Me.tabcProjectProperties.Name = "tabcProjectProperties"
        Me.tabcProjectProperties.SelectedIndex = 0
        Me.tabcProjectProperties.Size = New System.Drawing.Size(466, 592)
        Me.tabcProjectProperties.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabcProjectProperties.TabIndex = 0
        '
        'tabObjective
        '
        Me.tabObjective.Controls.Add(Me.SplitContainer1)
        Me.tabObjective.Location = New System.Drawing.Point(4, 22)
        Me.tabObjective.Name = "tabObjective"
        Me.tabObjective.Size = New System.Drawing.Size(458, 566)
        Me.tabObjective.TabIndex = 0
        Me.tabObjective.Text = "Objective"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblProjectName)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblProgramName)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtDescription)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtObjective)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtProjectName)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtProgramName)
        Me.SplitContainer1.Size = New System.Drawing.Size(438, 175)
        Me.SplitContainer1.SplitterDistance = 146
        Me.SplitContainer1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Location = New System.Drawing.Point(0, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(146, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Description:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Location = New System.Drawing.Point(0, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Objective:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProjectName
        '
        Me.lblProjectName.BackColor = System.Drawing.SystemColors.Control
        Me.lblProjectName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProjectName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblProjectName.Location = New System.Drawing.Point(0, 20)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Size = New System.Drawing.Size(146, 20)
        Me.lblProjectName.TabIndex = 1
        Me.lblProjectName.Text = "Project Name:"
        Me.lblProjectName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProgramName
        '
        Me.lblProgramName.BackColor = System.Drawing.SystemColors.Control
        Me.lblProgramName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProgramName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblProgramName.Location = New System.Drawing.Point(0, 0)
        Me.lblProgramName.Name = "lblProgramName"
        Me.lblProgramName.Size = New System.Drawing.Size(146, 20)
        Me.lblProgramName.TabIndex = 0
        Me.lblProgramName.Text = "Program Name:"
        Me.lblProgramName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDescription
        '
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtDescription.Location = New System.Drawing.Point(0, 60)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(288, 112)
        Me.txtDescription.TabIndex = 3
        '
        'txtObjective
        '
        Me.txtObjective.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtObjective.Location = New System.Drawing.Point(0, 40)
        Me.txtObjective.MaxLength = 255
        Me.txtObjective.Multiline = True
        Me.txtObjective.Name = "txtObjective"
        Me.txtObjective.ReadOnly = True
        Me.txtObjective.Size = New System.Drawing.Size(288, 20)
        Me.txtObjective.TabIndex = 2
        '
        'txtProjectName
        '
        Me.txtProjectName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtProjectName.Location = New System.Drawing.Point(0, 20)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.ReadOnly = True
        Me.txtProjectName.Size = New System.Drawing.Size(288, 20)
        Me.txtProjectName.TabIndex = 1
        '
        'txtProgramName
        '
        Me.txtProgramName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtProgramName.Location = New System.Drawing.Point(0, 0)
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.ReadOnly = True
        Me.txtProgramName.Size = New System.Drawing.Size(288, 20)
        Me.txtProgramName.TabIndex = 0
        '
        'tabContact
        '
        Me.tabContact.Controls.Add(Me.pmcContactControl)
        Me.tabContact.Location = New System.Drawing.Point(4, 22)
        Me.tabContact.Name = "tabContact"
        Me.tabContact.Size = New System.Drawing.Size(458, 566)
        Me.tabContact.TabIndex = 2
        Me.tabContact.Text = "Contact"
        '
        'pmcContactControl
        '
        Me.pmcContactControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcContactControl.Location = New System.Drawing.Point(0, 0)
        Me.pmcContactControl.Name = "pmcContactControl"
        Me.pmcContactControl.ReadOnlyControl = True
        Me.pmcContactControl.Size = New System.Drawing.Size(458, 566)
        Me.pmcContactControl.TabIndex = 0
        '
        'Project_Properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 592)
        Me.Controls.Add(Me.tabcProjectProperties)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Project_Properties"
        Me.Text = "Project Properties"
        Me.tabcProjectProperties.ResumeLayout(False)
        Me.tabObjective.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.tabContact.ResumeLayout(False)
        CType(Me.ProjectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabcProjectProperties As System.Windows.Forms.TabControl
    Friend WithEvents tabObjective As System.Windows.Forms.TabPage
    Friend WithEvents txtObjective As System.Windows.Forms.TextBox
    Friend WithEvents tabContact As System.Windows.Forms.TabPage
    Friend WithEvents pmcContactControl As PELTALIN.ProtocolManager.PMControls.ContactControl
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblProjectName As System.Windows.Forms.Label
    Friend WithEvents lblProgramName As System.Windows.Forms.Label
    Friend WithEvents txtProjectName As System.Windows.Forms.TextBox
    Friend WithEvents txtProgramName As System.Windows.Forms.TextBox
    Friend WithEvents ProjectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProgramBindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
