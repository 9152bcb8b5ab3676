Namespace PMForms.Reference
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReferenceBook_Properties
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReferenceBook_Properties))
        Me.ReferenceBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.lblPublicationYear = New System.Windows.Forms.Label()
        Me.lblPublisherName = New System.Windows.Forms.Label()
        Me.lblPublisherLocation = New System.Windows.Forms.Label()
        Me.lblEdition = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblAuthors = New System.Windows.Forms.Label()
        Me.lblShortName = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.txtPublicationYear = New System.Windows.Forms.TextBox()
        Me.txtPublisherName = New System.Windows.Forms.TextBox()
        Me.txtPublisherLocation = New System.Windows.Forms.TextBox()
        Me.txtEdition = New System.Windows.Forms.TextBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.txtAuthors = New System.Windows.Forms.TextBox()
        Me.txtShortName = New System.Windows.Forms.TextBox()
        CType(Me.ReferenceBookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblNotes)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPublicationYear)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPublisherName)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPublisherLocation)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblEdition)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblTitle)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblAuthors)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblShortName)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtNotes)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtPublicationYear)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtPublisherName)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtPublisherLocation)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtEdition)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtTitle)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtAuthors)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtShortName)
        Me.SplitContainer1.Size = New System.Drawing.Size(456, 482)
        Me.SplitContainer1.SplitterDistance = 169
        Me.SplitContainer1.TabIndex = 0
        '
        'lblNotes
        '
        Me.lblNotes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNotes.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNotes.Location = New System.Drawing.Point(0, 140)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(169, 20)
        Me.lblNotes.TabIndex = 7
        Me.lblNotes.Text = "Notes:"
        Me.lblNotes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPublicationYear
        '
        Me.lblPublicationYear.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPublicationYear.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPublicationYear.Location = New System.Drawing.Point(0, 120)
        Me.lblPublicationYear.Name = "lblPublicationYear"
        Me.lblPublicationYear.Size = New System.Drawing.Size(169, 20)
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
        Me.lblPublisherName.Size = New System.Drawing.Size(169, 20)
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
        Me.lblPublisherLocation.Size = New System.Drawing.Size(169, 20)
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
        Me.lblEdition.Size = New System.Drawing.Size(169, 20)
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
        Me.lblTitle.Size = New System.Drawing.Size(169, 20)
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
        Me.lblAuthors.Size = New System.Drawing.Size(169, 20)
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
        Me.lblShortName.Size = New System.Drawing.Size(169, 20)
        Me.lblShortName.TabIndex = 0
        Me.lblShortName.Text = "Short Name:"
        Me.lblShortName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNotes
        '
        Me.txtNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNotes.Location = New System.Drawing.Point(0, 140)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.txtNotes.Size = New System.Drawing.Size(283, 342)
        Me.txtNotes.TabIndex = 7
        '
        'txtPublicationYear
        '
        Me.txtPublicationYear.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPublicationYear.Location = New System.Drawing.Point(0, 120)
        Me.txtPublicationYear.Name = "txtPublicationYear"
        Me.txtPublicationYear.ReadOnly = True
        Me.txtPublicationYear.Size = New System.Drawing.Size(283, 20)
        Me.txtPublicationYear.TabIndex = 6
        '
        'txtPublisherName
        '
        Me.txtPublisherName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPublisherName.Location = New System.Drawing.Point(0, 100)
        Me.txtPublisherName.Name = "txtPublisherName"
        Me.txtPublisherName.ReadOnly = True
        Me.txtPublisherName.Size = New System.Drawing.Size(283, 20)
        Me.txtPublisherName.TabIndex = 5
        '
        'txtPublisherLocation
        '
        Me.txtPublisherLocation.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPublisherLocation.Location = New System.Drawing.Point(0, 80)
        Me.txtPublisherLocation.Name = "txtPublisherLocation"
        Me.txtPublisherLocation.ReadOnly = True
        Me.txtPublisherLocation.Size = New System.Drawing.Size(283, 20)
        Me.txtPublisherLocation.TabIndex = 4
        '
        'txtEdition
        '
        Me.txtEdition.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtEdition.Location = New System.Drawing.Point(0, 60)
        Me.txtEdition.Name = "txtEdition"
        Me.txtEdition.ReadOnly = True
        Me.txtEdition.Size = New System.Drawing.Size(283, 20)
        Me.txtEdition.TabIndex = 3
        '
        'txtTitle
        '
        Me.txtTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtTitle.Location = New System.Drawing.Point(0, 40)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(283, 20)
        Me.txtTitle.TabIndex = 2
        '
        'txtAuthors
        '
        Me.txtAuthors.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtAuthors.Location = New System.Drawing.Point(0, 20)
        Me.txtAuthors.Name = "txtAuthors"
        Me.txtAuthors.ReadOnly = True
        Me.txtAuthors.Size = New System.Drawing.Size(283, 20)
        Me.txtAuthors.TabIndex = 1
        '
        'txtShortName
        '
        Me.txtShortName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtShortName.Location = New System.Drawing.Point(0, 0)
        Me.txtShortName.Name = "txtShortName"
        Me.txtShortName.ReadOnly = True
        Me.txtShortName.Size = New System.Drawing.Size(283, 20)
        Me.txtShortName.TabIndex = 0
        '
        'ReferenceBook_Properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 482)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ReferenceBook_Properties"
        Me.Text = "Book Reference Properties"
        CType(Me.ReferenceBookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReferenceBookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblPublisherLocation As System.Windows.Forms.Label
    Friend WithEvents lblEdition As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblAuthors As System.Windows.Forms.Label
    Friend WithEvents lblPublicationYear As System.Windows.Forms.Label
    Friend WithEvents lblPublisherName As System.Windows.Forms.Label
    Friend WithEvents lblShortName As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtPublicationYear As System.Windows.Forms.TextBox
    Friend WithEvents txtPublisherName As System.Windows.Forms.TextBox
    Friend WithEvents txtPublisherLocation As System.Windows.Forms.TextBox
    Friend WithEvents txtEdition As System.Windows.Forms.TextBox
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtAuthors As System.Windows.Forms.TextBox
    Friend WithEvents txtShortName As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
End Class
End Namespace
