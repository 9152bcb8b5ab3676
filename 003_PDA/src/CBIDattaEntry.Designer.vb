<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CBIDattaEntry
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabSetup = New System.Windows.Forms.TabPage
        Me.tabDataEntry = New System.Windows.Forms.TabPage
        Me.pnlDataEntry = New System.Windows.Forms.Panel
        Me.dtvEntryCBIFAttributes = New Renvaren.Controls.DetailView.DetailView
        Me.dtvEntryCBIF = New Renvaren.Controls.DetailView.DetailView
        Me.lblEntryCBIF = New System.Windows.Forms.Label
        Me.dtvEntryCBIEAttributes = New Renvaren.Controls.DetailView.DetailView
        Me.dtvEntryCBIE = New Renvaren.Controls.DetailView.DetailView
        Me.lblEntryCBIE = New System.Windows.Forms.Label
        Me.dtvEntryCBIDAttributes = New Renvaren.Controls.DetailView.DetailView
        Me.dtvEntryCBID = New Renvaren.Controls.DetailView.DetailView
        Me.lblEntryCBID = New System.Windows.Forms.Label
        Me.dtvEntryCBICAttributes = New Renvaren.Controls.DetailView.DetailView
        Me.dtvEntryCBIC = New Renvaren.Controls.DetailView.DetailView
        Me.lblEntryCBIC = New System.Windows.Forms.Label
        Me.dtvEntryCBIBAttributes = New Renvaren.Controls.DetailView.DetailView
        Me.dtvEntryCBIB = New Renvaren.Controls.DetailView.DetailView
        Me.lblEntryCBIB = New System.Windows.Forms.Label
        Me.dtvEntryCBIAAttributes = New Renvaren.Controls.DetailView.DetailView
        Me.dtvEntryCBIA = New Renvaren.Controls.DetailView.DetailView
        Me.lblEntryCBIA = New System.Windows.Forms.Label
        Me.dtvEntryCBIInfoAttributes = New Renvaren.Controls.DetailView.DetailView
        Me.dtvEntryCBIInfo = New Renvaren.Controls.DetailView.DetailView
        Me.lblEntryCBIPlot = New System.Windows.Forms.Label
        Me.ScrollBar = New System.Windows.Forms.VScrollBar
        Me.TabViewData = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DTVCBIF = New Renvaren.Controls.DetailView.DetailView
        Me.Label9 = New System.Windows.Forms.Label
        Me.DTVCBIE = New Renvaren.Controls.DetailView.DetailView
        Me.Label8 = New System.Windows.Forms.Label
        Me.DTVCBID = New Renvaren.Controls.DetailView.DetailView
        Me.Label7 = New System.Windows.Forms.Label
        Me.DTVCBIC = New Renvaren.Controls.DetailView.DetailView
        Me.Label6 = New System.Windows.Forms.Label
        Me.dtvCBIB = New Renvaren.Controls.DetailView.DetailView
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtvCBIA = New Renvaren.Controls.DetailView.DetailView
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtvCBIInfo = New Renvaren.Controls.DetailView.DetailView
        Me.Label2 = New System.Windows.Forms.Label
        Me.SmartGridCBIF = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.SmartGridCBIE = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.SmartGridCBID = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.SmartGridCBIC = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.SmartGridCBIB = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.SmartGridCBIA = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.SmartGridCBIInfo = New Renvaren.Controls.SmartGrid.SmartGrid
        Me.TabControl1.SuspendLayout()
        Me.tabDataEntry.SuspendLayout()
        Me.pnlDataEntry.SuspendLayout()
        Me.TabViewData.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabSetup)
        Me.TabControl1.Controls.Add(Me.tabDataEntry)
        Me.TabControl1.Controls.Add(Me.TabViewData)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(418, 470)
        Me.TabControl1.TabIndex = 3
        '
        'tabSetup
        '
        Me.tabSetup.Location = New System.Drawing.Point(0, 0)
        Me.tabSetup.Name = "tabSetup"
        Me.tabSetup.Size = New System.Drawing.Size(418, 447)
        Me.tabSetup.Text = "Setup"
        '
        'tabDataEntry
        '
        Me.tabDataEntry.Controls.Add(Me.ScrollBar)
        Me.tabDataEntry.Controls.Add(Me.pnlDataEntry)
        Me.tabDataEntry.Location = New System.Drawing.Point(0, 0)
        Me.tabDataEntry.Name = "tabDataEntry"
        Me.tabDataEntry.Size = New System.Drawing.Size(418, 447)
        Me.tabDataEntry.Text = "Enter Data"
        '
        'pnlDataEntry
        '
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIFAttributes)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIF)
        Me.pnlDataEntry.Controls.Add(Me.lblEntryCBIF)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIEAttributes)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIE)
        Me.pnlDataEntry.Controls.Add(Me.lblEntryCBIE)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIDAttributes)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBID)
        Me.pnlDataEntry.Controls.Add(Me.lblEntryCBID)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBICAttributes)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIC)
        Me.pnlDataEntry.Controls.Add(Me.lblEntryCBIC)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIBAttributes)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIB)
        Me.pnlDataEntry.Controls.Add(Me.lblEntryCBIB)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIAAttributes)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIA)
        Me.pnlDataEntry.Controls.Add(Me.lblEntryCBIA)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIInfoAttributes)
        Me.pnlDataEntry.Controls.Add(Me.dtvEntryCBIInfo)
        Me.pnlDataEntry.Controls.Add(Me.lblEntryCBIPlot)
        Me.pnlDataEntry.Location = New System.Drawing.Point(0, 0)
        Me.pnlDataEntry.Name = "pnlDataEntry"
        Me.pnlDataEntry.Size = New System.Drawing.Size(402, 3500)
        '
        'dtvEntryCBIFAttributes
        '
        Me.dtvEntryCBIFAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIFAttributes.LabelWidth = 100
        Me.dtvEntryCBIFAttributes.Location = New System.Drawing.Point(0, 377)
        Me.dtvEntryCBIFAttributes.Name = "dtvEntryCBIFAttributes"
        Me.dtvEntryCBIFAttributes.Size = New System.Drawing.Size(402, 70)
        Me.dtvEntryCBIFAttributes.TabIndex = 35
        '
        'dtvEntryCBIF
        '
        Me.dtvEntryCBIF.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIF.LabelWidth = 100
        Me.dtvEntryCBIF.Location = New System.Drawing.Point(0, 352)
        Me.dtvEntryCBIF.Name = "dtvEntryCBIF"
        Me.dtvEntryCBIF.Size = New System.Drawing.Size(402, 25)
        Me.dtvEntryCBIF.TabIndex = 24
        '
        'lblEntryCBIF
        '
        Me.lblEntryCBIF.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblEntryCBIF.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEntryCBIF.Location = New System.Drawing.Point(0, 336)
        Me.lblEntryCBIF.Name = "lblEntryCBIF"
        Me.lblEntryCBIF.Size = New System.Drawing.Size(402, 16)
        Me.lblEntryCBIF.Text = "F. Summary"
        '
        'dtvEntryCBIEAttributes
        '
        Me.dtvEntryCBIEAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIEAttributes.LabelWidth = 100
        Me.dtvEntryCBIEAttributes.Location = New System.Drawing.Point(0, 316)
        Me.dtvEntryCBIEAttributes.Name = "dtvEntryCBIEAttributes"
        Me.dtvEntryCBIEAttributes.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBIEAttributes.TabIndex = 36
        '
        'dtvEntryCBIE
        '
        Me.dtvEntryCBIE.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIE.LabelWidth = 100
        Me.dtvEntryCBIE.Location = New System.Drawing.Point(0, 296)
        Me.dtvEntryCBIE.Name = "dtvEntryCBIE"
        Me.dtvEntryCBIE.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBIE.TabIndex = 23
        '
        'lblEntryCBIE
        '
        Me.lblEntryCBIE.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblEntryCBIE.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEntryCBIE.Location = New System.Drawing.Point(0, 280)
        Me.lblEntryCBIE.Name = "lblEntryCBIE"
        Me.lblEntryCBIE.Size = New System.Drawing.Size(402, 16)
        Me.lblEntryCBIE.Text = "E. Big Trees (Upper Canopy, Dominant, Codominant Trees)"
        '
        'dtvEntryCBIDAttributes
        '
        Me.dtvEntryCBIDAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIDAttributes.LabelWidth = 100
        Me.dtvEntryCBIDAttributes.Location = New System.Drawing.Point(0, 260)
        Me.dtvEntryCBIDAttributes.Name = "dtvEntryCBIDAttributes"
        Me.dtvEntryCBIDAttributes.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBIDAttributes.TabIndex = 37
        '
        'dtvEntryCBID
        '
        Me.dtvEntryCBID.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBID.LabelWidth = 100
        Me.dtvEntryCBID.Location = New System.Drawing.Point(0, 240)
        Me.dtvEntryCBID.Name = "dtvEntryCBID"
        Me.dtvEntryCBID.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBID.TabIndex = 25
        '
        'lblEntryCBID
        '
        Me.lblEntryCBID.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblEntryCBID.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEntryCBID.Location = New System.Drawing.Point(0, 224)
        Me.lblEntryCBID.Name = "lblEntryCBID"
        Me.lblEntryCBID.Size = New System.Drawing.Size(402, 16)
        Me.lblEntryCBID.Text = "D. Intermediate Trees (Subcanopy, Pole-Sized Trees)"
        '
        'dtvEntryCBICAttributes
        '
        Me.dtvEntryCBICAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBICAttributes.LabelWidth = 100
        Me.dtvEntryCBICAttributes.Location = New System.Drawing.Point(0, 204)
        Me.dtvEntryCBICAttributes.Name = "dtvEntryCBICAttributes"
        Me.dtvEntryCBICAttributes.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBICAttributes.TabIndex = 34
        '
        'dtvEntryCBIC
        '
        Me.dtvEntryCBIC.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIC.LabelWidth = 100
        Me.dtvEntryCBIC.Location = New System.Drawing.Point(0, 184)
        Me.dtvEntryCBIC.Name = "dtvEntryCBIC"
        Me.dtvEntryCBIC.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBIC.TabIndex = 27
        '
        'lblEntryCBIC
        '
        Me.lblEntryCBIC.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblEntryCBIC.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEntryCBIC.Location = New System.Drawing.Point(0, 168)
        Me.lblEntryCBIC.Name = "lblEntryCBIC"
        Me.lblEntryCBIC.Size = New System.Drawing.Size(402, 16)
        Me.lblEntryCBIC.Text = "C. Tall Shrubs and Trees 3 to 16 Feet (1 to 5 Meters)"
        '
        'dtvEntryCBIBAttributes
        '
        Me.dtvEntryCBIBAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIBAttributes.LabelWidth = 100
        Me.dtvEntryCBIBAttributes.Location = New System.Drawing.Point(0, 148)
        Me.dtvEntryCBIBAttributes.Name = "dtvEntryCBIBAttributes"
        Me.dtvEntryCBIBAttributes.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBIBAttributes.TabIndex = 38
        '
        'dtvEntryCBIB
        '
        Me.dtvEntryCBIB.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIB.LabelWidth = 100
        Me.dtvEntryCBIB.Location = New System.Drawing.Point(0, 128)
        Me.dtvEntryCBIB.Name = "dtvEntryCBIB"
        Me.dtvEntryCBIB.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBIB.TabIndex = 29
        '
        'lblEntryCBIB
        '
        Me.lblEntryCBIB.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblEntryCBIB.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEntryCBIB.Location = New System.Drawing.Point(0, 112)
        Me.lblEntryCBIB.Name = "lblEntryCBIB"
        Me.lblEntryCBIB.Size = New System.Drawing.Size(402, 16)
        Me.lblEntryCBIB.Text = "B. Herbs, Low Shrubs and Trees Less Than 3 Feet (1 Meter)"
        '
        'dtvEntryCBIAAttributes
        '
        Me.dtvEntryCBIAAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIAAttributes.LabelWidth = 100
        Me.dtvEntryCBIAAttributes.Location = New System.Drawing.Point(0, 92)
        Me.dtvEntryCBIAAttributes.Name = "dtvEntryCBIAAttributes"
        Me.dtvEntryCBIAAttributes.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBIAAttributes.TabIndex = 39
        '
        'dtvEntryCBIA
        '
        Me.dtvEntryCBIA.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIA.LabelWidth = 100
        Me.dtvEntryCBIA.Location = New System.Drawing.Point(0, 72)
        Me.dtvEntryCBIA.Name = "dtvEntryCBIA"
        Me.dtvEntryCBIA.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBIA.TabIndex = 31
        '
        'lblEntryCBIA
        '
        Me.lblEntryCBIA.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblEntryCBIA.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEntryCBIA.Location = New System.Drawing.Point(0, 56)
        Me.lblEntryCBIA.Name = "lblEntryCBIA"
        Me.lblEntryCBIA.Size = New System.Drawing.Size(402, 16)
        Me.lblEntryCBIA.Text = "A: Substrates"
        '
        'dtvEntryCBIInfoAttributes
        '
        Me.dtvEntryCBIInfoAttributes.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIInfoAttributes.LabelWidth = 100
        Me.dtvEntryCBIInfoAttributes.Location = New System.Drawing.Point(0, 36)
        Me.dtvEntryCBIInfoAttributes.Name = "dtvEntryCBIInfoAttributes"
        Me.dtvEntryCBIInfoAttributes.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBIInfoAttributes.TabIndex = 40
        '
        'dtvEntryCBIInfo
        '
        Me.dtvEntryCBIInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvEntryCBIInfo.LabelWidth = 100
        Me.dtvEntryCBIInfo.Location = New System.Drawing.Point(0, 16)
        Me.dtvEntryCBIInfo.Name = "dtvEntryCBIInfo"
        Me.dtvEntryCBIInfo.Size = New System.Drawing.Size(402, 20)
        Me.dtvEntryCBIInfo.TabIndex = 22
        '
        'lblEntryCBIPlot
        '
        Me.lblEntryCBIPlot.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblEntryCBIPlot.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEntryCBIPlot.Location = New System.Drawing.Point(0, 0)
        Me.lblEntryCBIPlot.Name = "lblEntryCBIPlot"
        Me.lblEntryCBIPlot.Size = New System.Drawing.Size(402, 16)
        Me.lblEntryCBIPlot.Text = "CBI Plot Info"
        '
        'ScrollBar
        '
        Me.ScrollBar.Dock = System.Windows.Forms.DockStyle.Right
        Me.ScrollBar.Location = New System.Drawing.Point(405, 0)
        Me.ScrollBar.Name = "ScrollBar"
        Me.ScrollBar.Size = New System.Drawing.Size(13, 447)
        Me.ScrollBar.SmallChange = 10
        Me.ScrollBar.TabIndex = 5
        '
        'TabViewData
        '
        Me.TabViewData.Controls.Add(Me.Panel1)
        Me.TabViewData.Location = New System.Drawing.Point(0, 0)
        Me.TabViewData.Name = "TabViewData"
        Me.TabViewData.Size = New System.Drawing.Size(418, 447)
        Me.TabViewData.Text = "View Data"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.SmartGridCBIF)
        Me.Panel1.Controls.Add(Me.DTVCBIF)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.SmartGridCBIE)
        Me.Panel1.Controls.Add(Me.DTVCBIE)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.SmartGridCBID)
        Me.Panel1.Controls.Add(Me.DTVCBID)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.SmartGridCBIC)
        Me.Panel1.Controls.Add(Me.DTVCBIC)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.SmartGridCBIB)
        Me.Panel1.Controls.Add(Me.dtvCBIB)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.SmartGridCBIA)
        Me.Panel1.Controls.Add(Me.dtvCBIA)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.SmartGridCBIInfo)
        Me.Panel1.Controls.Add(Me.dtvCBIInfo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(418, 447)
        '
        'DTVCBIF
        '
        Me.DTVCBIF.Dock = System.Windows.Forms.DockStyle.Top
        Me.DTVCBIF.Location = New System.Drawing.Point(0, 598)
        Me.DTVCBIF.Name = "DTVCBIF"
        Me.DTVCBIF.Size = New System.Drawing.Size(405, 20)
        Me.DTVCBIF.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label9.Location = New System.Drawing.Point(0, 581)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(405, 17)
        Me.Label9.Text = "F. Summary"
        '
        'DTVCBIE
        '
        Me.DTVCBIE.Dock = System.Windows.Forms.DockStyle.Top
        Me.DTVCBIE.Location = New System.Drawing.Point(0, 501)
        Me.DTVCBIE.Name = "DTVCBIE"
        Me.DTVCBIE.Size = New System.Drawing.Size(405, 20)
        Me.DTVCBIE.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Location = New System.Drawing.Point(0, 484)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(405, 17)
        Me.Label8.Text = "E. Big Trees (Upper Canopy, Dominant, Codominant Trees)"
        '
        'DTVCBID
        '
        Me.DTVCBID.Dock = System.Windows.Forms.DockStyle.Top
        Me.DTVCBID.Location = New System.Drawing.Point(0, 404)
        Me.DTVCBID.Name = "DTVCBID"
        Me.DTVCBID.Size = New System.Drawing.Size(405, 20)
        Me.DTVCBID.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Location = New System.Drawing.Point(0, 387)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(405, 17)
        Me.Label7.Text = "D. Intermediate Trees (Subcanopy, Pole-Sized Trees)"
        '
        'DTVCBIC
        '
        Me.DTVCBIC.Dock = System.Windows.Forms.DockStyle.Top
        Me.DTVCBIC.Location = New System.Drawing.Point(0, 307)
        Me.DTVCBIC.Name = "DTVCBIC"
        Me.DTVCBIC.Size = New System.Drawing.Size(405, 20)
        Me.DTVCBIC.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Location = New System.Drawing.Point(0, 290)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(405, 17)
        Me.Label6.Text = "C. Tall Shrubs and Trees 3 to 16 Feet (1 to 5 Meters)"
        '
        'dtvCBIB
        '
        Me.dtvCBIB.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvCBIB.Location = New System.Drawing.Point(0, 210)
        Me.dtvCBIB.Name = "dtvCBIB"
        Me.dtvCBIB.Size = New System.Drawing.Size(405, 20)
        Me.dtvCBIB.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Location = New System.Drawing.Point(0, 193)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(405, 17)
        Me.Label3.Text = "B. Herbs, Low Shrubs and Trees Less Than 3 Feet (1 Meter)"
        '
        'dtvCBIA
        '
        Me.dtvCBIA.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvCBIA.Location = New System.Drawing.Point(0, 113)
        Me.dtvCBIA.Name = "dtvCBIA"
        Me.dtvCBIA.Size = New System.Drawing.Size(405, 20)
        Me.dtvCBIA.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(405, 17)
        Me.Label1.Text = "A: Substrates"
        '
        'dtvCBIInfo
        '
        Me.dtvCBIInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.dtvCBIInfo.Location = New System.Drawing.Point(0, 16)
        Me.dtvCBIInfo.Name = "dtvCBIInfo"
        Me.dtvCBIInfo.Size = New System.Drawing.Size(405, 20)
        Me.dtvCBIInfo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(405, 16)
        Me.Label2.Text = "CBI Plot Info"
        '
        'SmartGridCBIF
        '
        Me.SmartGridCBIF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmartGridCBIF.Dock = System.Windows.Forms.DockStyle.Top
        Me.SmartGridCBIF.FullRowSelect = True
        Me.SmartGridCBIF.Location = New System.Drawing.Point(0, 618)
        Me.SmartGridCBIF.Name = "SmartGridCBIF"
        Me.SmartGridCBIF.Size = New System.Drawing.Size(405, 60)
        Me.SmartGridCBIF.TabIndex = 22
        '
        'SmartGridCBIE
        '
        Me.SmartGridCBIE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmartGridCBIE.Dock = System.Windows.Forms.DockStyle.Top
        Me.SmartGridCBIE.FullRowSelect = True
        Me.SmartGridCBIE.Location = New System.Drawing.Point(0, 521)
        Me.SmartGridCBIE.Name = "SmartGridCBIE"
        Me.SmartGridCBIE.Size = New System.Drawing.Size(405, 60)
        Me.SmartGridCBIE.TabIndex = 23
        '
        'SmartGridCBID
        '
        Me.SmartGridCBID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmartGridCBID.Dock = System.Windows.Forms.DockStyle.Top
        Me.SmartGridCBID.FullRowSelect = True
        Me.SmartGridCBID.Location = New System.Drawing.Point(0, 424)
        Me.SmartGridCBID.Name = "SmartGridCBID"
        Me.SmartGridCBID.Size = New System.Drawing.Size(405, 60)
        Me.SmartGridCBID.TabIndex = 24
        '
        'SmartGridCBIC
        '
        Me.SmartGridCBIC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmartGridCBIC.Dock = System.Windows.Forms.DockStyle.Top
        Me.SmartGridCBIC.FullRowSelect = True
        Me.SmartGridCBIC.Location = New System.Drawing.Point(0, 327)
        Me.SmartGridCBIC.Name = "SmartGridCBIC"
        Me.SmartGridCBIC.Size = New System.Drawing.Size(405, 60)
        Me.SmartGridCBIC.TabIndex = 25
        '
        'SmartGridCBIB
        '
        Me.SmartGridCBIB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmartGridCBIB.Dock = System.Windows.Forms.DockStyle.Top
        Me.SmartGridCBIB.FullRowSelect = True
        Me.SmartGridCBIB.Location = New System.Drawing.Point(0, 230)
        Me.SmartGridCBIB.Name = "SmartGridCBIB"
        Me.SmartGridCBIB.Size = New System.Drawing.Size(405, 60)
        Me.SmartGridCBIB.TabIndex = 26
        '
        'SmartGridCBIA
        '
        Me.SmartGridCBIA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmartGridCBIA.Dock = System.Windows.Forms.DockStyle.Top
        Me.SmartGridCBIA.FullRowSelect = True
        Me.SmartGridCBIA.Location = New System.Drawing.Point(0, 133)
        Me.SmartGridCBIA.Name = "SmartGridCBIA"
        Me.SmartGridCBIA.Size = New System.Drawing.Size(405, 60)
        Me.SmartGridCBIA.TabIndex = 27
        '
        'SmartGridCBIInfo
        '
        Me.SmartGridCBIInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmartGridCBIInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.SmartGridCBIInfo.FullRowSelect = True
        Me.SmartGridCBIInfo.Location = New System.Drawing.Point(0, 36)
        Me.SmartGridCBIInfo.Name = "SmartGridCBIInfo"
        Me.SmartGridCBIInfo.Size = New System.Drawing.Size(405, 60)
        Me.SmartGridCBIInfo.TabIndex = 28
        '
        'CBIDattaEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "CBIDattaEntry"
        Me.Size = New System.Drawing.Size(418, 470)
        Me.TabControl1.ResumeLayout(False)
        Me.tabDataEntry.ResumeLayout(False)
        Me.pnlDataEntry.ResumeLayout(False)
        Me.TabViewData.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabSetup As System.Windows.Forms.TabPage
    Friend WithEvents tabDataEntry As System.Windows.Forms.TabPage
    Friend WithEvents pnlDataEntry As System.Windows.Forms.Panel
    Friend WithEvents ScrollBar As System.Windows.Forms.VScrollBar
    Friend WithEvents TabViewData As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtvCBIInfo As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DTVCBIF As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents DTVCBIE As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents DTVCBID As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents DTVCBIC As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents dtvCBIB As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents dtvCBIA As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents dtvEntryCBIF As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents lblEntryCBIF As System.Windows.Forms.Label
    Friend WithEvents dtvEntryCBIE As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents lblEntryCBIE As System.Windows.Forms.Label
    Friend WithEvents dtvEntryCBID As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents lblEntryCBID As System.Windows.Forms.Label
    Friend WithEvents dtvEntryCBIC As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents lblEntryCBIC As System.Windows.Forms.Label
    Friend WithEvents dtvEntryCBIB As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents lblEntryCBIB As System.Windows.Forms.Label
    Friend WithEvents dtvEntryCBIA As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents lblEntryCBIA As System.Windows.Forms.Label
    Friend WithEvents dtvEntryCBIInfo As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents lblEntryCBIPlot As System.Windows.Forms.Label
    Friend WithEvents dtvEntryCBIBAttributes As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents dtvEntryCBIDAttributes As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents dtvEntryCBIEAttributes As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents dtvEntryCBIFAttributes As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents dtvEntryCBICAttributes As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents dtvEntryCBIInfoAttributes As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents dtvEntryCBIAAttributes As Renvaren.Controls.DetailView.DetailView
    Friend WithEvents SmartGridCBIF As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents SmartGridCBIE As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents SmartGridCBID As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents SmartGridCBIC As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents SmartGridCBIB As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents SmartGridCBIA As Renvaren.Controls.SmartGrid.SmartGrid
    Friend WithEvents SmartGridCBIInfo As Renvaren.Controls.SmartGrid.SmartGrid

End Class
