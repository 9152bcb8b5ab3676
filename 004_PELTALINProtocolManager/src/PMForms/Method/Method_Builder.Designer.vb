Namespace PMForms.Method
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Method_Builder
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MethodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MethodErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.gbxMethodInfo = New System.Windows.Forms.GroupBox
        Me.pnlName = New System.Windows.Forms.Panel
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.pnlShape = New System.Windows.Forms.Panel
        Me.cboShape = New System.Windows.Forms.ComboBox
        Me.lblShape = New System.Windows.Forms.Label
        Me.pnlUnitSystem = New System.Windows.Forms.Panel
        Me.txtUnitSystem = New System.Windows.Forms.TextBox
        Me.lblUnitSystem = New System.Windows.Forms.Label
        Me.pnlSingleRecord = New System.Windows.Forms.Panel
        Me.chkSingleRecord = New System.Windows.Forms.CheckBox
        Me.lblSingleRecord = New System.Windows.Forms.Label
        Me.tbcMethodProperties = New System.Windows.Forms.TabControl
        Me.tabDescription = New System.Windows.Forms.TabPage
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.tabMethodAttributes = New System.Windows.Forms.TabPage
        Me.pmcMethodAttributeManager = New PELTALIN.ProtocolManager.PMControls.ManagerControls.MethodAttributeManager
        Me.tabSampleAttributes = New System.Windows.Forms.TabPage
        Me.pmcSampleAttributeManager = New PELTALIN.ProtocolManager.PMControls.ManagerControls.SampleAttributeManager
        Me.tabOrganizations = New System.Windows.Forms.TabPage
        Me.pmcOrganizationSelector = New PELTALIN.ProtocolManager.PMControls.OrganizationControls.OrganizationSelector
        Me.tabReferences = New System.Windows.Forms.TabPage
        Me.pmcMethodReferenceManager = New PELTALIN.ProtocolManager.PMControls.ManagerControls.MethodReferenceManager
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(524, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 460)
        '
        'MethodErrorProvider
        '
        Me.MethodErrorProvider.ContainerControl = Me
        '
        'gbxMethodInfo
        '
        Me.gbxMethodInfo.Controls.Add(Me.pnlSingleRecord)
        Me.gbxMethodInfo.Controls.Add(Me.pnlUnitSystem)
        Me.gbxMethodInfo.Controls.Add(Me.pnlShape)
        Me.gbxMethodInfo.Controls.Add(Me.pnlName)
        Me.gbxMethodInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxMethodInfo.Name = "gbxMethodInfo"
        Me.gbxMethodInfo.Size = New System.Drawing.Size(524, 123)
        Me.gbxMethodInfo.TabIndex = 0
        Me.gbxMethodInfo.TabStop = False
        Me.gbxMethodInfo.Text = "Method Info"
        '
        'pnlName
        '
        Me.pnlName.Controls.Add(Me.txtName)
        Me.pnlName.Controls.Add(Me.lblName)
        Me.pnlName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlName.Name = "pnlName"
        Me.pnlName.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlName.Size = New System.Drawing.Size(518, 25)
        Me.pnlName.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(94, 19)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Method Name:"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlShape
        '
        Me.pnlShape.Controls.Add(Me.cboShape)
        Me.pnlShape.Controls.Add(Me.lblShape)
        Me.pnlShape.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlShape.Name = "pnlShape"
        Me.pnlShape.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlShape.Size = New System.Drawing.Size(518, 25)
        Me.pnlShape.TabIndex = 1
        '
        'cboShape
        '
        Me.cboShape.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShape.Name = "cboShape"
        Me.cboShape.TabIndex = 1
        '
        'lblShape
        '
        Me.lblShape.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblShape.Name = "lblShape"
        Me.lblShape.Size = New System.Drawing.Size(94, 19)
        Me.lblShape.TabIndex = 0
        Me.lblShape.Text = "Shape:"
        Me.lblShape.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlUnitSystem
        '
        Me.pnlUnitSystem.Controls.Add(Me.txtUnitSystem)
        Me.pnlUnitSystem.Controls.Add(Me.lblUnitSystem)
        Me.pnlUnitSystem.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlUnitSystem.Name = "pnlUnitSystem"
        Me.pnlUnitSystem.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlUnitSystem.Size = New System.Drawing.Size(518, 25)
        Me.pnlUnitSystem.TabIndex = 2
        '
        'txtUnitSystem
        '
        Me.txtUnitSystem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUnitSystem.MaxLength = 50
        Me.txtUnitSystem.Name = "txtUnitSystem"
        Me.txtUnitSystem.TabIndex = 1
        '
        'lblUnitSystem
        '
        Me.lblUnitSystem.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblUnitSystem.Name = "lblUnitSystem"
        Me.lblUnitSystem.Size = New System.Drawing.Size(94, 19)
        Me.lblUnitSystem.TabIndex = 0
        Me.lblUnitSystem.Text = "Unit System:"
        Me.lblUnitSystem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlSingleRecord
        '
        Me.pnlSingleRecord.Controls.Add(Me.chkSingleRecord)
        Me.pnlSingleRecord.Controls.Add(Me.lblSingleRecord)
        Me.pnlSingleRecord.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSingleRecord.Name = "pnlSingleRecord"
        Me.pnlSingleRecord.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlSingleRecord.Size = New System.Drawing.Size(518, 25)
        Me.pnlSingleRecord.TabIndex = 3
        '
        'chkSingleRecord
        '
        Me.chkSingleRecord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkSingleRecord.Name = "chkSingleRecord"
        Me.chkSingleRecord.TabIndex = 1
        '
        'lblSingleRecord
        '
        Me.lblSingleRecord.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblSingleRecord.Name = "lblSingleRecord"
        Me.lblSingleRecord.Size = New System.Drawing.Size(94, 19)
        Me.lblSingleRecord.TabIndex = 0
        Me.lblSingleRecord.Text = "Single Record:"
        Me.lblSingleRecord.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbcMethodProperties
        '
        Me.tbcMethodProperties.Controls.Add(Me.tabDescription)
        Me.tbcMethodProperties.Controls.Add(Me.tabMethodAttributes)
        Me.tbcMethodProperties.Controls.Add(Me.tabSampleAttributes)
        Me.tbcMethodProperties.Controls.Add(Me.tabOrganizations)
        Me.tbcMethodProperties.Controls.Add(Me.tabReferences)
        Me.tbcMethodProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcMethodProperties.Name = "tbcMethodProperties"
        Me.tbcMethodProperties.SelectedIndex = 0
        Me.tbcMethodProperties.TabIndex = 1
        '
        'tabDescription
        '
        Me.tabDescription.Controls.Add(Me.txtDescription)
        Me.tabDescription.Name = "tabDescription"
        Me.tabDescription.TabIndex = 0
        Me.tabDescription.Text = "Description"
        Me.tabDescription.UseVisualStyleBackColor = True
        '
        'txtDescription
        '
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescription.MaxLength = 4000
        Me.txtDescription.Multiline = True
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.TabIndex = 0
        '
        'tabMethodAttributes
        '
        Me.tabMethodAttributes.Controls.Add(Me.pmcMethodAttributeManager)
        Me.tabMethodAttributes.Name = "tabMethodAttributes"
        Me.tabMethodAttributes.TabIndex = 1
        Me.tabMethodAttributes.Text = "Method Attributes"
        Me.tabMethodAttributes.UseVisualStyleBackColor = True
        '
        'pmcMethodAttributeManager
        '
        Me.pmcMethodAttributeManager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcMethodAttributeManager.Name = "pmcMethodAttributeManager"
        Me.pmcMethodAttributeManager.TabIndex = 0
        '
        'tabSampleAttributes
        '
        Me.tabSampleAttributes.Controls.Add(Me.pmcSampleAttributeManager)
        Me.tabSampleAttributes.Name = "tabSampleAttributes"
        Me.tabSampleAttributes.TabIndex = 2
        Me.tabSampleAttributes.Text = "Sample Attributes"
        Me.tabSampleAttributes.UseVisualStyleBackColor = True
        '
        'pmcSampleAttributeManager
        '
        Me.pmcSampleAttributeManager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcSampleAttributeManager.Name = "pmcSampleAttributeManager"
        Me.pmcSampleAttributeManager.TabIndex = 0
        '
        'tabOrganizations
        '
        Me.tabOrganizations.Controls.Add(Me.pmcOrganizationSelector)
        Me.tabOrganizations.Name = "tabOrganizations"
        Me.tabOrganizations.TabIndex = 3
        Me.tabOrganizations.Text = "Organizations"
        Me.tabOrganizations.UseVisualStyleBackColor = True
        '
        'pmcOrganizationSelector
        '
        Me.pmcOrganizationSelector.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcOrganizationSelector.Name = "pmcOrganizationSelector"
        Me.pmcOrganizationSelector.TabIndex = 0
        '
        'tabReferences
        '
        Me.tabReferences.Controls.Add(Me.pmcMethodReferenceManager)
        Me.tabReferences.Name = "tabReferences"
        Me.tabReferences.TabIndex = 4
        Me.tabReferences.Text = "References"
        Me.tabReferences.UseVisualStyleBackColor = True
        '
        'pmcMethodReferenceManager
        '
        Me.pmcMethodReferenceManager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcMethodReferenceManager.Name = "pmcMethodReferenceManager"
        Me.pmcMethodReferenceManager.TabIndex = 0
        '
        'Method_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 460)
        Me.Controls.Add(Me.tbcMethodProperties)
        Me.Controls.Add(Me.gbxMethodInfo)
        Me.MinimumSize = New System.Drawing.Size(540, 360)
        Me.Name = "Method_Builder"
        Me.SaveButton = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Method Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.gbxMethodInfo, 0)
        Me.Controls.SetChildIndex(Me.tbcMethodProperties, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MethodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MethodErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents gbxMethodInfo As System.Windows.Forms.GroupBox
    Friend WithEvents pnlName As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents pnlShape As System.Windows.Forms.Panel
    Friend WithEvents cboShape As System.Windows.Forms.ComboBox
    Friend WithEvents lblShape As System.Windows.Forms.Label
    Friend WithEvents pnlUnitSystem As System.Windows.Forms.Panel
    Friend WithEvents txtUnitSystem As System.Windows.Forms.TextBox
    Friend WithEvents lblUnitSystem As System.Windows.Forms.Label
    Friend WithEvents pnlSingleRecord As System.Windows.Forms.Panel
    Friend WithEvents chkSingleRecord As System.Windows.Forms.CheckBox
    Friend WithEvents lblSingleRecord As System.Windows.Forms.Label
    Friend WithEvents tbcMethodProperties As System.Windows.Forms.TabControl
    Friend WithEvents tabDescription As System.Windows.Forms.TabPage
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents tabMethodAttributes As System.Windows.Forms.TabPage
    Friend WithEvents pmcMethodAttributeManager As PELTALIN.ProtocolManager.PMControls.ManagerControls.MethodAttributeManager
    Friend WithEvents tabSampleAttributes As System.Windows.Forms.TabPage
    Friend WithEvents pmcSampleAttributeManager As PELTALIN.ProtocolManager.PMControls.ManagerControls.SampleAttributeManager
    Friend WithEvents tabOrganizations As System.Windows.Forms.TabPage
    Friend WithEvents pmcOrganizationSelector As PELTALIN.ProtocolManager.PMControls.OrganizationControls.OrganizationSelector
    Friend WithEvents tabReferences As System.Windows.Forms.TabPage
    Friend WithEvents pmcMethodReferenceManager As PELTALIN.ProtocolManager.PMControls.ManagerControls.MethodReferenceManager

End Class
End Namespace
