Namespace PMForms.Organization
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Organization_Properties
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Organization_Properties))
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.txtOrganizationName = New System.Windows.Forms.TextBox
        Me.OrganizationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblOrganizationGroup = New System.Windows.Forms.Label
        Me.lblOrganizationName = New System.Windows.Forms.Label
        Me.txtOrganizationGroup = New System.Windows.Forms.TextBox
        Me.OrganizationGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.OrganizationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.OrganizationGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDescription
        '
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescription.Location = New System.Drawing.Point(0, 40)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(325, 327)
        Me.txtDescription.TabIndex = 2
        '
        'txtOrganizationName
        '
        Me.txtOrganizationName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtOrganizationName.Location = New System.Drawing.Point(0, 0)
        Me.txtOrganizationName.Name = "txtOrganizationName"
        Me.txtOrganizationName.ReadOnly = True
        Me.txtOrganizationName.Size = New System.Drawing.Size(325, 20)
        Me.txtOrganizationName.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblOrganizationGroup)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblOrganizationName)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtDescription)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtOrganizationGroup)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtOrganizationName)
        Me.SplitContainer1.Size = New System.Drawing.Size(493, 367)
        Me.SplitContainer1.SplitterDistance = 164
        Me.SplitContainer1.TabIndex = 28
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Location = New System.Drawing.Point(0, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Description:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOrganizationGroup
        '
        Me.lblOrganizationGroup.BackColor = System.Drawing.SystemColors.Control
        Me.lblOrganizationGroup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOrganizationGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblOrganizationGroup.Location = New System.Drawing.Point(0, 20)
        Me.lblOrganizationGroup.Name = "lblOrganizationGroup"
        Me.lblOrganizationGroup.Size = New System.Drawing.Size(164, 20)
        Me.lblOrganizationGroup.TabIndex = 1
        Me.lblOrganizationGroup.Text = "Organization Group:"
        Me.lblOrganizationGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOrganizationName
        '
        Me.lblOrganizationName.BackColor = System.Drawing.SystemColors.Control
        Me.lblOrganizationName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOrganizationName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblOrganizationName.Location = New System.Drawing.Point(0, 0)
        Me.lblOrganizationName.Name = "lblOrganizationName"
        Me.lblOrganizationName.Size = New System.Drawing.Size(164, 20)
        Me.lblOrganizationName.TabIndex = 0
        Me.lblOrganizationName.Text = "Organization Name:"
        Me.lblOrganizationName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOrganizationGroup
        '
        Me.txtOrganizationGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtOrganizationGroup.Location = New System.Drawing.Point(0, 20)
        Me.txtOrganizationGroup.Name = "txtOrganizationGroup"
        Me.txtOrganizationGroup.ReadOnly = True
        Me.txtOrganizationGroup.Size = New System.Drawing.Size(325, 20)
        Me.txtOrganizationGroup.TabIndex = 1
        '
        'Organization_Properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(493, 367)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Organization_Properties"
        Me.Text = "Organization Properties"
        CType(Me.OrganizationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.OrganizationGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtOrganizationName As System.Windows.Forms.TextBox
    Friend WithEvents OrganizationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblOrganizationGroup As System.Windows.Forms.Label
    Friend WithEvents lblOrganizationName As System.Windows.Forms.Label
    Friend WithEvents txtOrganizationGroup As System.Windows.Forms.TextBox
    Friend WithEvents OrganizationGroupBindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
