Namespace PMForms.Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgramProjectProtocol_Report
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgramProjectProtocol_Report))
        Me.trvReport = New System.Windows.Forms.TreeView
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.radVersionHistoryNo = New System.Windows.Forms.RadioButton
        Me.radVersionHistoryYes = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.radObjectiveComplete = New System.Windows.Forms.RadioButton
        Me.radObjectiveBrief = New System.Windows.Forms.RadioButton
        Me.radObjectiveNone = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radDescriptionComplete = New System.Windows.Forms.RadioButton
        Me.radDescriptionBrief = New System.Windows.Forms.RadioButton
        Me.radDescriptionNone = New System.Windows.Forms.RadioButton
        Me.ctmProgramProject_Manager = New TD.SandBar.ContextMenuBarItem
        Me.cmiProgram_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiProject_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiProtocol_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiMethod_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiMethodAttribute_Properties = New TD.SandBar.MenuButtonItem
        Me.RecursiveSelect = New TD.SandBar.MenuButtonItem
        Me.mbiRecursiveDeselect = New TD.SandBar.MenuButtonItem
        Me.ToolBarReport = New TD.SandBar.ToolBar
        Me.DropDownMenuItem1 = New TD.SandBar.DropDownMenuItem
        Me.mbiGenerate = New TD.SandBar.MenuButtonItem
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.btnGenerateReport = New System.Windows.Forms.Button
        Me.imgTreeIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'trvReport
        '
        Me.trvReport.CheckBoxes = True
        Me.trvReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvReport.HotTracking = True
        Me.trvReport.ImageIndex = 0
        Me.trvReport.ImageList = Me.imgTreeIcons
        Me.trvReport.Location = New System.Drawing.Point(0, 0)
        Me.trvReport.Name = "trvReport"
        Me.trvReport.SelectedImageIndex = 0
        Me.trvReport.Size = New System.Drawing.Size(265, 277)
        Me.trvReport.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 21)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.trvReport)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnGenerateReport)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(622, 277)
        Me.SplitContainer1.SplitterDistance = 265
        Me.SplitContainer1.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.radVersionHistoryNo)
        Me.GroupBox3.Controls.Add(Me.radVersionHistoryYes)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 197)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(327, 69)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Show Protocol Version History"
        '
        'radVersionHistoryNo
        '
        Me.radVersionHistoryNo.AutoSize = True
        Me.radVersionHistoryNo.Checked = True
        Me.radVersionHistoryNo.Location = New System.Drawing.Point(6, 42)
        Me.radVersionHistoryNo.Name = "radVersionHistoryNo"
        Me.radVersionHistoryNo.Size = New System.Drawing.Size(39, 17)
        Me.radVersionHistoryNo.TabIndex = 7
        Me.radVersionHistoryNo.TabStop = True
        Me.radVersionHistoryNo.Text = "No"
        Me.radVersionHistoryNo.UseVisualStyleBackColor = True
        '
        'radVersionHistoryYes
        '
        Me.radVersionHistoryYes.AutoSize = True
        Me.radVersionHistoryYes.Location = New System.Drawing.Point(6, 19)
        Me.radVersionHistoryYes.Name = "radVersionHistoryYes"
        Me.radVersionHistoryYes.Size = New System.Drawing.Size(43, 17)
        Me.radVersionHistoryYes.TabIndex = 6
        Me.radVersionHistoryYes.Text = "Yes"
        Me.radVersionHistoryYes.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.radObjectiveComplete)
        Me.GroupBox2.Controls.Add(Me.radObjectiveBrief)
        Me.GroupBox2.Controls.Add(Me.radObjectiveNone)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 101)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(327, 90)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Show Objectives"
        '
        'radObjectiveComplete
        '
        Me.radObjectiveComplete.AutoSize = True
        Me.radObjectiveComplete.Location = New System.Drawing.Point(6, 65)
        Me.radObjectiveComplete.Name = "radObjectiveComplete"
        Me.radObjectiveComplete.Size = New System.Drawing.Size(69, 17)
        Me.radObjectiveComplete.TabIndex = 5
        Me.radObjectiveComplete.Text = "Complete"
        Me.radObjectiveComplete.UseVisualStyleBackColor = True
        '
        'radObjectiveBrief
        '
        Me.radObjectiveBrief.AutoSize = True
        Me.radObjectiveBrief.Checked = True
        Me.radObjectiveBrief.Location = New System.Drawing.Point(6, 42)
        Me.radObjectiveBrief.Name = "radObjectiveBrief"
        Me.radObjectiveBrief.Size = New System.Drawing.Size(312, 17)
        Me.radObjectiveBrief.TabIndex = 4
        Me.radObjectiveBrief.TabStop = True
        Me.radObjectiveBrief.Text = "Brief - the first two pages, 5000 characters (including spaces)"
        Me.radObjectiveBrief.UseVisualStyleBackColor = True
        '
        'radObjectiveNone
        '
        Me.radObjectiveNone.AutoSize = True
        Me.radObjectiveNone.Location = New System.Drawing.Point(6, 19)
        Me.radObjectiveNone.Name = "radObjectiveNone"
        Me.radObjectiveNone.Size = New System.Drawing.Size(236, 17)
        Me.radObjectiveNone.TabIndex = 3
        Me.radObjectiveNone.Text = "None - No descriptive information is provided"
        Me.radObjectiveNone.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.radDescriptionComplete)
        Me.GroupBox1.Controls.Add(Me.radDescriptionBrief)
        Me.GroupBox1.Controls.Add(Me.radDescriptionNone)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(327, 89)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Description"
        '
        'radDescriptionComplete
        '
        Me.radDescriptionComplete.AutoSize = True
        Me.radDescriptionComplete.Location = New System.Drawing.Point(6, 65)
        Me.radDescriptionComplete.Name = "radDescriptionComplete"
        Me.radDescriptionComplete.Size = New System.Drawing.Size(69, 17)
        Me.radDescriptionComplete.TabIndex = 2
        Me.radDescriptionComplete.Text = "Complete"
        Me.radDescriptionComplete.UseVisualStyleBackColor = True
        '
        'radDescriptionBrief
        '
        Me.radDescriptionBrief.AutoSize = True
        Me.radDescriptionBrief.Checked = True
        Me.radDescriptionBrief.Location = New System.Drawing.Point(6, 42)
        Me.radDescriptionBrief.Name = "radDescriptionBrief"
        Me.radDescriptionBrief.Size = New System.Drawing.Size(312, 17)
        Me.radDescriptionBrief.TabIndex = 1
        Me.radDescriptionBrief.TabStop = True
        Me.radDescriptionBrief.Text = "Brief - the first two pages, 5000 characters (including spaces)"
        Me.radDescriptionBrief.UseVisualStyleBackColor = True
        '
        'radDescriptionNone
        '
        Me.radDescriptionNone.AutoSize = True
        Me.radDescriptionNone.Location = New System.Drawing.Point(6, 19)
        Me.radDescriptionNone.Name = "radDescriptionNone"
        Me.radDescriptionNone.Size = New System.Drawing.Size(236, 17)
        Me.radDescriptionNone.TabIndex = 0
        Me.radDescriptionNone.Text = "None - No descriptive information is provided"
        Me.radDescriptionNone.UseVisualStyleBackColor = True
        '
        'ctmProgramProject_Manager
        '
        Me.ctmProgramProject_Manager.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.cmiProgram_Properties, Me.cmiProject_Properties, Me.cmiProtocol_Properties, Me.cmiMethod_Properties, Me.cmiMethodAttribute_Properties, Me.RecursiveSelect, Me.mbiRecursiveDeselect})
        '
        'cmiProgram_Properties
        '
        Me.cmiProgram_Properties.Image = CType(resources.GetObject("cmiProgram_Properties.Image"), System.Drawing.Image)
        Me.cmiProgram_Properties.Text = "Program Properties"
        '
        'cmiProject_Properties
        '
        Me.cmiProject_Properties.Image = CType(resources.GetObject("cmiProject_Properties.Image"), System.Drawing.Image)
        Me.cmiProject_Properties.Text = "Project Properties"
        '
        'cmiProtocol_Properties
        '
        Me.cmiProtocol_Properties.BeginGroup = True
        Me.cmiProtocol_Properties.Image = CType(resources.GetObject("cmiProtocol_Properties.Image"), System.Drawing.Image)
        Me.cmiProtocol_Properties.Text = "Protocol Properties"
        '
        'cmiMethod_Properties
        '
        Me.cmiMethod_Properties.BeginGroup = True
        Me.cmiMethod_Properties.Image = CType(resources.GetObject("cmiMethod_Properties.Image"), System.Drawing.Image)
        Me.cmiMethod_Properties.Text = "Method Properties"
        '
        'cmiMethodAttribute_Properties
        '
        Me.cmiMethodAttribute_Properties.BeginGroup = True
        Me.cmiMethodAttribute_Properties.Image = CType(resources.GetObject("cmiMethodAttribute_Properties.Image"), System.Drawing.Image)
        Me.cmiMethodAttribute_Properties.Text = "Method Attribute Properties"
        '
        'RecursiveSelect
        '
        Me.RecursiveSelect.Text = "Recursive Select"
        '
        'mbiRecursiveDeselect
        '
        Me.mbiRecursiveDeselect.Text = "Recursive Deselect"
        '
        'ToolBarReport
        '
        Me.ToolBarReport.Guid = New System.Guid("9a8fe93c-4f59-4fb2-b2a2-c5e9efac7f58")
        Me.ToolBarReport.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.DropDownMenuItem1, Me.ctmProgramProject_Manager})
        Me.ToolBarReport.Location = New System.Drawing.Point(0, 0)
        Me.ToolBarReport.Name = "ToolBarReport"
        Me.ToolBarReport.Size = New System.Drawing.Size(622, 21)
        Me.ToolBarReport.TabIndex = 2
        Me.ToolBarReport.Text = "ToolBar1"
        Me.ToolBarReport.Visible = False
        '
        'DropDownMenuItem1
        '
        Me.DropDownMenuItem1.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mbiGenerate})
        Me.DropDownMenuItem1.Text = "Menu"
        '
        'mbiGenerate
        '
        Me.mbiGenerate.Text = "Save Report"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 293)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(622, 94)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = ""
        '
        'btnGenerateReport
        '
        Me.btnGenerateReport.Location = New System.Drawing.Point(201, 272)
        Me.btnGenerateReport.Name = "btnGenerateReport"
        Me.btnGenerateReport.Size = New System.Drawing.Size(140, 23)
        Me.btnGenerateReport.TabIndex = 9
        Me.btnGenerateReport.Text = "Generate Report"
        Me.btnGenerateReport.UseVisualStyleBackColor = True
        '
        'imgTreeIcons
        '
        Me.imgTreeIcons.ImageStream = CType(resources.GetObject("imgTreeIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgTreeIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imgTreeIcons.Images.SetKeyName(0, "")
        Me.imgTreeIcons.Images.SetKeyName(1, "")
        Me.imgTreeIcons.Images.SetKeyName(2, "")
        Me.imgTreeIcons.Images.SetKeyName(3, "Protocol_Development.gif")
        Me.imgTreeIcons.Images.SetKeyName(4, "")
        Me.imgTreeIcons.Images.SetKeyName(5, "Method_Development.gif")
        Me.imgTreeIcons.Images.SetKeyName(6, "")
        '
        'ProgramProjectProtocol_Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(622, 298)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolBarReport)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(630, 325)
        Me.Name = "ProgramProjectProtocol_Report"
        Me.Text = "Program, Project, and Protocol Reporting"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents trvReport As System.Windows.Forms.TreeView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ctmProgramProject_Manager As TD.SandBar.ContextMenuBarItem
    Friend WithEvents cmiProgram_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProject_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProtocol_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethod_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethodAttribute_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents ToolBarReport As TD.SandBar.ToolBar
    Friend WithEvents RecursiveSelect As TD.SandBar.MenuButtonItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents radDescriptionComplete As System.Windows.Forms.RadioButton
    Friend WithEvents radDescriptionBrief As System.Windows.Forms.RadioButton
    Friend WithEvents radDescriptionNone As System.Windows.Forms.RadioButton
    Friend WithEvents radVersionHistoryNo As System.Windows.Forms.RadioButton
    Friend WithEvents radVersionHistoryYes As System.Windows.Forms.RadioButton
    Friend WithEvents radObjectiveComplete As System.Windows.Forms.RadioButton
    Friend WithEvents radObjectiveBrief As System.Windows.Forms.RadioButton
    Friend WithEvents radObjectiveNone As System.Windows.Forms.RadioButton
    Friend WithEvents DropDownMenuItem1 As TD.SandBar.DropDownMenuItem
    Friend WithEvents mbiGenerate As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiRecursiveDeselect As TD.SandBar.MenuButtonItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnGenerateReport As System.Windows.Forms.Button
    Friend WithEvents imgTreeIcons As System.Windows.Forms.ImageList
End Class
End Namespace
