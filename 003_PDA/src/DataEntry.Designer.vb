<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataEntry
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
        Me.tabMethods = New System.Windows.Forms.TabControl
        Me.MainMenu = New System.Windows.Forms.MainMenu
        Me.mnbEdit = New System.Windows.Forms.MenuItem
        Me.mnbSave = New System.Windows.Forms.MenuItem
        Me.mnbDelete = New System.Windows.Forms.MenuItem
        Me.mnbCancel = New System.Windows.Forms.MenuItem
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.detailViewProjectMethodMonitoring = New Renvaren.Controls.DetailView.DetailView
        Me.SuspendLayout()
        '
        'tabMethods
        '
        Me.tabMethods.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMethods.Location = New System.Drawing.Point(0, 72)
        Me.tabMethods.Name = "tabMethods"
        Me.tabMethods.SelectedIndex = 0
        Me.tabMethods.Size = New System.Drawing.Size(240, 196)
        Me.tabMethods.TabIndex = 2
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.Add(Me.mnbEdit)
        Me.MainMenu.MenuItems.Add(Me.mnbSave)
        Me.MainMenu.MenuItems.Add(Me.mnbDelete)
        Me.MainMenu.MenuItems.Add(Me.mnbCancel)
        '
        'mnbEdit
        '
        Me.mnbEdit.Text = "Edit"
        '
        'mnbSave
        '
        Me.mnbSave.Enabled = False
        Me.mnbSave.Text = "Save"
        '
        'mnbDelete
        '
        Me.mnbDelete.Enabled = False
        Me.mnbDelete.Text = "Delete"
        '
        'mnbCancel
        '
        Me.mnbCancel.Enabled = False
        Me.mnbCancel.Text = "Cancel"
        '
        'detailViewProjectMethodMonitoring
        '
        Me.detailViewProjectMethodMonitoring.Dock = System.Windows.Forms.DockStyle.Top
        Me.detailViewProjectMethodMonitoring.LabelWidth = 90
        Me.detailViewProjectMethodMonitoring.Location = New System.Drawing.Point(0, 0)
        Me.detailViewProjectMethodMonitoring.Name = "detailViewProjectMethodMonitoring"
        Me.detailViewProjectMethodMonitoring.SeparatorWidth = 30
        Me.detailViewProjectMethodMonitoring.Size = New System.Drawing.Size(240, 72)
        Me.detailViewProjectMethodMonitoring.TabIndex = 1
        '
        'DataEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.tabMethods)
        Me.Controls.Add(Me.detailViewProjectMethodMonitoring)
        Me.KeyPreview = True
        Me.Menu = Me.MainMenu
        Me.Name = "DataEntry"
        Me.Text = "DataEntry"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents detailViewProjectMethodMonitoring As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents tabMethods As System.Windows.Forms.TabControl
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents mnbEdit As System.Windows.Forms.MenuItem
    Friend WithEvents mnbSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnbDelete As System.Windows.Forms.MenuItem
    Friend WithEvents mnbCancel As System.Windows.Forms.MenuItem
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel

End Class
