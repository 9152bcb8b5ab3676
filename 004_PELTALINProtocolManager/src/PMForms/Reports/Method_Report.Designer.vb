Namespace PMForms.Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Method_Report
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
        Me.splReport = New System.Windows.Forms.SplitContainer
        Me.trvReport = New System.Windows.Forms.TreeView
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.gbxDescription = New System.Windows.Forms.GroupBox
        Me.radDescriptionNone = New System.Windows.Forms.RadioButton
        Me.radDescriptionBrief = New System.Windows.Forms.RadioButton
        Me.radDescriptionComplete = New System.Windows.Forms.RadioButton
        Me.pnlCommands = New System.Windows.Forms.Panel
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.btnDeselectAll = New System.Windows.Forms.Button
        Me.btnGenerate = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.pnlCommands.SuspendLayout()
        Me.SuspendLayout()
        '
        'splReport
        '
        Me.splReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splReport.Name = "splReport"
        Me.splReport.Panel1.Controls.Add(Me.trvReport)
        Me.splReport.Panel2.Controls.Add(Me.RichTextBox1)
        Me.splReport.SplitterDistance = 220
        Me.splReport.TabIndex = 0
        '
        'trvReport
        '
        Me.trvReport.CheckBoxes = True
        Me.trvReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvReport.HideSelection = False
        Me.trvReport.Name = "trvReport"
        Me.trvReport.TabIndex = 0
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'gbxDescription
        '
        Me.gbxDescription.Controls.Add(Me.radDescriptionComplete)
        Me.gbxDescription.Controls.Add(Me.radDescriptionBrief)
        Me.gbxDescription.Controls.Add(Me.radDescriptionNone)
        Me.gbxDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxDescription.Name = "gbxDescription"
        Me.gbxDescription.Size = New System.Drawing.Size(108, 84)
        Me.gbxDescription.TabIndex = 3
        Me.gbxDescription.TabStop = False
        Me.gbxDescription.Text = "Description"
        '
        'radDescriptionNone
        '
        Me.radDescriptionNone.Dock = System.Windows.Forms.DockStyle.Top
        Me.radDescriptionNone.Name = "radDescriptionNone"
        Me.radDescriptionNone.Size = New System.Drawing.Size(102, 20)
        Me.radDescriptionNone.TabIndex = 0
        Me.radDescriptionNone.Text = "None"
        '
        'radDescriptionBrief
        '
        Me.radDescriptionBrief.Checked = True
        Me.radDescriptionBrief.Dock = System.Windows.Forms.DockStyle.Top
        Me.radDescriptionBrief.Name = "radDescriptionBrief"
        Me.radDescriptionBrief.Size = New System.Drawing.Size(102, 20)
        Me.radDescriptionBrief.TabIndex = 1
        Me.radDescriptionBrief.Text = "Brief"
        '
        'radDescriptionComplete
        '
        Me.radDescriptionComplete.Dock = System.Windows.Forms.DockStyle.Top
        Me.radDescriptionComplete.Name = "radDescriptionComplete"
        Me.radDescriptionComplete.Size = New System.Drawing.Size(102, 20)
        Me.radDescriptionComplete.TabIndex = 2
        Me.radDescriptionComplete.Text = "Complete"

        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.btnClose)
        Me.pnlCommands.Controls.Add(Me.gbxDescription)
        Me.pnlCommands.Controls.Add(Me.btnGenerate)
        Me.pnlCommands.Controls.Add(Me.btnDeselectAll)
        Me.pnlCommands.Controls.Add(Me.btnSelectAll)
        Me.pnlCommands.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Padding = New System.Windows.Forms.Padding(6)
        Me.pnlCommands.Size = New System.Drawing.Size(120, 520)
        Me.pnlCommands.TabIndex = 1
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(108, 26)
        Me.btnSelectAll.TabIndex = 0
        Me.btnSelectAll.Text = "Select All"
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(108, 26)
        Me.btnDeselectAll.TabIndex = 1
        Me.btnDeselectAll.Text = "Deselect All"
        '
        'btnGenerate
        '
        Me.btnGenerate.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(108, 26)
        Me.btnGenerate.TabIndex = 2
        Me.btnGenerate.Text = "Generate"
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(108, 26)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        '
        'Method_Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.splReport)
        Me.Controls.Add(Me.pnlCommands)
        Me.MinimumSize = New System.Drawing.Size(610, 370)
        Me.Name = "Method_Report"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Method Report"
        Me.pnlCommands.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents splReport As System.Windows.Forms.SplitContainer
    Friend WithEvents trvReport As System.Windows.Forms.TreeView
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents gbxDescription As System.Windows.Forms.GroupBox
    Friend WithEvents radDescriptionNone As System.Windows.Forms.RadioButton
    Friend WithEvents radDescriptionBrief As System.Windows.Forms.RadioButton
    Friend WithEvents radDescriptionComplete As System.Windows.Forms.RadioButton
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents btnDeselectAll As System.Windows.Forms.Button
    Friend WithEvents btnGenerate As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
End Namespace
