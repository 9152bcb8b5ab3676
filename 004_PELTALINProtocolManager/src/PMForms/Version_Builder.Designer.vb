Namespace PMForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Version_Builder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Version_Builder))
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.VersionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusBar1 = New TD.SandBar.StatusBar
        Me.pnlCommands = New System.Windows.Forms.Panel
        Me.btnSave = New System.Windows.Forms.Button
        Me.lblElementName = New System.Windows.Forms.Label
        Me.lblElementNameViewer = New System.Windows.Forms.Label
        Me.lblVersionDateTimeViewer = New System.Windows.Forms.Label
        Me.lblVersionDateTime = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.pnlName = New System.Windows.Forms.Panel
        Me.pnlVersionDateTime = New System.Windows.Forms.Panel
        CType(Me.VersionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCommands.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlName.SuspendLayout()
        Me.pnlVersionDateTime.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtDescription
        '
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescription.Location = New System.Drawing.Point(3, 16)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(322, 143)
        Me.txtDescription.TabIndex = 1
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Guid = New System.Guid("053e3797-4597-4a4b-8eef-d6f586afd0fa")
        Me.StatusBar1.Location = New System.Drawing.Point(0, 212)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.OwnerForm = Me
        Me.StatusBar1.Size = New System.Drawing.Size(444, 18)
        Me.StatusBar1.TabIndex = 3
        Me.StatusBar1.Text = "StatusBar1"
        '
        'pnlCommands
        '
        Me.pnlCommands.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCommands.Controls.Add(Me.btnSave)
        Me.pnlCommands.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlCommands.Location = New System.Drawing.Point(328, 0)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(116, 212)
        Me.pnlCommands.TabIndex = 4
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 24)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(92, 20)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        '
        'lblElementName
        '
        Me.lblElementName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblElementName.Location = New System.Drawing.Point(3, 3)
        Me.lblElementName.Name = "lblElementName"
        Me.lblElementName.Size = New System.Drawing.Size(114, 19)
        Me.lblElementName.TabIndex = 0
        Me.lblElementName.Text = "Element Name:"
        Me.lblElementName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblElementNameViewer
        '
        Me.lblElementNameViewer.BackColor = System.Drawing.SystemColors.Window
        Me.lblElementNameViewer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblElementNameViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblElementNameViewer.Location = New System.Drawing.Point(117, 3)
        Me.lblElementNameViewer.Name = "lblElementNameViewer"
        Me.lblElementNameViewer.Size = New System.Drawing.Size(196, 19)
        Me.lblElementNameViewer.TabIndex = 1
        Me.lblElementNameViewer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersionDateTimeViewer
        '
        Me.lblVersionDateTimeViewer.BackColor = System.Drawing.SystemColors.Window
        Me.lblVersionDateTimeViewer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVersionDateTimeViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVersionDateTimeViewer.Location = New System.Drawing.Point(117, 3)
        Me.lblVersionDateTimeViewer.Name = "lblVersionDateTimeViewer"
        Me.lblVersionDateTimeViewer.Size = New System.Drawing.Size(196, 19)
        Me.lblVersionDateTimeViewer.TabIndex = 1
        Me.lblVersionDateTimeViewer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersionDateTime
        '
        Me.lblVersionDateTime.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblVersionDateTime.Location = New System.Drawing.Point(3, 3)
        Me.lblVersionDateTime.Name = "lblVersionDateTime"
        Me.lblVersionDateTime.Size = New System.Drawing.Size(114, 19)
        Me.lblVersionDateTime.TabIndex = 0
        Me.lblVersionDateTime.Text = "Version Date && Time:"
        Me.lblVersionDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDescription)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 162)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Description"
        '
        'pnlName
        '
        Me.pnlName.Controls.Add(Me.lblElementNameViewer)
        Me.pnlName.Controls.Add(Me.lblElementName)
        Me.pnlName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlName.Location = New System.Drawing.Point(0, 0)
        Me.pnlName.Name = "pnlName"
        Me.pnlName.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlName.Size = New System.Drawing.Size(328, 25)
        Me.pnlName.TabIndex = 0
        '
        'pnlVersionDateTime
        '
        Me.pnlVersionDateTime.Controls.Add(Me.lblVersionDateTimeViewer)
        Me.pnlVersionDateTime.Controls.Add(Me.lblVersionDateTime)
        Me.pnlVersionDateTime.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlVersionDateTime.Location = New System.Drawing.Point(0, 25)
        Me.pnlVersionDateTime.Name = "pnlVersionDateTime"
        Me.pnlVersionDateTime.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlVersionDateTime.Size = New System.Drawing.Size(328, 25)
        Me.pnlVersionDateTime.TabIndex = 1
        '
        'Version_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 230)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlVersionDateTime)
        Me.Controls.Add(Me.pnlName)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.StatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(452, 238)
        Me.Name = "Version_Builder"
        Me.ShowInTaskbar = False
        Me.Text = "Version Builder"
        CType(Me.VersionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCommands.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlName.ResumeLayout(False)
        Me.pnlVersionDateTime.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents VersionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusBar1 As TD.SandBar.StatusBar
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lblVersionDateTimeViewer As System.Windows.Forms.Label
    Friend WithEvents lblElementName As System.Windows.Forms.Label
    Friend WithEvents lblElementNameViewer As System.Windows.Forms.Label
    Friend WithEvents lblVersionDateTime As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlVersionDateTime As System.Windows.Forms.Panel
    Friend WithEvents pnlName As System.Windows.Forms.Panel
End Class
End Namespace
