Namespace PMForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatasetErrors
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DatasetErrors))
        Me.rtbErrors = New System.Windows.Forms.RichTextBox
        Me.btnRefreshList = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusBar1 = New TD.SandBar.StatusBar
        Me.pnlCommands = New System.Windows.Forms.Panel
        Me.pnlCommands.SuspendLayout()
        Me.SuspendLayout()
        '
        'rtbErrors
        '
        Me.rtbErrors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbErrors.Location = New System.Drawing.Point(0, 0)
        Me.rtbErrors.Name = "rtbErrors"
        Me.rtbErrors.Size = New System.Drawing.Size(536, 280)
        Me.rtbErrors.TabIndex = 0
        Me.rtbErrors.Text = ""
        Me.rtbErrors.WordWrap = False
        '
        'btnRefreshList
        '
        Me.btnRefreshList.Location = New System.Drawing.Point(13, 23)
        Me.btnRefreshList.Name = "btnRefreshList"
        Me.btnRefreshList.Size = New System.Drawing.Size(89, 23)
        Me.btnRefreshList.TabIndex = 1
        Me.btnRefreshList.Text = "Refresh Errors"
        Me.btnRefreshList.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(13, 68)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(89, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Guid = New System.Guid("797884e2-ddb6-4452-a392-09c535df79b5")
        Me.StatusBar1.Location = New System.Drawing.Point(0, 280)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.OwnerForm = Me
        Me.StatusBar1.Size = New System.Drawing.Size(652, 18)
        Me.StatusBar1.TabIndex = 3
        Me.StatusBar1.Text = "StatusBar1"
        '
        'pnlCommands
        '
        Me.pnlCommands.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCommands.Controls.Add(Me.btnClose)
        Me.pnlCommands.Controls.Add(Me.btnRefreshList)
        Me.pnlCommands.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlCommands.Location = New System.Drawing.Point(536, 0)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(116, 280)
        Me.pnlCommands.TabIndex = 4
        '
        'DatasetErrors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 298)
        Me.Controls.Add(Me.rtbErrors)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.StatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(325, 325)
        Me.Name = "DatasetErrors"
        Me.Text = "Current Errors"
        Me.pnlCommands.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtbErrors As System.Windows.Forms.RichTextBox
    Friend WithEvents btnRefreshList As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As TD.SandBar.StatusBar
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
End Class
End Namespace
