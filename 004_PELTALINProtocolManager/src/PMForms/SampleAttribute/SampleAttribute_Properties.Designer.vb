Namespace PMForms.SampleAttribute
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SampleAttribute_Properties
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SampleAttribute_Properties))
        Me.tabcSampleAttribute = New System.Windows.Forms.TabControl
        Me.tabValueDefinition = New System.Windows.Forms.TabPage
        Me.spltValueDefinition = New System.Windows.Forms.SplitContainer
        Me.lblDescription = New System.Windows.Forms.Label
        Me.lblDataLevel = New System.Windows.Forms.Label
        Me.lblVisible = New System.Windows.Forms.Label
        Me.lblAllowNull = New System.Windows.Forms.Label
        Me.lblValueLength = New System.Windows.Forms.Label
        Me.lblValueMaximum = New System.Windows.Forms.Label
        Me.lblValueMinimum = New System.Windows.Forms.Label
        Me.lblValueDefault = New System.Windows.Forms.Label
        Me.lblReadOnly = New System.Windows.Forms.Label
        Me.lblPrecision = New System.Windows.Forms.Label
        Me.lblDataType = New System.Windows.Forms.Label
        Me.lblUnit = New System.Windows.Forms.Label
        Me.lblCaption = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.txtDataLevel = New System.Windows.Forms.TextBox
        Me.txtVisible = New System.Windows.Forms.TextBox
        Me.txtAllowNull = New System.Windows.Forms.TextBox
        Me.txtValueLength = New System.Windows.Forms.TextBox
        Me.mtbValueMaximum = New System.Windows.Forms.MaskedTextBox
        Me.mtbValueMinimum = New System.Windows.Forms.MaskedTextBox
        Me.mtbValueDefault = New System.Windows.Forms.MaskedTextBox
        Me.txtReadOnly = New System.Windows.Forms.TextBox
        Me.txtPrecision = New System.Windows.Forms.TextBox
        Me.txtDataType = New System.Windows.Forms.TextBox
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.txtCaption = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.tabCodes = New System.Windows.Forms.TabPage
        Me.tabCalculation = New System.Windows.Forms.TabPage
        Me.txtCalculation = New System.Windows.Forms.TextBox
        Me.SampleAttributeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LU_DataLevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LU_DataTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LU_UnitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabcSampleAttribute.SuspendLayout()
        Me.tabValueDefinition.SuspendLayout()
        Me.spltValueDefinition.Panel1.SuspendLayout()
        Me.spltValueDefinition.Panel2.SuspendLayout()
        Me.spltValueDefinition.SuspendLayout()
        Me.tabCalculation.SuspendLayout()
        CType(Me.SampleAttributeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LU_DataLevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LU_DataTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LU_UnitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabcSampleAttribute
        '
        Me.tabcSampleAttribute.Controls.Add(Me.tabValueDefinition)
        Me.tabcSampleAttribute.Controls.Add(Me.tabCodes)
        Me.tabcSampleAttribute.Controls.Add(Me.tabCalculation)
        Me.tabcSampleAttribute.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcSampleAttribute.ItemSize = New System.Drawing.Size(108, 20)
        Me.tabcSampleAttribute.Location = New System.Drawing.Point(0, 0)
        Me.tabcSampleAttribute.Multiline = True
        Me.tabcSampleAttribute.Name = "tabcSampleAttribute"
        Me.tabcSampleAttribute.SelectedIndex = 0
        Me.tabcSampleAttribute.Size = New System.Drawing.Size(423, 561)
        Me.tabcSampleAttribute.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabcSampleAttribute.TabIndex = 0
        '
        'tabValueDefinition
        '
        Me.tabValueDefinition.AutoScroll = True
        Me.tabValueDefinition.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.tabValueDefinition.Controls.Add(Me.spltValueDefinition)
        Me.tabValueDefinition.Location = New System.Drawing.Point(4, 24)
        Me.tabValueDefinition.Name = "tabValueDefinition"
        Me.tabValueDefinition.Size = New System.Drawing.Size(415, 533)
        Me.tabValueDefinition.TabIndex = 0
        Me.tabValueDefinition.Text = "Value Definition"
        Me.tabValueDefinition.UseVisualStyleBackColor = True
        '
        'spltValueDefinition
        '
        Me.spltValueDefinition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltValueDefinition.Location = New System.Drawing.Point(0, 0)
        Me.spltValueDefinition.Name = "spltValueDefinition"
        '
        'spltValueDefinition.Panel1
        '
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblDescription)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblDataLevel)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblVisible)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblAllowNull)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblValueLength)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblValueMaximum)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblValueMinimum)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblValueDefault)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblReadOnly)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblPrecision)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblDataType)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblUnit)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblCaption)
        Me.spltValueDefinition.Panel1.Controls.Add(Me.lblName)
        '
        'spltValueDefinition.Panel2
        '
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtDescription)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtDataLevel)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtVisible)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtAllowNull)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtValueLength)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.mtbValueMaximum)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.mtbValueMinimum)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.mtbValueDefault)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtReadOnly)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtPrecision)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtDataType)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtUnit)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtCaption)
        Me.spltValueDefinition.Panel2.Controls.Add(Me.txtName)
        Me.spltValueDefinition.Size = New System.Drawing.Size(415, 533)
        Me.spltValueDefinition.SplitterDistance = 158
        Me.spltValueDefinition.TabIndex = 0
        '
        'lblDescription
        '
        Me.lblDescription.BackColor = System.Drawing.SystemColors.Control
        Me.lblDescription.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDescription.Location = New System.Drawing.Point(0, 260)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(158, 20)
        Me.lblDescription.TabIndex = 13
        Me.lblDescription.Text = "Description:"
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDataLevel
        '
        Me.lblDataLevel.BackColor = System.Drawing.SystemColors.Control
        Me.lblDataLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataLevel.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDataLevel.Location = New System.Drawing.Point(0, 240)
        Me.lblDataLevel.Name = "lblDataLevel"
        Me.lblDataLevel.Size = New System.Drawing.Size(158, 20)
        Me.lblDataLevel.TabIndex = 12
        Me.lblDataLevel.Text = "Data Level:"
        Me.lblDataLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVisible
        '
        Me.lblVisible.BackColor = System.Drawing.SystemColors.Control
        Me.lblVisible.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVisible.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblVisible.Location = New System.Drawing.Point(0, 220)
        Me.lblVisible.Name = "lblVisible"
        Me.lblVisible.Size = New System.Drawing.Size(158, 20)
        Me.lblVisible.TabIndex = 11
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
        Me.lblAllowNull.Size = New System.Drawing.Size(158, 20)
        Me.lblAllowNull.TabIndex = 10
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
        Me.lblValueLength.Size = New System.Drawing.Size(158, 20)
        Me.lblValueLength.TabIndex = 9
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
        Me.lblValueMaximum.Size = New System.Drawing.Size(158, 20)
        Me.lblValueMaximum.TabIndex = 8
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
        Me.lblValueMinimum.Size = New System.Drawing.Size(158, 20)
        Me.lblValueMinimum.TabIndex = 7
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
        Me.lblValueDefault.Size = New System.Drawing.Size(158, 20)
        Me.lblValueDefault.TabIndex = 6
        Me.lblValueDefault.Text = "Default Value:"
        Me.lblValueDefault.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblReadOnly
        '
        Me.lblReadOnly.BackColor = System.Drawing.SystemColors.Control
        Me.lblReadOnly.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblReadOnly.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblReadOnly.Location = New System.Drawing.Point(0, 100)
        Me.lblReadOnly.Name = "lblReadOnly"
        Me.lblReadOnly.Size = New System.Drawing.Size(158, 20)
        Me.lblReadOnly.TabIndex = 5
        Me.lblReadOnly.Text = "Read Only:"
        Me.lblReadOnly.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrecision
        '
        Me.lblPrecision.BackColor = System.Drawing.SystemColors.Control
        Me.lblPrecision.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPrecision.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPrecision.Location = New System.Drawing.Point(0, 80)
        Me.lblPrecision.Name = "lblPrecision"
        Me.lblPrecision.Size = New System.Drawing.Size(158, 20)
        Me.lblPrecision.TabIndex = 4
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
        Me.lblDataType.Size = New System.Drawing.Size(158, 20)
        Me.lblDataType.TabIndex = 3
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
        Me.lblUnit.Size = New System.Drawing.Size(158, 20)
        Me.lblUnit.TabIndex = 2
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
        Me.lblCaption.Size = New System.Drawing.Size(158, 20)
        Me.lblCaption.TabIndex = 1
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
        Me.lblName.Size = New System.Drawing.Size(158, 20)
        Me.lblName.TabIndex = 0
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
        Me.txtDescription.Size = New System.Drawing.Size(253, 273)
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
        'txtReadOnly
        '
        Me.txtReadOnly.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtReadOnly.Location = New System.Drawing.Point(0, 100)
        Me.txtReadOnly.Name = "txtReadOnly"
        Me.txtReadOnly.ReadOnly = True
        Me.txtReadOnly.Size = New System.Drawing.Size(253, 20)
        Me.txtReadOnly.TabIndex = 5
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
        'tabCodes
        '
        Me.tabCodes.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.tabCodes.Location = New System.Drawing.Point(4, 24)
        Me.tabCodes.Name = "tabCodes"
        Me.tabCodes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCodes.Size = New System.Drawing.Size(415, 533)
        Me.tabCodes.TabIndex = 1
        Me.tabCodes.Text = "Codes"
        Me.tabCodes.UseVisualStyleBackColor = True
        '
        'tabCalculation
        '
        Me.tabCalculation.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.tabCalculation.Controls.Add(Me.txtCalculation)
        Me.tabCalculation.ImageKey = "(none)"
        Me.tabCalculation.Location = New System.Drawing.Point(4, 24)
        Me.tabCalculation.Name = "tabCalculation"
        Me.tabCalculation.Size = New System.Drawing.Size(415, 533)
        Me.tabCalculation.TabIndex = 3
        Me.tabCalculation.Text = "Calculation"
        Me.tabCalculation.UseVisualStyleBackColor = True
        '
        'txtCalculation
        '
        Me.txtCalculation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCalculation.Enabled = False
        Me.txtCalculation.Location = New System.Drawing.Point(0, 0)
        Me.txtCalculation.Multiline = True
        Me.txtCalculation.Name = "txtCalculation"
        Me.txtCalculation.ReadOnly = True
        Me.txtCalculation.Size = New System.Drawing.Size(415, 533)
        Me.txtCalculation.TabIndex = 0
        '
        'SampleAttribute_Properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(423, 561)
        Me.Controls.Add(Me.tabcSampleAttribute)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "SampleAttribute_Properties"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sample Attribute Properties"
        Me.tabcSampleAttribute.ResumeLayout(False)
        Me.tabValueDefinition.ResumeLayout(False)
        Me.spltValueDefinition.Panel1.ResumeLayout(False)
        Me.spltValueDefinition.Panel2.ResumeLayout(False)
        Me.spltValueDefinition.Panel2.PerformLayout()
        Me.spltValueDefinition.ResumeLayout(False)
        Me.tabCalculation.ResumeLayout(False)
        Me.tabCalculation.PerformLayout()
        CType(Me.SampleAttributeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LU_DataLevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LU_DataTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LU_UnitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents lblReadOnly As System.Windows.Forms.Label
    Friend WithEvents lblPrecision As System.Windows.Forms.Label
    Friend WithEvents lblDataType As System.Windows.Forms.Label
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents mtbValueMaximum As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbValueMinimum As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbValueDefault As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tabCodes As System.Windows.Forms.TabPage
    Friend WithEvents tabCalculation As System.Windows.Forms.TabPage
    Friend WithEvents lblCaption As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtCaption As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtDataLevel As System.Windows.Forms.TextBox
    Friend WithEvents txtValueLength As System.Windows.Forms.TextBox
    Friend WithEvents txtPrecision As System.Windows.Forms.TextBox
    Friend WithEvents txtDataType As System.Windows.Forms.TextBox
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtCalculation As System.Windows.Forms.TextBox
    Friend WithEvents SampleAttributeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LU_DataLevelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LU_DataTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LU_UnitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtVisible As System.Windows.Forms.TextBox
    Friend WithEvents txtAllowNull As System.Windows.Forms.TextBox
    Friend WithEvents txtReadOnly As System.Windows.Forms.TextBox
End Class
End Namespace
