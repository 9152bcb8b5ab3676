Namespace PMControls.ReferenceControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReferenceMLAControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.rtbMLADisplay = New System.Windows.Forms.RichTextBox
        Me.lblPrimary = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'rtbMLADisplay
        '
        Me.rtbMLADisplay.BackColor = System.Drawing.SystemColors.Window
        Me.rtbMLADisplay.DetectUrls = False
        Me.rtbMLADisplay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbMLADisplay.Location = New System.Drawing.Point(0, 19)
        Me.rtbMLADisplay.Name = "rtbMLADisplay"
        Me.rtbMLADisplay.ReadOnly = True
        Me.rtbMLADisplay.Size = New System.Drawing.Size(281, 93)
        Me.rtbMLADisplay.TabIndex = 0
        Me.rtbMLADisplay.Text = ""
        '
        'lblPrimary
        '
        Me.lblPrimary.BackColor = System.Drawing.Color.Transparent
        Me.lblPrimary.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPrimary.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPrimary.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrimary.Location = New System.Drawing.Point(0, 0)
        Me.lblPrimary.Name = "lblPrimary"
        Me.lblPrimary.Size = New System.Drawing.Size(281, 19)
        Me.lblPrimary.TabIndex = 1
        Me.lblPrimary.Text = "Primary"
        Me.lblPrimary.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblPrimary.Visible = False
        '
        'ReferenceMLAControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.rtbMLADisplay)
        Me.Controls.Add(Me.lblPrimary)
        Me.Name = "ReferenceMLAControl"
        Me.Size = New System.Drawing.Size(281, 112)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents rtbMLADisplay As System.Windows.Forms.RichTextBox
    Friend WithEvents lblPrimary As System.Windows.Forms.Label

End Class
End Namespace
