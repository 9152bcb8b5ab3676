Namespace PMForms.Reference
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Reference_Manager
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reference_Manager))
        Me.StatusBar1 = New TD.SandBar.StatusBar()
        Me.tabcAvaliableReferences = New System.Windows.Forms.TabControl()
        Me.tabBooks = New System.Windows.Forms.TabPage()
        Me.tabJournals = New System.Windows.Forms.TabPage()
        Me.tabWebsites = New System.Windows.Forms.TabPage()
        Me.ReferenceBookBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReferenceJournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReferenceWebsiteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pmcReferenceBookControl = New PELTALIN.ProtocolManager.PMControls.ReferenceControls.ReferenceControl()
        Me.pmcReferenceJournalControl = New PELTALIN.ProtocolManager.PMControls.ReferenceControls.ReferenceControl()
        Me.pmcReferenceWebsiteControl = New PELTALIN.ProtocolManager.PMControls.ReferenceControls.ReferenceControl()
        Me.tabcAvaliableReferences.SuspendLayout()
        Me.tabBooks.SuspendLayout()
        Me.tabJournals.SuspendLayout()
        Me.tabWebsites.SuspendLayout()
        CType(Me.ReferenceBookBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceJournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceWebsiteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Guid = New System.Guid("d7abcac8-332c-4b37-84f6-f0a62e192e2b")
        Me.StatusBar1.Location = New System.Drawing.Point(0, 244)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.OwnerForm = Me
        Me.StatusBar1.Size = New System.Drawing.Size(600, 18)
        Me.StatusBar1.TabIndex = 1
        Me.StatusBar1.Text = "StatusBar1"
        '
        'tabcAvaliableReferences
        '
        Me.tabcAvaliableReferences.Controls.Add(Me.tabBooks)
        Me.tabcAvaliableReferences.Controls.Add(Me.tabJournals)
        Me.tabcAvaliableReferences.Controls.Add(Me.tabWebsites)
        Me.tabcAvaliableReferences.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcAvaliableReferences.Location = New System.Drawing.Point(0, 0)
        Me.tabcAvaliableReferences.Name = "tabcAvaliableReferences"
        Me.tabcAvaliableReferences.SelectedIndex = 0
        Me.tabcAvaliableReferences.Size = New System.Drawing.Size(600, 244)
        Me.tabcAvaliableReferences.TabIndex = 0
        '
        'tabBooks
        '
        Me.tabBooks.Controls.Add(Me.pmcReferenceBookControl)
        Me.tabBooks.Location = New System.Drawing.Point(4, 22)
        Me.tabBooks.Name = "tabBooks"
        Me.tabBooks.Size = New System.Drawing.Size(592, 218)
        Me.tabBooks.TabIndex = 0
        Me.tabBooks.Text = "Books"
        Me.tabBooks.UseVisualStyleBackColor = True
        '
        'tabJournals
        '
        Me.tabJournals.Controls.Add(Me.pmcReferenceJournalControl)
        Me.tabJournals.Location = New System.Drawing.Point(4, 22)
        Me.tabJournals.Name = "tabJournals"
        Me.tabJournals.Size = New System.Drawing.Size(592, 218)
        Me.tabJournals.TabIndex = 1
        Me.tabJournals.Text = "Journals"
        Me.tabJournals.UseVisualStyleBackColor = True
        '
        'tabWebsites
        '
        Me.tabWebsites.Controls.Add(Me.pmcReferenceWebsiteControl)
        Me.tabWebsites.Location = New System.Drawing.Point(4, 22)
        Me.tabWebsites.Name = "tabWebsites"
        Me.tabWebsites.Size = New System.Drawing.Size(592, 218)
        Me.tabWebsites.TabIndex = 2
        Me.tabWebsites.Text = "Websites"
        Me.tabWebsites.UseVisualStyleBackColor = True
        '
        'pmcReferenceBookControl
        '
        Me.pmcReferenceBookControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcReferenceBookControl.Location = New System.Drawing.Point(0, 0)
        Me.pmcReferenceBookControl.Name = "pmcReferenceBookControl"
        Me.pmcReferenceBookControl.ReferenceType = PELTALIN.ProtocolManager.PMControls.ReferenceControls.ReferenceControl.ReferenceTypes.book
        Me.pmcReferenceBookControl.Size = New System.Drawing.Size(592, 218)
        Me.pmcReferenceBookControl.TabIndex = 0
        '
        'pmcReferenceJournalControl
        '
        Me.pmcReferenceJournalControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcReferenceJournalControl.Location = New System.Drawing.Point(0, 0)
        Me.pmcReferenceJournalControl.Name = "pmcReferenceJournalControl"
        Me.pmcReferenceJournalControl.ReferenceType = PELTALIN.ProtocolManager.PMControls.ReferenceControls.ReferenceControl.ReferenceTypes.journal
        Me.pmcReferenceJournalControl.Size = New System.Drawing.Size(592, 218)
        Me.pmcReferenceJournalControl.TabIndex = 0
        '
        'pmcReferenceWebsiteControl
        '
        Me.pmcReferenceWebsiteControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pmcReferenceWebsiteControl.Location = New System.Drawing.Point(0, 0)
        Me.pmcReferenceWebsiteControl.Name = "pmcReferenceWebsiteControl"
        Me.pmcReferenceWebsiteControl.ReferenceType = PELTALIN.ProtocolManager.PMControls.ReferenceControls.ReferenceControl.ReferenceTypes.website
        Me.pmcReferenceWebsiteControl.Size = New System.Drawing.Size(592, 218)
        Me.pmcReferenceWebsiteControl.TabIndex = 0
        '
        'Reference_Manager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 262)
        Me.Controls.Add(Me.tabcAvaliableReferences)
        Me.Controls.Add(Me.StatusBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Reference_Manager"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reference Manager"
        Me.tabcAvaliableReferences.ResumeLayout(False)
        Me.tabBooks.ResumeLayout(False)
        Me.tabJournals.ResumeLayout(False)
        Me.tabWebsites.ResumeLayout(False)
        CType(Me.ReferenceBookBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceJournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceWebsiteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusBar1 As TD.SandBar.StatusBar
    Friend WithEvents tabcAvaliableReferences As System.Windows.Forms.TabControl
    Friend WithEvents tabBooks As System.Windows.Forms.TabPage
    Friend WithEvents tabJournals As System.Windows.Forms.TabPage
    Friend WithEvents tabWebsites As System.Windows.Forms.TabPage
    Friend WithEvents ReferenceBookBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReferenceJournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReferenceWebsiteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents pmcReferenceBookControl As PELTALIN.ProtocolManager.PMControls.ReferenceControls.ReferenceControl
    Friend WithEvents pmcReferenceJournalControl As PELTALIN.ProtocolManager.PMControls.ReferenceControls.ReferenceControl
    Friend WithEvents pmcReferenceWebsiteControl As PELTALIN.ProtocolManager.PMControls.ReferenceControls.ReferenceControl
End Class
End Namespace
