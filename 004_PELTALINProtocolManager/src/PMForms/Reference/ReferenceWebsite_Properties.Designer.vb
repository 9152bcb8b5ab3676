Namespace PMForms.Reference
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReferenceWebsite_Properties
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReferenceWebsite_Properties))
        Me.ReferenceWebSiteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblAuthors = New System.Windows.Forms.Label()
        Me.lblURL = New System.Windows.Forms.Label()
        Me.lblDateViewed = New System.Windows.Forms.Label()
        Me.lblOrganization = New System.Windows.Forms.Label()
        Me.lblSiteName = New System.Windows.Forms.Label()
        Me.lblShortName = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.txtAuthors = New System.Windows.Forms.TextBox()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.txtDateViewed = New System.Windows.Forms.TextBox()
        Me.txtOrganization = New System.Windows.Forms.TextBox()
        Me.txtSiteName = New System.Windows.Forms.TextBox()
        Me.txtShortName = New System.Windows.Forms.TextBox()
        CType(Me.ReferenceWebSiteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblDate)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblAuthors)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblURL)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblDateViewed)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblOrganization)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblSiteName)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblShortName)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtNotes)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtDate)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtAuthors)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtURL)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtDateViewed)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtOrganization)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtSiteName)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtShortName)
        Me.SplitContainer1.Size = New System.Drawing.Size(474, 515)
        Me.SplitContainer1.SplitterDistance = 198
        Me.SplitContainer1.TabIndex = 0
        '
        'lblNotes
        '
        Me.lblNotes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNotes.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNotes.Location = New System.Drawing.Point(0, 140)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(198, 20)
        Me.lblNotes.TabIndex = 7
        Me.lblNotes.Text = "Notes:"
        Me.lblNotes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDate
        '
        Me.lblDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDate.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDate.Location = New System.Drawing.Point(0, 120)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(198, 20)
        Me.lblDate.TabIndex = 6
        Me.lblDate.Text = "Date:"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAuthors
        '
        Me.lblAuthors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAuthors.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAuthors.Location = New System.Drawing.Point(0, 100)
        Me.lblAuthors.Name = "lblAuthors"
        Me.lblAuthors.Size = New System.Drawing.Size(198, 20)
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
        Me.lblURL.Size = New System.Drawing.Size(198, 20)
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
        Me.lblDateViewed.Size = New System.Drawing.Size(198, 20)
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
        Me.lblOrganization.Size = New System.Drawing.Size(198, 20)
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
        Me.lblSiteName.Size = New System.Drawing.Size(198, 20)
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
        Me.lblShortName.Size = New System.Drawing.Size(198, 20)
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
        Me.txtNotes.Size = New System.Drawing.Size(272, 375)
        Me.txtNotes.TabIndex = 7
        '
        'txtDate
        '
        Me.txtDate.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtDate.Location = New System.Drawing.Point(0, 120)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = True
        Me.txtDate.Size = New System.Drawing.Size(272, 20)
        Me.txtDate.TabIndex = 6
        '
        'txtAuthors
        '
        Me.txtAuthors.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtAuthors.Location = New System.Drawing.Point(0, 100)
        Me.txtAuthors.Name = "txtAuthors"
        Me.txtAuthors.ReadOnly = True
        Me.txtAuthors.Size = New System.Drawing.Size(272, 20)
        Me.txtAuthors.TabIndex = 5
        '
        'txtURL
        '
        Me.txtURL.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtURL.Location = New System.Drawing.Point(0, 80)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.ReadOnly = True
        Me.txtURL.Size = New System.Drawing.Size(272, 20)
        Me.txtURL.TabIndex = 4
        '
        'txtDateViewed
        '
        Me.txtDateViewed.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtDateViewed.Location = New System.Drawing.Point(0, 60)
        Me.txtDateViewed.Name = "txtDateViewed"
        Me.txtDateViewed.ReadOnly = True
        Me.txtDateViewed.Size = New System.Drawing.Size(272, 20)
        Me.txtDateViewed.TabIndex = 3
        '
        'txtOrganization
        '
        Me.txtOrganization.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtOrganization.Location = New System.Drawing.Point(0, 40)
        Me.txtOrganization.Name = "txtOrganization"
        Me.txtOrganization.ReadOnly = True
        Me.txtOrganization.Size = New System.Drawing.Size(272, 20)
        Me.txtOrganization.TabIndex = 2
        '
        'txtSiteName
        '
        Me.txtSiteName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtSiteName.Location = New System.Drawing.Point(0, 20)
        Me.txtSiteName.Name = "txtSiteName"
        Me.txtSiteName.ReadOnly = True
        Me.txtSiteName.Size = New System.Drawing.Size(272, 20)
        Me.txtSiteName.TabIndex = 1
        '
        'txtShortName
        '
        Me.txtShortName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtShortName.Location = New System.Drawing.Point(0, 0)
        Me.txtShortName.Name = "txtShortName"
        Me.txtShortName.ReadOnly = True
        Me.txtShortName.Size = New System.Drawing.Size(272, 20)
        Me.txtShortName.TabIndex = 0
        '
        'ReferenceWebsite_Properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 515)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ReferenceWebsite_Properties"
        Me.Text = "Website Reference Properties"
        CType(Me.ReferenceWebSiteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReferenceWebSiteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblAuthors As System.Windows.Forms.Label
    Friend WithEvents lblURL As System.Windows.Forms.Label
    Friend WithEvents lblDateViewed As System.Windows.Forms.Label
    Friend WithEvents lblOrganization As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblSiteName As System.Windows.Forms.Label
    Friend WithEvents lblShortName As System.Windows.Forms.Label
    Friend WithEvents txtAuthors As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents txtOrganization As System.Windows.Forms.TextBox
    Friend WithEvents txtSiteName As System.Windows.Forms.TextBox
    Friend WithEvents txtShortName As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents txtDateViewed As System.Windows.Forms.TextBox
End Class
End Namespace
