Namespace PMControls.ManagerControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MethodReferenceManager
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Me.tbrReferences = New TD.SandBar.ToolBar
        Me.mnbSelectReferences = New TD.SandBar.ButtonItem
        Me.pnlReferenceMLAPanel = New System.Windows.Forms.Panel
        Me.MM_Method_ReferenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.MM_Method_ReferenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbrReferences
        '
        Me.tbrReferences.Guid = New System.Guid("dc06c754-2a75-4de0-99d5-29a3d06485d4")
        Me.tbrReferences.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbSelectReferences})
        Me.tbrReferences.Location = New System.Drawing.Point(0, 0)
        Me.tbrReferences.Name = "tbrReferences"
        Me.tbrReferences.Renderer = New TD.SandBar.WhidbeyRenderer
        Me.tbrReferences.Size = New System.Drawing.Size(289, 21)
        Me.tbrReferences.TabIndex = 0
        Me.tbrReferences.Text = ""
        '
        'mnbSelectReferences
        '
        Me.mnbSelectReferences.Text = "Select References"
        '
        'pnlReferenceMLAPanel
        '
        Me.pnlReferenceMLAPanel.AutoScroll = True
        Me.pnlReferenceMLAPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlReferenceMLAPanel.Location = New System.Drawing.Point(0, 21)
        Me.pnlReferenceMLAPanel.Name = "pnlReferenceMLAPanel"
        Me.pnlReferenceMLAPanel.Size = New System.Drawing.Size(289, 129)
        Me.pnlReferenceMLAPanel.TabIndex = 1
        '
        'MethodReferenceManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlReferenceMLAPanel)
        Me.Controls.Add(Me.tbrReferences)
        Me.Name = "MethodReferenceManager"
        Me.Size = New System.Drawing.Size(289, 150)
        CType(Me.MM_Method_ReferenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbrReferences As TD.SandBar.ToolBar
    Friend WithEvents pnlReferenceMLAPanel As System.Windows.Forms.Panel
    Friend WithEvents MM_Method_ReferenceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents mnbSelectReferences As TD.SandBar.ButtonItem

End Class
End Namespace
