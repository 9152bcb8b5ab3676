Namespace PMForms.Reference
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReferenceWebsite_Builder
    Inherits PELTALIN.ClassLibrary.WinForms.Abstract_Builder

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReferenceWebsite_Builder))
        Me.spltProperties = New System.Windows.Forms.SplitContainer
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblAuthors = New System.Windows.Forms.Label
        Me.lblURL = New System.Windows.Forms.Label
        Me.lblDateViewed = New System.Windows.Forms.Label
        Me.lblOrganization = New System.Windows.Forms.Label
        Me.lblSiteName = New System.Windows.Forms.Label
        Me.lblShortName = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.txtAuthors = New System.Windows.Forms.TextBox
        Me.txtURL = New System.Windows.Forms.TextBox
        Me.dtpDateViewed = New System.Windows.Forms.DateTimePicker
        Me.txtOrganization = New System.Windows.Forms.TextBox
        Me.txtSiteName = New System.Windows.Forms.TextBox
        Me.txtShortName = New System.Windows.Forms.TextBox
        Me.pnlErrors = New System.Windows.Forms.Panel
        Me.gbxNotes = New System.Windows.Forms.GroupBox
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.ReferenceWebSiteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReferenceWebSiteErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.spltProperties.Panel1.SuspendLayout()
        Me.spltProperties.Panel2.SuspendLayout()
        Me.spltProperties.SuspendLayout()
        Me.gbxNotes.SuspendLayout()
        CType(Me.ReferenceWebSiteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceWebSiteErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlCommands
        '
        Me.pnlCommands.Location = New System.Drawing.Point(366, 0)
        Me.pnlCommands.Size = New System.Drawing.Size(116, 236)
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
        Me.spltProperties.Panel1.Controls.Add(Me.lblDate)
        Me.spltProperties.Panel1.Controls.Add(Me.lblAuthors)
        Me.spltProperties.Panel1.Controls.Add(Me.lblURL)
        Me.spltProperties.Panel1.Controls.Add(Me.lblDateViewed)
        Me.spltProperties.Panel1.Controls.Add(Me.lblOrganization)
        Me.spltProperties.Panel1.Controls.Add(Me.lblSiteName)
        Me.spltProperties.Panel1.Controls.Add(Me.lblShortName)
        '
        'spltProperties.Panel2
        '
        Me.spltProperties.Panel2.Controls.Add(Me.dtpDate)
        Me.spltProperties.Panel2.Controls.Add(Me.txtAuthors)
        Me.spltProperties.Panel2.Controls.Add(Me.txtURL)
        Me.spltProperties.Panel2.Controls.Add(Me.dtpDateViewed)
        Me.spltProperties.Panel2.Controls.Add(Me.txtOrganization)
        Me.spltProperties.Panel2.Controls.Add(Me.txtSiteName)
        Me.spltProperties.Panel2.Controls.Add(Me.txtShortName)
        Me.spltProperties.Panel2.Controls.Add(Me.pnlErrors)
        Me.spltProperties.Size = New System.Drawing.Size(366, 144)
        Me.spltProperties.SplitterDistance = 139
        Me.spltProperties.TabIndex = 0
        '
        'lblDate
        '
        Me.lblDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDate.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDate.Location = New System.Drawing.Point(0, 120)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(139, 20)
        Me.lblDate.TabIndex = 6
        Me.lblDate.Text = "Published Date:"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAuthors
        '
        Me.lblAuthors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAuthors.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAuthors.Location = New System.Drawing.Point(0, 100)
        Me.lblAuthors.Name = "lblAuthors"
        Me.lblAuthors.Size = New System.Drawing.Size(139, 20)
        Me.lblAuthors.TabIndex = 5
        Me.lblAuthors.Text = "Author Name(s) (Last, First):"
        Me.lblAuthors.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblURL
        '
        Me.lblURL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblURL.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblURL.Location = New System.Drawing.Point(0, 80)
        Me.lblURL.Name = "lblURL"
        Me.lblURL.Size = New System.Drawing.Size(139, 20)
        Me.lblURL.TabIndex = 4
        Me.lblURL.Text = "URL:"
        Me.lblURL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDateViewed
        '
        Me.lblDateViewed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDateViewed.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDateViewed.Location = New System.Drawing.Point(0, 60)
        Me.lblDateViewed.Name = "lblDateViewed"
        Me.lblDateViewed.Size = New System.Drawing.Size(139, 20)
        Me.lblDateViewed.TabIndex = 3
        Me.lblDateViewed.Text = "Date Viewed:"
        Me.lblDateViewed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOrganization
        '
        Me.lblOrganization.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOrganization.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblOrganization.Location = New System.Drawing.Point(0, 40)
        Me.lblOrganization.Name = "lblOrganization"
        Me.lblOrganization.Size = New System.Drawing.Size(139, 20)
        Me.lblOrganization.TabIndex = 2
        Me.lblOrganization.Text = "Organization of Company:"
        Me.lblOrganization.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSiteName
        '
        Me.lblSiteName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSiteName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSiteName.Location = New System.Drawing.Point(0, 20)
        Me.lblSiteName.Name = "lblSiteName"
        Me.lblSiteName.Size = New System.Drawing.Size(139, 20)
        Me.lblSiteName.TabIndex = 1
        Me.lblSiteName.Text = "Site Name:"
        Me.lblSiteName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'dtpDate
        '
        Me.dtpDate.CustomFormat = ""
        Me.dtpDate.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDate.Location = New System.Drawing.Point(0, 120)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(208, 20)
        Me.dtpDate.TabIndex = 7
        '
        'txtAuthors
        '
        Me.txtAuthors.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtAuthors.Location = New System.Drawing.Point(0, 100)
        Me.txtAuthors.MaxLength = 1000
        Me.txtAuthors.Name = "txtAuthors"
        Me.txtAuthors.Size = New System.Drawing.Size(208, 20)
        Me.txtAuthors.TabIndex = 6
        '
        'txtURL
        '
        Me.txtURL.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtURL.Location = New System.Drawing.Point(0, 80)
        Me.txtURL.MaxLength = 4000
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(208, 20)
        Me.txtURL.TabIndex = 5
        '
        'dtpDateViewed
        '
        Me.dtpDateViewed.CustomFormat = ""
        Me.dtpDateViewed.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtpDateViewed.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDateViewed.Location = New System.Drawing.Point(0, 60)
        Me.dtpDateViewed.Name = "dtpDateViewed"
        Me.dtpDateViewed.Size = New System.Drawing.Size(208, 20)
        Me.dtpDateViewed.TabIndex = 4
        Me.dtpDateViewed.Value = New Date(2005, 12, 1, 0, 0, 0, 0)
        '
        'txtOrganization
        '
        Me.txtOrganization.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtOrganization.Location = New System.Drawing.Point(0, 40)
        Me.txtOrganization.MaxLength = 1000
        Me.txtOrganization.Name = "txtOrganization"
        Me.txtOrganization.Size = New System.Drawing.Size(208, 20)
        Me.txtOrganization.TabIndex = 3
        '
        'txtSiteName
        '
        Me.txtSiteName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtSiteName.Location = New System.Drawing.Point(0, 20)
        Me.txtSiteName.MaxLength = 500
        Me.txtSiteName.Name = "txtSiteName"
        Me.txtSiteName.Size = New System.Drawing.Size(208, 20)
        Me.txtSiteName.TabIndex = 2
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
        Me.pnlErrors.Size = New System.Drawing.Size(15, 144)
        Me.pnlErrors.TabIndex = 0
        '
        'gbxNotes
        '
        Me.gbxNotes.Controls.Add(Me.txtNotes)
        Me.gbxNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxNotes.Location = New System.Drawing.Point(0, 144)
        Me.gbxNotes.Name = "gbxNotes"
        Me.gbxNotes.Size = New System.Drawing.Size(366, 92)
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
        Me.txtNotes.Size = New System.Drawing.Size(360, 73)
        Me.txtNotes.TabIndex = 0
        '
        'ReferenceWebSiteErrorProvider
        '
        Me.ReferenceWebSiteErrorProvider.ContainerControl = Me
        '
        'ReferenceWebsite_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 254)
        Me.Controls.Add(Me.gbxNotes)
        Me.Controls.Add(Me.spltProperties)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(490, 268)
        Me.Name = "ReferenceWebsite_Builder"
        Me.SaveButton = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Website Reference Builder"
        Me.Controls.SetChildIndex(Me.pnlCommands, 0)
        Me.Controls.SetChildIndex(Me.spltProperties, 0)
        Me.Controls.SetChildIndex(Me.gbxNotes, 0)
        Me.spltProperties.Panel1.ResumeLayout(False)
        Me.spltProperties.Panel2.ResumeLayout(False)
        Me.spltProperties.Panel2.PerformLayout()
        Me.spltProperties.ResumeLayout(False)
        Me.gbxNotes.ResumeLayout(False)
        Me.gbxNotes.PerformLayout()
        CType(Me.ReferenceWebSiteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceWebSiteErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents spltProperties As System.Windows.Forms.SplitContainer
    Friend WithEvents lblShortName As System.Windows.Forms.Label
    Friend WithEvents txtShortName As System.Windows.Forms.TextBox
    Friend WithEvents pnlErrors As System.Windows.Forms.Panel
    Friend WithEvents gbxNotes As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblURL As System.Windows.Forms.Label
    Friend WithEvents lblDateViewed As System.Windows.Forms.Label
    Friend WithEvents lblSiteName As System.Windows.Forms.Label
    Friend WithEvents lblOrganization As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblAuthors As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtAuthors As System.Windows.Forms.TextBox
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents dtpDateViewed As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtOrganization As System.Windows.Forms.TextBox
    Friend WithEvents txtSiteName As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceWebSiteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReferenceWebSiteErrorProvider As System.Windows.Forms.ErrorProvider
End Class
End Namespace
