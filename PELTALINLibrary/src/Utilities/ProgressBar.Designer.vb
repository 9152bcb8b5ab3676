Namespace Utilities
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressBar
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblWorking = New System.Windows.Forms.Label
        Me.pgbWorking = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'lblWorking
        '
        Me.lblWorking.Location = New System.Drawing.Point(12, 9)
        Me.lblWorking.Name = "lblWorking"
        Me.lblWorking.Size = New System.Drawing.Size(296, 20)
        Me.lblWorking.TabIndex = 0
        Me.lblWorking.Text = "Please wait..."
        '
        'pgbWorking
        '
        Me.pgbWorking.Location = New System.Drawing.Point(12, 34)
        Me.pgbWorking.MarqueeAnimationSpeed = 50
        Me.pgbWorking.Name = "pgbWorking"
        Me.pgbWorking.Size = New System.Drawing.Size(296, 20)
        Me.pgbWorking.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pgbWorking.TabIndex = 1
        '
        'ProgressBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 66)
        Me.ControlBox = False
        Me.Controls.Add(Me.pgbWorking)
        Me.Controls.Add(Me.lblWorking)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ProgressBar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Working"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblWorking As System.Windows.Forms.Label
    Friend WithEvents pgbWorking As System.Windows.Forms.ProgressBar
End Class
End Namespace
