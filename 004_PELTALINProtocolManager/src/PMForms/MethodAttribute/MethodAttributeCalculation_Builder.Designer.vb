Namespace PMForms.MethodAttribute
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MethodAttributeCalculation_Builder
    Inherits ClassLibrary.WinForms.Abstract_Builder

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MethodAttributeCalculation_Builder))
        Me.pmcCalculation_Builder = New ProtocolManager.PMControls.Calculation_Builder
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(526, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 348)
        '
        'pmcCalculation_Builder
        '
        Me.pmcCalculation_Builder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcCalculation_Builder.Location = New System.Drawing.Point(0, 0)
        Me.pmcCalculation_Builder.Name = "pmcCalculation_Builder"
        Me.pmcCalculation_Builder.Size = New System.Drawing.Size(526, 348)
        Me.pmcCalculation_Builder.TabIndex = 60
        '
        'MethodAttributeCalculation_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(642, 366)
        Me.Controls.Add(Me.pmcCalculation_Builder)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(650, 400)
        Me.Name = "MethodAttributeCalculation_Builder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculation Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.pmcCalculation_Builder, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pmcCalculation_Builder As ProtocolManager.PMControls.Calculation_Builder

End Class
End Namespace
