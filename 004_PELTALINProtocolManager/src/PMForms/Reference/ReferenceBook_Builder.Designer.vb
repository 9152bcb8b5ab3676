Namespace PMForms.Reference
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReferenceBook_Builder
    Inherits PELTALIN.ClassLibrary.WinForms.Abstract_Builder

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReferenceBook_Builder))
        Me.spltProperties = New System.Windows.Forms.SplitContainer()
        Me.lblPublicationYear = New System.Windows.Forms.Label()
        Me.lblPublisherName = New System.Windows.Forms.Label()
        Me.lblPublisherLocation = New System.Windows.Forms.Label()
        Me.lblEdition = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblAuthors = New System.Windows.Forms.Label()
        Me.lblShortName = New System.Windows.Forms.Label()
        Me.txtPublicationYear = New System.Windows.Forms.TextBox()
        Me.txtPublisherName = New System.Windows.Forms.TextBox()
        Me.txtPublisherLocation = New System.Windows.Forms.TextBox()
        Me.txtEdition = New System.Windows.Forms.TextBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.txtAuthors = New System.Windows.Forms.TextBox()
        Me.txtShortName = New System.Windows.Forms.TextBox()
        Me.pnlErrors = New System.Windows.Forms.Panel()
        Me.gbxNotes = New System.Windows.Forms.GroupBox()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.ReferenceBookErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ReferenceBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.spltProperties.Panel1.SuspendLayout()
        Me.spltProperties.Panel2.SuspendLayout()
        Me.spltProperties.SuspendLayout()
        Me.gbxNotes.SuspendLayout()
        CType(Me.ReferenceBookErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceBookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(366, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 223)
        '
        'spltProperties
        '
        Me.spltProperties.Dock = System.Windows.Forms.DockStyle.Top
        Me.spltProperties.Location = New System.Drawing.Point(0, 0)
        Me.spltProperties.Margin = New System.Windows.Forms.Padding(15)
        Me.spltProperties.Name = "spltProperties"
        '
        'spltProperties.Panel1
        '
        Me.spltProperties.Panel1.Controls.Add(Me.lblPublicationYear)
        Me.spltProperties.Panel1.Controls.Add(Me.lblPublisherName)
        Me.spltProperties.Panel1.Controls.Add(Me.lblPublisherLocation)
        Me.spltProperties.Panel1.Controls.Add(Me.lblEdition)
        Me.spltProperties.Panel1.Controls.Add(Me.lblTitle)
        Me.spltProperties.Panel1.Controls.Add(Me.lblAuthors)
        Me.spltProperties.Panel1.Controls.Add(Me.lblShortName)
        '
        'spltProperties.Panel2
        '
        Me.spltProperties.Panel2.Controls.Add(Me.txtPublicationYear)
        Me.spltProperties.Panel2.Controls.Add(Me.txtPublisherName)
        Me.spltProperties.Panel2.Controls.Add(Me.txtPublisherLocation)
        Me.spltProperties.Panel2.Controls.Add(Me.txtEdition)
        Me.spltProperties.Panel2.Controls.Add(Me.txtTitle)
        Me.spltProperties.Panel2.Controls.Add(Me.txtAuthors)
        Me.spltProperties.Panel2.Controls.Add(Me.txtShortName)
        Me.spltProperties.Panel2.Controls.Add(Me.pnlErrors)
        Me.spltProperties.Size = New System.Drawing.Size(366, 142)
        Me.spltProperties.SplitterDistance = 139
        Me.spltProperties.TabIndex = 0
        '
        'lblPublicationYear
        '
        Me.lblPublicationYear.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPublicationYear.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPublicationYear.Location = New System.Drawing.Point(0, 120)
        Me.lblPublicationYear.Name = "lblPublicationYear"
        Me.lblPublicationYear.Size = New System.Drawing.Size(139, 20)
        Me.lblPublicationYear.TabIndex = 6
        Me.lblPublicationYear.Text = "Publication Year:"
        Me.lblPublicationYear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPublisherName
        '
        Me.lblPublisherName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPublisherName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPublisherName.Location = New System.Drawing.Point(0, 100)
        Me.lblPublisherName.Name = "lblPublisherName"
        Me.lblPublisherName.Size = New System.Drawing.Size(139, 20)
        Me.lblPublisherName.TabIndex = 5
        Me.lblPublisherName.Text = "Publisher Name:"
        Me.lblPublisherName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPublisherLocation
        '
        Me.lblPublisherLocation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPublisherLocation.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPublisherLocation.Location = New System.Drawing.Point(0, 80)
        Me.lblPublisherLocation.Name = "lblPublisherLocation"
        Me.lblPublisherLocation.Size = New System.Drawing.Size(139, 20)
        Me.lblPublisherLocation.TabIndex = 4
        Me.lblPublisherLocation.Text = "Publisher Location:"
        Me.lblPublisherLocation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEdition
        '
        Me.lblEdition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEdition.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEdition.Location = New System.Drawing.Point(0, 60)
        Me.lblEdition.Name = "lblEdition"
        Me.lblEdition.Size = New System.Drawing.Size(139, 20)
        Me.lblEdition.TabIndex = 3
        Me.lblEdition.Text = "Edition:"
        Me.lblEdition.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Location = New System.Drawing.Point(0, 40)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(139, 20)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Title:"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAuthors
        '
        Me.lblAuthors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAuthors.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAuthors.Location = New System.Drawing.Point(0, 20)
        Me.lblAuthors.Name = "lblAuthors"
        Me.lblAuthors.Size = New System.Drawing.Size(139, 20)
        Me.lblAuthors.TabIndex = 1
        Me.lblAuthors.Text = "Author Name(s) (Last, First):"
        Me.lblAuthors.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShortName
        '
        Me.lblShortName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShortName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblShortName.Location = New System.Drawing.Point(0, 0)
        Me.lblShortName.Name = "lblShortName"
        Me.lblShortName.Size = New System.Drawing.Size(139, 20)
        Me.lblShortName.TabIndex = 0
        Me.lblShortName.Text = "Short Name:"
        Me.lblShortName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPublicationYear
        '
        Me.txtPublicationYear.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPublicationYear.Location = New System.Drawing.Point(0, 120)
        Me.txtPublicationYear.Name = "txtPublicationYear"
        Me.txtPublicationYear.Size = New System.Drawing.Size(208, 20)
        Me.txtPublicationYear.TabIndex = 7
        '
        'txtPublisherName
        '
        Me.txtPublisherName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPublisherName.Location = New System.Drawing.Point(0, 100)
        Me.txtPublisherName.MaxLength = 200
        Me.txtPublisherName.Name = "txtPublisherName"
        Me.txtPublisherName.Size = New System.Drawing.Size(208, 20)
        Me.txtPublisherName.TabIndex = 6
        '
        'txtPublisherLocation
        '
        Me.txtPublisherLocation.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPublisherLocation.Location = New System.Drawing.Point(0, 80)
        Me.txtPublisherLocation.MaxLength = 200
        Me.txtPublisherLocation.Name = "txtPublisherLocation"
        Me.txtPublisherLocation.Size = New System.Drawing.Size(208, 20)
        Me.txtPublisherLocation.TabIndex = 5
        '
        'txtEdition
        '
        Me.txtEdition.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtEdition.Location = New System.Drawing.Point(0, 60)
        Me.txtEdition.MaxLength = 50
        Me.txtEdition.Name = "txtEdition"
        Me.txtEdition.Size = New System.Drawing.Size(208, 20)
        Me.txtEdition.TabIndex = 4
        '
        'txtTitle
        '
        Me.txtTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtTitle.Location = New System.Drawing.Point(0, 40)
        Me.txtTitle.MaxLength = 500
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(208, 20)
        Me.txtTitle.TabIndex = 3
        '
        'txtAuthors
        '
        Me.txtAuthors.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtAuthors.Location = New System.Drawing.Point(0, 20)
        Me.txtAuthors.MaxLength = 500
        Me.txtAuthors.Name = "txtAuthors"
        Me.txtAuthors.Size = New System.Drawing.Size(208, 20)
        Me.txtAuthors.TabIndex = 2
        '
        'txtShortName
        '
        Me.txtShortName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtShortName.Location = New System.Drawing.Point(0, 0)
        Me.txtShortName.MaxLength = 50
        Me.txtShortName.Name = "txtShortName"
        Me.txtShortName.Size = New System.Drawing.Size(208, 20)
        Me.txtShortName.TabIndex = 1
        '
        'pnlErrors
        '
        Me.pnlErrors.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlErrors.Location = New System.Drawing.Point(208, 0)
        Me.pnlErrors.Name = "pnlErrors"
        Me.pnlErrors.Size = New System.Drawing.Size(15, 142)
        Me.pnlErrors.TabIndex = 0
        '
        'gbxNotes
        '
        Me.gbxNotes.Controls.Add(Me.txtNotes)
        Me.gbxNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxNotes.Location = New System.Drawing.Point(0, 142)
        Me.gbxNotes.Name = "gbxNotes"
        Me.gbxNotes.Size = New System.Drawing.Size(366, 81)
        Me.gbxNotes.TabIndex = 2
        Me.gbxNotes.TabStop = False
        Me.gbxNotes.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNotes.Location = New System.Drawing.Point(3, 16)
        Me.txtNotes.MaxLength = 4000
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(360, 62)
        Me.txtNotes.TabIndex = 0
        '
        'ReferenceBookErrorProvider
        '
        Me.ReferenceBookErrorProvider.ContainerControl = Me
        '
        'ReferenceBook_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 241)
        Me.Controls.Add(Me.gbxNotes)
        Me.Controls.Add(Me.spltProperties)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(490, 268)
        Me.Name = "ReferenceBook_Builder"
        Me.SaveButton = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Book Reference Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.spltProperties, 0)
        Me.Controls.SetChildIndex(Me.gbxNotes, 0)
        Me.spltProperties.Panel1.ResumeLayout(False)
        Me.spltProperties.Panel2.ResumeLayout(False)
        Me.spltProperties.Panel2.PerformLayout()
        Me.spltProperties.ResumeLayout(False)
        Me.gbxNotes.ResumeLayout(False)
        Me.gbxNotes.PerformLayout()
        CType(Me.ReferenceBookErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceBookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents spltProperties As System.Windows.Forms.SplitContainer
    Friend WithEvents lblAuthors As System.Windows.Forms.Label
    Friend WithEvents lblShortName As System.Windows.Forms.Label
    Friend WithEvents lblPublicationYear As System.Windows.Forms.Label
    Friend WithEvents lblPublisherName As System.Windows.Forms.Label
    Friend WithEvents lblPublisherLocation As System.Windows.Forms.Label
    Friend WithEvents lblEdition As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtShortName As System.Windows.Forms.TextBox
    Friend WithEvents gbxNotes As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtPublicationYear As System.Windows.Forms.TextBox
    Friend WithEvents txtPublisherName As System.Windows.Forms.TextBox
    Friend WithEvents txtPublisherLocation As System.Windows.Forms.TextBox
    Friend WithEvents txtEdition As System.Windows.Forms.TextBox
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtAuthors As System.Windows.Forms.TextBox
    Friend WithEvents pnlErrors As System.Windows.Forms.Panel
    Friend WithEvents ReferenceBookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReferenceBookErrorProvider As System.Windows.Forms.ErrorProvider
End Class
End Namespace
