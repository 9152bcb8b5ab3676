Namespace PMControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calculation_Builder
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
        Me.components = New System.ComponentModel.Container()
        Me.txtEquation = New System.Windows.Forms.TextBox()
        Me.gbxFields = New System.Windows.Forms.GroupBox()
        Me.spltVerticalFields = New System.Windows.Forms.SplitContainer()
        Me.dtgSampleAttributes = New System.Windows.Forms.DataGridView()
        Me.lblSampleAttributes = New System.Windows.Forms.Label()
        Me.dtgMethodAttributes = New System.Windows.Forms.DataGridView()
        Me.lblMethodAttributes = New System.Windows.Forms.Label()
        Me.hdcEquation = New TD.Eyefinder.HeaderControl()
        Me.spltVerticalFieldsCalculation = New System.Windows.Forms.SplitContainer()
        Me.pnlEquationModifiers = New System.Windows.Forms.Panel()
        Me.spltVerticalCommandsAndResults = New System.Windows.Forms.SplitContainer()
        Me.gbxParenthesis = New System.Windows.Forms.GroupBox()
        Me.btnOpenParen = New System.Windows.Forms.Button()
        Me.btnCloseParen = New System.Windows.Forms.Button()
        Me.gbxCompareFunctions = New System.Windows.Forms.GroupBox()
        Me.btnGT = New System.Windows.Forms.Button()
        Me.btnEqual = New System.Windows.Forms.Button()
        Me.btnLTorEqual = New System.Windows.Forms.Button()
        Me.btnGTorEqual = New System.Windows.Forms.Button()
        Me.btnNotEqual = New System.Windows.Forms.Button()
        Me.btnLT = New System.Windows.Forms.Button()
        Me.gbxMathFunctions = New System.Windows.Forms.GroupBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDivide = New System.Windows.Forms.Button()
        Me.Multiply = New System.Windows.Forms.Button()
        Me.btnSubtract = New System.Windows.Forms.Button()
        Me.gbxValidationResults = New System.Windows.Forms.GroupBox()
        Me.txtValidation = New System.Windows.Forms.TextBox()
        Me.btnValidate = New System.Windows.Forms.Button()
        Me.AttributeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MethodAttributeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SampleAttributeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbxFields.SuspendLayout()
        Me.spltVerticalFields.Panel1.SuspendLayout()
        Me.spltVerticalFields.Panel2.SuspendLayout()
        Me.spltVerticalFields.SuspendLayout()
        CType(Me.dtgSampleAttributes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgMethodAttributes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hdcEquation.SuspendLayout()
        Me.spltVerticalFieldsCalculation.Panel1.SuspendLayout()
        Me.spltVerticalFieldsCalculation.Panel2.SuspendLayout()
        Me.spltVerticalFieldsCalculation.SuspendLayout()
        Me.pnlEquationModifiers.SuspendLayout()
        Me.spltVerticalCommandsAndResults.Panel1.SuspendLayout()
        Me.spltVerticalCommandsAndResults.Panel2.SuspendLayout()
        Me.spltVerticalCommandsAndResults.SuspendLayout()
        Me.gbxParenthesis.SuspendLayout()
        Me.gbxCompareFunctions.SuspendLayout()
        Me.gbxMathFunctions.SuspendLayout()
        Me.gbxValidationResults.SuspendLayout()
        CType(Me.AttributeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MethodAttributeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SampleAttributeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtEquation
        '
        Me.txtEquation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEquation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEquation.HideSelection = False
        Me.txtEquation.Location = New System.Drawing.Point(0, 19)
        Me.txtEquation.Multiline = True
        Me.txtEquation.Name = "txtEquation"
        Me.txtEquation.Size = New System.Drawing.Size(314, 133)
        Me.txtEquation.TabIndex = 2
        '
        'gbxFields
        '
        Me.gbxFields.Controls.Add(Me.spltVerticalFields)
        Me.gbxFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxFields.Location = New System.Drawing.Point(0, 0)
        Me.gbxFields.Name = "gbxFields"
        Me.gbxFields.Size = New System.Drawing.Size(314, 142)
        Me.gbxFields.TabIndex = 3
        Me.gbxFields.TabStop = False
        Me.gbxFields.Text = "Fields"
        '
        'spltVerticalFields
        '
        Me.spltVerticalFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltVerticalFields.Location = New System.Drawing.Point(3, 16)
        Me.spltVerticalFields.Name = "spltVerticalFields"
        '
        'spltVerticalFields.Panel1
        '
        Me.spltVerticalFields.Panel1.Controls.Add(Me.dtgSampleAttributes)
        Me.spltVerticalFields.Panel1.Controls.Add(Me.lblSampleAttributes)
        '
        'spltVerticalFields.Panel2
        '
        Me.spltVerticalFields.Panel2.Controls.Add(Me.dtgMethodAttributes)
        Me.spltVerticalFields.Panel2.Controls.Add(Me.lblMethodAttributes)
        Me.spltVerticalFields.Size = New System.Drawing.Size(308, 123)
        Me.spltVerticalFields.SplitterDistance = 146
        Me.spltVerticalFields.TabIndex = 4
        '
        'dtgSampleAttributes
        '
        Me.dtgSampleAttributes.AllowUserToAddRows = False
        Me.dtgSampleAttributes.AllowUserToDeleteRows = False
        Me.dtgSampleAttributes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgSampleAttributes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgSampleAttributes.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dtgSampleAttributes.Location = New System.Drawing.Point(0, 20)
        Me.dtgSampleAttributes.MultiSelect = False
        Me.dtgSampleAttributes.Name = "dtgSampleAttributes"
        Me.dtgSampleAttributes.RowHeadersVisible = False
        Me.dtgSampleAttributes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgSampleAttributes.Size = New System.Drawing.Size(146, 103)
        Me.dtgSampleAttributes.TabIndex = 0
        '
        'lblSampleAttributes
        '
        Me.lblSampleAttributes.BackColor = System.Drawing.Color.White
        Me.lblSampleAttributes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSampleAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSampleAttributes.Location = New System.Drawing.Point(0, 0)
        Me.lblSampleAttributes.Name = "lblSampleAttributes"
        Me.lblSampleAttributes.Size = New System.Drawing.Size(146, 20)
        Me.lblSampleAttributes.TabIndex = 0
        Me.lblSampleAttributes.Text = "Sample Attributes"
        Me.lblSampleAttributes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtgMethodAttributes
        '
        Me.dtgMethodAttributes.AllowUserToAddRows = False
        Me.dtgMethodAttributes.AllowUserToDeleteRows = False
        Me.dtgMethodAttributes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgMethodAttributes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgMethodAttributes.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dtgMethodAttributes.Location = New System.Drawing.Point(0, 20)
        Me.dtgMethodAttributes.MultiSelect = False
        Me.dtgMethodAttributes.Name = "dtgMethodAttributes"
        Me.dtgMethodAttributes.RowHeadersVisible = False
        Me.dtgMethodAttributes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgMethodAttributes.Size = New System.Drawing.Size(158, 103)
        Me.dtgMethodAttributes.TabIndex = 1
        '
        'lblMethodAttributes
        '
        Me.lblMethodAttributes.BackColor = System.Drawing.Color.White
        Me.lblMethodAttributes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMethodAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMethodAttributes.Location = New System.Drawing.Point(0, 0)
        Me.lblMethodAttributes.Name = "lblMethodAttributes"
        Me.lblMethodAttributes.Size = New System.Drawing.Size(158, 20)
        Me.lblMethodAttributes.TabIndex = 1
        Me.lblMethodAttributes.Text = "Method Attributes"
        Me.lblMethodAttributes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hdcEquation
        '
        Me.hdcEquation.Controls.Add(Me.txtEquation)
        Me.hdcEquation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hdcEquation.HeaderFont = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.hdcEquation.HeaderStyle = TD.Eyefinder.HeaderStyle.Shaded
        Me.hdcEquation.Location = New System.Drawing.Point(0, 0)
        Me.hdcEquation.Name = "hdcEquation"
        Me.hdcEquation.Size = New System.Drawing.Size(314, 152)
        Me.hdcEquation.TabIndex = 5
        Me.hdcEquation.Text = "Equation"
        '
        'spltVerticalFieldsCalculation
        '
        Me.spltVerticalFieldsCalculation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltVerticalFieldsCalculation.Location = New System.Drawing.Point(0, 0)
        Me.spltVerticalFieldsCalculation.Name = "spltVerticalFieldsCalculation"
        Me.spltVerticalFieldsCalculation.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spltVerticalFieldsCalculation.Panel1
        '
        Me.spltVerticalFieldsCalculation.Panel1.Controls.Add(Me.gbxFields)
        '
        'spltVerticalFieldsCalculation.Panel2
        '
        Me.spltVerticalFieldsCalculation.Panel2.Controls.Add(Me.hdcEquation)
        Me.spltVerticalFieldsCalculation.Size = New System.Drawing.Size(314, 298)
        Me.spltVerticalFieldsCalculation.SplitterDistance = 142
        Me.spltVerticalFieldsCalculation.TabIndex = 7
        '
        'pnlEquationModifiers
        '
        Me.pnlEquationModifiers.Controls.Add(Me.spltVerticalCommandsAndResults)
        Me.pnlEquationModifiers.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlEquationModifiers.Location = New System.Drawing.Point(314, 0)
        Me.pnlEquationModifiers.Name = "pnlEquationModifiers"
        Me.pnlEquationModifiers.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlEquationModifiers.Size = New System.Drawing.Size(200, 298)
        Me.pnlEquationModifiers.TabIndex = 8
        '
        'spltVerticalCommandsAndResults
        '
        Me.spltVerticalCommandsAndResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltVerticalCommandsAndResults.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.spltVerticalCommandsAndResults.IsSplitterFixed = True
        Me.spltVerticalCommandsAndResults.Location = New System.Drawing.Point(3, 3)
        Me.spltVerticalCommandsAndResults.Name = "spltVerticalCommandsAndResults"
        Me.spltVerticalCommandsAndResults.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spltVerticalCommandsAndResults.Panel1
        '
        Me.spltVerticalCommandsAndResults.Panel1.Controls.Add(Me.gbxParenthesis)
        Me.spltVerticalCommandsAndResults.Panel1.Controls.Add(Me.gbxCompareFunctions)
        Me.spltVerticalCommandsAndResults.Panel1.Controls.Add(Me.gbxMathFunctions)
        '
        'spltVerticalCommandsAndResults.Panel2
        '
        Me.spltVerticalCommandsAndResults.Panel2.Controls.Add(Me.gbxValidationResults)
        Me.spltVerticalCommandsAndResults.Size = New System.Drawing.Size(194, 292)
        Me.spltVerticalCommandsAndResults.SplitterDistance = 144
        Me.spltVerticalCommandsAndResults.TabIndex = 9
        '
        'gbxParenthesis
        '
        Me.gbxParenthesis.Controls.Add(Me.btnOpenParen)
        Me.gbxParenthesis.Controls.Add(Me.btnCloseParen)
        Me.gbxParenthesis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxParenthesis.Location = New System.Drawing.Point(130, 55)
        Me.gbxParenthesis.Name = "gbxParenthesis"
        Me.gbxParenthesis.Size = New System.Drawing.Size(64, 89)
        Me.gbxParenthesis.TabIndex = 17
        Me.gbxParenthesis.TabStop = False
        '
        'btnOpenParen
        '
        Me.btnOpenParen.Location = New System.Drawing.Point(6, 19)
        Me.btnOpenParen.Name = "btnOpenParen"
        Me.btnOpenParen.Size = New System.Drawing.Size(30, 30)
        Me.btnOpenParen.TabIndex = 6
        Me.btnOpenParen.Text = "("
        Me.btnOpenParen.UseVisualStyleBackColor = True
        '
        'btnCloseParen
        '
        Me.btnCloseParen.Location = New System.Drawing.Point(6, 55)
        Me.btnCloseParen.Name = "btnCloseParen"
        Me.btnCloseParen.Size = New System.Drawing.Size(30, 30)
        Me.btnCloseParen.TabIndex = 8
        Me.btnCloseParen.Text = ")"
        Me.btnCloseParen.UseVisualStyleBackColor = True
        '
        'gbxCompareFunctions
        '
        Me.gbxCompareFunctions.Controls.Add(Me.btnGT)
        Me.gbxCompareFunctions.Controls.Add(Me.btnEqual)
        Me.gbxCompareFunctions.Controls.Add(Me.btnLTorEqual)
        Me.gbxCompareFunctions.Controls.Add(Me.btnGTorEqual)
        Me.gbxCompareFunctions.Controls.Add(Me.btnNotEqual)
        Me.gbxCompareFunctions.Controls.Add(Me.btnLT)
        Me.gbxCompareFunctions.Dock = System.Windows.Forms.DockStyle.Left
        Me.gbxCompareFunctions.Location = New System.Drawing.Point(0, 55)
        Me.gbxCompareFunctions.Name = "gbxCompareFunctions"
        Me.gbxCompareFunctions.Size = New System.Drawing.Size(130, 89)
        Me.gbxCompareFunctions.TabIndex = 16
        Me.gbxCompareFunctions.TabStop = False
        Me.gbxCompareFunctions.Text = "Compare Functions"
        '
        'btnGT
        '
        Me.btnGT.Location = New System.Drawing.Point(6, 19)
        Me.btnGT.Name = "btnGT"
        Me.btnGT.Size = New System.Drawing.Size(30, 30)
        Me.btnGT.TabIndex = 9
        Me.btnGT.Text = ">"
        Me.btnGT.UseVisualStyleBackColor = True
        '
        'btnEqual
        '
        Me.btnEqual.Location = New System.Drawing.Point(78, 19)
        Me.btnEqual.Name = "btnEqual"
        Me.btnEqual.Size = New System.Drawing.Size(30, 30)
        Me.btnEqual.TabIndex = 10
        Me.btnEqual.Text = "="
        Me.btnEqual.UseVisualStyleBackColor = True
        '
        'btnLTorEqual
        '
        Me.btnLTorEqual.Location = New System.Drawing.Point(42, 55)
        Me.btnLTorEqual.Name = "btnLTorEqual"
        Me.btnLTorEqual.Size = New System.Drawing.Size(30, 30)
        Me.btnLTorEqual.TabIndex = 14
        Me.btnLTorEqual.Text = "<="
        Me.btnLTorEqual.UseVisualStyleBackColor = True
        '
        'btnGTorEqual
        '
        Me.btnGTorEqual.Location = New System.Drawing.Point(6, 55)
        Me.btnGTorEqual.Name = "btnGTorEqual"
        Me.btnGTorEqual.Size = New System.Drawing.Size(30, 30)
        Me.btnGTorEqual.TabIndex = 11
        Me.btnGTorEqual.Text = ">="
        Me.btnGTorEqual.UseVisualStyleBackColor = True
        '
        'btnNotEqual
        '
        Me.btnNotEqual.Location = New System.Drawing.Point(78, 55)
        Me.btnNotEqual.Name = "btnNotEqual"
        Me.btnNotEqual.Size = New System.Drawing.Size(30, 30)
        Me.btnNotEqual.TabIndex = 13
        Me.btnNotEqual.Text = "<>"
        Me.btnNotEqual.UseVisualStyleBackColor = True
        '
        'btnLT
        '
        Me.btnLT.Location = New System.Drawing.Point(42, 19)
        Me.btnLT.Name = "btnLT"
        Me.btnLT.Size = New System.Drawing.Size(30, 30)
        Me.btnLT.TabIndex = 12
        Me.btnLT.Text = "<"
        Me.btnLT.UseVisualStyleBackColor = True
        '
        'gbxMathFunctions
        '
        Me.gbxMathFunctions.Controls.Add(Me.btnAdd)
        Me.gbxMathFunctions.Controls.Add(Me.btnDivide)
        Me.gbxMathFunctions.Controls.Add(Me.Multiply)
        Me.gbxMathFunctions.Controls.Add(Me.btnSubtract)
        Me.gbxMathFunctions.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbxMathFunctions.Location = New System.Drawing.Point(0, 0)
        Me.gbxMathFunctions.Name = "gbxMathFunctions"
        Me.gbxMathFunctions.Size = New System.Drawing.Size(194, 55)
        Me.gbxMathFunctions.TabIndex = 15
        Me.gbxMathFunctions.TabStop = False
        Me.gbxMathFunctions.Text = "Math Functions"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(6, 19)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(30, 30)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "+"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDivide
        '
        Me.btnDivide.Location = New System.Drawing.Point(114, 19)
        Me.btnDivide.Name = "btnDivide"
        Me.btnDivide.Size = New System.Drawing.Size(30, 30)
        Me.btnDivide.TabIndex = 3
        Me.btnDivide.Text = "/"
        Me.btnDivide.UseVisualStyleBackColor = True
        '
        'Multiply
        '
        Me.Multiply.Location = New System.Drawing.Point(78, 19)
        Me.Multiply.Name = "Multiply"
        Me.Multiply.Size = New System.Drawing.Size(30, 30)
        Me.Multiply.TabIndex = 2
        Me.Multiply.Text = "*"
        Me.Multiply.UseVisualStyleBackColor = True
        '
        'btnSubtract
        '
        Me.btnSubtract.Location = New System.Drawing.Point(42, 19)
        Me.btnSubtract.Name = "btnSubtract"
        Me.btnSubtract.Size = New System.Drawing.Size(30, 30)
        Me.btnSubtract.TabIndex = 1
        Me.btnSubtract.Text = "-"
        Me.btnSubtract.UseVisualStyleBackColor = True
        '
        'gbxValidationResults
        '
        Me.gbxValidationResults.Controls.Add(Me.txtValidation)
        Me.gbxValidationResults.Controls.Add(Me.btnValidate)
        Me.gbxValidationResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxValidationResults.Location = New System.Drawing.Point(0, 0)
        Me.gbxValidationResults.Name = "gbxValidationResults"
        Me.gbxValidationResults.Size = New System.Drawing.Size(194, 144)
        Me.gbxValidationResults.TabIndex = 8
        Me.gbxValidationResults.TabStop = False
        Me.gbxValidationResults.Text = "Validation Results"
        '
        'txtValidation
        '
        Me.txtValidation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtValidation.Location = New System.Drawing.Point(3, 39)
        Me.txtValidation.Multiline = True
        Me.txtValidation.Name = "txtValidation"
        Me.txtValidation.Size = New System.Drawing.Size(188, 102)
        Me.txtValidation.TabIndex = 0
        '
        'btnValidate
        '
        Me.btnValidate.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnValidate.Location = New System.Drawing.Point(3, 16)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(188, 23)
        Me.btnValidate.TabIndex = 7
        Me.btnValidate.Text = "Validate Equation"
        Me.btnValidate.UseVisualStyleBackColor = True
        '
        'Calculation_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.spltVerticalFieldsCalculation)
        Me.Controls.Add(Me.pnlEquationModifiers)
        Me.Name = "Calculation_Builder"
        Me.Size = New System.Drawing.Size(514, 298)
        Me.gbxFields.ResumeLayout(False)
        Me.spltVerticalFields.Panel1.ResumeLayout(False)
        Me.spltVerticalFields.Panel2.ResumeLayout(False)
        Me.spltVerticalFields.ResumeLayout(False)
        CType(Me.dtgSampleAttributes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgMethodAttributes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hdcEquation.ResumeLayout(False)
        Me.hdcEquation.PerformLayout()
        Me.spltVerticalFieldsCalculation.Panel1.ResumeLayout(False)
        Me.spltVerticalFieldsCalculation.Panel2.ResumeLayout(False)
        Me.spltVerticalFieldsCalculation.ResumeLayout(False)
        Me.pnlEquationModifiers.ResumeLayout(False)
        Me.spltVerticalCommandsAndResults.Panel1.ResumeLayout(False)
        Me.spltVerticalCommandsAndResults.Panel2.ResumeLayout(False)
        Me.spltVerticalCommandsAndResults.ResumeLayout(False)
        Me.gbxParenthesis.ResumeLayout(False)
        Me.gbxCompareFunctions.ResumeLayout(False)
        Me.gbxMathFunctions.ResumeLayout(False)
        Me.gbxValidationResults.ResumeLayout(False)
        Me.gbxValidationResults.PerformLayout()
        CType(Me.AttributeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MethodAttributeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SampleAttributeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtEquation As System.Windows.Forms.TextBox
    Friend WithEvents gbxFields As System.Windows.Forms.GroupBox
    Friend WithEvents hdcEquation As TD.Eyefinder.HeaderControl
    Friend WithEvents spltVerticalFieldsCalculation As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlEquationModifiers As System.Windows.Forms.Panel
    Friend WithEvents btnDivide As System.Windows.Forms.Button
    Friend WithEvents Multiply As System.Windows.Forms.Button
    Friend WithEvents btnSubtract As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnValidate As System.Windows.Forms.Button
    Friend WithEvents btnOpenParen As System.Windows.Forms.Button
    Friend WithEvents gbxValidationResults As System.Windows.Forms.GroupBox
    Friend WithEvents txtValidation As System.Windows.Forms.TextBox
    Friend WithEvents dtgSampleAttributes As System.Windows.Forms.DataGridView
    Friend WithEvents dtgMethodAttributes As System.Windows.Forms.DataGridView
    Friend WithEvents AttributeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MethodAttributeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SampleAttributeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents spltVerticalFields As System.Windows.Forms.SplitContainer
    Friend WithEvents lblSampleAttributes As System.Windows.Forms.Label
    Friend WithEvents lblMethodAttributes As System.Windows.Forms.Label
    Friend WithEvents spltVerticalCommandsAndResults As System.Windows.Forms.SplitContainer
    Friend WithEvents btnCloseParen As System.Windows.Forms.Button
    Friend WithEvents btnLTorEqual As System.Windows.Forms.Button
    Friend WithEvents btnNotEqual As System.Windows.Forms.Button
    Friend WithEvents btnLT As System.Windows.Forms.Button
    Friend WithEvents btnGTorEqual As System.Windows.Forms.Button
    Friend WithEvents btnEqual As System.Windows.Forms.Button
    Friend WithEvents btnGT As System.Windows.Forms.Button
    Friend WithEvents gbxCompareFunctions As System.Windows.Forms.GroupBox
    Friend WithEvents gbxMathFunctions As System.Windows.Forms.GroupBox
    Friend WithEvents gbxParenthesis As System.Windows.Forms.GroupBox

End Class
End Namespace
