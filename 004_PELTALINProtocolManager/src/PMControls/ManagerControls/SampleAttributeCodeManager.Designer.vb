Namespace PMControls.ManagerControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SampleAttributeCodeManager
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
        Me.components = New System.ComponentModel.Container()
        Me.tbrSampleAttributeCode = New TD.SandBar.ToolBar()
        Me.mndOrderCodes = New TD.SandBar.DropDownMenuItem()
        Me.mnbOrderByText = New TD.SandBar.MenuButtonItem()
        Me.mnbOrderByCode = New TD.SandBar.MenuButtonItem()
        Me.mnbMoveCodeDown = New TD.SandBar.MenuButtonItem()
        Me.mnbMoveCodeUp = New TD.SandBar.MenuButtonItem()
        Me.dtgSampleAttributeCodes = New System.Windows.Forms.DataGridView()
        Me.SampleAttributeCodeErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SampleAttributeCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtgSampleAttributeCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SampleAttributeCodeErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SampleAttributeCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbrSampleAttributeCode
        '
        Me.tbrSampleAttributeCode.Guid = New System.Guid("3698fc11-cdb4-4c29-aef2-4090d220a76e")
        Me.tbrSampleAttributeCode.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mndOrderCodes})
        Me.tbrSampleAttributeCode.Location = New System.Drawing.Point(0, 0)
        Me.tbrSampleAttributeCode.Name = "tbrSampleAttributeCode"
        Me.tbrSampleAttributeCode.Renderer = New TD.SandBar.WhidbeyRenderer()
        Me.tbrSampleAttributeCode.Size = New System.Drawing.Size(300, 21)
        Me.tbrSampleAttributeCode.TabIndex = 0
        Me.tbrSampleAttributeCode.Text = ""
        '
        'mndOrderCodes
        '
        Me.mndOrderCodes.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbOrderByText, Me.mnbOrderByCode, Me.mnbMoveCodeDown, Me.mnbMoveCodeUp})
        Me.mndOrderCodes.Text = "Order Codes"
        '
        'mnbOrderByText
        '
        Me.mnbOrderByText.Text = "Order by Text"
        '
        'mnbOrderByCode
        '
        Me.mnbOrderByCode.Text = "Order by Code"
        '
        'mnbMoveCodeDown
        '
        Me.mnbMoveCodeDown.Text = "Move Code Down"
        '
        'mnbMoveCodeUp
        '
        Me.mnbMoveCodeUp.Text = "MoveCodeUp"
        '
        'dtgSampleAttributeCodes
        '
        Me.dtgSampleAttributeCodes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgSampleAttributeCodes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgSampleAttributeCodes.Location = New System.Drawing.Point(0, 21)
        Me.dtgSampleAttributeCodes.MultiSelect = False
        Me.dtgSampleAttributeCodes.Name = "dtgSampleAttributeCodes"
        Me.dtgSampleAttributeCodes.Size = New System.Drawing.Size(300, 129)
        Me.dtgSampleAttributeCodes.TabIndex = 1
        '
        'SampleAttributeCodeErrorProvider
        '
        Me.SampleAttributeCodeErrorProvider.ContainerControl = Me
        Me.SampleAttributeCodeErrorProvider.DataSource = Me.SampleAttributeCodeBindingSource
        '
        'SampleAttributeCodeManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dtgSampleAttributeCodes)
        Me.Controls.Add(Me.tbrSampleAttributeCode)
        Me.Name = "SampleAttributeCodeManager"
        Me.Size = New System.Drawing.Size(300, 150)
        CType(Me.dtgSampleAttributeCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SampleAttributeCodeErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SampleAttributeCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbrSampleAttributeCode As TD.SandBar.ToolBar
    Friend WithEvents dtgSampleAttributeCodes As System.Windows.Forms.DataGridView
    Friend WithEvents mndOrderCodes As TD.SandBar.DropDownMenuItem
    Friend WithEvents mnbOrderByText As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMoveCodeDown As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbMoveCodeUp As TD.SandBar.MenuButtonItem
    Friend WithEvents mnbOrderByCode As TD.SandBar.MenuButtonItem
    Friend WithEvents SampleAttributeCodeErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents SampleAttributeCodeBindingSource As System.Windows.Forms.BindingSource

End Class
End Namespace
