Namespace PMForms.MethodAttribute
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MethodAttribute_Properties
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MethodAttribute_Properties))
        Me.txtCaption = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.gbxProperties = New System.Windows.Forms.GroupBox
        Me.tabcMethodAttribute = New System.Windows.Forms.TabControl
        Me.tabGeneral = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.lblDescription = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblVisible = New System.Windows.Forms.Label
        Me.lblAllowNull = New System.Windows.Forms.Label
        Me.lblValueLength = New System.Windows.Forms.Label
        Me.lblValueMaximum = New System.Windows.Forms.Label
        Me.lblValueMinimum = New System.Windows.Forms.Label
        Me.lblValueDefault = New System.Windows.Forms.Label
        Me.lblRollDown = New System.Windows.Forms.Label
        Me.lblPrecision = New System.Windows.Forms.Label
        Me.lblDataType = New System.Windows.Forms.Label
        Me.lblUnit = New System.Windows.Forms.Label
        Me.lblCaption = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.txtDataLevel = New System.Windows.Forms.MaskedTextBox
        Me.txtVisible = New System.Windows.Forms.TextBox
        Me.txtAllowNull = New System.Windows.Forms.TextBox
        Me.txtValueLength = New System.Windows.Forms.MaskedTextBox
        Me.mtbValueMaximum = New System.Windows.Forms.MaskedTextBox
        Me.mtbValueMinimum = New System.Windows.Forms.MaskedTextBox
        Me.mtbValueDefault = New System.Windows.Forms.MaskedTextBox
        Me.txtRollDown = New System.Windows.Forms.TextBox
        Me.txtPrecision = New System.Windows.Forms.MaskedTextBox
        Me.txtDataType = New System.Windows.Forms.MaskedTextBox
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.tabCodes = New System.Windows.Forms.TabPage
        Me.dtgCodes = New System.Windows.Forms.DataGridView
        Me.tabCalculation = New System.Windows.Forms.TabPage
        Me.txtCalculation = New System.Windows.Forms.TextBox
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.MethodAttributeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LU_UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MethodAttributeCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LU_DataLevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LU_DataTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbxProperties.SuspendLayout()
        Me.tabcMethodAttribute.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.tabCodes.SuspendLayout()
        CType(Me.dtgCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCalculation.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MethodAttributeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LU_UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MethodAttributeCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LU_DataLevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LU_DataTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCaption
        '
        Me.txtCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtCaption.Location = New System.Drawing.Point(0, 20)
        Me.txtCaption.Name = "txtCaption"
        Me.txtCaption.ReadOnly = True
        Me.txtCaption.Size = New System.Drawing.Size(253, 20)
        Me.txtCaption.TabIndex = 1
        '
        'txtName
        '
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtName.Location = New System.Drawing.Point(0, 0)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(253, 20)
        Me.txtName.TabIndex = 0
        '
        'gbxProperties
        '
        Me.gbxProperties.Controls.Add(Me.tabcMethodAttribute)
        Me.gbxProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxProperties.Location = New System.Drawing.Point(0, 0)
        Me.gbxProperties.Name = "gbxProperties"
        Me.gbxProperties.Size = New System.Drawing.Size(479, 517)
        Me.gbxProperties.TabIndex = 60
        Me.gbxProperties.TabStop = False
        Me.gbxProperties.Text = "Method Attribute Properties"
        '
        'tabcMethodAttribute
        '
        Me.tabcMethodAttribute.Controls.Add(Me.tabGeneral)
        Me.tabcMethodAttribute.Controls.Add(Me.tabCodes)
        Me.tabcMethodAttribute.Controls.Add(Me.tabCalculation)
        Me.tabcMethodAttribute.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcMethodAttribute.ItemSize = New System.Drawing.Size(108, 20)
        Me.tabcMethodAttribute.Location = New System.Drawing.Point(3, 16)
        Me.tabcMethodAttribute.Name = "tabcMethodAttribute"
        Me.tabcMethodAttribute.SelectedIndex = 0
        Me.tabcMethodAttribute.Size = New System.Drawing.Size(473, 498)
        Me.tabcMethodAttribute.TabIndex = 0

        '
        'tabGeneral
        '
        Me.tabGeneral.AutoScroll = True
        Me.tabGeneral.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.tabGeneral.Controls.Add(Me.SplitContainer1)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 24)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(465, 470)
        Me.tabGeneral.TabIndex = 0
        Me.tabGeneral.Text = "General"
        Me.tabGeneral.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblDescription)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblVisible)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblAllowNull)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblValueLength)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblValueMaximum)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblValueMinimum)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblValueDefault)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblRollDown)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPrecision)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblDataType)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblUnit)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblCaption)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblName)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtDescription)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtDataLevel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtVisible)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtAllowNull)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtValueLength)
        Me.SplitContainer1.Panel2.Controls.Add(Me.mtbValueMaximum)
        Me.SplitContainer1.Panel2.Controls.Add(Me.mtbValueMinimum)
        Me.SplitContainer1.Panel2.Controls.Add(Me.mtbValueDefault)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtRollDown)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtPrecision)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtDataType)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtUnit)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtCaption)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtName)
        Me.SplitContainer1.Size = New System.Drawing.Size(465, 470)
        Me.SplitContainer1.SplitterDistance = 208
        Me.SplitContainer1.TabIndex = 0
        '
        'lblDescription
        '
        Me.lblDescription.BackColor = System.Drawing.SystemColors.Control
        Me.lblDescription.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDescription.Location = New System.Drawing.Point(0, 260)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(208, 20)
        Me.lblDescription.TabIndex = 10
        Me.lblDescription.Text = "Description:"
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Default Value:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVisible
        '
        Me.lblVisible.BackColor = System.Drawing.SystemColors.Control
        Me.lblVisible.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVisible.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblVisible.Location = New System.Drawing.Point(0, 220)
        Me.lblVisible.Name = "lblVisible"
        Me.lblVisible.Size = New System.Drawing.Size(208, 20)
        Me.lblVisible.TabIndex = 9
        Me.lblVisible.Text = "Visible:"
        Me.lblVisible.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAllowNull
        '
        Me.lblAllowNull.BackColor = System.Drawing.SystemColors.Control
        Me.lblAllowNull.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAllowNull.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAllowNull.Location = New System.Drawing.Point(0, 200)
        Me.lblAllowNull.Name = "lblAllowNull"
        Me.lblAllowNull.Size = New System.Drawing.Size(208, 20)
        Me.lblAllowNull.TabIndex = 8
        Me.lblAllowNull.Text = "Allow Null:"
        Me.lblAllowNull.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValueLength
        '
        Me.lblValueLength.BackColor = System.Drawing.SystemColors.Control
        Me.lblValueLength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblValueLength.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblValueLength.Location = New System.Drawing.Point(0, 180)
        Me.lblValueLength.Name = "lblValueLength"
        Me.lblValueLength.Size = New System.Drawing.Size(208, 20)
        Me.lblValueLength.TabIndex = 7
        Me.lblValueLength.Text = "Value Length:"
        Me.lblValueLength.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValueMaximum
        '
        Me.lblValueMaximum.BackColor = System.Drawing.SystemColors.Control
        Me.lblValueMaximum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblValueMaximum.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblValueMaximum.Location = New System.Drawing.Point(0, 160)
        Me.lblValueMaximum.Name = "lblValueMaximum"
        Me.lblValueMaximum.Size = New System.Drawing.Size(208, 20)
        Me.lblValueMaximum.TabIndex = 6
        Me.lblValueMaximum.Text = "Maximum Value:"
        Me.lblValueMaximum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValueMinimum
        '
        Me.lblValueMinimum.BackColor = System.Drawing.SystemColors.Control
        Me.lblValueMinimum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblValueMinimum.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblValueMinimum.Location = New System.Drawing.Point(0, 140)
        Me.lblValueMinimum.Name = "lblValueMinimum"
        Me.lblValueMinimum.Size = New System.Drawing.Size(208, 20)
        Me.lblValueMinimum.TabIndex = 5
        Me.lblValueMinimum.Text = "Minimum Value:"
        Me.lblValueMinimum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValueDefault
        '
        Me.lblValueDefault.BackColor = System.Drawing.SystemColors.Control
        Me.lblValueDefault.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblValueDefault.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblValueDefault.Location = New System.Drawing.Point(0, 120)
        Me.lblValueDefault.Name = "lblValueDefault"
        Me.lblValueDefault.Size = New System.Drawing.Size(208, 20)
        Me.lblValueDefault.TabIndex = 4
        Me.lblValueDefault.Text = "Default Value:"
        Me.lblValueDefault.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRollDown
        '
        Me.lblRollDown.BackColor = System.Drawing.SystemColors.Control
        Me.lblRollDown.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRollDown.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblRollDown.Location = New System.Drawing.Point(0, 100)
        Me.lblRollDown.Name = "lblRollDown"
        Me.lblRollDown.Size = New System.Drawing.Size(208, 20)
        Me.lblRollDown.TabIndex = 3
        Me.lblRollDown.Text = "Roll Down:"
        Me.lblRollDown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrecision
        '
        Me.lblPrecision.BackColor = System.Drawing.SystemColors.Control
        Me.lblPrecision.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPrecision.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPrecision.Location = New System.Drawing.Point(0, 80)
        Me.lblPrecision.Name = "lblPrecision"
        Me.lblPrecision.Size = New System.Drawing.Size(208, 20)
        Me.lblPrecision.TabIndex = 2
        Me.lblPrecision.Text = "Precision:"
        Me.lblPrecision.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDataType
        '
        Me.lblDataType.BackColor = System.Drawing.SystemColors.Control
        Me.lblDataType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataType.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDataType.Location = New System.Drawing.Point(0, 60)
        Me.lblDataType.Name = "lblDataType"
        Me.lblDataType.Size = New System.Drawing.Size(208, 20)
        Me.lblDataType.TabIndex = 1
        Me.lblDataType.Text = "Data Type:"
        Me.lblDataType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnit
        '
        Me.lblUnit.BackColor = System.Drawing.SystemColors.Control
        Me.lblUnit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUnit.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblUnit.Location = New System.Drawing.Point(0, 40)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(208, 20)
        Me.lblUnit.TabIndex = 0
        Me.lblUnit.Text = "Unit:"
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCaption
        '
        Me.lblCaption.BackColor = System.Drawing.SystemColors.Control
        Me.lblCaption.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblCaption.Location = New System.Drawing.Point(0, 20)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(208, 20)
        Me.lblCaption.TabIndex = 12
        Me.lblCaption.Text = "Caption:"
        Me.lblCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.SystemColors.Control
        Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblName.Location = New System.Drawing.Point(0, 0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(208, 20)
        Me.lblName.TabIndex = 11
        Me.lblName.Text = "Name:"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDescription
        '
        Me.txtDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescription.Location = New System.Drawing.Point(0, 260)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(253, 210)
        Me.txtDescription.TabIndex = 13
        '
        'txtDataLevel
        '
        Me.txtDataLevel.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtDataLevel.Location = New System.Drawing.Point(0, 240)
        Me.txtDataLevel.Name = "txtDataLevel"
        Me.txtDataLevel.ReadOnly = True
        Me.txtDataLevel.Size = New System.Drawing.Size(253, 20)
        Me.txtDataLevel.TabIndex = 12
        '
        'txtVisible
        '
        Me.txtVisible.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtVisible.Location = New System.Drawing.Point(0, 220)
        Me.txtVisible.Name = "txtVisible"
        Me.txtVisible.ReadOnly = True
        Me.txtVisible.Size = New System.Drawing.Size(253, 20)
        Me.txtVisible.TabIndex = 11
        '
        'txtAllowNull
        '
        Me.txtAllowNull.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtAllowNull.Location = New System.Drawing.Point(0, 200)
        Me.txtAllowNull.Name = "txtAllowNull"
        Me.txtAllowNull.ReadOnly = True
        Me.txtAllowNull.Size = New System.Drawing.Size(253, 20)
        Me.txtAllowNull.TabIndex = 10
        '
        'txtValueLength
        '
        Me.txtValueLength.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtValueLength.Location = New System.Drawing.Point(0, 180)
        Me.txtValueLength.Name = "txtValueLength"
        Me.txtValueLength.ReadOnly = True
        Me.txtValueLength.Size = New System.Drawing.Size(253, 20)
        Me.txtValueLength.TabIndex = 9
        '
        'mtbValueMaximum
        '
        Me.mtbValueMaximum.Dock = System.Windows.Forms.DockStyle.Top
        Me.mtbValueMaximum.Location = New System.Drawing.Point(0, 160)
        Me.mtbValueMaximum.Name = "mtbValueMaximum"
        Me.mtbValueMaximum.ReadOnly = True
        Me.mtbValueMaximum.Size = New System.Drawing.Size(253, 20)
        Me.mtbValueMaximum.TabIndex = 8
        '
        'mtbValueMinimum
        '
        Me.mtbValueMinimum.Dock = System.Windows.Forms.DockStyle.Top
        Me.mtbValueMinimum.Location = New System.Drawing.Point(0, 140)
        Me.mtbValueMinimum.Name = "mtbValueMinimum"
        Me.mtbValueMinimum.ReadOnly = True
        Me.mtbValueMinimum.Size = New System.Drawing.Size(253, 20)
        Me.mtbValueMinimum.TabIndex = 7
        '
        'mtbValueDefault
        '
        Me.mtbValueDefault.Dock = System.Windows.Forms.DockStyle.Top
        Me.mtbValueDefault.Location = New System.Drawing.Point(0, 120)
        Me.mtbValueDefault.Name = "mtbValueDefault"
        Me.mtbValueDefault.ReadOnly = True
        Me.mtbValueDefault.Size = New System.Drawing.Size(253, 20)
        Me.mtbValueDefault.TabIndex = 6
        '
        'txtRollDown
        '
        Me.txtRollDown.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtRollDown.Location = New System.Drawing.Point(0, 100)
        Me.txtRollDown.Name = "txtRollDown"
        Me.txtRollDown.ReadOnly = True
        Me.txtRollDown.Size = New System.Drawing.Size(253, 20)
        Me.txtRollDown.TabIndex = 5
        '
        'txtPrecision
        '
        Me.txtPrecision.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPrecision.Location = New System.Drawing.Point(0, 80)
        Me.txtPrecision.Name = "txtPrecision"
        Me.txtPrecision.ReadOnly = True
        Me.txtPrecision.Size = New System.Drawing.Size(253, 20)
        Me.txtPrecision.TabIndex = 4
        '
        'txtDataType
        '
        Me.txtDataType.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtDataType.Location = New System.Drawing.Point(0, 60)
        Me.txtDataType.Name = "txtDataType"
        Me.txtDataType.ReadOnly = True
        Me.txtDataType.Size = New System.Drawing.Size(253, 20)
        Me.txtDataType.TabIndex = 3
        '
        'txtUnit
        '
        Me.txtUnit.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtUnit.Location = New System.Drawing.Point(0, 40)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.ReadOnly = True
        Me.txtUnit.Size = New System.Drawing.Size(253, 20)
        Me.txtUnit.TabIndex = 2
        '
        'tabCodes
        '
        Me.tabCodes.Controls.Add(Me.dtgCodes)
        Me.tabCodes.Location = New System.Drawing.Point(4, 24)
        Me.tabCodes.Name = "tabCodes"
        Me.tabCodes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCodes.Size = New System.Drawing.Size(465, 470)
        Me.tabCodes.TabIndex = 1
        Me.tabCodes.Text = "Codes"
        Me.tabCodes.UseVisualStyleBackColor = True
        '
        'dtgCodes
        '
        Me.dtgCodes.AllowUserToAddRows = False
        Me.dtgCodes.AllowUserToDeleteRows = False
        Me.dtgCodes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgCodes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgCodes.Location = New System.Drawing.Point(3, 3)
        Me.dtgCodes.Name = "dtgCodes"
        Me.dtgCodes.ReadOnly = True
        Me.dtgCodes.Size = New System.Drawing.Size(459, 464)
        Me.dtgCodes.TabIndex = 0
        '
        'tabCalculation
        '
        Me.tabCalculation.Controls.Add(Me.txtCalculation)
        Me.tabCalculation.Controls.Add(Me.DataGridView2)
        Me.tabCalculation.Location = New System.Drawing.Point(4, 24)
        Me.tabCalculation.Name = "tabCalculation"
        Me.tabCalculation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCalculation.Size = New System.Drawing.Size(465, 470)
        Me.tabCalculation.TabIndex = 3
        Me.tabCalculation.Text = "Calculation"
        Me.tabCalculation.UseVisualStyleBackColor = True
        '
        'txtCalculation
        '
        Me.txtCalculation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCalculation.Location = New System.Drawing.Point(3, 3)
        Me.txtCalculation.Multiline = True
        Me.txtCalculation.Name = "txtCalculation"
        Me.txtCalculation.Size = New System.Drawing.Size(459, 464)
        Me.txtCalculation.TabIndex = 1
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(459, 464)
        Me.DataGridView2.TabIndex = 0
        '
        'MethodAttribute_Properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(479, 517)
        Me.Controls.Add(Me.gbxProperties)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MethodAttribute_Properties"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Method Attribute Properties"
        Me.gbxProperties.ResumeLayout(False)
        Me.tabcMethodAttribute.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.tabCodes.ResumeLayout(False)
        CType(Me.dtgCodes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCalculation.ResumeLayout(False)
        Me.tabCalculation.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MethodAttributeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LU_UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MethodAttributeCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LU_DataLevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LU_DataTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCaption As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents gbxProperties As System.Windows.Forms.GroupBox
    Friend WithEvents tabcMethodAttribute As System.Windows.Forms.TabControl
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblVisible As System.Windows.Forms.Label
    Friend WithEvents lblAllowNull As System.Windows.Forms.Label
    Friend WithEvents lblValueLength As System.Windows.Forms.Label
    Friend WithEvents lblValueMaximum As System.Windows.Forms.Label
    Friend WithEvents lblValueMinimum As System.Windows.Forms.Label
    Friend WithEvents lblValueDefault As System.Windows.Forms.Label
    Friend WithEvents lblRollDown As System.Windows.Forms.Label
    Friend WithEvents lblPrecision As System.Windows.Forms.Label
    Friend WithEvents lblDataType As System.Windows.Forms.Label
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents mtbValueMaximum As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbValueMinimum As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbValueDefault As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tabCodes As System.Windows.Forms.TabPage
    Friend WithEvents tabCalculation As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblCaption As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents MethodAttributeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents LU_UnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtgCodes As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents txtDataType As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtPrecision As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtDataLevel As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtValueLength As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MethodAttributeCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtCalculation As System.Windows.Forms.TextBox
    Friend WithEvents LU_DataLevelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LU_DataTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtVisible As System.Windows.Forms.TextBox
    Friend WithEvents txtAllowNull As System.Windows.Forms.TextBox
    Friend WithEvents txtRollDown As System.Windows.Forms.TextBox
End Class
End Namespace
