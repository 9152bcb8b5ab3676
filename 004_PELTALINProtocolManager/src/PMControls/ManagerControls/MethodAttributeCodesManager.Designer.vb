Imports PELTALIN.ProtocolManager.PMUtils

Namespace PMControls.ManagerControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
 Partial Class MethodAttributeCodesManager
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
    Me.tbrMethodAttributeCodes = New TD.SandBar.ToolBar
    Me.mndOrderCodes = New TD.SandBar.DropDownMenuItem
    Me.mnbOrderByText = New TD.SandBar.MenuButtonItem
    Me.mnbOrderByCode = New TD.SandBar.MenuButtonItem
    Me.mnbMoveCodeDown = New TD.SandBar.MenuButtonItem
    Me.mnbMoveCodeUp = New TD.SandBar.MenuButtonItem
    Me.dtgMethodAttributeCodes = New System.Windows.Forms.DataGridView
    Me.MethodAttributeCodeErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
    Me.MethodAttributeCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    CType(Me.dtgMethodAttributeCodes, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MethodAttributeCodeErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MethodAttributeCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'tbrMethodAttributeCodes
    '
    Me.tbrMethodAttributeCodes.Guid = New System.Guid("37e21773-6d03-43f0-a074-a763465183ad")
    Me.tbrMethodAttributeCodes.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mndOrderCodes})
    Me.tbrMethodAttributeCodes.Location = New System.Drawing.Point(0, 0)
    Me.tbrMethodAttributeCodes.Name = "tbrMethodAttributeCodes"
    Me.tbrMethodAttributeCodes.Renderer = New TD.SandBar.WhidbeyRenderer
    Me.tbrMethodAttributeCodes.Size = New System.Drawing.Size(371, 21)
    Me.tbrMethodAttributeCodes.TabIndex = 0
    Me.tbrMethodAttributeCodes.Text = ""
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
    'dtgMethodAttributeCodes
    '
    Me.dtgMethodAttributeCodes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dtgMethodAttributeCodes.Dock = System.Windows.Forms.DockStyle.Fill
    Me.dtgMethodAttributeCodes.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
    Me.dtgMethodAttributeCodes.Location = New System.Drawing.Point(0, 21)
    Me.dtgMethodAttributeCodes.MultiSelect = False
    Me.dtgMethodAttributeCodes.Name = "dtgMethodAttributeCodes"
    Me.dtgMethodAttributeCodes.Size = New System.Drawing.Size(371, 129)
    Me.dtgMethodAttributeCodes.TabIndex = 1
    '
    'MethodAttributeCodeErrorProvider
    '
    Me.MethodAttributeCodeErrorProvider.ContainerControl = Me
    '
    'MethodAttributeCodesManager
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.dtgMethodAttributeCodes)
    Me.Controls.Add(Me.tbrMethodAttributeCodes)
    Me.Name = "MethodAttributeCodesManager"
    Me.Size = New System.Drawing.Size(371, 150)
    CType(Me.dtgMethodAttributeCodes, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MethodAttributeCodeErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MethodAttributeCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents tbrMethodAttributeCodes As TD.SandBar.ToolBar
  Friend WithEvents dtgMethodAttributeCodes As System.Windows.Forms.DataGridView
  Friend WithEvents MethodAttributeCodeErrorProvider As System.Windows.Forms.ErrorProvider
  Friend WithEvents MethodAttributeCodeBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents mndOrderCodes As TD.SandBar.DropDownMenuItem
  Friend WithEvents mnbOrderByText As TD.SandBar.MenuButtonItem
  Friend WithEvents mnbMoveCodeDown As TD.SandBar.MenuButtonItem
  Friend WithEvents mnbMoveCodeUp As TD.SandBar.MenuButtonItem
  Friend WithEvents mnbOrderByCode As TD.SandBar.MenuButtonItem
End Class
End Namespace
