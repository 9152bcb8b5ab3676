Namespace PMControls.OrganizationControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrganizationList
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.lstOrganizations = New System.Windows.Forms.ListBox
        Me.lblOrganizationGroup_Name = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lstOrganizations
        '
        Me.lstOrganizations.AllowDrop = True
        Me.lstOrganizations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstOrganizations.FormattingEnabled = True
        Me.lstOrganizations.IntegralHeight = False
        Me.lstOrganizations.Location = New System.Drawing.Point(0, 20)
        Me.lstOrganizations.Name = "lstOrganizations"
        Me.lstOrganizations.Size = New System.Drawing.Size(150, 267)
        Me.lstOrganizations.TabIndex = 0
        '
        'lblOrganizationGroup_Name
        '
        Me.lblOrganizationGroup_Name.AllowDrop = True
        Me.lblOrganizationGroup_Name.BackColor = System.Drawing.Color.White
        Me.lblOrganizationGroup_Name.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOrganizationGroup_Name.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblOrganizationGroup_Name.Location = New System.Drawing.Point(0, 0)
        Me.lblOrganizationGroup_Name.Name = "lblOrganizationGroup_Name"
        Me.lblOrganizationGroup_Name.Size = New System.Drawing.Size(150, 20)
        Me.lblOrganizationGroup_Name.TabIndex = 1
        Me.lblOrganizationGroup_Name.Text = "Organization Group Name"
        Me.lblOrganizationGroup_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OrganizationList
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lstOrganizations)
        Me.Controls.Add(Me.lblOrganizationGroup_Name)
        Me.Name = "OrganizationList"
        Me.Size = New System.Drawing.Size(150, 287)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstOrganizations As System.Windows.Forms.ListBox
    Friend WithEvents lblOrganizationGroup_Name As System.Windows.Forms.Label

End Class
End Namespace
