Namespace PMForms.Reference
<global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReferenceJournal_Properties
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReferenceJournal_Properties))
        Me.lblVolume = New System.Windows.Forms.Label
        Me.lblPublicationDate = New System.Windows.Forms.Label
        Me.lblJournalTitle = New System.Windows.Forms.Label
        Me.lblArticleTitle = New System.Windows.Forms.Label
        Me.lblAuthors = New System.Windows.Forms.Label
        Me.lblPages = New System.Windows.Forms.Label
        Me.lblShortName = New System.Windows.Forms.Label
        Me.ReferenceJournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.lblNotes = New System.Windows.Forms.Label
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.txtPages = New System.Windows.Forms.TextBox
        Me.txtVolume = New System.Windows.Forms.TextBox
        Me.txtPublicationDate = New System.Windows.Forms.TextBox
        Me.txtJournalTitle = New System.Windows.Forms.TextBox
        Me.txtArticleTitle = New System.Windows.Forms.TextBox
        Me.txtAuthors = New System.Windows.Forms.TextBox
        Me.txtShortName = New System.Windows.Forms.TextBox
        CType(Me.ReferenceJournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblVolume
        '
        Me.lblVolume.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVolume.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblVolume.Location = New System.Drawing.Point(0, 100)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(133, 20)
        Me.lblVolume.TabIndex = 5
        Me.lblVolume.Text = "Volume:"
        Me.lblVolume.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPublicationDate
        '
        Me.lblPublicationDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPublicationDate.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPublicationDate.Location = New System.Drawing.Point(0, 80)
        Me.lblPublicationDate.Name = "lblPublicationDate"
        Me.lblPublicationDate.Size = New System.Drawing.Size(133, 20)
        Me.lblPublicationDate.TabIndex = 4
        Me.lblPublicationDate.Text = "Publication Date:"
        Me.lblPublicationDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblJournalTitle
        '
        Me.lblJournalTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblJournalTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblJournalTitle.Location = New System.Drawing.Point(0, 60)
        Me.lblJournalTitle.Name = "lblJournalTitle"
        Me.lblJournalTitle.Size = New System.Drawing.Size(133, 20)
        Me.lblJournalTitle.TabIndex = 3
        Me.lblJournalTitle.Text = "Journal Title:"
        Me.lblJournalTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArticleTitle
        '
        Me.lblArticleTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblArticleTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblArticleTitle.Location = New System.Drawing.Point(0, 40)
        Me.lblArticleTitle.Name = "lblArticleTitle"
        Me.lblArticleTitle.Size = New System.Drawing.Size(133, 20)
        Me.lblArticleTitle.TabIndex = 2
        Me.lblArticleTitle.Text = "Article Title:"
        Me.lblArticleTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAuthors
        '
        Me.lblAuthors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAuthors.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAuthors.Location = New System.Drawing.Point(0, 20)
        Me.lblAuthors.Name = "lblAuthors"
        Me.lblAuthors.Size = New System.Drawing.Size(133, 20)
        Me.lblAuthors.TabIndex = 1
        Me.lblAuthors.Text = "Author Name(s) (Last, First):"
        Me.lblAuthors.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPages
        '
        Me.lblPages.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPages.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPages.Location = New System.Drawing.Point(0, 120)
        Me.lblPages.Name = "lblPages"
        Me.lblPages.Size = New System.Drawing.Size(133, 20)
        Me.lblPages.TabIndex = 6
        Me.lblPages.Text = "Pages:"
        Me.lblPages.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShortName
        '
        Me.lblShortName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShortName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblShortName.Location = New System.Drawing.Point(0, 0)
        Me.lblShortName.Name = "lblShortName"
        Me.lblShortName.Size = New System.Drawing.Size(133, 20)
        Me.lblShortName.TabIndex = 0
        Me.lblShortName.Text = "Short Name:"
        Me.lblShortName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ReferenceJournalBindingSource
        '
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPages)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblVolume)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPublicationDate)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblJournalTitle)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblArticleTitle)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblAuthors)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblShortName)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtNotes)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtPages)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtVolume)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtPublicationDate)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtJournalTitle)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtArticleTitle)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtAuthors)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtShortName)
        Me.SplitContainer1.Size = New System.Drawing.Size(454, 524)
        Me.SplitContainer1.SplitterDistance = 133
        Me.SplitContainer1.TabIndex = 0
        '
        'lblNotes
        '
        Me.lblNotes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNotes.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNotes.Location = New System.Drawing.Point(0, 140)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(133, 20)
        Me.lblNotes.TabIndex = 7
        Me.lblNotes.Text = "Notes:"
        Me.lblNotes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNotes
        '
        Me.txtNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNotes.Location = New System.Drawing.Point(0, 140)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.txtNotes.Size = New System.Drawing.Size(317, 384)
        Me.txtNotes.TabIndex = 7
        '
        'txtPages
        '
        Me.txtPages.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPages.Location = New System.Drawing.Point(0, 120)
        Me.txtPages.Name = "txtPages"
        Me.txtPages.ReadOnly = True
        Me.txtPages.Size = New System.Drawing.Size(317, 20)
        Me.txtPages.TabIndex = 6
        '
        'txtVolume
        '
        Me.txtVolume.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtVolume.Location = New System.Drawing.Point(0, 100)
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.ReadOnly = True
        Me.txtVolume.Size = New System.Drawing.Size(317, 20)
        Me.txtVolume.TabIndex = 5
        '
        'txtPublicationDate
        '
        Me.txtPublicationDate.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPublicationDate.Location = New System.Drawing.Point(0, 80)
        Me.txtPublicationDate.Name = "txtPublicationDate"
        Me.txtPublicationDate.ReadOnly = True
        Me.txtPublicationDate.Size = New System.Drawing.Size(317, 20)
        Me.txtPublicationDate.TabIndex = 4
        '
        'txtJournalTitle
        '
        Me.txtJournalTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtJournalTitle.Location = New System.Drawing.Point(0, 60)
        Me.txtJournalTitle.Name = "txtJournalTitle"
        Me.txtJournalTitle.ReadOnly = True
        Me.txtJournalTitle.Size = New System.Drawing.Size(317, 20)
        Me.txtJournalTitle.TabIndex = 3
        '
        'txtArticleTitle
        '
        Me.txtArticleTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtArticleTitle.Location = New System.Drawing.Point(0, 40)
        Me.txtArticleTitle.Name = "txtArticleTitle"
        Me.txtArticleTitle.ReadOnly = True
        Me.txtArticleTitle.Size = New System.Drawing.Size(317, 20)
        Me.txtArticleTitle.TabIndex = 2
        '
        'txtAuthors
        '
        Me.txtAuthors.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtAuthors.Location = New System.Drawing.Point(0, 20)
        Me.txtAuthors.Name = "txtAuthors"
        Me.txtAuthors.ReadOnly = True
        Me.txtAuthors.Size = New System.Drawing.Size(317, 20)
        Me.txtAuthors.TabIndex = 1
        '
        'txtShortName
        '
        Me.txtShortName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtShortName.Location = New System.Drawing.Point(0, 0)
        Me.txtShortName.Name = "txtShortName"
        Me.txtShortName.ReadOnly = True
        Me.txtShortName.Size = New System.Drawing.Size(317, 20)
        Me.txtShortName.TabIndex = 0
        '
        'ReferenceJournal_Properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(454, 524)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ReferenceJournal_Properties"
        Me.Text = "Journal Reference Properties"
        CType(Me.ReferenceJournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents lblPublicationDate As System.Windows.Forms.Label
    Friend WithEvents lblJournalTitle As System.Windows.Forms.Label
    Friend WithEvents lblArticleTitle As System.Windows.Forms.Label
    Friend WithEvents lblAuthors As System.Windows.Forms.Label
    Friend WithEvents lblPages As System.Windows.Forms.Label
    Friend WithEvents lblShortName As System.Windows.Forms.Label
    Friend WithEvents ReferenceJournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtVolume As System.Windows.Forms.TextBox
    Friend WithEvents txtPages As System.Windows.Forms.TextBox
    Friend WithEvents txtJournalTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtArticleTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtAuthors As System.Windows.Forms.TextBox
    Friend WithEvents txtShortName As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents txtPublicationDate As System.Windows.Forms.TextBox
End Class
End Namespace
