Namespace PMForms.Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Organization_Report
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Organization_Report))
        Me.ToolBarReport = New TD.SandBar.ToolBar
        Me.DropDownMenuItem1 = New TD.SandBar.DropDownMenuItem
        Me.mbiGenerate = New TD.SandBar.MenuButtonItem
        Me.ctmProgramProject_Manager = New TD.SandBar.ContextMenuBarItem
        Me.cmiProgram_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiProject_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiProtocol_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiMethod_Properties = New TD.SandBar.MenuButtonItem
        Me.cmiMethodAttribute_Properties = New TD.SandBar.MenuButtonItem
        Me.RecursiveSelect = New TD.SandBar.MenuButtonItem
        Me.mbiRecursiveDeselect = New TD.SandBar.MenuButtonItem
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.radOrganizationsHide = New System.Windows.Forms.RadioButton
        Me.radOrganizationsShow = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radDescriptionComplete = New System.Windows.Forms.RadioButton
        Me.radDescriptionBrief = New System.Windows.Forms.RadioButton
        Me.radDescriptionNone = New System.Windows.Forms.RadioButton
        Me.trvReport = New System.Windows.Forms.TreeView
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.btnGenerateReport = New System.Windows.Forms.Button
        Me.imgTreeIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolBarReport
        '
        Me.ToolBarReport.Guid = New System.Guid("9a8fe93c-4f59-4fb2-b2a2-c5e9efac7f58")
        Me.ToolBarReport.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.DropDownMenuItem1, Me.ctmProgramProject_Manager})
        Me.ToolBarReport.Location = New System.Drawing.Point(0, 0)
        Me.ToolBarReport.Name = "ToolBarReport"
        Me.ToolBarReport.Size = New System.Drawing.Size(647, 21)
        Me.ToolBarReport.TabIndex = 5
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
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.radOrganizationsHide)
        Me.GroupBox6.Controls.Add(Me.radOrganizationsShow)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 101)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(359, 83)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Show Methods Associated with the Organizations"
        '
        'radOrganizationsHide
        '
        Me.radOrganizationsHide.AutoSize = True
        Me.radOrganizationsHide.Checked = True
        Me.radOrganizationsHide.Location = New System.Drawing.Point(6, 42)
        Me.radOrganizationsHide.Name = "radOrganizationsHide"
        Me.radOrganizationsHide.Size = New System.Drawing.Size(39, 17)
        Me.radOrganizationsHide.TabIndex = 7
        Me.radOrganizationsHide.TabStop = True
        Me.radOrganizationsHide.Text = "No"
        Me.radOrganizationsHide.UseVisualStyleBackColor = True
        '
        'radOrganizationsShow
        '
        Me.radOrganizationsShow.AutoSize = True
        Me.radOrganizationsShow.Location = New System.Drawing.Point(6, 19)
        Me.radOrganizationsShow.Name = "radOrganizationsShow"
        Me.radOrganizationsShow.Size = New System.Drawing.Size(43, 17)
        Me.radOrganizationsShow.TabIndex = 6
        Me.radOrganizationsShow.Text = "Yes"
        Me.radOrganizationsShow.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.radDescriptionComplete)
        Me.GroupBox1.Controls.Add(Me.radDescriptionBrief)
        Me.GroupBox1.Controls.Add(Me.radDescriptionNone)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(359, 89)
        Me.GroupBox1.TabIndex = 11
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
        'trvReport
        '
        Me.trvReport.CheckBoxes = True
        Me.trvReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvReport.HotTracking = True
        Me.trvReport.Location = New System.Drawing.Point(0, 0)
        Me.trvReport.Name = "trvReport"
        Me.trvReport.Size = New System.Drawing.Size(263, 196)
        Me.trvReport.TabIndex = 12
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.RichTextBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnGenerateReport)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox6)
        Me.SplitContainer1.Size = New System.Drawing.Size(647, 196)
        Me.SplitContainer1.SplitterDistance = 263
        Me.SplitContainer1.TabIndex = 17
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(81, 50)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(100, 96)
        Me.RichTextBox1.TabIndex = 13
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'btnGenerateReport
        '
        Me.btnGenerateReport.Location = New System.Drawing.Point(228, 190)
        Me.btnGenerateReport.Name = "btnGenerateReport"
        Me.btnGenerateReport.Size = New System.Drawing.Size(140, 23)
        Me.btnGenerateReport.TabIndex = 8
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
        'Organization_Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 217)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolBarReport)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(655, 244)
        Me.Name = "Organization_Report"
        Me.Text = "Organization Report"
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolBarReport As TD.SandBar.ToolBar
    Friend WithEvents DropDownMenuItem1 As TD.SandBar.DropDownMenuItem
    Friend WithEvents mbiGenerate As TD.SandBar.MenuButtonItem
    Friend WithEvents ctmProgramProject_Manager As TD.SandBar.ContextMenuBarItem
    Friend WithEvents cmiProgram_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProject_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiProtocol_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethod_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents cmiMethodAttribute_Properties As TD.SandBar.MenuButtonItem
    Friend WithEvents RecursiveSelect As TD.SandBar.MenuButtonItem
    Friend WithEvents mbiRecursiveDeselect As TD.SandBar.MenuButtonItem
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents radOrganizationsHide As System.Windows.Forms.RadioButton
    Friend WithEvents radOrganizationsShow As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radDescriptionComplete As System.Windows.Forms.RadioButton
    Friend WithEvents radDescriptionBrief As System.Windows.Forms.RadioButton
    Friend WithEvents radDescriptionNone As System.Windows.Forms.RadioButton
    Friend WithEvents trvReport As System.Windows.Forms.TreeView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnGenerateReport As System.Windows.Forms.Button
    Friend WithEvents imgTreeIcons As System.Windows.Forms.ImageList
End Class
End Namespace
