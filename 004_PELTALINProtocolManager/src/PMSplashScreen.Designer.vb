<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PMSplashScreen
   Inherits System.Windows.Forms.Form

   'Form overrides dispose to clean up the component list.
   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      If disposing Then
         If Not (components Is Nothing) Then
            components.Dispose()
         End If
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
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PMSplashScreen))
      Me.lblVersion = New System.Windows.Forms.Label
      Me.ProTip = New System.Windows.Forms.Label
      Me.SuspendLayout()
      '
      'lblVersion
      '
      Me.lblVersion.BackColor = System.Drawing.Color.Transparent
      Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblVersion.ForeColor = System.Drawing.Color.DarkSlateBlue
      Me.lblVersion.Location = New System.Drawing.Point(69, 372)
      Me.lblVersion.Name = "lblVersion"
      Me.lblVersion.Size = New System.Drawing.Size(354, 46)
      Me.lblVersion.TabIndex = 6
      Me.lblVersion.Text = "Version:"
      Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'ProTip
      '
      Me.ProTip.BackColor = System.Drawing.Color.Transparent
      Me.ProTip.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.ProTip.ForeColor = System.Drawing.Color.Black
      Me.ProTip.Location = New System.Drawing.Point(26, 545)
      Me.ProTip.Name = "ProTip"
      Me.ProTip.Size = New System.Drawing.Size(450, 21)
      Me.ProTip.TabIndex = 5
      Me.ProTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'PMSplashScreen
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.BackgroundImage = My.Resources.Resources.PM_Splash_Screen_500x576_150dpi
      Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
      Me.ClientSize = New System.Drawing.Size(499, 576)
      Me.ControlBox = False
      Me.Controls.Add(Me.lblVersion)
      Me.Controls.Add(Me.ProTip)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.MaximizeBox = False
      Me.MinimizeBox = False
      Me.Name = "PMSplashScreen"
      Me.ShowInTaskbar = False
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.ResumeLayout(False)

   End Sub
   Friend WithEvents lblVersion As System.Windows.Forms.Label
   Friend WithEvents ProTip As System.Windows.Forms.Label

End Class
