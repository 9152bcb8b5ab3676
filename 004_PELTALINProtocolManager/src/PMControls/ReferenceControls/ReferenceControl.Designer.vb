Namespace PMControls.ReferenceControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReferenceControl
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
        Me.dtgReference = New System.Windows.Forms.DataGridView()
        Me.tbrBooks = New TD.SandBar.ToolBar()
        Me.mnbReferenceNew = New TD.SandBar.ButtonItem()
        Me.mnbReferenceEdit = New TD.SandBar.ButtonItem()
        Me.mnbReferenceDelete = New TD.SandBar.ButtonItem()
        Me.mnbReferenceProperties = New TD.SandBar.ButtonItem()
        Me.ctmReferences = New TD.SandBar.ContextMenuBarItem()
        Me.cmbReferenceNew = New TD.SandBar.MenuButtonItem()
        Me.cmbReferenceEdit = New TD.SandBar.MenuButtonItem()
        Me.cmbReferenceDelete = New TD.SandBar.MenuButtonItem()
        Me.cmbReferenceProperties = New TD.SandBar.MenuButtonItem()
        CType(Me.dtgReference, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtgReference
        '
        Me.dtgReference.AllowUserToAddRows = False
        Me.dtgReference.AllowUserToDeleteRows = False
        Me.dtgReference.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dtgReference.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgReference.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgReference.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dtgReference.Location = New System.Drawing.Point(0, 21)
        Me.dtgReference.Name = "dtgReference"
        Me.dtgReference.ReadOnly = True
        Me.dtgReference.RowHeadersVisible = False
        Me.dtgReference.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgReference.Size = New System.Drawing.Size(476, 207)
        Me.dtgReference.TabIndex = 3
        '
        'tbrBooks
        '
        Me.tbrBooks.Guid = New System.Guid("f8e58df6-cf5b-4c21-901c-2ae7d958a8b9")
        Me.tbrBooks.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.mnbReferenceNew, Me.mnbReferenceEdit, Me.mnbReferenceDelete, Me.mnbReferenceProperties, Me.ctmReferences})
        Me.tbrBooks.Location = New System.Drawing.Point(0, 0)
        Me.tbrBooks.Name = "tbrBooks"
        Me.tbrBooks.Renderer = New TD.SandBar.WhidbeyRenderer()
        Me.tbrBooks.Size = New System.Drawing.Size(476, 21)
        Me.tbrBooks.TabIndex = 2
        Me.tbrBooks.Text = "Book Tools"
        '
        'mnbReferenceNew
        '
        Me.mnbReferenceNew.Text = "New"
        '
        'mnbReferenceEdit
        '
        Me.mnbReferenceEdit.Text = "Edit"
        '
        'mnbReferenceDelete
        '
        Me.mnbReferenceDelete.BeginGroup = True
        Me.mnbReferenceDelete.Text = "Delete"
        '
        'mnbReferenceProperties
        '
        Me.mnbReferenceProperties.BeginGroup = True
        Me.mnbReferenceProperties.Text = "Properties"
        '
        'ctmReferences
        '
        Me.ctmReferences.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.cmbReferenceNew, Me.cmbReferenceEdit, Me.cmbReferenceDelete, Me.cmbReferenceProperties})
        '
        'cmbReferenceNew
        '
        Me.cmbReferenceNew.Text = "New"
        '
        'cmbReferenceEdit
        '
        Me.cmbReferenceEdit.Text = "Edit"
        '
        'cmbReferenceDelete
        '
        Me.cmbReferenceDelete.BeginGroup = True
        Me.cmbReferenceDelete.Text = "Delete"
        '
        'cmbReferenceProperties
        '
        Me.cmbReferenceProperties.BeginGroup = True
        Me.cmbReferenceProperties.Text = "Properties"
        '
        'ReferenceControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dtgReference)
        Me.Controls.Add(Me.tbrBooks)
        Me.Name = "ReferenceControl"
        Me.Size = New System.Drawing.Size(476, 228)
        CType(Me.dtgReference, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgReference As System.Windows.Forms.DataGridView
    Friend WithEvents cmbReferenceNew As TD.SandBar.MenuButtonItem
    Friend WithEvents cmbReferenceEdit As TD.SandBar.MenuButtonItem
    Friend WithEvents cmbReferenceDelete As TD.SandBar.MenuButtonItem
    Friend WithEvents cmbReferenceProperties As TD.SandBar.MenuButtonItem
    Private WithEvents tbrBooks As TD.SandBar.ToolBar
    Private WithEvents mnbReferenceNew As TD.SandBar.ButtonItem
    Private WithEvents mnbReferenceEdit As TD.SandBar.ButtonItem
    Private WithEvents mnbReferenceDelete As TD.SandBar.ButtonItem
    Private WithEvents mnbReferenceProperties As TD.SandBar.ButtonItem
    Private WithEvents ctmReferences As TD.SandBar.ContextMenuBarItem
End Class
End Namespace
