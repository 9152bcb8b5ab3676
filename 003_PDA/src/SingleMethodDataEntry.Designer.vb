<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SingleMethodDataEntry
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabSetup = New System.Windows.Forms.TabPage
        Me.tabDataEntry = New System.Windows.Forms.TabPage
        Me.pnlDataEntry = New System.Windows.Forms.Panel
        Me.DetailViewAttributeDataEntry = New Renvaren.Controls.DetailView.DetailView
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtvSpecies = New Renvaren.Controls.DetailView.DetailView
        Me.lblSpecies = New System.Windows.Forms.Label
        Me.DetailViewSampleDataEntry = New Renvaren.Controls.DetailView.DetailView
        Me.Label4 = New System.Windows.Forms.Label
        Me.ScrollBar = New System.Windows.Forms.VScrollBar
        Me.TabViewData = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SmartGridMethodAttributes = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.Label1 = New System.Windows.Forms.Label
        Me.DetailViewSampleAttributes = New Renvaren.Controls.DetailView.DetailView
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.tabDataEntry.SuspendLayout()
        Me.pnlDataEntry.SuspendLayout()
        Me.TabViewData.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabSetup)
        Me.TabControl1.Controls.Add(Me.tabDataEntry)
        Me.TabControl1.Controls.Add(Me.TabViewData)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(318, 339)
        Me.TabControl1.TabIndex = 2
        '
        'tabSetup
        '
        Me.tabSetup.Location = New System.Drawing.Point(0, 0)
        Me.tabSetup.Name = "tabSetup"
        Me.tabSetup.Size = New System.Drawing.Size(318, 316)
        Me.tabSetup.Text = "Setup"
        '
        'tabDataEntry
        '
        Me.tabDataEntry.Controls.Add(Me.pnlDataEntry)
        Me.tabDataEntry.Controls.Add(Me.ScrollBar)
        Me.tabDataEntry.Location = New System.Drawing.Point(0, 0)
        Me.tabDataEntry.Name = "tabDataEntry"
        Me.tabDataEntry.Size = New System.Drawing.Size(318, 316)
        Me.tabDataEntry.Text = "Enter Data"
        '
        'pnlDataEntry
        '
        Me.pnlDataEntry.Controls.Add(Me.DetailViewAttributeDataEntry)
        Me.pnlDataEntry.Controls.Add(Me.Label5)
        Me.pnlDataEntry.Controls.Add(Me.dtvSpecies)
        Me.pnlDataEntry.Controls.Add(Me.lblSpecies)
        Me.pnlDataEntry.Controls.Add(Me.DetailViewSampleDataEntry)
        Me.pnlDataEntry.Controls.Add(Me.Label4)
        Me.pnlDataEntry.Location = New System.Drawing.Point(0, 0)
        Me.pnlDataEntry.Name = "pnlDataEntry"
        Me.pnlDataEntry.Size = New System.Drawing.Size(302, 316)
        '
        'DetailViewAttributeDataEntry
        '
        Me.DetailViewAttributeDataEntry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailViewAttributeDataEntry.LabelWidth = 72
        Me.DetailViewAttributeDataEntry.Location = New System.Drawing.Point(0, 127)
        Me.DetailViewAttributeDataEntry.Name = "DetailViewAttributeDataEntry"
        Me.DetailViewAttributeDataEntry.Size = New System.Drawing.Size(302, 189)
        Me.DetailViewAttributeDataEntry.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Location = New System.Drawing.Point(0, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(302, 17)
        Me.Label5.Text = "Method Attribute Data"
        '
        'dtvSpecies
        '
        Me.dtvSpecies.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvSpecies.LabelWidth = 72
        Me.dtvSpecies.Location = New System.Drawing.Point(0, 78)
        Me.dtvSpecies.Name = "dtvSpecies"
        Me.dtvSpecies.Size = New System.Drawing.Size(302, 32)
        Me.dtvSpecies.TabIndex = 8
        '
        'lblSpecies
        '
        Me.lblSpecies.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblSpecies.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSpecies.Location = New System.Drawing.Point(0, 61)
        Me.lblSpecies.Name = "lblSpecies"
        Me.lblSpecies.Size = New System.Drawing.Size(302, 17)
        Me.lblSpecies.Text = "Species Information"
        '
        'DetailViewSampleDataEntry
        '
        Me.DetailViewSampleDataEntry.Dock = System.Windows.Forms.DockStyle.Top
        Me.DetailViewSampleDataEntry.LabelWidth = 72
        Me.DetailViewSampleDataEntry.Location = New System.Drawing.Point(0, 16)
        Me.DetailViewSampleDataEntry.Name = "DetailViewSampleDataEntry"
        Me.DetailViewSampleDataEntry.Size = New System.Drawing.Size(302, 45)
        Me.DetailViewSampleDataEntry.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(302, 16)
        Me.Label4.Text = "Sample Attribute Data"
        '
        'ScrollBar
        '
        Me.ScrollBar.Dock = System.Windows.Forms.DockStyle.Right
        Me.ScrollBar.Location = New System.Drawing.Point(305, 0)
        Me.ScrollBar.Name = "ScrollBar"
        Me.ScrollBar.Size = New System.Drawing.Size(13, 316)
        Me.ScrollBar.SmallChange = 10
        Me.ScrollBar.TabIndex = 5
        '
        'TabViewData
        '
        Me.TabViewData.Controls.Add(Me.Panel1)
        Me.TabViewData.Location = New System.Drawing.Point(0, 0)
        Me.TabViewData.Name = "TabViewData"
        Me.TabViewData.Size = New System.Drawing.Size(310, 313)
        Me.TabViewData.Text = "View Data"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.SmartGridMethodAttributes)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DetailViewSampleAttributes)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(310, 313)
        '
        'SmartGridMethodAttributes
        '
        Me.SmartGridMethodAttributes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmartGridMethodAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.SmartGridMethodAttributes.FullRowSelect = True
        Me.SmartGridMethodAttributes.Location = New System.Drawing.Point(0, 79)
        Me.SmartGridMethodAttributes.Name = "SmartGridMethodAttributes"
        Me.SmartGridMethodAttributes.Size = New System.Drawing.Size(310, 110)
        Me.SmartGridMethodAttributes.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 17)
        Me.Label1.Text = "Method Attribute Data"
        '
        'DetailViewSampleAttributes
        '
        Me.DetailViewSampleAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.DetailViewSampleAttributes.Location = New System.Drawing.Point(0, 16)
        Me.DetailViewSampleAttributes.Name = "DetailViewSampleAttributes"
        Me.DetailViewSampleAttributes.Size = New System.Drawing.Size(310, 46)
        Me.DetailViewSampleAttributes.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(310, 16)
        Me.Label2.Text = "Sample Attribute Data"
        '
        'SingleMethodDataEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "SingleMethodDataEntry"
        Me.Size = New System.Drawing.Size(318, 339)
        Me.TabControl1.ResumeLayout(False)
        Me.tabDataEntry.ResumeLayout(False)
        Me.pnlDataEntry.ResumeLayout(False)
        Me.TabViewData.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabSetup As System.Windows.Forms.TabPage
    Friend WithEvents tabDataEntry As System.Windows.Forms.TabPage
    Friend WithEvents DetailViewAttributeDataEntry As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents DetailViewSampleDataEntry As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents lblSpecies As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlDataEntry As System.Windows.Forms.Panel
    Friend WithEvents ScrollBar As System.Windows.Forms.VScrollBar
    Friend WithEvents TabViewData As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SmartGridMethodAttributes As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DetailViewSampleAttributes As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtvSpecies As Renvaren.Controls.DetailView.DetailView
End Class
