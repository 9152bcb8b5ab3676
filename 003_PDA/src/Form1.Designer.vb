<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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
        Me.btnChangeAdminUnit = New System.Windows.Forms.Button
        Me.lblAdminUnit = New System.Windows.Forms.Label
        Me.txtAdminUnit = New System.Windows.Forms.Label
        Me.txtPDAVersion = New System.Windows.Forms.Label
        Me.lblPdaVersion = New System.Windows.Forms.Label
        Me.txtAdminUnitVersion = New System.Windows.Forms.Label
        Me.lblAdminUnitVersion = New System.Windows.Forms.Label
        Me.btnDataEntry = New System.Windows.Forms.Button
        Me.lstAdministrativeUnits = New System.Windows.Forms.ListView
        Me.RegistrationUnitName = New System.Windows.Forms.ColumnHeader
        Me.RegistrationUnitComments = New System.Windows.Forms.ColumnHeader
        Me.UV1 = New System.Windows.Forms.ColumnHeader
        Me.UV2 = New System.Windows.Forms.ColumnHeader
        Me.UV3 = New System.Windows.Forms.ColumnHeader
        Me.SchemaVersion = New System.Windows.Forms.ColumnHeader
        Me.SuspendLayout()
        '
        'btnChangeAdminUnit
        '
        Me.btnChangeAdminUnit.Location = New System.Drawing.Point(3, 87)
        Me.btnChangeAdminUnit.Name = "btnChangeAdminUnit"
        Me.btnChangeAdminUnit.Size = New System.Drawing.Size(229, 20)
        Me.btnChangeAdminUnit.TabIndex = 0
        Me.btnChangeAdminUnit.Text = "Change Administrative Unit"
        Me.btnChangeAdminUnit.Visible = False
        '
        'lblAdminUnit
        '
        Me.lblAdminUnit.Location = New System.Drawing.Point(0, 0)
        Me.lblAdminUnit.Name = "lblAdminUnit"
        Me.lblAdminUnit.Size = New System.Drawing.Size(115, 32)
        Me.lblAdminUnit.Text = "Current Administrative Unit:"
        '
        'txtAdminUnit
        '
        Me.txtAdminUnit.Location = New System.Drawing.Point(132, 0)
        Me.txtAdminUnit.Name = "txtAdminUnit"
        Me.txtAdminUnit.Size = New System.Drawing.Size(100, 20)
        '
        'txtPDAVersion
        '
        Me.txtPDAVersion.Location = New System.Drawing.Point(132, 32)
        Me.txtPDAVersion.Name = "txtPDAVersion"
        Me.txtPDAVersion.Size = New System.Drawing.Size(100, 20)
        '
        'lblPdaVersion
        '
        Me.lblPdaVersion.Location = New System.Drawing.Point(0, 32)
        Me.lblPdaVersion.Name = "lblPdaVersion"
        Me.lblPdaVersion.Size = New System.Drawing.Size(115, 20)
        Me.lblPdaVersion.Text = "PELTALIN PDA Version"
        '
        'txtAdminUnitVersion
        '
        Me.txtAdminUnitVersion.Location = New System.Drawing.Point(132, 52)
        Me.txtAdminUnitVersion.Name = "txtAdminUnitVersion"
        Me.txtAdminUnitVersion.Size = New System.Drawing.Size(100, 20)
        '
        'lblAdminUnitVersion
        '
        Me.lblAdminUnitVersion.Location = New System.Drawing.Point(0, 52)
        Me.lblAdminUnitVersion.Name = "lblAdminUnitVersion"
        Me.lblAdminUnitVersion.Size = New System.Drawing.Size(115, 32)
        Me.lblAdminUnitVersion.Text = "Administrative Unit Version:"
        '
        'btnDataEntry
        '
        Me.btnDataEntry.Location = New System.Drawing.Point(3, 113)
        Me.btnDataEntry.Name = "btnDataEntry"
        Me.btnDataEntry.Size = New System.Drawing.Size(229, 23)
        Me.btnDataEntry.TabIndex = 10
        Me.btnDataEntry.Text = "Data Entry"
        '
        'lstAdministrativeUnits
        '
        Me.lstAdministrativeUnits.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lstAdministrativeUnits.Columns.Add(Me.RegistrationUnitName)
        Me.lstAdministrativeUnits.Columns.Add(Me.RegistrationUnitComments)
        Me.lstAdministrativeUnits.Columns.Add(Me.UV1)
        Me.lstAdministrativeUnits.Columns.Add(Me.UV2)
        Me.lstAdministrativeUnits.Columns.Add(Me.UV3)
        Me.lstAdministrativeUnits.Columns.Add(Me.SchemaVersion)
        Me.lstAdministrativeUnits.FullRowSelect = True
        Me.lstAdministrativeUnits.Location = New System.Drawing.Point(3, 139)
        Me.lstAdministrativeUnits.Name = "lstAdministrativeUnits"
        Me.lstAdministrativeUnits.Size = New System.Drawing.Size(229, 152)
        Me.lstAdministrativeUnits.TabIndex = 24
        Me.lstAdministrativeUnits.View = System.Windows.Forms.View.Details
        '
        'RegistrationUnitName
        '
        Me.RegistrationUnitName.Text = "Name"
        Me.RegistrationUnitName.Width = 147
        '
        'RegistrationUnitComments
        '
        Me.RegistrationUnitComments.Text = "Comments"
        Me.RegistrationUnitComments.Width = 137
        '
        'UV1
        '
        Me.UV1.Text = "UV1"
        Me.UV1.Width = 60
        '
        'UV2
        '
        Me.UV2.Text = "UV2"
        Me.UV2.Width = 60
        '
        'UV3
        '
        Me.UV3.Text = "UV3"
        Me.UV3.Width = 60
        '
        'SchemaVersion
        '
        Me.SchemaVersion.Text = "Version"
        Me.SchemaVersion.Width = 60
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.lstAdministrativeUnits)
        Me.Controls.Add(Me.btnDataEntry)
        Me.Controls.Add(Me.txtAdminUnitVersion)
        Me.Controls.Add(Me.lblAdminUnitVersion)
        Me.Controls.Add(Me.txtPDAVersion)
        Me.Controls.Add(Me.lblPdaVersion)
        Me.Controls.Add(Me.txtAdminUnit)
        Me.Controls.Add(Me.lblAdminUnit)
        Me.Controls.Add(Me.btnChangeAdminUnit)
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "PELTALIN PDA"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnChangeAdminUnit As System.Windows.Forms.Button
    Friend WithEvents lblAdminUnit As System.Windows.Forms.Label
    Friend WithEvents txtAdminUnit As System.Windows.Forms.Label
    Friend WithEvents txtPDAVersion As System.Windows.Forms.Label
    Friend WithEvents lblPdaVersion As System.Windows.Forms.Label
    Friend WithEvents txtAdminUnitVersion As System.Windows.Forms.Label
    Friend WithEvents lblAdminUnitVersion As System.Windows.Forms.Label
    Friend WithEvents btnDataEntry As System.Windows.Forms.Button
    Friend WithEvents lstAdministrativeUnits As System.Windows.Forms.ListView
    Friend WithEvents RegistrationUnitName As System.Windows.Forms.ColumnHeader
    Friend WithEvents RegistrationUnitComments As System.Windows.Forms.ColumnHeader
    Friend WithEvents UV1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents UV2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents UV3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SchemaVersion As System.Windows.Forms.ColumnHeader

End Class
