Namespace WinForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatabaseRestore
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
        Me.ofdBackUpFileToRestore = New System.Windows.Forms.OpenFileDialog()
        Me.lblDatabaseBackupFileName = New System.Windows.Forms.Label()
        Me.btnBrowseDatabaseBackupFiles = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnRestore = New System.Windows.Forms.Button()
        Me.txtBackUpPath = New System.Windows.Forms.TextBox()
        Me.lblDatabaseRestorationLocation = New System.Windows.Forms.Label()
        Me.txtRestorePath = New System.Windows.Forms.TextBox()
        Me.btnBrowseDatabaseRestorationLocations = New System.Windows.Forms.Button()
        Me.fbdDatabaseRestorationLocation = New System.Windows.Forms.FolderBrowserDialog()
        Me.lblDatabaseName = New System.Windows.Forms.Label()
        Me.txtDatabaseName = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblDatabaseBackupFileName
        '
        Me.lblDatabaseBackupFileName.AutoSize = True
        Me.lblDatabaseBackupFileName.Location = New System.Drawing.Point(3, 47)
        Me.lblDatabaseBackupFileName.Name = "lblDatabaseBackupFileName"
        Me.lblDatabaseBackupFileName.Size = New System.Drawing.Size(140, 13)
        Me.lblDatabaseBackupFileName.TabIndex = 0
        Me.lblDatabaseBackupFileName.Text = "Database backup file name:"
        '
        'btnBrowseDatabaseBackupFiles
        '
        Me.btnBrowseDatabaseBackupFiles.Location = New System.Drawing.Point(715, 33)
        Me.btnBrowseDatabaseBackupFiles.Name = "btnBrowseDatabaseBackupFiles"
        Me.btnBrowseDatabaseBackupFiles.Size = New System.Drawing.Size(103, 27)
        Me.btnBrowseDatabaseBackupFiles.TabIndex = 2
        Me.btnBrowseDatabaseBackupFiles.Text = "Browse..."
        Me.btnBrowseDatabaseBackupFiles.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(715, 97)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(103, 27)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnRestore
        '
        Me.btnRestore.Location = New System.Drawing.Point(606, 97)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(103, 27)
        Me.btnRestore.TabIndex = 3
        Me.btnRestore.Text = "Restore"
        Me.btnRestore.UseVisualStyleBackColor = True
        '
        'txtBackUpPath
        '
        Me.txtBackUpPath.Location = New System.Drawing.Point(161, 40)
        Me.txtBackUpPath.Name = "txtBackUpPath"
        Me.txtBackUpPath.ReadOnly = True
        Me.txtBackUpPath.Size = New System.Drawing.Size(548, 20)
        Me.txtBackUpPath.TabIndex = 5
        '
        'lblDatabaseRestorationLocation
        '
        Me.lblDatabaseRestorationLocation.AutoSize = True
        Me.lblDatabaseRestorationLocation.Location = New System.Drawing.Point(3, 78)
        Me.lblDatabaseRestorationLocation.Name = "lblDatabaseRestorationLocation"
        Me.lblDatabaseRestorationLocation.Size = New System.Drawing.Size(148, 13)
        Me.lblDatabaseRestorationLocation.TabIndex = 6
        Me.lblDatabaseRestorationLocation.Text = "Database restoration location:"
        '
        'txtRestorePath
        '
        Me.txtRestorePath.Location = New System.Drawing.Point(161, 71)
        Me.txtRestorePath.Name = "txtRestorePath"
        Me.txtRestorePath.ReadOnly = True
        Me.txtRestorePath.Size = New System.Drawing.Size(548, 20)
        Me.txtRestorePath.TabIndex = 7
        '
        'btnBrowseDatabaseRestorationLocations
        '
        Me.btnBrowseDatabaseRestorationLocations.Location = New System.Drawing.Point(715, 64)
        Me.btnBrowseDatabaseRestorationLocations.Name = "btnBrowseDatabaseRestorationLocations"
        Me.btnBrowseDatabaseRestorationLocations.Size = New System.Drawing.Size(103, 27)
        Me.btnBrowseDatabaseRestorationLocations.TabIndex = 8
        Me.btnBrowseDatabaseRestorationLocations.Text = "Browse..."
        Me.btnBrowseDatabaseRestorationLocations.UseVisualStyleBackColor = True
        '
        'fbdDatabaseRestorationLocation
        '
        Me.fbdDatabaseRestorationLocation.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'lblDatabaseName
        '
        Me.lblDatabaseName.AutoSize = True
        Me.lblDatabaseName.Location = New System.Drawing.Point(3, 14)
        Me.lblDatabaseName.Name = "lblDatabaseName"
        Me.lblDatabaseName.Size = New System.Drawing.Size(85, 13)
        Me.lblDatabaseName.TabIndex = 9
        Me.lblDatabaseName.Text = "Database name:"
        '
        'txtDatabaseName
        '
        Me.txtDatabaseName.Location = New System.Drawing.Point(161, 7)
        Me.txtDatabaseName.Name = "txtDatabaseName"
        Me.txtDatabaseName.ReadOnly = True
        Me.txtDatabaseName.Size = New System.Drawing.Size(548, 20)
        Me.txtDatabaseName.TabIndex = 10
        '
        'DatabaseRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 127)
        Me.Controls.Add(Me.txtDatabaseName)
        Me.Controls.Add(Me.lblDatabaseName)
        Me.Controls.Add(Me.btnBrowseDatabaseRestorationLocations)
        Me.Controls.Add(Me.txtRestorePath)
        Me.Controls.Add(Me.lblDatabaseRestorationLocation)
        Me.Controls.Add(Me.txtBackUpPath)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnBrowseDatabaseBackupFiles)
        Me.Controls.Add(Me.lblDatabaseBackupFileName)
        Me.Name = "DatabaseRestore"
        Me.Text = "DatabaseRestore"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ofdBackUpFileToRestore As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblDatabaseBackupFileName As System.Windows.Forms.Label
    Friend WithEvents btnBrowseDatabaseBackupFiles As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents txtBackUpPath As System.Windows.Forms.TextBox
    Friend WithEvents lblDatabaseRestorationLocation As System.Windows.Forms.Label
    Friend WithEvents txtRestorePath As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseDatabaseRestorationLocations As System.Windows.Forms.Button
    Friend WithEvents fbdDatabaseRestorationLocation As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblDatabaseName As System.Windows.Forms.Label
    Friend WithEvents txtDatabaseName As System.Windows.Forms.TextBox
End Class
End Namespace
