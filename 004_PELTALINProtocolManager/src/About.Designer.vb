<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.lblVersion = New System.Windows.Forms.Label
        Me.OKButton = New System.Windows.Forms.Button
        Me.lblLinkSD = New System.Windows.Forms.LinkLabel
        Me.lblLinkSEM = New System.Windows.Forms.LinkLabel
        Me.lblLinkFRAMES = New System.Windows.Forms.LinkLabel
        Me.lblLinkNIFC = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.lblVersion.Location = New System.Drawing.Point(112, 466)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(425, 35)
        Me.lblVersion.TabIndex = 7
        Me.lblVersion.Text = "Version:"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKButton
        '
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(563, 664)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(73, 23)
        Me.OKButton.TabIndex = 6
        Me.OKButton.Text = "&OK"
        '
        'lblLinkSD
        '
        Me.lblLinkSD.BackColor = System.Drawing.Color.Transparent
        Me.lblLinkSD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLinkSD.Location = New System.Drawing.Point(379, 530)
        Me.lblLinkSD.Name = "lblLinkSD"
        Me.lblLinkSD.Size = New System.Drawing.Size(227, 103)
        Me.lblLinkSD.TabIndex = 13
        '
        'lblLinkSEM
        '
        Me.lblLinkSEM.BackColor = System.Drawing.Color.Transparent
        Me.lblLinkSEM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLinkSEM.Location = New System.Drawing.Point(85, 546)
        Me.lblLinkSEM.Name = "lblLinkSEM"
        Me.lblLinkSEM.Size = New System.Drawing.Size(254, 116)
        Me.lblLinkSEM.TabIndex = 12
        '
        'lblLinkFRAMES
        '
        Me.lblLinkFRAMES.BackColor = System.Drawing.Color.Transparent
        Me.lblLinkFRAMES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLinkFRAMES.Location = New System.Drawing.Point(249, 434)
        Me.lblLinkFRAMES.Name = "lblLinkFRAMES"
        Me.lblLinkFRAMES.Size = New System.Drawing.Size(192, 23)
        Me.lblLinkFRAMES.TabIndex = 11
        '
        'lblLinkNIFC
        '
        Me.lblLinkNIFC.BackColor = System.Drawing.Color.Transparent
        Me.lblLinkNIFC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLinkNIFC.Location = New System.Drawing.Point(339, 36)
        Me.lblLinkNIFC.Name = "lblLinkNIFC"
        Me.lblLinkNIFC.Size = New System.Drawing.Size(280, 139)
        Me.lblLinkNIFC.TabIndex = 10
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.PM_About_Screen_750x810_150dpi
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(648, 699)
        Me.Controls.Add(Me.lblLinkSD)
        Me.Controls.Add(Me.lblLinkSEM)
        Me.Controls.Add(Me.lblLinkFRAMES)
        Me.Controls.Add(Me.lblLinkNIFC)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents lblLinkSD As System.Windows.Forms.LinkLabel
    Friend WithEvents lblLinkSEM As System.Windows.Forms.LinkLabel
    Friend WithEvents lblLinkFRAMES As System.Windows.Forms.LinkLabel
    Friend WithEvents lblLinkNIFC As System.Windows.Forms.LinkLabel

End Class
