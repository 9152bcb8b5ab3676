Namespace PMControls.ManagerControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalculationManager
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
        Me.components = New System.ComponentModel.Container
        Me.tbrCalculation = New TD.SandBar.ToolBar
        Me.mnbEditCalculation = New TD.SandBar.ButtonItem
        Me.AttributeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblEquation = New System.Windows.Forms.Label
        CType(Me.AttributeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbrCalculation
        '
        Me.tbrCalculation.Guid = New System.Guid("478290d8-0c38-4bd5-a7ae-d028c7570934")
        Me.tbrCalculation.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbEditCalculation})
        Me.tbrCalculation.Location = New System.Drawing.Point(0, 0)
        Me.tbrCalculation.Name = "tbrCalculation"
        Me.tbrCalculation.Renderer = New TD.SandBar.WhidbeyRenderer
        Me.tbrCalculation.Size = New System.Drawing.Size(391, 21)
        Me.tbrCalculation.TabIndex = 0
        Me.tbrCalculation.Text = "Calculation ToolBar"
        '
        'mnbEditCalculation
        '
        Me.mnbEditCalculation.Text = "Edit Calculation"
        '
        'lblEquation
        '
        Me.lblEquation.BackColor = System.Drawing.SystemColors.Window
        Me.lblEquation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEquation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEquation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquation.Location = New System.Drawing.Point(0, 21)
        Me.lblEquation.Name = "lblEquation"
        Me.lblEquation.Size = New System.Drawing.Size(391, 129)
        Me.lblEquation.TabIndex = 2
        '
        'CalculationManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblEquation)
        Me.Controls.Add(Me.tbrCalculation)
        Me.Name = "CalculationManager"
        Me.Size = New System.Drawing.Size(391, 150)
        CType(Me.AttributeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbrCalculation As TD.SandBar.ToolBar
    Friend WithEvents mnbEditCalculation As TD.SandBar.ButtonItem
    Friend WithEvents AttributeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblEquation As System.Windows.Forms.Label

End Class
End Namespace
