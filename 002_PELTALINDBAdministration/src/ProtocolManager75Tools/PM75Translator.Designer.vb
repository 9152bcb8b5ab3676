Namespace ProtocolManager75Tools
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PM75Translator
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PM75Translator))
        Me.hdcDestinationDatabase = New TD.Eyefinder.HeaderControl
        Me.pgrdDestinationDatabaseInformation = New System.Windows.Forms.PropertyGrid
        Me.MenuBar1 = New TD.SandBar.MenuBar
        Me.mnbConnectOldPMDatabase = New TD.SandBar.MenuBarItem
        Me.mnbTranslate = New TD.SandBar.MenuBarItem
        Me.StatusBar1 = New TD.SandBar.StatusBar
        Me.hdcOriginDatabase = New TD.Eyefinder.HeaderControl
        Me.pgrdOriginationDatabaseInformation = New System.Windows.Forms.PropertyGrid
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.hdcDestinationDatabase.SuspendLayout()
        Me.hdcOriginDatabase.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'hdcDestinationDatabase
        '
        Me.hdcDestinationDatabase.Controls.Add(Me.pgrdDestinationDatabaseInformation)
        Me.hdcDestinationDatabase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hdcDestinationDatabase.HeaderFont = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.hdcDestinationDatabase.Location = New System.Drawing.Point(0, 0)
        Me.hdcDestinationDatabase.Name = "hdcDestinationDatabase"
        Me.hdcDestinationDatabase.Size = New System.Drawing.Size(383, 400)
        Me.hdcDestinationDatabase.TabIndex = 0
        Me.hdcDestinationDatabase.Text = "Destination Database"
        '
        'pgrdDestinationDatabaseInformation
        '
        Me.pgrdDestinationDatabaseInformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pgrdDestinationDatabaseInformation.Location = New System.Drawing.Point(1, 26)
        Me.pgrdDestinationDatabaseInformation.Name = "pgrdDestinationDatabaseInformation"
        Me.pgrdDestinationDatabaseInformation.Size = New System.Drawing.Size(381, 373)
        Me.pgrdDestinationDatabaseInformation.TabIndex = 1
        Me.pgrdDestinationDatabaseInformation.TabStop = False
        '
        'MenuBar1
        '
        Me.MenuBar1.Guid = New System.Guid("99de6f78-da5a-4e5e-a5b0-bfccf4e00ab0")
        Me.MenuBar1.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbConnectOldPMDatabase, Me.mnbTranslate})
        Me.MenuBar1.Location = New System.Drawing.Point(0, 0)
        Me.MenuBar1.Name = "MenuBar1"
        Me.MenuBar1.OwnerForm = Me
        Me.MenuBar1.Renderer = New TD.SandBar.WhidbeyRenderer
        Me.MenuBar1.Size = New System.Drawing.Size(744, 21)
        Me.MenuBar1.TabIndex = 1
        Me.MenuBar1.Text = ""
        '
        'mnbConnectOldPMDatabase
        '
        Me.mnbConnectOldPMDatabase.Text = "Connect .75 Database"
        '
        'mnbTranslate
        '
        Me.mnbTranslate.Text = "Translate"
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Guid = New System.Guid("67ac6c10-5aeb-4a19-beb7-ce715a1478fd")
        Me.StatusBar1.Location = New System.Drawing.Point(0, 421)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.OwnerForm = Me
        Me.StatusBar1.Size = New System.Drawing.Size(744, 18)
        Me.StatusBar1.TabIndex = 2
        Me.StatusBar1.Text = "StatusBar1"
        '
        'hdcOriginDatabase
        '
        Me.hdcOriginDatabase.Controls.Add(Me.pgrdOriginationDatabaseInformation)
        Me.hdcOriginDatabase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hdcOriginDatabase.HeaderFont = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.hdcOriginDatabase.Location = New System.Drawing.Point(0, 0)
        Me.hdcOriginDatabase.Name = "hdcOriginDatabase"
        Me.hdcOriginDatabase.Size = New System.Drawing.Size(357, 400)
        Me.hdcOriginDatabase.TabIndex = 3
        Me.hdcOriginDatabase.Text = "Origination .75 Database"
        '
        'pgrdOriginationDatabaseInformation
        '
        Me.pgrdOriginationDatabaseInformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pgrdOriginationDatabaseInformation.Location = New System.Drawing.Point(1, 26)
        Me.pgrdOriginationDatabaseInformation.Name = "pgrdOriginationDatabaseInformation"
        Me.pgrdOriginationDatabaseInformation.Size = New System.Drawing.Size(355, 373)
        Me.pgrdOriginationDatabaseInformation.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 21)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.hdcOriginDatabase)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.hdcDestinationDatabase)
        Me.SplitContainer1.Size = New System.Drawing.Size(744, 400)
        Me.SplitContainer1.SplitterDistance = 357
        Me.SplitContainer1.TabIndex = 4
        '
        'PM75Translator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 439)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.MenuBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PM75Translator"
        Me.Text = "Protocol Manager .75 beta to 1.0.0.1 Alpha"
        Me.hdcDestinationDatabase.ResumeLayout(False)
        Me.hdcOriginDatabase.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hdcDestinationDatabase As TD.Eyefinder.HeaderControl
    Friend WithEvents pgrdDestinationDatabaseInformation As System.Windows.Forms.PropertyGrid
    Friend WithEvents MenuBar1 As TD.SandBar.MenuBar
    Friend WithEvents StatusBar1 As TD.SandBar.StatusBar
    Friend WithEvents mnbConnectOldPMDatabase As TD.SandBar.MenuBarItem
    Friend WithEvents hdcOriginDatabase As TD.Eyefinder.HeaderControl
    Friend WithEvents mnbTranslate As TD.SandBar.MenuBarItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents pgrdOriginationDatabaseInformation As System.Windows.Forms.PropertyGrid

End Class
End Namespace
