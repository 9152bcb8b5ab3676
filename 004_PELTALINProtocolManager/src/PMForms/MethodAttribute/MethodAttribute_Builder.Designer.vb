Namespace PMForms.MethodAttribute
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MethodAttribute_Builder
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MethodAttribute_Builder))
        Me.gbxProperties = New System.Windows.Forms.GroupBox()
        Me.tabcMethodAttribute = New System.Windows.Forms.TabControl()
        Me.tabValueDefinition = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.lblDataLevel = New System.Windows.Forms.Label()
        Me.lblVisible = New System.Windows.Forms.Label()
        Me.lblAllowNull = New System.Windows.Forms.Label()
        Me.lblValueLength = New System.Windows.Forms.Label()
        Me.lblValueMaximum = New System.Windows.Forms.Label()
        Me.lblValueMinimum = New System.Windows.Forms.Label()
        Me.lblValueDefault = New System.Windows.Forms.Label()
        Me.lblLimitToList = New System.Windows.Forms.Label()
        Me.lblRollDown = New System.Windows.Forms.Label()
        Me.lblPrecision = New System.Windows.Forms.Label()
        Me.lblDataType = New System.Windows.Forms.Label()
        Me.lblUnit = New System.Windows.Forms.Label()
        Me.cboDataLevel = New System.Windows.Forms.ComboBox()
        Me.chkVisible = New System.Windows.Forms.CheckBox()
        Me.chkAllowNull = New System.Windows.Forms.CheckBox()
        Me.nudValueLength = New System.Windows.Forms.NumericUpDown()
        Me.mtbValueMaximum = New System.Windows.Forms.MaskedTextBox()
        Me.mtbValueMinimum = New System.Windows.Forms.MaskedTextBox()
        Me.mtbValueDefault = New System.Windows.Forms.MaskedTextBox()
        Me.chkLimitToList = New System.Windows.Forms.CheckBox()
        Me.chkRollDown = New System.Windows.Forms.CheckBox()
        Me.nudPrecision = New System.Windows.Forms.NumericUpDown()
        Me.cboDataType = New System.Windows.Forms.ComboBox()
        Me.cboUnit = New System.Windows.Forms.ComboBox()
        Me.tabCodes = New System.Windows.Forms.TabPage()
        Me.pmcMethodAttributeCodesManager = New PELTALIN.ProtocolManager.PMControls.ManagerControls.MethodAttributeCodesManager()
        Me.tabCalculation = New System.Windows.Forms.TabPage()
        Me.pmcCalculationManager = New PELTALIN.ProtocolManager.PMControls.ManagerControls.CalculationManager()
        Me.tabDescription = New System.Windows.Forms.TabPage()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.ErrorImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.gbxInfo = New System.Windows.Forms.GroupBox()
        Me.pnlMethodAttributeCaption = New System.Windows.Forms.Panel()
        Me.txtCaption = New System.Windows.Forms.TextBox()
        Me.lblCaption = New System.Windows.Forms.Label()
        Me.pnlMethodAttributeName = New System.Windows.Forms.Panel()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.MethodAttributeErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.MethodAttributeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbxProperties.SuspendLayout()
        Me.tabcMethodAttribute.SuspendLayout()
        Me.tabValueDefinition.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.nudValueLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPrecision, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCodes.SuspendLayout()
        Me.tabCalculation.SuspendLayout()
        Me.tabDescription.SuspendLayout()
        Me.gbxInfo.SuspendLayout()
        Me.pnlMethodAttributeCaption.SuspendLayout()
        Me.pnlMethodAttributeName.SuspendLayout()
        CType(Me.MethodAttributeErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MethodAttributeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(531, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 370)
        '
        'gbxProperties
        '
        Me.gbxProperties.Controls.Add(Me.tabcMethodAttribute)
        Me.gbxProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxProperties.Location = New System.Drawing.Point(0, 71)
        Me.gbxProperties.Name = "gbxProperties"
        Me.gbxProperties.Size = New System.Drawing.Size(531, 299)
        Me.gbxProperties.TabIndex = 1
        Me.gbxProperties.TabStop = False
        Me.gbxProperties.Text = "Method Attribute Properties"
        '
        'tabcMethodAttribute
        '
        Me.tabcMethodAttribute.Controls.Add(Me.tabValueDefinition)
        Me.tabcMethodAttribute.Controls.Add(Me.tabCodes)
        Me.tabcMethodAttribute.Controls.Add(Me.tabCalculation)
        Me.tabcMethodAttribute.Controls.Add(Me.tabDescription)
        Me.tabcMethodAttribute.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcMethodAttribute.ImageList = Me.ErrorImageList
        Me.tabcMethodAttribute.ItemSize = New System.Drawing.Size(108, 22)
        Me.tabcMethodAttribute.Location = New System.Drawing.Point(3, 16)
        Me.tabcMethodAttribute.Name = "tabcMethodAttribute"
        Me.tabcMethodAttribute.SelectedIndex = 0
        Me.tabcMethodAttribute.Size = New System.Drawing.Size(525, 280)
        Me.tabcMethodAttribute.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabcMethodAttribute.TabIndex = 0
        '
        'tabValueDefinition
        '
        Me.tabValueDefinition.AutoScroll = True
        Me.tabValueDefinition.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.tabValueDefinition.Controls.Add(Me.SplitContainer1)
        Me.tabValueDefinition.ImageIndex = 1
        Me.tabValueDefinition.Location = New System.Drawing.Point(4, 26)
        Me.tabValueDefinition.Name = "tabValueDefinition"
        Me.tabValueDefinition.Size = New System.Drawing.Size(517, 250)
        Me.tabValueDefinition.TabIndex = 0
        Me.tabValueDefinition.Text = "Value Definition"
        Me.tabValueDefinition.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblDataLevel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblVisible)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblAllowNull)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblValueLength)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblValueMaximum)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblValueMinimum)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblValueDefault)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblLimitToList)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblRollDown)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPrecision)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblDataType)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblUnit)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer1.Panel2.Controls.Add(Me.cboDataLevel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.chkVisible)
        Me.SplitContainer1.Panel2.Controls.Add(Me.chkAllowNull)
        Me.SplitContainer1.Panel2.Controls.Add(Me.nudValueLength)
        Me.SplitContainer1.Panel2.Controls.Add(Me.mtbValueMaximum)
        Me.SplitContainer1.Panel2.Controls.Add(Me.mtbValueMinimum)
        Me.SplitContainer1.Panel2.Controls.Add(Me.mtbValueDefault)
        Me.SplitContainer1.Panel2.Controls.Add(Me.chkLimitToList)
        Me.SplitContainer1.Panel2.Controls.Add(Me.chkRollDown)
        Me.SplitContainer1.Panel2.Controls.Add(Me.nudPrecision)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cboDataType)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cboUnit)
        Me.SplitContainer1.Panel2.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.SplitContainer1.Size = New System.Drawing.Size(517, 250)
        Me.SplitContainer1.SplitterDistance = 145
        Me.SplitContainer1.TabIndex = 0
        '
        'lblDataLevel
        '
        Me.lblDataLevel.BackColor = System.Drawing.Color.White
        Me.lblDataLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataLevel.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDataLevel.Location = New System.Drawing.Point(0, 226)
        Me.lblDataLevel.Name = "lblDataLevel"
        Me.lblDataLevel.Size = New System.Drawing.Size(145, 21)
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
        Me.lblVisible.Size = New System.Drawing.Size(145, 21)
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
        Me.lblAllowNull.Size = New System.Drawing.Size(145, 21)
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
        Me.lblValueLength.Size = New System.Drawing.Size(145, 20)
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
        Me.lblValueMaximum.Size = New System.Drawing.Size(145, 20)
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
        Me.lblValueMinimum.Size = New System.Drawing.Size(145, 20)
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
        Me.lblValueDefault.Size = New System.Drawing.Size(145, 20)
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
        Me.lblLimitToList.Size = New System.Drawing.Size(145, 21)
        Me.lblLimitToList.TabIndex = 11
        Me.lblLimitToList.Text = "Limit Codes to List:"
        Me.lblLimitToList.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRollDown
        '
        Me.lblRollDown.BackColor = System.Drawing.Color.White
        Me.lblRollDown.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRollDown.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblRollDown.Location = New System.Drawing.Point(0, 62)
        Me.lblRollDown.Name = "lblRollDown"
        Me.lblRollDown.Size = New System.Drawing.Size(145, 21)
        Me.lblRollDown.TabIndex = 3
        Me.lblRollDown.Text = "Roll Down:"
        Me.lblRollDown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrecision
        '
        Me.lblPrecision.BackColor = System.Drawing.Color.White
        Me.lblPrecision.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPrecision.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPrecision.Location = New System.Drawing.Point(0, 42)
        Me.lblPrecision.Name = "lblPrecision"
        Me.lblPrecision.Size = New System.Drawing.Size(145, 20)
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
        Me.lblDataType.Size = New System.Drawing.Size(145, 21)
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
        Me.lblUnit.Size = New System.Drawing.Size(145, 21)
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
        Me.cboDataLevel.Size = New System.Drawing.Size(353, 21)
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
        Me.chkVisible.Size = New System.Drawing.Size(353, 21)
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
        Me.chkAllowNull.Size = New System.Drawing.Size(353, 21)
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
        Me.nudValueLength.Size = New System.Drawing.Size(353, 20)
        Me.nudValueLength.TabIndex = 7
        '
        'mtbValueMaximum
        '
        Me.mtbValueMaximum.Dock = System.Windows.Forms.DockStyle.Top
        Me.mtbValueMaximum.Location = New System.Drawing.Point(0, 144)
        Me.mtbValueMaximum.Name = "mtbValueMaximum"
        Me.mtbValueMaximum.Size = New System.Drawing.Size(353, 20)
        Me.mtbValueMaximum.TabIndex = 6
        '
        'mtbValueMinimum
        '
        Me.mtbValueMinimum.Dock = System.Windows.Forms.DockStyle.Top
        Me.mtbValueMinimum.Location = New System.Drawing.Point(0, 124)
        Me.mtbValueMinimum.Name = "mtbValueMinimum"
        Me.mtbValueMinimum.Size = New System.Drawing.Size(353, 20)
        Me.mtbValueMinimum.TabIndex = 5
        '
        'mtbValueDefault
        '
        Me.mtbValueDefault.Dock = System.Windows.Forms.DockStyle.Top
        Me.mtbValueDefault.Location = New System.Drawing.Point(0, 104)
        Me.mtbValueDefault.Name = "mtbValueDefault"
        Me.mtbValueDefault.Size = New System.Drawing.Size(353, 20)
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
        Me.chkLimitToList.Size = New System.Drawing.Size(353, 21)
        Me.chkLimitToList.TabIndex = 11
        Me.chkLimitToList.Text = "True"
        Me.chkLimitToList.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkLimitToList.UseVisualStyleBackColor = True
        '
        'chkRollDown
        '
        Me.chkRollDown.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkRollDown.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkRollDown.Location = New System.Drawing.Point(0, 62)
        Me.chkRollDown.Name = "chkRollDown"
        Me.chkRollDown.Size = New System.Drawing.Size(353, 21)
        Me.chkRollDown.TabIndex = 3
        Me.chkRollDown.Text = "False"
        Me.chkRollDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkRollDown.UseVisualStyleBackColor = True
        '
        'nudPrecision
        '
        Me.nudPrecision.Dock = System.Windows.Forms.DockStyle.Top
        Me.nudPrecision.Location = New System.Drawing.Point(0, 42)
        Me.nudPrecision.Name = "nudPrecision"
        Me.nudPrecision.Size = New System.Drawing.Size(353, 20)
        Me.nudPrecision.TabIndex = 2
        '
        'cboDataType
        '
        Me.cboDataType.Dock = System.Windows.Forms.DockStyle.Top
        Me.cboDataType.FormattingEnabled = True
        Me.cboDataType.Location = New System.Drawing.Point(0, 21)
        Me.cboDataType.Name = "cboDataType"
        Me.cboDataType.Size = New System.Drawing.Size(353, 21)
        Me.cboDataType.TabIndex = 1
        '
        'cboUnit
        '
        Me.cboUnit.Dock = System.Windows.Forms.DockStyle.Top
        Me.cboUnit.FormattingEnabled = True
        Me.cboUnit.Location = New System.Drawing.Point(0, 0)
        Me.cboUnit.Name = "cboUnit"
        Me.cboUnit.Size = New System.Drawing.Size(353, 21)
        Me.cboUnit.TabIndex = 0
        '
        'tabCodes
        '
        Me.tabCodes.Controls.Add(Me.pmcMethodAttributeCodesManager)
        Me.tabCodes.ImageIndex = 0
        Me.tabCodes.Location = New System.Drawing.Point(4, 26)
        Me.tabCodes.Name = "tabCodes"
        Me.tabCodes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCodes.Size = New System.Drawing.Size(517, 250)
        Me.tabCodes.TabIndex = 1
        Me.tabCodes.Text = "Codes"
        Me.tabCodes.UseVisualStyleBackColor = True
        '
        'pmcMethodAttributeCodesManager
        '
        Me.pmcMethodAttributeCodesManager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcMethodAttributeCodesManager.Location = New System.Drawing.Point(3, 3)
        Me.pmcMethodAttributeCodesManager.Name = "pmcMethodAttributeCodesManager"
        Me.pmcMethodAttributeCodesManager.Size = New System.Drawing.Size(511, 244)
        Me.pmcMethodAttributeCodesManager.TabIndex = 0
        '
        'tabCalculation
        '
        Me.tabCalculation.Controls.Add(Me.pmcCalculationManager)
        Me.tabCalculation.Location = New System.Drawing.Point(4, 26)
        Me.tabCalculation.Name = "tabCalculation"
        Me.tabCalculation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCalculation.Size = New System.Drawing.Size(517, 250)
        Me.tabCalculation.TabIndex = 3
        Me.tabCalculation.Text = "Calculation"
        Me.tabCalculation.UseVisualStyleBackColor = True
        '
        'pmcCalculationManager
        '
        Me.pmcCalculationManager.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcCalculationManager.Location = New System.Drawing.Point(3, 3)
        Me.pmcCalculationManager.Name = "pmcCalculationManager"
        Me.pmcCalculationManager.Size = New System.Drawing.Size(511, 244)
        Me.pmcCalculationManager.TabIndex = 0
        '
        'tabDescription
        '
        Me.tabDescription.Controls.Add(Me.txtDescription)
        Me.tabDescription.ImageIndex = 0
        Me.tabDescription.Location = New System.Drawing.Point(4, 26)
        Me.tabDescription.Name = "tabDescription"
        Me.tabDescription.Size = New System.Drawing.Size(517, 250)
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
        Me.txtDescription.Size = New System.Drawing.Size(517, 250)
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
        Me.gbxInfo.Controls.Add(Me.pnlMethodAttributeCaption)
        Me.gbxInfo.Controls.Add(Me.pnlMethodAttributeName)
        Me.gbxInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxInfo.Location = New System.Drawing.Point(0, 0)
        Me.gbxInfo.Name = "gbxInfo"
        Me.gbxInfo.Size = New System.Drawing.Size(531, 71)
        Me.gbxInfo.TabIndex = 0
        Me.gbxInfo.TabStop = False
        Me.gbxInfo.Text = "Method Attribute Info"
        '
        'pnlMethodAttributeCaption
        '
        Me.pnlMethodAttributeCaption.Controls.Add(Me.txtCaption)
        Me.pnlMethodAttributeCaption.Controls.Add(Me.lblCaption)
        Me.pnlMethodAttributeCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMethodAttributeCaption.Location = New System.Drawing.Point(3, 41)
        Me.pnlMethodAttributeCaption.Name = "pnlMethodAttributeCaption"
        Me.pnlMethodAttributeCaption.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlMethodAttributeCaption.Size = New System.Drawing.Size(525, 25)
        Me.pnlMethodAttributeCaption.TabIndex = 2
        '
        'txtCaption
        '
        Me.txtCaption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCaption.Location = New System.Drawing.Point(73, 3)
        Me.txtCaption.MaxLength = 100
        Me.txtCaption.Name = "txtCaption"
        Me.txtCaption.Size = New System.Drawing.Size(437, 20)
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
        Me.lblCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMethodAttributeName
        '
        Me.pnlMethodAttributeName.Controls.Add(Me.txtName)
        Me.pnlMethodAttributeName.Controls.Add(Me.lblName)
        Me.pnlMethodAttributeName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMethodAttributeName.Location = New System.Drawing.Point(3, 16)
        Me.pnlMethodAttributeName.Name = "pnlMethodAttributeName"
        Me.pnlMethodAttributeName.Padding = New System.Windows.Forms.Padding(3, 3, 15, 3)
        Me.pnlMethodAttributeName.Size = New System.Drawing.Size(525, 25)
        Me.pnlMethodAttributeName.TabIndex = 1
        '
        'txtName
        '
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.Location = New System.Drawing.Point(73, 3)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(437, 20)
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
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MethodAttributeErrorProvider
        '
        Me.MethodAttributeErrorProvider.ContainerControl = Me
        '
        'MethodAttribute_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 388)
        Me.Controls.Add(Me.gbxProperties)
        Me.Controls.Add(Me.gbxInfo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(579, 397)
        Me.Name = "MethodAttribute_Builder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Method Attribute Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.gbxInfo, 0)
        Me.Controls.SetChildIndex(Me.gbxProperties, 0)
        Me.gbxProperties.ResumeLayout(False)
        Me.tabcMethodAttribute.ResumeLayout(False)
        Me.tabValueDefinition.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.nudValueLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPrecision, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCodes.ResumeLayout(False)
        Me.tabCalculation.ResumeLayout(False)
        Me.tabDescription.ResumeLayout(False)
        Me.tabDescription.PerformLayout()
        Me.gbxInfo.ResumeLayout(False)
        Me.pnlMethodAttributeCaption.ResumeLayout(False)
        Me.pnlMethodAttributeCaption.PerformLayout()
        Me.pnlMethodAttributeName.ResumeLayout(False)
        Me.pnlMethodAttributeName.PerformLayout()
        CType(Me.MethodAttributeErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MethodAttributeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxInfo As System.Windows.Forms.GroupBox
    Friend WithEvents gbxProperties As System.Windows.Forms.GroupBox
    Friend WithEvents lblCaption As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtCaption As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents tabcMethodAttribute As System.Windows.Forms.TabControl
    Friend WithEvents tabValueDefinition As System.Windows.Forms.TabPage
    Friend WithEvents tabCodes As System.Windows.Forms.TabPage
    Friend WithEvents tabDescription As System.Windows.Forms.TabPage
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents tbrCodes As TD.SandBar.ToolBar
    Friend WithEvents mndCodeOrder As TD.SandBar.DropDownMenuItem
    Friend WithEvents mniOrderByText As TD.SandBar.MenuButtonItem
    Friend WithEvents mniOrderByCode As TD.SandBar.MenuButtonItem
    Friend WithEvents mniMoveCodeUp As TD.SandBar.MenuButtonItem
    Friend WithEvents mniMoveCodeDown As TD.SandBar.MenuButtonItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents lblDataLevel As System.Windows.Forms.Label
    Friend WithEvents lblVisible As System.Windows.Forms.Label
    Friend WithEvents lblAllowNull As System.Windows.Forms.Label
    Friend WithEvents lblValueLength As System.Windows.Forms.Label
    Friend WithEvents lblValueMaximum As System.Windows.Forms.Label
    Friend WithEvents lblValueMinimum As System.Windows.Forms.Label
    Friend WithEvents lblValueDefault As System.Windows.Forms.Label
    Friend WithEvents lblRollDown As System.Windows.Forms.Label
    Friend WithEvents lblPrecision As System.Windows.Forms.Label
    Friend WithEvents lblDataType As System.Windows.Forms.Label
    Friend WithEvents nudPrecision As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboDataType As System.Windows.Forms.ComboBox
    Friend WithEvents cboUnit As System.Windows.Forms.ComboBox
    Friend WithEvents cboDataLevel As System.Windows.Forms.ComboBox
    Friend WithEvents nudValueLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents mtbValueMaximum As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbValueMinimum As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbValueDefault As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MethodAttributeErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents chkVisible As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowNull As System.Windows.Forms.CheckBox
    Friend WithEvents chkRollDown As System.Windows.Forms.CheckBox
    Friend WithEvents MethodAttributeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents pmcMethodAttributeCodesManager As PELTALIN.ProtocolManager.PMControls.ManagerControls.MethodAttributeCodesManager
    Friend WithEvents tabCalculation As System.Windows.Forms.TabPage
    Friend WithEvents pmcCalculationManager As PELTALIN.ProtocolManager.PMControls.ManagerControls.CalculationManager
    Friend WithEvents pnlMethodAttributeCaption As System.Windows.Forms.Panel
    Friend WithEvents pnlMethodAttributeName As System.Windows.Forms.Panel
    Friend WithEvents ErrorImageList As System.Windows.Forms.ImageList
    Friend WithEvents chkLimitToList As System.Windows.Forms.CheckBox
    Friend WithEvents lblLimitToList As System.Windows.Forms.Label
End Class
End Namespace
