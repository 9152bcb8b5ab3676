Namespace PMForms.SampleAttribute
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SampleAttribute_Builder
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SampleAttribute_Builder))
        Me.gbxProperties = New System.Windows.Forms.GroupBox
        Me.tabcSampleAttribute = New System.Windows.Forms.TabControl
        Me.tabValueDefinition = New System.Windows.Forms.TabPage
        Me.spltValueDefinition = New System.Windows.Forms.SplitContainer
        Me.lblDataLevel = New System.Windows.Forms.Label
        Me.lblVisible = New System.Windows.Forms.Label
        Me.lblAllowNull = New System.Windows.Forms.Label
        Me.lblValueLength = New System.Windows.Forms.Label
        Me.lblValueMaximum = New System.Windows.Forms.Label
        Me.lblValueMinimum = New System.Windows.Forms.Label
        Me.lblValueDefault = New System.Windows.Forms.Label
        Me.lblLimitToList = New System.Windows.Forms.Label
        Me.lblReadOnly = New System.Windows.Forms.Label
        Me.lblPrecision = New System.Windows.Forms.Label
        Me.lblDataType = New System.Windows.Forms.Label
        Me.lblUnit = New System.Windows.Forms.Label
        Me.cboDataLevel = New System.Windows.Forms.ComboBox
        Me.chkVisible = New System.Windows.Forms.CheckBox
        Me.chkAllowNull = New System.Windows.Forms.CheckBox
        Me.nudValueLength = New System.Windows.Forms.NumericUpDown
        Me.mtbValueMaximum = New System.Windows.Forms.MaskedTextBox
        Me.mtbValueMinimum = New System.Windows.Forms.MaskedTextBox
        Me.mtbValueDefault = New System.Windows.Forms.MaskedTextBox
        Me.chkLimitToList = New System.Windows.Forms.CheckBox
        Me.chkReadOnly = New System.Windows.Forms.CheckBox
        Me.nudPrecision = New System.Windows.Forms.NumericUpDown
        Me.cboDataType = New System.Windows.Forms.ComboBox
        Me.cboUnit = New System.Windows.Forms.ComboBox
        Me.tabCodes = New System.Windows.Forms.TabPage
        Me.pmcSampleAttributeCodeManager = New PELTALIN.ProtocolManager.PMControls.ManagerControls.SampleAttributeCodeManager
        Me.tabCalculation = New System.Windows.Forms.TabPage
        Me.pmcCalculationManager = New PELTALIN.ProtocolManager.PMControls.ManagerControls.CalculationManager
        Me.tabDescription = New System.Windows.Forms.TabPage
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.ErrorImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.gbxInfo = New System.Windows.Forms.GroupBox
        Me.pnlSampleAttributeCaption = New System.Windows.Forms.Panel
        Me.txtCaption = New System.Windows.Forms.TextBox
        Me.lblCaption = New System.Windows.Forms.Label
        Me.pnlSampleAttributeName = New System.Windows.Forms.Panel
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.SampleAttributeErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SampleAttributeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbxProperties.SuspendLayout()
        Me.tabcSampleAttribute.SuspendLayout()
        Me.tabValueDefinition.SuspendLayout()
        Me.spltValueDefinition.Panel1.SuspendLayout()
        Me.spltValueDefinition.Panel2.SuspendLayout()
        Me.spltValueDefinition.SuspendLayout()
        CType(Me.nudValueLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPrecision, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCodes.SuspendLayout()
        Me.tabCalculation.SuspendLayout()
        Me.tabDescription.SuspendLayout()
        Me.gbxInfo.SuspendLayout()
        Me.pnlSampleAttributeCaption.SuspendLayout()
        Me.pnlSampleAttributeName.SuspendLayout()
        CType(Me.SampleAttributeErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SampleAttributeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(482, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 365)
        '
        'gbxProperties
        '
        Me.gbxProperties.Controls.Add(Me.tabcSampleAttribute)
        Me.gbxProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxProperties.Location = New System.Drawing.Point(0, 67)
        Me.gbxProperties.Name = "gbxProperties"
        Me.gbxProperties.Size = New System.Drawing.Size(482, 298)
        Me.gbxProperties.TabIndex = 1
        Me.gbxProperties.TabStop = False
        Me.gbxProperties.Text = "Sample Attribute Properties"
        '
        'tabcSampleAttribute
        '
        Me.tabcSampleAttribute.Controls.Add(Me.tabValueDefinition)
        Me.tabcSampleAttribute.Controls.Add(Me.tabCodes)
        Me.tabcSampleAttribute.Controls.Add(Me.tabCalculation)
        Me.tabcSampleAttribute.Controls.Add(Me.tabDescription)
        Me.tabcSampleAttribute.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcSampleAttribute.ImageList = Me.ErrorImageList
        Me.tabcSampleAttribute.ItemSize = New System.Drawing.Size(108, 22)
        Me.tabcSampleAttribute.Location = New System.Drawing.Point(3, 16)
        Me.tabcSampleAttribute.Multiline = True
        Me.tabcSampleAttribute.Name = "tabcSampleAttribute"
        Me.tabcSampleAttribute.SelectedIndex = 0
        Me.tabcSampleAttribute.ShowToolTips = True
        Me.tabcSampleAttribute.Size = New System.Drawing.Size(476, 279)
        Me.tabcSampleAttribute.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabcSampleAttribute.TabIndex = 0
        '
        'tabValueDefinition
        '
        Me.tabValueDefinition.AutoScroll = True
        Me.tabValueDefinition.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.tabValueDefinition.Controls.Add(Me.spltValueDefinition)
        Me.tabValueDefinition.ImageIndex = 1
        Me.tabValueDefinition.Location = New System.Drawing.Point(4, 26)
        Me.tabValueDefinition.Name = "tabValueDefinition"
        Me.tabValueDefinition.Size = New System.Drawing.Size(468, 249)
        Me.tabValueDefinition.TabIndex = 0
        Me.tabValueDefinition.Text = "Value Definition"
        Me.tabValueDefinition.UseVisualStyleBackColor = True
        '
        'spltValueDefinition
        '
        Me.spltValueDefinition.Dock = System.Windows.Forms.DockStyle.Top
        Me.spltValueDefinition.Location = New System.Drawing.Point(0, 0)
        Me.spltValueDefinition.Name = "spltValueDefinition"
        '
        'spltValueDefinition.Panel1
        '
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblDataLevel)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblVisible)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblAllowNull)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblValueLength)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblValueMaximum)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblValueMinimum)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblValueDefault)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblLimitToList)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblReadOnly)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblPrecision)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblDataType)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblUnit)
        Me.spltValueDefinition.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'spltValueDefinition.Panel2
        '
        Me.spltValueDefinition.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.spltValueDefinition.Panel2.Controls.Add(Me.cboDataLevel)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.chkVisible)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.chkAllowNull)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.nudValueLength)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.mtbValueMaximum)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.mtbValueMinimum)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.mtbValueDefault)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.chkLimitToList)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.chkReadOnly)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.nudPrecision)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.cboDataType)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.cboUnit)
        Me.spltValueDefinition.Panel2.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.spltValueDefinition.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spltValueDefinition.Size = New System.Drawing.Size(468, 249)
        Me.spltValueDefinition.SplitterDistance = 128
        Me.spltValueDefinition.TabIndex = 0
        '
        'lblDataLevel
        '
        Me.lblDataLevel.BackColor = System.Drawing.Color.White
        Me.lblDataLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataLevel.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDataLevel.Location = New System.Drawing.Point(0, 226)
        Me.lblDataLevel.Name = "lblDataLevel"
        Me.lblDataLevel.Size = New System.Drawing.Size(128, 21)
        Me.lblDataLevel.TabIndex = 10
        Me.lblDataLevel.Text = "Data Level:"
        Me.lblDataLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVisible
        '
        Me.lblVisible.BackColor = System.Drawing.Color.White
        Me.lblVisible.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVisible.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblVisible.Location = New System.Drawing.Point(0, 205)
        Me.lblVisible.Name = "lblVisible"
        Me.lblVisible.Size = New System.Drawing.Size(128, 21)
        Me.lblVisible.TabIndex = 9
        Me.lblVisible.Text = "Visible:"
        Me.lblVisible.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAllowNull
        '
        Me.lblAllowNull.BackColor = System.Drawing.Color.White
        Me.lblAllowNull.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAllowNull.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAllowNull.Location = New System.Drawing.Point(0, 184)
        Me.lblAllowNull.Name = "lblAllowNull"
        Me.lblAllowNull.Size = New System.Drawing.Size(128, 21)
        Me.lblAllowNull.TabIndex = 8
        Me.lblAllowNull.Text = "Allow Null:"
        Me.lblAllowNull.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValueLength
        '
        Me.lblValueLength.BackColor = System.Drawing.Color.White
        Me.lblValueLength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblValueLength.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblValueLength.Location = New System.Drawing.Point(0, 164)
        Me.lblValueLength.Name = "lblValueLength"
        Me.lblValueLength.Size = New System.Drawing.Size(128, 20)
        Me.lblValueLength.TabIndex = 7
        Me.lblValueLength.Text = "Value Length:"
        Me.lblValueLength.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValueMaximum
        '
        Me.lblValueMaximum.BackColor = System.Drawing.Color.White
        Me.lblValueMaximum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblValueMaximum.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblValueMaximum.Location = New System.Drawing.Point(0, 144)
        Me.lblValueMaximum.Name = "lblValueMaximum"
        Me.lblValueMaximum.Size = New System.Drawing.Size(128, 20)
        Me.lblValueMaximum.TabIndex = 6
        Me.lblValueMaximum.Text = "Maximum Value:"
        Me.lblValueMaximum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValueMinimum
        '
        Me.lblValueMinimum.BackColor = System.Drawing.Color.White
        Me.lblValueMinimum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblValueMinimum.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblValueMinimum.Location = New System.Drawing.Point(0, 124)
        Me.lblValueMinimum.Name = "lblValueMinimum"
        Me.lblValueMinimum.Size = New System.Drawing.Size(128, 20)
        Me.lblValueMinimum.TabIndex = 5
        Me.lblValueMinimum.Text = "Minimum Value:"
        Me.lblValueMinimum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValueDefault
        '
        Me.lblValueDefault.BackColor = System.Drawing.Color.White
        Me.lblValueDefault.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblValueDefault.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblValueDefault.Location = New System.Drawing.Point(0, 104)
        Me.lblValueDefault.Name = "lblValueDefault"
        Me.lblValueDefault.Size = New System.Drawing.Size(128, 20)
        Me.lblValueDefault.TabIndex = 4
        Me.lblValueDefault.Text = "Default Value:"
        Me.lblValueDefault.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLimitToList
        '
        Me.lblLimitToList.BackColor = System.Drawing.Color.White
        Me.lblLimitToList.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLimitToList.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLimitToList.Location = New System.Drawing.Point(0, 83)
        Me.lblLimitToList.Name = "lblLimitToList"
        Me.lblLimitToList.Size = New System.Drawing.Size(128, 21)
        Me.lblLimitToList.TabIndex = 12
        Me.lblLimitToList.Text = "Limit Codes to List:"
        Me.lblLimitToList.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblReadOnly
        '
        Me.lblReadOnly.BackColor = System.Drawing.Color.White
        Me.lblReadOnly.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblReadOnly.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblReadOnly.Location = New System.Drawing.Point(0, 62)
        Me.lblReadOnly.Name = "lblReadOnly"
        Me.lblReadOnly.Size = New System.Drawing.Size(128, 21)
        Me.lblReadOnly.TabIndex = 3
        Me.lblReadOnly.Text = "Read Only:"
        Me.lblReadOnly.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrecision
        '
        Me.lblPrecision.BackColor = System.Drawing.Color.White
        Me.lblPrecision.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPrecision.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPrecision.Location = New System.Drawing.Point(0, 42)
        Me.lblPrecision.Name = "lblPrecision"
        Me.lblPrecision.Size = New System.Drawing.Size(128, 20)
        Me.lblPrecision.TabIndex = 2
        Me.lblPrecision.Text = "Precision:"
        Me.lblPrecision.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDataType
        '
        Me.lblDataType.BackColor = System.Drawing.Color.White
        Me.lblDataType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataType.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDataType.Location = New System.Drawing.Point(0, 21)
        Me.lblDataType.Name = "lblDataType"
        Me.lblDataType.Size = New System.Drawing.Size(128, 21)
        Me.lblDataType.TabIndex = 1
        Me.lblDataType.Text = "Data Type:"
        Me.lblDataType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnit
        '
        Me.lblUnit.BackColor = System.Drawing.Color.White
        Me.lblUnit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUnit.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblUnit.Location = New System.Drawing.Point(0, 0)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(128, 21)
        Me.lblUnit.TabIndex = 0
        Me.lblUnit.Text = "Unit:"
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDataLevel
        '
        Me.cboDataLevel.Dock = System.Windows.Forms.DockStyle.Top
        Me.cboDataLevel.FormattingEnabled = True
        Me.cboDataLevel.Location = New System.Drawing.Point(0, 226)
        Me.cboDataLevel.Name = "cboDataLevel"
        Me.cboDataLevel.Size = New System.Drawing.Size(321, 21)
        Me.cboDataLevel.TabIndex = 10
        '
        'chkVisible
        '
        Me.chkVisible.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkVisible.Checked = True
        Me.chkVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVisible.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkVisible.Location = New System.Drawing.Point(0, 205)
        Me.chkVisible.Name = "chkVisible"
        Me.chkVisible.Size = New System.Drawing.Size(321, 21)
        Me.chkVisible.TabIndex = 9
        Me.chkVisible.Text = "True"
        Me.chkVisible.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkVisible.UseVisualStyleBackColor = True
        '
        'chkAllowNull
        '
        Me.chkAllowNull.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkAllowNull.Checked = True
        Me.chkAllowNull.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllowNull.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkAllowNull.Location = New System.Drawing.Point(0, 184)
        Me.chkAllowNull.Name = "chkAllowNull"
        Me.chkAllowNull.Size = New System.Drawing.Size(321, 21)
        Me.chkAllowNull.TabIndex = 8
        Me.chkAllowNull.Text = "True"
        Me.chkAllowNull.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAllowNull.UseVisualStyleBackColor = True
        '
        'nudValueLength
        '
        Me.nudValueLength.Dock = System.Windows.Forms.DockStyle.Top
        Me.nudValueLength.Location = New System.Drawing.Point(0, 164)
        Me.nudValueLength.Name = "nudValueLength"
        Me.nudValueLength.Size = New System.Drawing.Size(321, 20)
        Me.nudValueLength.TabIndex = 7
        '
        'mtbValueMaximum
        '
        Me.mtbValueMaximum.Dock = System.Windows.Forms.DockStyle.Top
        Me.mtbValueMaximum.Location = New System.Drawing.Point(0, 144)
        Me.mtbValueMaximum.Name = "mtbValueMaximum"
        Me.mtbValueMaximum.Size = New System.Drawing.Size(321, 20)
        Me.mtbValueMaximum.TabIndex = 6
        '
        'mtbValueMinimum
        '
        Me.mtbValueMinimum.Dock = System.Windows.Forms.DockStyle.Top
        Me.mtbValueMinimum.Location = New System.Drawing.Point(0, 124)
        Me.mtbValueMinimum.Name = "mtbValueMinimum"
        Me.mtbValueMinimum.Size = New System.Drawing.Size(321, 20)
        Me.mtbValueMinimum.TabIndex = 5
        '
        'mtbValueDefault
        '
        Me.mtbValueDefault.Dock = System.Windows.Forms.DockStyle.Top
        Me.mtbValueDefault.Location = New System.Drawing.Point(0, 104)
        Me.mtbValueDefault.Name = "mtbValueDefault"
        Me.mtbValueDefault.Size = New System.Drawing.Size(321, 20)
        Me.mtbValueDefault.TabIndex = 4
        '
        'chkLimitToList
        '
        Me.chkLimitToList.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkLimitToList.Checked = True
        Me.chkLimitToList.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLimitToList.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkLimitToList.Location = New System.Drawing.Point(0, 83)
        Me.chkLimitToList.Name = "chkLimitToList"
        Me.chkLimitToList.Size = New System.Drawing.Size(321, 21)
        Me.chkLimitToList.TabIndex = 12
        Me.chkLimitToList.Text = "True"
        Me.chkLimitToList.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkLimitToList.UseVisualStyleBackColor = True
        '
        'chkReadOnly
        '
        Me.chkReadOnly.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkReadOnly.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkReadOnly.Location = New System.Drawing.Point(0, 62)
        Me.chkReadOnly.Name = "chkReadOnly"
        Me.chkReadOnly.Size = New System.Drawing.Size(321, 21)
        Me.chkReadOnly.TabIndex = 3
        Me.chkReadOnly.Text = "False"
        Me.chkReadOnly.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkReadOnly.UseVisualStyleBackColor = True
        '
        'nudPrecision
        '
        Me.nudPrecision.Dock = System.Windows.Forms.DockStyle.Top
        Me.nudPrecision.Location = New System.Drawing.Point(0, 42)
        Me.nudPrecision.Name = "nudPrecision"
        Me.nudPrecision.Size = New System.Drawing.Size(321, 20)
        Me.nudPrecision.TabIndex = 2
        '
        'cboDataType
        '
        Me.cboDataType.Dock = System.Windows.Forms.DockStyle.Top
        Me.cboDataType.FormattingEnabled = True
        Me.cboDataType.Location = New System.Drawing.Point(0, 21)
        Me.cboDataType.Name = "cboDataType"
        Me.cboDataType.Size = New System.Drawing.Size(321, 21)
        Me.cboDataType.TabIndex = 1
        '
        'cboUnit
        '
        Me.cboUnit.Dock = System.Windows.Forms.DockStyle.Top
        Me.cboUnit.FormattingEnabled = True
        Me.cboUnit.Location = New System.Drawing.Point(0, 0)
        Me.cboUnit.Name = "cboUnit"
        Me.cboUnit.Size = New System.Drawing.Size(321, 21)
        Me.cboUnit.TabIndex = 0
        '
        'tabCodes
        '
        Me.tabCodes.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.tabCodes.Controls.Add(Me.pmcSampleAttributeCodeManager)
        Me.tabCodes.ImageIndex = 0
        Me.tabCodes.Location = New System.Drawing.Point(4, 26)
        Me.tabCodes.Name = "tabCodes"
        Me.tabCodes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCodes.Size = New System.Drawing.Size(468, 249)
        Me.tabCodes.TabIndex = 1
        Me.tabCodes.Text = "Codes"
        Me.tabCodes.UseVisualStyleBackColor = True
        '
        'pmcSampleAttributeCodeManager
        '
        Me.pmcSampleAttributeCodeManager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcSampleAttributeCodeManager.Location = New System.Drawing.Point(3, 3)
        Me.pmcSampleAttributeCodeManager.Name = "pmcSampleAttributeCodeManager"
        Me.pmcSampleAttributeCodeManager.Size = New System.Drawing.Size(462, 243)
        Me.pmcSampleAttributeCodeManager.TabIndex = 0
        '
        'tabCalculation
        '
        Me.tabCalculation.Controls.Add(Me.pmcCalculationManager)
        Me.tabCalculation.Location = New System.Drawing.Point(4, 26)
        Me.tabCalculation.Name = "tabCalculation"
        Me.tabCalculation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCalculation.Size = New System.Drawing.Size(468, 249)
        Me.tabCalculation.TabIndex = 3
        Me.tabCalculation.Text = "Calculation"
        Me.tabCalculation.UseVisualStyleBackColor = True
        '
        'pmcCalculationManager
        '
        Me.pmcCalculationManager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcCalculationManager.Location = New System.Drawing.Point(3, 3)
        Me.pmcCalculationManager.Name = "pmcCalculationManager"
        Me.pmcCalculationManager.Size = New System.Drawing.Size(462, 243)
        Me.pmcCalculationManager.TabIndex = 0
        '
        'tabDescription
        '
        Me.tabDescription.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.tabDescription.Controls.Add(Me.txtDescription)
        Me.tabDescription.ImageIndex = 0
        Me.tabDescription.Location = New System.Drawing.Point(4, 26)
        Me.tabDescription.Name = "tabDescription"
        Me.tabDescription.Size = New System.Drawing.Size(468, 249)
        Me.tabDescription.TabIndex = 2
        Me.tabDescription.Text = "Description"
        Me.tabDescription.UseVisualStyleBackColor = True
        '
        'txtDescription
        '
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescription.Location = New System.Drawing.Point(0, 0)
        Me.txtDescription.MaxLength = 4000
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(468, 249)
        Me.txtDescription.TabIndex = 0
        '
        'ErrorImageList
        '
        Me.ErrorImageList.ImageStream = CType(resources.GetObject("ErrorImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ErrorImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ErrorImageList.Images.SetKeyName(0, "TabEmpty.gif")
        Me.ErrorImageList.Images.SetKeyName(1, "TabContent.gif")
        Me.ErrorImageList.Images.SetKeyName(2, "TabContentError.gif")
        Me.ErrorImageList.Images.SetKeyName(3, "TabError.gif")
        '
        'gbxInfo
        '
        Me.gbxInfo.Controls.Add(Me.pnlSampleAttributeCaption)
        Me.gbxInfo.Controls.Add(Me.pnlSampleAttributeName)
        Me.gbxInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxInfo.Location = New System.Drawing.Point(0, 0)
        Me.gbxInfo.Name = "gbxInfo"
        Me.gbxInfo.Size = New System.Drawing.Size(482, 67)
        Me.gbxInfo.TabIndex = 0
        Me.gbxInfo.TabStop = False
        Me.gbxInfo.Text = "Sample Attribute Info"
        '
        'pnlSampleAttributeCaption
        '
        Me.pnlSampleAttributeCaption.Controls.Add(Me.txtCaption)
        Me.pnlSampleAttributeCaption.Controls.Add(Me.lblCaption)
        Me.pnlSampleAttributeCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSampleAttributeCaption.Location = New System.Drawing.Point(3, 41)
        Me.pnlSampleAttributeCaption.Name = "pnlSampleAttributeCaption"
        Me.pnlSampleAttributeCaption.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlSampleAttributeCaption.Size = New System.Drawing.Size(476, 25)
        Me.pnlSampleAttributeCaption.TabIndex = 1
        '
        'txtCaption
        '
        Me.txtCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCaption.Location = New System.Drawing.Point(73, 3)
        Me.txtCaption.MaxLength = 100
        Me.txtCaption.Name = "txtCaption"
        Me.txtCaption.Size = New System.Drawing.Size(388, 20)
        Me.txtCaption.TabIndex = 1
        '
        'lblCaption
        '
        Me.lblCaption.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblCaption.Location = New System.Drawing.Point(3, 3)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(70, 19)
        Me.lblCaption.TabIndex = 0
        Me.lblCaption.Text = "Caption:"
        Me.lblCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlSampleAttributeName
        '
        Me.pnlSampleAttributeName.Controls.Add(Me.txtName)
        Me.pnlSampleAttributeName.Controls.Add(Me.lblName)
        Me.pnlSampleAttributeName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSampleAttributeName.Location = New System.Drawing.Point(3, 16)
        Me.pnlSampleAttributeName.Name = "pnlSampleAttributeName"
        Me.pnlSampleAttributeName.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlSampleAttributeName.Size = New System.Drawing.Size(476, 25)
        Me.pnlSampleAttributeName.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.Location = New System.Drawing.Point(73, 3)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(388, 20)
        Me.txtName.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblName.Location = New System.Drawing.Point(3, 3)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(70, 19)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name:"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SampleAttributeErrorProvider
        '
        Me.SampleAttributeErrorProvider.ContainerControl = Me
        '
        'SampleAttribute_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 383)
        Me.Controls.Add(Me.gbxProperties)
        Me.Controls.Add(Me.gbxInfo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(579, 394)
        Me.Name = "SampleAttribute_Builder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sample Attribute Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.gbxInfo, 0)
        Me.Controls.SetChildIndex(Me.gbxProperties, 0)
        Me.gbxProperties.ResumeLayout(False)
        Me.tabcSampleAttribute.ResumeLayout(False)
        Me.tabValueDefinition.ResumeLayout(False)
        Me.spltValueDefinition.Panel1.ResumeLayout(False)
        Me.spltValueDefinition.Panel2.ResumeLayout(False)
        Me.spltValueDefinition.Panel2.PerformLayout()
        Me.spltValueDefinition.ResumeLayout(False)
        CType(Me.nudValueLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPrecision, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCodes.ResumeLayout(False)
        Me.tabCalculation.ResumeLayout(False)
        Me.tabDescription.ResumeLayout(False)
        Me.tabDescription.PerformLayout()
        Me.gbxInfo.ResumeLayout(False)
        Me.pnlSampleAttributeCaption.ResumeLayout(False)
        Me.pnlSampleAttributeCaption.PerformLayout()
        Me.pnlSampleAttributeName.ResumeLayout(False)
        Me.pnlSampleAttributeName.PerformLayout()
        CType(Me.SampleAttributeErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SampleAttributeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxProperties As System.Windows.Forms.GroupBox
    Friend WithEvents SampleAttributeErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents gbxInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblCaption As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtCaption As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents SampleAttributeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorImageList As System.Windows.Forms.ImageList
    Friend WithEvents pnlSampleAttributeCaption As System.Windows.Forms.Panel
    Friend WithEvents pnlSampleAttributeName As System.Windows.Forms.Panel
    Friend WithEvents tabcSampleAttribute As System.Windows.Forms.TabControl
    Friend WithEvents tabValueDefinition As System.Windows.Forms.TabPage
    Friend WithEvents spltValueDefinition As System.Windows.Forms.SplitContainer
    Friend WithEvents lblDataLevel As System.Windows.Forms.Label
    Friend WithEvents lblVisible As System.Windows.Forms.Label
    Friend WithEvents lblAllowNull As System.Windows.Forms.Label
    Friend WithEvents lblValueLength As System.Windows.Forms.Label
    Friend WithEvents lblValueMaximum As System.Windows.Forms.Label
    Friend WithEvents lblValueMinimum As System.Windows.Forms.Label
    Friend WithEvents lblValueDefault As System.Windows.Forms.Label
    Friend WithEvents lblLimitToList As System.Windows.Forms.Label
    Friend WithEvents lblReadOnly As System.Windows.Forms.Label
    Friend WithEvents lblPrecision As System.Windows.Forms.Label
    Friend WithEvents lblDataType As System.Windows.Forms.Label
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents cboDataLevel As System.Windows.Forms.ComboBox
    Friend WithEvents chkVisible As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowNull As System.Windows.Forms.CheckBox
    Friend WithEvents nudValueLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents mtbValueMaximum As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbValueMinimum As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbValueDefault As System.Windows.Forms.MaskedTextBox
    Friend WithEvents chkLimitToList As System.Windows.Forms.CheckBox
    Friend WithEvents chkReadOnly As System.Windows.Forms.CheckBox
    Friend WithEvents nudPrecision As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboDataType As System.Windows.Forms.ComboBox
    Friend WithEvents cboUnit As System.Windows.Forms.ComboBox
    Friend WithEvents tabCodes As System.Windows.Forms.TabPage
    Friend WithEvents pmcSampleAttributeCodeManager As PELTALIN.ProtocolManager.PMControls.ManagerControls.SampleAttributeCodeManager
    Friend WithEvents tabCalculation As System.Windows.Forms.TabPage
    Friend WithEvents pmcCalculationManager As PELTALIN.ProtocolManager.PMControls.ManagerControls.CalculationManager
    Friend WithEvents tabDescription As System.Windows.Forms.TabPage
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
End Class
End Namespace
