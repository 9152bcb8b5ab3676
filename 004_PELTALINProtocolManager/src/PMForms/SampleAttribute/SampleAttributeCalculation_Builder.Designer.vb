Imports PELTALIN.ErrorModule
Namespace PMForms.SampleAttribute
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SampleAttributeCalculation_Builder
    Inherits PELTALIN.ClassLibrary.WinForms.Abstract_Builder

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SampleAttributeCalculation_Builder))
        Me.pmcCalculation_Builder = New PELTALIN.ProtocolManager.PMControls.Calculation_Builder()
        Me.SuspendLayout()
        '
        'pmcCalculation_Builder
        '
        Me.pmcCalculation_Builder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcCalculation_Builder.Location = New System.Drawing.Point(0, 0)
        Me.pmcCalculation_Builder.Name = "pmcCalculation_Builder"
        Me.pmcCalculation_Builder.Size = New System.Drawing.Size(587, 482)
        Me.pmcCalculation_Builder.TabIndex = 60
        '
        'SampleAttributeCalculation_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(703, 500)
        Me.Controls.Add(Me.pmcCalculation_Builder)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SampleAttributeCalculation_Builder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sample AttributeCalculation Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.pmcCalculation_Builder, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pmcCalculation_Builder As PMControls.Calculation_Builder

End Class
End Namespace
