Namespace PMForms.Reference
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReferenceJournal_Builder
    Inherits ClassLibrary.WinForms.Abstract_Builder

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReferenceJournal_Builder))
        Me.spltProperties = New System.Windows.Forms.SplitContainer
        Me.lblPages = New System.Windows.Forms.Label
        Me.lblVolume = New System.Windows.Forms.Label
        Me.lblPublicationDate = New System.Windows.Forms.Label
        Me.lblJournalTitle = New System.Windows.Forms.Label
        Me.lblArticleTitle = New System.Windows.Forms.Label
        Me.lblAuthors = New System.Windows.Forms.Label
        Me.lblShortName = New System.Windows.Forms.Label
        Me.txtPages = New System.Windows.Forms.TextBox
        Me.txtVolume = New System.Windows.Forms.TextBox
        Me.dtpPublicationDate = New System.Windows.Forms.DateTimePicker
        Me.txtJournalTitle = New System.Windows.Forms.TextBox
        Me.txtArticleTitle = New System.Windows.Forms.TextBox
        Me.txtAuthors = New System.Windows.Forms.TextBox
        Me.txtShortName = New System.Windows.Forms.TextBox
        Me.pnlErrors = New System.Windows.Forms.Panel
        Me.gbxNotes = New System.Windows.Forms.GroupBox
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.ReferenceJournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReferenceJournalErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.spltProperties.Panel1.SuspendLayout()
        Me.spltProperties.Panel2.SuspendLayout()
        Me.spltProperties.SuspendLayout()
        Me.gbxNotes.SuspendLayout()
        CType(Me.ReferenceJournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceJournalErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.spltProperties.Panel1.Controls.Add(Me.lblPages)
        Me.spltProperties.Panel1.Controls.Add(Me.lblVolume)
        Me.spltProperties.Panel1.Controls.Add(Me.lblPublicationDate)
        Me.spltProperties.Panel1.Controls.Add(Me.lblJournalTitle)
        Me.spltProperties.Panel1.Controls.Add(Me.lblArticleTitle)
        Me.spltProperties.Panel1.Controls.Add(Me.lblAuthors)
        Me.spltProperties.Panel1.Controls.Add(Me.lblShortName)
        '
        'spltProperties.Panel2
        '
        Me.spltProperties.Panel2.Controls.Add(Me.txtPages)
        Me.spltProperties.Panel2.Controls.Add(Me.txtVolume)
        Me.spltProperties.Panel2.Controls.Add(Me.dtpPublicationDate)
        Me.spltProperties.Panel2.Controls.Add(Me.txtJournalTitle)
        Me.spltProperties.Panel2.Controls.Add(Me.txtArticleTitle)
        Me.spltProperties.Panel2.Controls.Add(Me.txtAuthors)
        Me.spltProperties.Panel2.Controls.Add(Me.txtShortName)
        Me.spltProperties.Panel2.Controls.Add(Me.pnlErrors)
        Me.spltProperties.Size = New System.Drawing.Size(366, 142)
        Me.spltProperties.SplitterDistance = 138
        Me.spltProperties.TabIndex = 0
        '
        'lblPages
        '
        Me.lblPages.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPages.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPages.Location = New System.Drawing.Point(0, 120)
        Me.lblPages.Name = "lblPages"
        Me.lblPages.Size = New System.Drawing.Size(138, 20)
        Me.lblPages.TabIndex = 6
        Me.lblPages.Text = "Pages:"
        Me.lblPages.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVolume
        '
        Me.lblVolume.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVolume.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblVolume.Location = New System.Drawing.Point(0, 100)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(138, 20)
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
        Me.lblPublicationDate.Size = New System.Drawing.Size(138, 20)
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
        Me.lblJournalTitle.Size = New System.Drawing.Size(138, 20)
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
        Me.lblArticleTitle.Size = New System.Drawing.Size(138, 20)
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
        Me.lblAuthors.Size = New System.Drawing.Size(138, 20)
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
        Me.lblShortName.Size = New System.Drawing.Size(138, 20)
        Me.lblShortName.TabIndex = 0
        Me.lblShortName.Text = "Short Name:"
        Me.lblShortName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPages
        '
        Me.txtPages.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtPages.Location = New System.Drawing.Point(0, 120)
        Me.txtPages.MaxLength = 50
        Me.txtPages.Name = "txtPages"
        Me.txtPages.Size = New System.Drawing.Size(209, 20)
        Me.txtPages.TabIndex = 7
        '
        'txtVolume
        '
        Me.txtVolume.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtVolume.Location = New System.Drawing.Point(0, 100)
        Me.txtVolume.MaxLength = 50
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(209, 20)
        Me.txtVolume.TabIndex = 6
        '
        'dtpPublicationDate
        '
        Me.dtpPublicationDate.CustomFormat = ""
        Me.dtpPublicationDate.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtpPublicationDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPublicationDate.Location = New System.Drawing.Point(0, 80)
        Me.dtpPublicationDate.Name = "dtpPublicationDate"
        Me.dtpPublicationDate.Size = New System.Drawing.Size(209, 20)
        Me.dtpPublicationDate.TabIndex = 5
        '
        'txtJournalTitle
        '
        Me.txtJournalTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtJournalTitle.Location = New System.Drawing.Point(0, 60)
        Me.txtJournalTitle.Name = "txtJournalTitle"
        Me.txtJournalTitle.Size = New System.Drawing.Size(209, 20)
        Me.txtJournalTitle.TabIndex = 4
        '
        'txtArticleTitle
        '
        Me.txtArticleTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtArticleTitle.Location = New System.Drawing.Point(0, 40)
        Me.txtArticleTitle.MaxLength = 500
        Me.txtArticleTitle.Name = "txtArticleTitle"
        Me.txtArticleTitle.Size = New System.Drawing.Size(209, 20)
        Me.txtArticleTitle.TabIndex = 3
        '
        'txtAuthors
        '
        Me.txtAuthors.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtAuthors.Location = New System.Drawing.Point(0, 20)
        Me.txtAuthors.MaxLength = 500
        Me.txtAuthors.Name = "txtAuthors"
        Me.txtAuthors.Size = New System.Drawing.Size(209, 20)
        Me.txtAuthors.TabIndex = 2
        '
        'txtShortName
        '
        Me.txtShortName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtShortName.Location = New System.Drawing.Point(0, 0)
        Me.txtShortName.MaxLength = 50
        Me.txtShortName.Name = "txtShortName"
        Me.txtShortName.Size = New System.Drawing.Size(209, 20)
        Me.txtShortName.TabIndex = 1
        '
        'pnlErrors
        '
        Me.pnlErrors.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlErrors.Location = New System.Drawing.Point(209, 0)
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
        Me.gbxNotes.TabIndex = 1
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
        'ReferenceJournalErrorProvider
        '
        Me.ReferenceJournalErrorProvider.ContainerControl = Me
        '
        'ReferenceJournal_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 241)
        Me.Controls.Add(Me.gbxNotes)
        Me.Controls.Add(Me.spltProperties)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(490, 268)
        Me.Name = "ReferenceJournal_Builder"
        Me.SaveButton = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Journal Reference Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.spltProperties, 0)
        Me.Controls.SetChildIndex(Me.gbxNotes, 0)
        Me.spltProperties.Panel1.ResumeLayout(False)
        Me.spltProperties.Panel2.ResumeLayout(False)
        Me.spltProperties.Panel2.PerformLayout()
        Me.spltProperties.ResumeLayout(False)
        Me.gbxNotes.ResumeLayout(False)
        Me.gbxNotes.PerformLayout()
        CType(Me.ReferenceJournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceJournalErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents spltProperties As System.Windows.Forms.SplitContainer
    Friend WithEvents lblPages As System.Windows.Forms.Label
    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents lblPublicationDate As System.Windows.Forms.Label
    Friend WithEvents lblJournalTitle As System.Windows.Forms.Label
    Friend WithEvents lblArticleTitle As System.Windows.Forms.Label
    Friend WithEvents lblAuthors As System.Windows.Forms.Label
    Friend WithEvents lblShortName As System.Windows.Forms.Label
    Friend WithEvents txtJournalTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtArticleTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtAuthors As System.Windows.Forms.TextBox
    Friend WithEvents txtShortName As System.Windows.Forms.TextBox
    Friend WithEvents pnlErrors As System.Windows.Forms.Panel
    Friend WithEvents gbxNotes As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents dtpPublicationDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtVolume As System.Windows.Forms.TextBox
    Friend WithEvents txtPages As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceJournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReferenceJournalErrorProvider As System.Windows.Forms.ErrorProvider
End Class
End Namespace
