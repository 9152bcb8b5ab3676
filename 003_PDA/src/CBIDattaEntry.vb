' Builds a data-entry control for one sample event that spans seven method sections, each a
' MethodEntryDetails holding a sample-attribute table and a method-attribute table. The
' constructor creates the sections, links the last section to the other six, generates detail
' views from attribute metadata, binds the grids and then hooks four shared menu items. The inner
' tab control drives the workflow. Tab 1 prepares rows and sets the mode. Tabs 0 and 2 prompt to
' save or discard whenever the mode is not Viewing, and each tab switch re-enables the menu items
' for the tab now shown. Save commits pending edits, runs attribute calculations, checks errors
' and saves every section, while Delete and cancel remove or reload rows and return the mode to
' Viewing.
Imports System.Data.SqlServerCe
Imports Renvaren.Controls.SmartGrid
Imports PELTALIN
Imports PELTALIN.MethodEntryHelpers

''' <summary>
''' The control sits on a TabPage inside an outer TabControl, and the great-grandparent is expected
''' to be a PDA.DataEntry. Every menu action compares the outer selection with this control's own
''' page, so only the instance whose page is showing responds to the shared menu.
''' </summary>
Public Class CBIDattaEntry
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' First of the seven sections. It also decides whether the record is new, because the tab-1
    ''' handler and Save test only this section's sample row count before acting on all seven.
    ''' </summary>
    Private _CBIInfo As PELTALIN.MethodEntryDetails
    ''' <summary>
    ''' _CBIA through _CBIE are peer sections built the same way as _CBIInfo. The constructor
    ''' registers each of them on _CBIF as a related table.
    ''' </summary>
    Private _CBIA As PELTALIN.MethodEntryDetails
    Private _CBIB As PELTALIN.MethodEntryDetails
    Private _CBIC As PELTALIN.MethodEntryDetails
    Private _CBId As PELTALIN.MethodEntryDetails
    Private _CBIE As PELTALIN.MethodEntryDetails
    ''' <summary>
    ''' This section receives the other six as related tables, keyed by the same GUIDs used to find
    ''' their Method rows. It is also the section whose entry views sit lowest on the panel.
    ''' </summary>
    Private _CBIF As PELTALIN.MethodEntryDetails
    ''' <summary>
    ''' Kept so the Disposed handler can detach from the same menu items the constructor attached
    ''' to. Tab changes also use it to toggle the items' Enabled state.
    ''' </summary>
    Private _Menu As System.Windows.Forms.Menu
    ''' <summary>
    ''' The outer tab page hosting this control. edit confirms that it is the selected page of its
    ''' parent before entering edit mode.
    ''' </summary>
    Private _TabPage As TabPage
    ''' <summary>
    ''' Shared dataset used for Method lookups and for the code, LocalSpecies and attribute tables
    ''' that feed the combo boxes.
    ''' </summary>
    Private _DataSet As PELTALINDataSet
    ''' <summary>
    ''' Starts as Viewing. The tab-1 handler moves it to Adding or Editing, and a confirmed save on
    ''' leaving the entry tab, Delete, cancel or a No answer to the prompts return it to Viewing.
    ''' </summary>
    Private _Mode As Modes = Modes.Viewing

    ''' <summary>
    ''' Order matters in this constructor: the sections must exist before _CBIF links to them,
    ''' FillDetailView must build the items before the data sources are bound, and the menu handlers
    ''' are attached last. All seven sections share the same connection, dataset and sample event
    ''' row.
    ''' </summary>
    Public Sub New(ByRef iConnection As SqlCeConnection, ByVal SampleEventRow As PELTALINDataSet.SampleEventRow, ByVal CurrentDataSet As PELTALINDataSet, ByRef myMenu As MainMenu, ByRef tabpage As TabPage)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        SmartGrid.AutoColumns = True
        ' The menu and tab page are stored before any handler is attached, so that the Disposed
        ' handler and edit can reach them later.
        _Menu = myMenu
        _TabPage = tabpage
        _DataSet = CurrentDataSet

        ' Each section is looked up by a fixed Method GUID. If the dataset has no row with that
        ' GUID, the typed FindBy method returns Nothing, and that Nothing is what the section
        ' receives.
        _CBIInfo = New MethodEntryDetails(iConnection, _DataSet, _DataSet.Method.FindByMethod_GUID(New System.Guid("44A9EE47-EDD5-4196-B301-02934E73F0CB")), SampleEventRow)
        _CBIA = New MethodEntryDetails(iConnection, _DataSet, _DataSet.Method.FindByMethod_GUID(New System.Guid("D5A6E0FB-E2BF-4227-99F2-B90C34B27AF3")), SampleEventRow)
        _CBIB = New MethodEntryDetails(iConnection, _DataSet, _DataSet.Method.FindByMethod_GUID(New System.Guid("7817CE6D-5D54-42B6-BA36-AA15561D34D4")), SampleEventRow)
        _CBIC = New MethodEntryDetails(iConnection, _DataSet, _DataSet.Method.FindByMethod_GUID(New System.Guid("12A0B964-B2C4-4A35-95B3-9246A16B4CFA")), SampleEventRow)
        _CBId = New MethodEntryDetails(iConnection, _DataSet, _DataSet.Method.FindByMethod_GUID(New System.Guid("389A6356-5149-4295-8F08-33D42BF878CA")), SampleEventRow)
        _CBIE = New MethodEntryDetails(iConnection, _DataSet, _DataSet.Method.FindByMethod_GUID(New System.Guid("DBBB2B8B-B74D-4DB3-AF45-D78A3487F392")), SampleEventRow)
        _CBIF = New MethodEntryDetails(iConnection, _DataSet, _DataSet.Method.FindByMethod_GUID(New System.Guid("10234887-951C-4A78-BFAB-5D5969594A62")), SampleEventRow)


        With _CBIF
            ' Each other section is registered on _CBIF under the GUID of its own Method row, so
            ' _CBIF can reach all six through the same keys used in the lookups above.
            .AddRelatedDataTableTableAdapter(New System.Guid("44A9EE47-EDD5-4196-B301-02934E73F0CB"), _CBIInfo)
            .AddRelatedDataTableTableAdapter(New System.Guid("D5A6E0FB-E2BF-4227-99F2-B90C34B27AF3"), _CBIA)
            .AddRelatedDataTableTableAdapter(New System.Guid("7817CE6D-5D54-42B6-BA36-AA15561D34D4"), _CBIB)
            .AddRelatedDataTableTableAdapter(New System.Guid("12A0B964-B2C4-4A35-95B3-9246A16B4CFA"), _CBIC)
            .AddRelatedDataTableTableAdapter(New System.Guid("389A6356-5149-4295-8F08-33D42BF878CA"), _CBId)
            .AddRelatedDataTableTableAdapter(New System.Guid("DBBB2B8B-B74D-4DB3-AF45-D78A3487F392"), _CBIE)
        End With


        'Add Details
        FillDetailView(Me.dtvCBIInfo, _CBIInfo, True)
        ' Each section fills three views: a read-only sample view on the view tab, an editable
        ' sample view on the entry tab, and an editable method-attribute view built with Sample
        ' set to False.
        FillDetailView(Me.dtvEntryCBIInfo, _CBIInfo, True)
        FillDetailView(Me.dtvEntryCBIInfoAttributes, _CBIInfo, False)

        FillDetailView(Me.dtvCBIA, _CBIA, True)
        FillDetailView(Me.dtvEntryCBIA, _CBIA, True)
        FillDetailView(Me.dtvEntryCBIAAttributes, _CBIA, False)

        FillDetailView(Me.dtvCBIB, _CBIB, True)
        FillDetailView(Me.dtvEntryCBIB, _CBIB, True)
        FillDetailView(Me.dtvEntryCBIBAttributes, _CBIB, False)

        FillDetailView(Me.DTVCBIC, _CBIC, True)
        FillDetailView(Me.dtvEntryCBIC, _CBIC, True)
        FillDetailView(Me.dtvEntryCBICAttributes, _CBIC, False)

        FillDetailView(Me.DTVCBID, _CBId, True)
        FillDetailView(Me.dtvEntryCBID, _CBId, True)
        FillDetailView(Me.dtvEntryCBIDAttributes, _CBId, False)

        FillDetailView(Me.DTVCBIE, _CBIE, True)
        FillDetailView(Me.dtvEntryCBIE, _CBIE, True)
        FillDetailView(Me.dtvEntryCBIEAttributes, _CBIE, False)

        FillDetailView(Me.DTVCBIF, _CBIF, True)
        FillDetailView(Me.dtvEntryCBIF, _CBIF, True)
        FillDetailView(Me.dtvEntryCBIFAttributes, _CBIF, False)

        'Bindings
        Me.dtvCBIInfo.DataSource = _CBIInfo.SampleAttributeDataView
        ' The view-tab and entry-tab sample views share one SampleAttributeDataView per section.
        ' Edits made on the entry tab therefore appear on the view tab through the same rows.
        Me.dtvEntryCBIInfo.DataSource = _CBIInfo.SampleAttributeDataView
        ' Method-attribute views bind to MethodAttributeDataView. The tab-1 handler later narrows
        ' that view with a RowFilter on the current sample row.
        Me.dtvEntryCBIInfoAttributes.DataSource = _CBIInfo.MethodAttributeDataView

        Me.dtvCBIA.DataSource = _CBIA.SampleAttributeDataView
        Me.dtvEntryCBIA.DataSource = _CBIA.SampleAttributeDataView
        Me.dtvEntryCBIAAttributes.DataSource = _CBIA.MethodAttributeDataView

        Me.dtvCBIB.DataSource = _CBIB.SampleAttributeDataView
        Me.dtvEntryCBIB.DataSource = _CBIB.SampleAttributeDataView
        Me.dtvEntryCBIBAttributes.DataSource = _CBIB.MethodAttributeDataView

        Me.DTVCBIC.DataSource = _CBIC.SampleAttributeDataView
        Me.dtvEntryCBIC.DataSource = _CBIC.SampleAttributeDataView
        Me.dtvEntryCBICAttributes.DataSource = _CBIC.MethodAttributeDataView

        Me.DTVCBID.DataSource = _CBId.SampleAttributeDataView
        Me.dtvEntryCBID.DataSource = _CBId.SampleAttributeDataView
        Me.dtvEntryCBIDAttributes.DataSource = _CBId.MethodAttributeDataView

        Me.DTVCBIE.DataSource = _CBIE.SampleAttributeDataView
        Me.dtvEntryCBIE.DataSource = _CBIE.SampleAttributeDataView
        Me.dtvEntryCBIEAttributes.DataSource = _CBIE.MethodAttributeDataView

        Me.DTVCBIF.DataSource = _CBIF.SampleAttributeDataView
        Me.dtvEntryCBIF.DataSource = _CBIF.SampleAttributeDataView
        Me.dtvEntryCBIFAttributes.DataSource = _CBIF.MethodAttributeDataView


        ' The view-tab detail views are disabled, so their values can change only through the
        ' entry tab.
        Me.dtvCBIInfo.Enabled = False
        Me.dtvCBIA.Enabled = False
        Me.dtvCBIB.Enabled = False
        Me.DTVCBIC.Enabled = False
        Me.DTVCBID.Enabled = False
        Me.DTVCBIE.Enabled = False
        Me.DTVCBIF.Enabled = False

        ' The view-tab grids list method-attribute rows with row headers shown. Each time tab 2 is
        ' selected, filtergrid removes, relabels and resizes their columns.
        Me.SmartGridCBIInfo.DataSource = _CBIInfo.MethodAttributeDataView
        Me.SmartGridCBIInfo.RowHeadersVisible = True

        Me.SmartGridCBIA.DataSource = _CBIA.MethodAttributeDataView
        Me.SmartGridCBIA.RowHeadersVisible = True

        Me.SmartGridCBIB.DataSource = _CBIB.MethodAttributeDataView
        Me.SmartGridCBIB.RowHeadersVisible = True

        Me.SmartGridCBIC.DataSource = _CBIC.MethodAttributeDataView
        Me.SmartGridCBIC.RowHeadersVisible = True

        Me.SmartGridCBID.DataSource = _CBId.MethodAttributeDataView
        Me.SmartGridCBID.RowHeadersVisible = True

        Me.SmartGridCBIE.DataSource = _CBIE.MethodAttributeDataView
        Me.SmartGridCBIE.RowHeadersVisible = True

        Me.SmartGridCBIF.DataSource = _CBIF.MethodAttributeDataView
        Me.SmartGridCBIF.RowHeadersVisible = True


        'Add the TabPage Menus
        AddHandler myMenu.MenuItems(0).Click, AddressOf edit
        ' Item 0 runs edit, 1 Save, 2 Delete and 3 cancel. AddressOf resolves to the two-argument
        ' overloads because Click needs an EventHandler. Each action first checks that this
        ' control's page is selected in the outer tab control.
        AddHandler myMenu.MenuItems(1).Click, AddressOf Saved
        AddHandler myMenu.MenuItems(2).Click, AddressOf Delete
        AddHandler myMenu.MenuItems(3).Click, AddressOf cancel


    End Sub

    ''' <summary>
    ''' Prepares a view-tab grid in three steps. It drops every column not backed by an
    ''' AttributeDataColumn in the section's method table, captions the remaining columns from their
    ''' attribute rows, then sets every row to 32 pixels and sizes the grid to fit, up to 280
    ''' pixels.
    ''' </summary>
    Public Sub filtergrid(ByVal inputgrid As SmartGrid, ByVal datasource As MethodEntryDetails)
        Dim columncounter As Integer = inputgrid.Columns.Count
        Dim SGColumn As Column
        Dim SampleAttributeRow As PELTALINDataSet.MethodAttributeRow
        Dim AttributeColumn As AttributeDataColumn
        Dim dragheight As Integer
        Dim rw As Row
        ' Columns are visited from last to first, so removing one does not shift the index of any
        ' column still to be visited. A DataMember with no matching table column yields Nothing,
        ' which TypeOf treats as no match, so that grid column is removed as well.
        While columncounter > 0
            columncounter -= 1
            SGColumn = inputgrid.Columns(columncounter)
            If TypeOf datasource.MethodAttributeDataTable.Columns(SGColumn.DataMember) Is AttributeDataColumn Then
                AttributeColumn = datasource.MethodAttributeDataTable.Columns(SGColumn.DataMember)
                SampleAttributeRow = AttributeColumn.AttributeRow
                ' The caption replaces the generated header only when it is not null; otherwise
                ' the header keeps the name the grid generated.
                If Not SampleAttributeRow.IsMethodAtt_CaptionNull Then SGColumn.HeaderText = CType(AttributeColumn.AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                ' This is the data-type GUID that FillDetailView renders as a LocalSpecies combo.
                ' Grid columns of that type get CustomizeCells turned on.
                If SampleAttributeRow.MethodAtt_DataType_GUID = New System.Guid("80859F74-8B8D-4D47-9110-BF154E06F5F1") Then
                    SGColumn.CustomizeCells = True
                End If
            Else
                SGColumn.Width = 0
                inputgrid.Columns.Remove(SGColumn)

            End If


        End While
        ' The running total starts at zero and collects the forced 32-pixel height of every row,
        ' giving the content height used below.
        dragheight = 0
        For Each rw In inputgrid.Rows
            rw.Height = 32
            dragheight += rw.Height
        Next
        ' Twice the header height is added to the rows. Example with a header height of 20: five
        ' rows give 5 * 32 + 40 = 200, under the cap, so the grid is 200 high. Eight rows give 256
        ' + 40 = 296, so the grid is clamped to 280.
        If dragheight + (inputgrid.ColumnHeaderHeight * 2) >= 280 Then
            inputgrid.Height = 280
        Else
            inputgrid.Height = dragheight + (inputgrid.ColumnHeaderHeight * 2)
        End If

    End Sub

    ''' <summary>
    ''' Read-only view of the current mode for code outside this control.
    ''' </summary>
    Public ReadOnly Property CurrentMode() As Modes
        Get
            Return _Mode
        End Get
    End Property

    ''' <summary>
    ''' Scrolling moves the entry panel up 4 pixels per scroll unit. The tab-1 handler sets Maximum
    ''' using the same factor of 4.
    ''' </summary>
    Private Sub ScrollBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScrollBar.ValueChanged
        pnlDataEntry.Top = (-ScrollBar.Value) * 4
    End Sub
    ''' <summary>
    ''' Returns True for any mode other than Viewing, that is, while adding or editing.
    ''' </summary>
    Public Function AmIEditing() As Boolean
        If _Mode = Modes.Viewing Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Switching to tab 0 runs the tab-change handler. When the mode is not Viewing, the user is
    ''' asked to save, discard or stay.
    ''' </summary>
    Public Sub EndEditing()
        Me.TabControl1.SelectedIndex = 0
    End Sub

#Region " Private Subs "

    ''' <summary>
    ''' Rebuilds a detail view's items from attribute columns: Sample=True reads the section's
    ''' sample-attribute table and False reads its method-attribute table. Columns that are not
    ''' AttributeDataColumn are skipped, attributes with code rows become code combo boxes, and the
    ''' rest get an editor chosen by data-type GUID. A data type that matches none of the GUIDs
    ''' below gets no item.
    ''' </summary>
    Private Sub FillDetailView(ByVal detailView As Renvaren.Controls.DetailView.DetailView, ByVal MethodTable As PELTALIN.MethodEntryDetails, ByVal Sample As Boolean)
        Dim col As DataColumn
        If Sample Then
            ' Clearing the items and unbinding first lets the view be rebuilt without old items
            ' staying bound. The data source is set again once all items exist.
            detailView.Items.Clear()
            detailView.DataSource = Nothing
            For Each col In MethodTable.SampleAttributeDataTable.Columns
                If TypeOf col Is AttributeDataColumn Then
                    Dim SampleAttributeRow As PELTALINDataSet.SampleAttributeRow = CType(col, AttributeDataColumn).AttributeRow
                    ' Attributes with code rows always become drop-down lists whatever their data
                    ' type, so the data-type branches below apply only to attributes with no
                    ' codes.
                    If SampleAttributeRow.GetSampleAttributeCodeRows.Length > 0 Then
                        ' The codes are filtered to this attribute's GUID and sorted by order and
                        ' then by code, so entries with equal order values fall back to code
                        ' order. Only current rows are listed.
                        Dim MyDataView As New DataView(_DataSet.SampleAttributeCode, PELTALIN.DataViewTools.GetFilterStringByGUIDs(_DataSet.SampleAttributeCode.SampleAttributeCode_SampleAttribute_GUIDColumn.ColumnName, CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_GUID), _DataSet.SampleAttributeCode.SampleAttributeCode_OrderColumn.ColumnName & " ASC, " & _DataSet.SampleAttributeCode.SampleAttributeCode_CodeColumn.ColumnName & " ASC", DataViewRowState.CurrentRows)
                        Dim item As New Renvaren.Controls.DetailView.ItemComboBox(CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption, Renvaren.Controls.DetailView.RenvarenComboBoxStyle.DropDownList)
                        item.DisplayMember = _DataSet.SampleAttributeCode.SampleAttributeCode_DescriptionColumn.ColumnName
                        item.ValueMember = _DataSet.SampleAttributeCode.SampleAttributeCode_CodeColumn.ColumnName
                        item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                        ' The combo shows the code description and writes the chosen code into the
                        ' field named by SampleAtt_FieldName in the bound sample row.
                        item.DataSource = MyDataView

                        detailView.Items.Add(item)
                    Else
                        ' Each branch below follows the same pattern. It sets Label to the literal
                        ' text "null" when the attribute has no caption, binds DataMember to the
                        ' attribute's field name, and disables and greys out attributes that have
                        ' a calculation, since Save writes those fields itself.
                        Dim SampleAttributeDataTypeGUID As Guid = SampleAttributeRow.SampleAtt_DataType_GUID
                        If SampleAttributeDataTypeGUID = New Guid("5a0dc27b-59d1-4488-9d34-04d52c158c9a") Then 'Free text box
                            Dim item As New Renvaren.Controls.DetailView.ItemTextBox
                            If Not SampleAttributeRow.IsSampleAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                            detailView.Items.Add(item)
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsSampleAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("80859F74-8B8D-4D47-9110-BF154E06F5F1") Then   'Local Plant
                            ' The Local Plant combo lists every current LocalSpecies row sorted by
                            ' symbol, showing the symbol and storing the species GUID. No item is
                            ' added when the dataset is Nothing.
                            If Not _DataSet Is Nothing Then
                                Dim MyDataView As New DataView(_DataSet.LocalSpecies, "", _DataSet.LocalSpecies.LocalSpecies_SymbolColumn.ColumnName & " ASC", DataViewRowState.CurrentRows)
                                Dim item As New Renvaren.Controls.DetailView.ItemComboBox(CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption, Renvaren.Controls.DetailView.RenvarenComboBoxStyle.DropDownList)
                                item.DisplayMember = _DataSet.LocalSpecies.LocalSpecies_SymbolColumn.ColumnName
                                item.ValueMember = _DataSet.LocalSpecies.LocalSpecies_GUIDColumn.ColumnName
                                item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                                item.DataSource = MyDataView
                                detailView.Items.Add(item)
                                '-- Disable the data-entry field if this attribute data is calculated --
                                If Not SampleAttributeRow.IsSampleAtt_CalculationNull Then
                                    item.Enabled = False
                                    item.TextBackColor = System.Drawing.Color.LightGray
                                End If
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("429a3dd5-ffc9-48a9-9598-0a6abbc37e1c") Then   'Yes/No
                            Dim item As New Renvaren.Controls.DetailView.ItemComboBox
                            If Not SampleAttributeRow.IsSampleAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                            detailView.Items.Add(item)
                            ' Yes/No uses a fixed list instead of a data source: Yes and No, plus
                            ' a Null entry carrying DBNull.Value only when the attribute allows
                            ' nulls.
                            item.DisplayMember = "Text"
                            item.ValueMember = "Value"
                            item.Add(New ComboItem(True, "Yes"))
                            item.Add(New ComboItem(False, "No"))
                            If SampleAttributeRow.SampleAtt_AllowNull Then
                                item.Add(New ComboItem(DBNull.Value, "Null"))
                            End If
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsSampleAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("be1d33d1-3df7-42e3-9bba-54d0e7d92ca8") Then   'Decimal
                            Dim item As New Renvaren.Controls.DetailView.ItemTextBox
                            If Not SampleAttributeRow.IsSampleAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                            detailView.Items.Add(item)
                            ' Decimal fields get DetailViewDecimalValidating, which cancels any
                            ' text containing a period. Only non-empty text that IsNumeric accepts
                            ' and that has no period passes for this type.
                            AddHandler item.Validating, AddressOf Me.DetailViewDecimalValidating
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsSampleAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("d3bfeb32-f487-4912-a02c-700afe579f45") Then   'Date/Time
                            ' Dates use a date-style picker. Its empty label is replaced just
                            ' below by the caption or by "null".
                            Dim item As New Renvaren.Controls.DetailView.ItemDateTime("", Renvaren.Controls.DetailView.RenvarenDateTimePickerStyle.Date)
                            If Not SampleAttributeRow.IsSampleAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                            detailView.Items.Add(item)
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsSampleAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("575c7c4c-a734-4fb7-bc5b-84344741b9f2") Then   'Integer
                            ' Integer fields get a plain text box, and no validating handler is
                            ' attached in this branch.
                            Dim item As New Renvaren.Controls.DetailView.ItemTextBox
                            If Not SampleAttributeRow.IsSampleAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                            detailView.Items.Add(item)
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsSampleAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("8afa371f-6e79-44e2-aa53-a07d8c4e4bc9") Then   'Float
                            Dim item As New Renvaren.Controls.DetailView.ItemTextBox
                            If Not SampleAttributeRow.IsSampleAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                            detailView.Items.Add(item)
                            ' Float fields get DetailViewFloatValidating, which accepts any text
                            ' that IsNumeric accepts, decimals included.
                            AddHandler item.Validating, AddressOf Me.DetailViewFloatValidating
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsSampleAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("c9bfcc8a-a245-433d-9476-dc1a67843197") Then   'Large String
                            Dim item As New Renvaren.Controls.DetailView.ItemTextBox
                            If Not SampleAttributeRow.IsSampleAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                            detailView.Items.Add(item)
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsSampleAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                        End If
                    End If

                End If
            Next
            ' Every item is forced to 30 pixels, so the view height below can be computed from the
            ' item count. For example, six items give 30 * 6 + 3 = 183 pixels.
            For Each itm As Renvaren.Controls.DetailView.Item In detailView.Items
                itm.Height = 30
            Next
            ' Binding after the items exist lets each item's DataMember resolve against the sample
            ' view's columns.
            detailView.DataSource = MethodTable.SampleAttributeDataView
            detailView.Height = 30 * detailView.Items.Count + 3
        Else
            ' The method-attribute branch mirrors the sample branch using MethodAtt fields. It
            ' also stores MethodAtt_Rolldown as a Boolean in the item's Tag for the free text,
            ' Local Plant, Decimal, Date/Time, Integer, Float and Large String types; code combos
            ' and Yes/No items get no Tag.
            detailView.Items.Clear()
            detailView.DataSource = Nothing
            For Each col In MethodTable.MethodAttributeDataTable.Columns
                If TypeOf col Is AttributeDataColumn Then
                    Dim SampleAttributeRow As PELTALINDataSet.MethodAttributeRow = CType(col, AttributeDataColumn).AttributeRow
                    If SampleAttributeRow.GetMethodAttributeCodeRows.Length > 0 Then
                        ' This is the same code lookup as in the sample branch, but against
                        ' MethodAttributeCode, filtered by the method attribute's GUID and sorted
                        ' by order and then code.
                        Dim MyDataView As New DataView(_DataSet.MethodAttributeCode, PELTALIN.DataViewTools.GetFilterStringByGUIDs(_DataSet.MethodAttributeCode.MethodAttributeCode_MethodAttribute_GUIDColumn.ColumnName, CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_GUID), _DataSet.MethodAttributeCode.MethodAttributeCode_OrderColumn.ColumnName & " ASC, " & _DataSet.MethodAttributeCode.MethodAttributeCode_CodeColumn.ColumnName & " ASC", DataViewRowState.CurrentRows)
                        Dim item As New Renvaren.Controls.DetailView.ItemComboBox(CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption, Renvaren.Controls.DetailView.RenvarenComboBoxStyle.DropDownList)
                        item.DisplayMember = _DataSet.MethodAttributeCode.MethodAttributeCode_DescriptionColumn.ColumnName
                        item.ValueMember = _DataSet.MethodAttributeCode.MethodAttributeCode_CodeColumn.ColumnName
                        item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                        item.DataSource = MyDataView
                        detailView.Items.Add(item)

                    Else
                        Dim SampleAttributeDataTypeGUID As Guid = SampleAttributeRow.MethodAtt_DataType_GUID
                        If SampleAttributeDataTypeGUID = New Guid("5a0dc27b-59d1-4488-9d34-04d52c158c9a") Then 'Free text box
                            Dim item As New Renvaren.Controls.DetailView.ItemTextBox
                            If Not SampleAttributeRow.IsMethodAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                            detailView.Items.Add(item)
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsMethodAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                            'rolldown code
                            If SampleAttributeRow.MethodAtt_Rolldown = True Then
                                item.Tag = True
                            Else
                                item.Tag = False
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("80859F74-8B8D-4D47-9110-BF154E06F5F1") Then   'Local Plant
                            If Not _DataSet Is Nothing Then
                                Dim MyDataView As New DataView(_DataSet.LocalSpecies, "", _DataSet.LocalSpecies.LocalSpecies_SymbolColumn.ColumnName & " ASC", DataViewRowState.CurrentRows)
                                Dim item As New Renvaren.Controls.DetailView.ItemComboBox(CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption, Renvaren.Controls.DetailView.RenvarenComboBoxStyle.DropDownList)
                                item.DisplayMember = _DataSet.LocalSpecies.LocalSpecies_SymbolColumn.ColumnName
                                item.ValueMember = _DataSet.LocalSpecies.LocalSpecies_GUIDColumn.ColumnName
                                item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                                item.DataSource = MyDataView
                                detailView.Items.Add(item)
                                If Not SampleAttributeRow.IsMethodAtt_CalculationNull Then
                                    item.Enabled = False
                                    item.TextBackColor = System.Drawing.Color.LightGray
                                End If
                                If SampleAttributeRow.MethodAtt_Rolldown = True Then
                                    item.Tag = True
                                Else
                                    item.Tag = False
                                End If
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("429a3dd5-ffc9-48a9-9598-0a6abbc37e1c") Then   'Yes/No
                            Dim item As New Renvaren.Controls.DetailView.ItemComboBox
                            If Not SampleAttributeRow.IsMethodAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                            detailView.Items.Add(item)
                            item.DisplayMember = "Text"
                            item.ValueMember = "Value"
                            item.Add(New ComboItem(True, "Yes"))
                            item.Add(New ComboItem(False, "No"))
                            If SampleAttributeRow.MethodAtt_AllowNull Then
                                item.Add(New ComboItem(DBNull.Value, "Null"))
                            End If
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsMethodAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("be1d33d1-3df7-42e3-9bba-54d0e7d92ca8") Then   'Decimal
                            Dim item As New Renvaren.Controls.DetailView.ItemTextBox
                            If Not SampleAttributeRow.IsMethodAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                            detailView.Items.Add(item)
                            AddHandler item.Validating, AddressOf Me.DetailViewDecimalValidating
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsMethodAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                            If SampleAttributeRow.MethodAtt_Rolldown = True Then
                                item.Tag = True
                            Else
                                item.Tag = False
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("d3bfeb32-f487-4912-a02c-700afe579f45") Then   'Date/Time
                            Dim item As New Renvaren.Controls.DetailView.ItemDateTime("", Renvaren.Controls.DetailView.RenvarenDateTimePickerStyle.Date)
                            If Not SampleAttributeRow.IsMethodAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                            detailView.Items.Add(item)
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsMethodAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                            If SampleAttributeRow.MethodAtt_Rolldown = True Then
                                item.Tag = True
                            Else
                                item.Tag = False
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("575c7c4c-a734-4fb7-bc5b-84344741b9f2") Then   'Integer
                            Dim item As New Renvaren.Controls.DetailView.ItemTextBox
                            If Not SampleAttributeRow.IsMethodAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                            detailView.Items.Add(item)
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsMethodAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                            If SampleAttributeRow.MethodAtt_Rolldown = True Then
                                item.Tag = True
                            Else
                                item.Tag = False
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("8afa371f-6e79-44e2-aa53-a07d8c4e4bc9") Then   'Float
                            Dim item As New Renvaren.Controls.DetailView.ItemTextBox
                            If Not SampleAttributeRow.IsMethodAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                            detailView.Items.Add(item)
                            AddHandler item.Validating, AddressOf Me.DetailViewFloatValidating
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsMethodAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                            If SampleAttributeRow.MethodAtt_Rolldown = True Then
                                item.Tag = True
                            Else
                                item.Tag = False
                            End If
                        ElseIf SampleAttributeDataTypeGUID = New Guid("c9bfcc8a-a245-433d-9476-dc1a67843197") Then   'Large String
                            Dim item As New Renvaren.Controls.DetailView.ItemTextBox
                            If Not SampleAttributeRow.IsMethodAtt_CaptionNull Then
                                item.Label = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                            Else
                                item.Label = "null"
                            End If
                            item.DataMember = CType(CType(col, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                            detailView.Items.Add(item)
                            '-- Disable the data-entry field if this attribute data is calculated --
                            If Not SampleAttributeRow.IsMethodAtt_CalculationNull Then
                                item.Enabled = False
                                item.TextBackColor = System.Drawing.Color.LightGray
                            End If
                            If SampleAttributeRow.MethodAtt_Rolldown = True Then
                                item.Tag = True
                            Else
                                item.Tag = False
                            End If
                        End If
                    End If

                End If
            Next
            For Each itm As Renvaren.Controls.DetailView.Item In detailView.Items
                itm.Height = 30
            Next
            ' Unlike the sample branch, the height is exactly 30 per item with no extra 3 pixels,
            ' and the data source is bound after sizing. For example, five items give 150.
            detailView.Height = detailView.Items.Count * 30
            detailView.DataSource = MethodTable.MethodAttributeDataView
        End If
    End Sub

    ''' <summary>
    ''' Enters edit mode only when this control's page is selected in the outer tab control and
    ''' _TabPage is that control's selected page. If the control has no grandparent, it disposes
    ''' itself instead.
    ''' </summary>
    Private Sub edit()
        If Me.Parent.Parent Is Nothing Then
            Me.Dispose()
        ElseIf CType(Me.Parent.Parent, TabControl).SelectedIndex <> CType(Me.Parent.Parent, TabControl).TabPages.IndexOf(CType(Me.Parent, TabPage)) Then
            '-- We only let ourselves do something if we have the focus --
            Exit Sub
        Else
            '-- Make sure we have the correct tab selected --
            If CType(_TabPage.Parent, TabControl).TabPages.Item(CType(_TabPage.Parent, TabControl).SelectedIndex).Equals(_TabPage) Then
                ' The mode is set before switching to tab 1, so the tab-change handler sees a mode
                ' other than Viewing and keeps Editing even when no sample row exists yet. Adding
                ' results only when tab 1 is opened directly from Viewing while the first section
                ' has no sample row.
                _Mode = Modes.Editing
                Me.TabControl1.SelectedIndex = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes every calculated attribute of one section for one row. The row's table decides
    ''' whether sample or method attributes are used, CalculationTools.Calculations evaluates each
    ''' formula with the section as context, and the resulting string is written to the attribute's
    ''' field.
    ''' </summary>
    Private Sub Calculations(ByVal Tables As MethodEntryDetails, ByVal eRow As DataRow)
        Dim col As DataColumn
        ' A row from the sample-attribute table selects the sample attributes. Any other row is
        ' treated as a method-attribute row.
        If eRow.Table.Equals(Tables.SampleAttributeDataTable) Then
            For Each col In Tables.SampleAttributeDataTable.Columns
                If TypeOf col Is AttributeDataColumn Then
                    ' The attribute row's type is checked as well as the column's type, so a
                    ' column whose attribute row is of the other kind is skipped.
                    If TypeOf CType(col, AttributeDataColumn).AttributeRow Is PELTALINDataSet.SampleAttributeRow Then
                        Dim Attr As PELTALINDataSet.SampleAttributeRow = CType(col, AttributeDataColumn).AttributeRow
                        If Not Attr.IsSampleAtt_CalculationNull Then
                            Dim value As String = CalculationTools.Calculations(Tables.SampleAttributeDataTable, Attr.SampleAtt_Calculation, Tables.MethodRow, eRow, Tables)
                            If value.Length > 0 Then
                                ' Results are truncated, not rounded, to the allowed decimal
                                ' places. With 2 places, "3.14159" has its period at index 1 and
                                ' length 7; 7 - 1 = 6 > 2, so Substring(0, 1 + 2 + 1) gives
                                ' "3.14". "3.1" gives 3 - 1 = 2, which is not more than 2, so it
                                ' is kept whole. A period at index 0, as in ".125", is never
                                ' trimmed.
                                If Not Attr.IsNull("SampleAtt_DecimalPlaces") AndAlso value.IndexOf("."c) > 0 AndAlso value.Length - value.IndexOf("."c) > CType(Attr.Item("SampleAtt_DecimalPlaces"), Integer) Then
                                    eRow.Item(Attr.SampleAtt_FieldName) = value.Substring(0, value.IndexOf("."c) + CType(Attr.Item("SampleAtt_DecimalPlaces"), Integer) + 1)
                                Else
                                    ' Whole numbers, results without a decimal-places setting and
                                    ' results already short enough are stored exactly as returned.
                                    eRow.Item(Attr.SampleAtt_FieldName) = value
                                End If
                            Else
                                ' An empty result clears the field, writing DBNull only when the
                                ' field currently holds a value.
                                If Not IsDBNull(eRow(Attr.SampleAtt_FieldName)) Then
                                    eRow.Item(Attr.SampleAtt_FieldName) = DBNull.Value
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        Else
            For Each col In Tables.MethodAttributeDataTable.Columns
                If TypeOf col Is AttributeDataColumn Then
                    If TypeOf CType(col, AttributeDataColumn).AttributeRow Is PELTALINDataSet.MethodAttributeRow Then
                        Dim Attr As PELTALINDataSet.MethodAttributeRow = CType(col, AttributeDataColumn).AttributeRow
                        If Not Attr.IsMethodAtt_CalculationNull Then
                            Dim value As String = CalculationTools.Calculations(Tables.MethodAttributeDataTable, Attr.MethodAtt_Calculation, Tables.MethodRow, eRow, Tables)
                            If value.Length > 0 Then
                                ' Same truncation rule as the sample branch, reading
                                ' MethodAtt_DecimalPlaces by column name because the setting may
                                ' be null.
                                If Not Attr.IsNull("MethodAtt_DecimalPlaces") AndAlso value.IndexOf("."c) > 0 AndAlso value.Length - value.IndexOf("."c) > CType(Attr.Item("MethodAtt_DecimalPlaces"), Integer) Then
                                    eRow.Item(Attr.MethodAtt_FieldName) = value.Substring(0, value.IndexOf("."c) + CType(Attr.Item("MethodAtt_DecimalPlaces"), Integer) + 1)
                                Else
                                    eRow.Item(Attr.MethodAtt_FieldName) = value
                                End If
                            Else
                                ' As in the sample branch, an empty result clears only a field
                                ' that is not already null.
                                If Not IsDBNull(eRow(Attr.MethodAtt_FieldName)) Then
                                    eRow.Item(Attr.MethodAtt_FieldName) = DBNull.Value
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Commits, calculates and validates all seven sections, then saves them. Returns True only
    ''' after a save. Returns False on validation errors or when every section's save reports
    ''' failure. When the control has no grandparent or its page is not selected, the function ends
    ''' without a Return and yields the default False.
    ''' </summary>
    Private Function Save() As Boolean
        If Me.Parent.Parent Is Nothing Then
            Me.Dispose()
        ElseIf CType(Me.Parent.Parent, TabControl).SelectedIndex = CType(Me.Parent.Parent, TabControl).TabPages.IndexOf(CType(Me.Parent, TabPage)) Then
            ' EndEdit on every visible row of all fourteen views pushes pending edits from the
            ' bound controls into the rows, so the calculations and error checks below see current
            ' values.
            For Each MDV As DataRowView In _CBIInfo.MethodAttributeDataView
                MDV.EndEdit()
            Next
            For Each SDV As DataRowView In _CBIInfo.SampleAttributeDataView
                SDV.EndEdit()
            Next
            For Each MDV As DataRowView In _CBIA.MethodAttributeDataView
                MDV.EndEdit()
            Next
            For Each SDV As DataRowView In _CBIA.SampleAttributeDataView
                SDV.EndEdit()
            Next
            For Each MDV As DataRowView In _CBIB.MethodAttributeDataView
                MDV.EndEdit()
            Next
            For Each SDV As DataRowView In _CBIB.SampleAttributeDataView
                SDV.EndEdit()
            Next
            For Each MDV As DataRowView In _CBIC.MethodAttributeDataView
                MDV.EndEdit()
            Next
            For Each SDV As DataRowView In _CBIC.SampleAttributeDataView
                SDV.EndEdit()
            Next
            ' The sections from _CBId onward are reached through Me; these are the same fields as
            ' the unqualified names above.
            For Each MDV As DataRowView In Me._CBId.MethodAttributeDataView
                MDV.EndEdit()
            Next
            For Each SDV As DataRowView In Me._CBId.SampleAttributeDataView
                SDV.EndEdit()
            Next
            For Each MDV As DataRowView In Me._CBIE.MethodAttributeDataView
                MDV.EndEdit()
            Next
            For Each SDV As DataRowView In Me._CBIE.SampleAttributeDataView
                SDV.EndEdit()
            Next
            For Each MDV As DataRowView In Me._CBIF.MethodAttributeDataView
                MDV.EndEdit()
            Next
            For Each SDV As DataRowView In Me._CBIF.SampleAttributeDataView
                SDV.EndEdit()
            Next
            '-- Do the Cals --
            If _CBIInfo.SampleAttributeDataView.Count > 0 Then
                ' Calculations run only when the first section has a sample row, and then use row
                ' 0 of every section's views. All sample rows are calculated before any method
                ' row, so method formulas run after the sample fields are written.
                Calculations(_CBIInfo, _CBIInfo.SampleAttributeDataView.Item(0).Row)
                Calculations(_CBIA, _CBIA.SampleAttributeDataView.Item(0).Row)
                Calculations(_CBIB, _CBIB.SampleAttributeDataView.Item(0).Row)
                Calculations(_CBIC, _CBIC.SampleAttributeDataView.Item(0).Row)
                Calculations(_CBId, _CBId.SampleAttributeDataView.Item(0).Row)
                Calculations(_CBIE, _CBIE.SampleAttributeDataView.Item(0).Row)
                Calculations(_CBIF, _CBIF.SampleAttributeDataView.Item(0).Row)
                '-- Do the calcs --
                Calculations(_CBIInfo, _CBIInfo.MethodAttributeDataView.Item(0).Row)
                Calculations(_CBIA, _CBIA.MethodAttributeDataView.Item(0).Row)
                Calculations(_CBIB, _CBIB.MethodAttributeDataView.Item(0).Row)
                Calculations(_CBIC, _CBIC.MethodAttributeDataView.Item(0).Row)
                Calculations(_CBId, _CBId.MethodAttributeDataView.Item(0).Row)
                Calculations(_CBIE, _CBIE.MethodAttributeDataView.Item(0).Row)
                Calculations(_CBIF, _CBIF.MethodAttributeDataView.Item(0).Row)
            End If
            ' Error messages on the view-tab detail views are cleared before HasErrors is checked
            ' on every section.
            Me.dtvCBIInfo.ClearErrorMessages()
            Me.dtvCBIA.ClearErrorMessages()
            Me.dtvCBIB.ClearErrorMessages()
            Me.DTVCBIC.ClearErrorMessages()
            Me.DTVCBID.ClearErrorMessages()
            Me.DTVCBIE.ClearErrorMessages()
            Me.DTVCBIF.ClearErrorMessages()
            ' A single section with errors blocks the save of all seven.
            If Not (_CBIInfo.HasErrors Or _CBIA.HasErrors Or _CBIB.HasErrors Or _CBIC.HasErrors Or _CBId.HasErrors Or _CBIE.HasErrors Or _CBIF.HasErrors) Then
                ' VB's Or evaluates both sides, so every section's Save runs. This branch returns
                ' False only when all seven Save calls return False.
                If Not (_CBIInfo.Save() Or _CBIA.Save() Or _CBIB.Save() Or _CBIC.Save() Or _CBId.Save() Or _CBIE.Save() Or _CBIF.Save()) Then
                    Return False
                End If
                ' After a successful save the mode is left at Editing. The tab handlers and Delete
                ' set Viewing themselves afterwards, while saving from the menu stays in Editing
                ' on the entry tab.
                _Mode = Modes.Editing
                Me.dtvCBIInfo.ClearErrorMessages()
                Me.dtvCBIA.ClearErrorMessages()
                Me.dtvCBIB.ClearErrorMessages()
                Me.DTVCBIC.ClearErrorMessages()
                Me.DTVCBID.ClearErrorMessages()
                Me.DTVCBIE.ClearErrorMessages()
                Me.DTVCBIF.ClearErrorMessages()
            Else
                ' On errors the user is told, and the enclosing PDA.DataEntry, when it is the
                ' great-grandparent, has its input panel reset. No section is saved.
                MsgBox("You have errors, please fix them before continuing.")
                If Not Me.Parent.Parent Is Nothing Then
                    If Not Me.Parent.Parent.Parent Is Nothing Then
                        If TypeOf Me.Parent.Parent.Parent Is PDA.DataEntry Then
                            CType(Me.Parent.Parent.Parent, PDA.DataEntry).ResetInputPanel()
                        End If
                    End If
                End If
                Return False
            End If
            Return True
        End If
    End Function

    ''' <summary>
    ''' Discards the current record and returns to tab 0. In Adding mode the current row of each of
    ''' the fourteen views is deleted through its binding manager, in Editing mode every section is
    ''' reloaded instead, and in Viewing mode no data changes before Save runs.
    ''' </summary>
    Private Sub Delete()
        If Me.Parent.Parent Is Nothing Then
            Me.Dispose()
        ElseIf CType(Me.Parent.Parent, TabControl).SelectedIndex <> CType(Me.Parent.Parent, TabControl).TabPages.IndexOf(CType(Me.Parent, TabPage)) Then
            '-- We only let ourselves do something if we have the focus --
            Exit Sub
        Else
            If _Mode = Modes.Adding Then
                Dim tempbind As BindingManagerBase
                ' Sample-view binding managers come from dtvCBIInfo's BindingContext, the same
                ' context the tab-1 handler used to move each manager to the last sample row.
                ' Current is therefore the row that handler positioned.
                tempbind = dtvCBIInfo.BindingContext(dtvCBIInfo.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvCBIInfo.BindingContext(dtvCBIA.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvCBIInfo.BindingContext(dtvCBIB.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvCBIInfo.BindingContext(DTVCBIC.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvCBIInfo.BindingContext(DTVCBID.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvCBIInfo.BindingContext(DTVCBIE.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvCBIInfo.BindingContext(DTVCBIF.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                ' Method-attribute managers are taken from each entry attribute view's own
                ' BindingContext.
                tempbind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIInfoAttributes.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvEntryCBIAAttributes.BindingContext(dtvEntryCBIAAttributes.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvEntryCBIBAttributes.BindingContext(dtvEntryCBIBAttributes.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvEntryCBICAttributes.BindingContext(dtvEntryCBICAttributes.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvEntryCBIDAttributes.BindingContext(dtvEntryCBIDAttributes.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvEntryCBIEAttributes.BindingContext(dtvEntryCBIEAttributes.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
                tempbind = dtvEntryCBIFAttributes.BindingContext(dtvEntryCBIFAttributes.DataSource)
                CType(tempbind.Current, DataRowView).Delete()
            ElseIf _Mode = Modes.Editing Then
                ' In Editing mode no rows are deleted. Each section reloads its data before Save
                ' runs.
                _CBIInfo.Reload()
                _CBIA.Reload()
                _CBIB.Reload()
                _CBIC.Reload()
                _CBId.Reload()
                _CBIE.Reload()
                _CBIF.Reload()
            ElseIf _Mode = Modes.Viewing Then
            End If
            ' Save runs in every mode after the deletions or reloads, under the same selected-tab
            ' check as the other actions.
            Save()
            ' The mode is set to Viewing before switching to tab 0, so the tab-change handler does
            ' not ask to save.
            _Mode = Modes.Viewing
            Me.TabControl1.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Discards unsaved changes by reloading all seven sections when adding or editing, then shows
    ''' tab 2. In Viewing mode it only switches tabs.
    ''' </summary>
    Private Sub cancel()
        If Me.Parent.Parent Is Nothing Then
            Me.Dispose()
        ElseIf CType(Me.Parent.Parent, TabControl).SelectedIndex <> CType(Me.Parent.Parent, TabControl).TabPages.IndexOf(CType(Me.Parent, TabPage)) Then
            '-- We only let ourselves do something if we have the focus --
            Exit Sub
        Else
            If _Mode = Modes.Adding Then
                _CBIInfo.Reload()
                _CBIA.Reload()
                _CBIB.Reload()
                _CBIC.Reload()
                _CBId.Reload()
                _CBIE.Reload()
                _CBIF.Reload()
            ElseIf _Mode = Modes.Editing Then
                _CBIInfo.Reload()
                _CBIA.Reload()
                _CBIB.Reload()
                _CBIC.Reload()
                _CBId.Reload()
                _CBIE.Reload()
                _CBIF.Reload()
            End If
            '-- Wipe out the state, because there's nothing left to save, and nowhere to go if we decide not to --
            ' The mode is reset before the tab switch, so the tab-2 handler that runs here asks nothing.
            _Mode = Modes.Viewing
            Me.TabControl1.SelectedIndex = 2
        End If
    End Sub

#End Region

#Region " Events "

    ''' <summary>
    ''' Menu Click adapters. Each two-argument overload forwards to its parameterless action, and
    ''' these overloads are the delegates that AddHandler and RemoveHandler attach and detach.
    ''' </summary>
    Private Sub edit(ByVal sender As System.Object, ByVal e As System.EventArgs)
        edit()
    End Sub
    Private Sub Delete(ByVal Sender As Object, ByVal e As System.EventArgs)
        Delete()
    End Sub
    Private Sub cancel(ByVal Sender As Object, ByVal e As System.EventArgs)
        cancel()
    End Sub
    ''' <summary>
    ''' Saving from the menu ignores Save's result, leaves the mode at Editing and stays on the
    ''' entry tab.
    ''' </summary>
    Private Sub Saved(ByVal Sender As Object, ByVal e As System.EventArgs)
        Save()
    End Sub

#End Region

    ''' <summary>
    ''' Detaches the four delegates attached in the constructor, so a disposed control no longer
    ''' reacts to the shared menu. The delegates match because they name this instance's same
    ''' overloads.
    ''' </summary>
    Public Sub SingleMethodDataEntry_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        RemoveHandler _Menu.MenuItems(0).Click, AddressOf edit
        RemoveHandler _Menu.MenuItems(1).Click, AddressOf Saved
        RemoveHandler _Menu.MenuItems(2).Click, AddressOf Delete
        RemoveHandler _Menu.MenuItems(3).Click, AddressOf cancel
    End Sub

    ''' <summary>
    ''' Runs the central workflow. Tab 1 prepares rows and layout for entry, tabs 0 and 2 settle
    ''' unsaved work through a Yes/No/Cancel prompt, and every pass ends by enabling the menu items
    ''' for the tab now selected. Setting SelectedIndex inside this handler re-enters it, so nested
    ''' runs occur on the save-failure, Cancel and No paths.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If Me.TabControl1.SelectedIndex = 1 Then
            '-- Get this data-row in edit mode --
            If _Mode = Modes.Viewing And _CBIInfo.SampleAttributeDataView.Count = 0 Then
                ' A fresh record needs both Viewing mode and no sample row in the first section.
                ' Any other arrival at tab 1 counts as Editing, including re-entry after a failed
                ' save or a Cancel answer.
                _Mode = Modes.Adding
            Else
                _Mode = Modes.Editing
            End If
            ' When there is no sample row yet, one empty row is added and committed in each
            ' section, so the entry views and the filter below have a row to work with.
            If _CBIInfo.SampleAttributeDataView.Count = 0 Then
                _CBIInfo.SampleAttributeDataView.AddNew().EndEdit()
                _CBIA.SampleAttributeDataView.AddNew().EndEdit()
                _CBIB.SampleAttributeDataView.AddNew().EndEdit()
                _CBIC.SampleAttributeDataView.AddNew().EndEdit()
                _CBId.SampleAttributeDataView.AddNew().EndEdit()
                _CBIE.SampleAttributeDataView.AddNew().EndEdit()
                _CBIF.SampleAttributeDataView.AddNew().EndEdit()
                Dim bindin As BindingManagerBase
                bindin = dtvCBIInfo.BindingContext(_CBIInfo.SampleAttributeDataView)
                ' Each sample binding manager is moved to the last row, which is either the row
                ' just added or the latest existing one.
                bindin.Position = _CBIInfo.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBIA.SampleAttributeDataView)
                bindin.Position = _CBIA.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBIB.SampleAttributeDataView)
                bindin.Position = _CBIB.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBIC.SampleAttributeDataView)
                bindin.Position = _CBIC.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBId.SampleAttributeDataView)
                bindin.Position = _CBId.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBIE.SampleAttributeDataView)
                bindin.Position = _CBIE.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBIF.SampleAttributeDataView)
                bindin.Position = _CBIF.SampleAttributeDataView.Count - 1
            Else
                Dim bindin As BindingManagerBase
                bindin = dtvCBIInfo.BindingContext(_CBIInfo.SampleAttributeDataView)
                bindin.Position = _CBIInfo.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBIA.SampleAttributeDataView)
                bindin.Position = _CBIA.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBIB.SampleAttributeDataView)
                bindin.Position = _CBIB.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBIC.SampleAttributeDataView)
                bindin.Position = _CBIC.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBId.SampleAttributeDataView)
                bindin.Position = _CBId.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBIE.SampleAttributeDataView)
                bindin.Position = _CBIE.SampleAttributeDataView.Count - 1
                bindin = dtvCBIInfo.BindingContext(_CBIF.SampleAttributeDataView)
                bindin.Position = _CBIF.SampleAttributeDataView.Count - 1
            End If
            '-- Filter the method attribute table --

            _CBIInfo.MethodAttributeDataView.RowFilter = PELTALIN.DataViewTools.GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", CType(_CBIInfo.SampleAttributeDataView(0).Row.Item("SampleData_SampleRow_GUID"), Guid))
            ' Each method view is filtered to rows whose AttributeData_SampleRow_GUID equals row
            ' 0's SampleData_SampleRow_GUID, so method data follows the section's first sample
            ' row.
            _CBIA.MethodAttributeDataView.RowFilter = PELTALIN.DataViewTools.GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", CType(_CBIA.SampleAttributeDataView(0).Row.Item("SampleData_SampleRow_GUID"), Guid))
            _CBIB.MethodAttributeDataView.RowFilter = PELTALIN.DataViewTools.GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", CType(_CBIB.SampleAttributeDataView(0).Row.Item("SampleData_SampleRow_GUID"), Guid))
            _CBIC.MethodAttributeDataView.RowFilter = PELTALIN.DataViewTools.GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", CType(_CBIC.SampleAttributeDataView(0).Row.Item("SampleData_SampleRow_GUID"), Guid))
            _CBId.MethodAttributeDataView.RowFilter = PELTALIN.DataViewTools.GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", CType(_CBId.SampleAttributeDataView(0).Row.Item("SampleData_SampleRow_GUID"), Guid))
            _CBIE.MethodAttributeDataView.RowFilter = PELTALIN.DataViewTools.GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", CType(_CBIE.SampleAttributeDataView(0).Row.Item("SampleData_SampleRow_GUID"), Guid))
            _CBIF.MethodAttributeDataView.RowFilter = PELTALIN.DataViewTools.GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", CType(_CBIF.SampleAttributeDataView(0).Row.Item("SampleData_SampleRow_GUID"), Guid))
            ' In Adding mode, one new method-attribute row is appended per section and its manager
            ' is moved to the last position of the filtered view. In Editing mode, the first
            ' filtered row is shown instead.
            If _Mode = Modes.Adding Then
                _CBIInfo.MethodAttributeDataTable.Rows.Add(_CBIInfo.MethodAttributeDataTable.NewRow)
                _CBIA.MethodAttributeDataTable.Rows.Add(_CBIA.MethodAttributeDataTable.NewRow)
                _CBIB.MethodAttributeDataTable.Rows.Add(_CBIB.MethodAttributeDataTable.NewRow)
                _CBIC.MethodAttributeDataTable.Rows.Add(_CBIC.MethodAttributeDataTable.NewRow)
                _CBId.MethodAttributeDataTable.Rows.Add(_CBId.MethodAttributeDataTable.NewRow)
                _CBIE.MethodAttributeDataTable.Rows.Add(_CBIE.MethodAttributeDataTable.NewRow)
                _CBIF.MethodAttributeDataTable.Rows.Add(_CBIF.MethodAttributeDataTable.NewRow)
                Dim mybind As BindingManagerBase
                mybind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIInfoAttributes.DataSource)
                mybind.Position = _CBIInfo.MethodAttributeDataView.Count - 1
                mybind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIAAttributes.DataSource)
                mybind.Position = _CBIA.MethodAttributeDataView.Count - 1
                mybind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIBAttributes.DataSource)
                mybind.Position = _CBIB.MethodAttributeDataView.Count - 1
                mybind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBICAttributes.DataSource)
                mybind.Position = _CBIC.MethodAttributeDataView.Count - 1
                mybind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIDAttributes.DataSource)
                mybind.Position = _CBId.MethodAttributeDataView.Count - 1
                mybind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIEAttributes.DataSource)
                mybind.Position = _CBIE.MethodAttributeDataView.Count - 1
                mybind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIFAttributes.DataSource)
                mybind.Position = _CBIF.MethodAttributeDataView.Count - 1
            ElseIf _Mode = Modes.Editing Then
                Dim MyBind As BindingManagerBase
                MyBind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIInfoAttributes.DataSource)
                MyBind.Position = 0
                MyBind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIAAttributes.DataSource)
                MyBind.Position = 0
                MyBind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIBAttributes.DataSource)
                MyBind.Position = 0
                MyBind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBICAttributes.DataSource)
                MyBind.Position = 0
                MyBind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIDAttributes.DataSource)
                MyBind.Position = 0
                MyBind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIEAttributes.DataSource)
                MyBind.Position = 0
                MyBind = dtvEntryCBIInfoAttributes.BindingContext(dtvEntryCBIFAttributes.DataSource)
                MyBind.Position = 0

            End If
            ' Hides the parent DataEntry's project-method-monitoring view during entry. The cast
            ' expects the great-grandparent to be a PDA.DataEntry.
            If Not Me.Parent Is Nothing Then
                CType(Me.Parent.Parent.Parent, PDA.DataEntry).detailViewProjectMethodMonitoring.Visible = False
            End If
            ' The panel is sized to the bottom of the last entry view, and the scroll range is
            ' derived from it at 4 pixels per unit. For example, a bottom of 1000 and a scroll bar
            ' height of 250 give CInt(750 / 4), which rounds 187.5 to 188; adding 20 gives 208.
            pnlDataEntry.Height = dtvEntryCBIFAttributes.Bottom
            ScrollBar.Value = 0
            ScrollBar.Maximum = CInt((dtvEntryCBIFAttributes.Bottom - ScrollBar.Height) / 4) + 20
            pnlDataEntry.Width = Me.Width - ScrollBar.Width
        ElseIf TabControl1.SelectedIndex = 0 Then
            ' Leaving the entry tab with unsaved work. Yes saves and returns to Viewing. A failed
            ' save or Cancel goes back to tab 1 and exits before the menu update, which the nested
            ' tab-1 run has already done.
            If _Mode <> Modes.Viewing Then
                Dim response As MsgBoxResult = MsgBox("Would you like to Save This Record?", MsgBoxStyle.YesNoCancel)
                If response = MsgBoxResult.Yes Then
                    If Save() Then
                        _Mode = Modes.Viewing
                    Else
                        '-- Save failed for some reason --
                        TabControl1.SelectedIndex = 1
                        Exit Sub
                    End If
                ElseIf response = MsgBoxResult.No Then
                    ' cancel runs while the mode is still Adding or Editing, so it reloads the
                    ' sections; it resets the mode before its switch to tab 2, so the save prompt
                    ' is not raised a second time.
                    ' cancel selects tab 2, so answering No when leaving for tab 0 ends on the
                    ' View Data tab.
                    cancel(Nothing, Nothing)
                    ' After cancel's nested tab-2 run, the rest of this call still executes: the
                    ' monitoring view is set visible and the menu update reads SelectedIndex,
                    ' which is now 2.
                    _Mode = Modes.Viewing
                ElseIf response = MsgBoxResult.Cancel Then
                    TabControl1.SelectedIndex = 1
                    Exit Sub
                End If
            End If
            If Not Me.Parent Is Nothing Then
                CType(Me.Parent.Parent.Parent, PDA.DataEntry).detailViewProjectMethodMonitoring.Visible = True
            End If
        ElseIf TabControl1.SelectedIndex = 2 Then
            '-- Set heights for diff screen size
            '-- Set the smartgrid's heights accordingly
            filtergrid(Me.SmartGridCBIInfo, _CBIInfo)
            ' Grids are pruned and resized each time tab 2 is selected, before any save prompt is
            ' shown.
            filtergrid(Me.SmartGridCBIA, _CBIA)
            filtergrid(Me.SmartGridCBIB, _CBIB)
            filtergrid(Me.SmartGridCBIC, _CBIC)
            filtergrid(Me.SmartGridCBID, _CBId)
            filtergrid(Me.SmartGridCBIE, _CBIE)
            filtergrid(Me.SmartGridCBIF, _CBIF)

            ' Offers the same three choices as when leaving for tab 0. Afterwards, the monitoring
            ' view is hidden on this tab.
            If _Mode <> Modes.Viewing Then
                Dim response As MsgBoxResult = MsgBox("Would you like to Save This Record?", MsgBoxStyle.YesNoCancel)
                If response = MsgBoxResult.Yes Then
                    If Save() Then
                        _Mode = Modes.Viewing
                    Else
                        ' A failed save returns to the entry tab; the nested tab-1 run resets the
                        ' mode and the menu.
                        TabControl1.SelectedIndex = 1
                        Exit Sub
                    End If
                ElseIf response = MsgBoxResult.No Then
                    cancel(Nothing, Nothing)
                    _Mode = Modes.Viewing
                ElseIf response = MsgBoxResult.Cancel Then
                    TabControl1.SelectedIndex = 1
                    Exit Sub
                End If
            End If
            If Not Me.Parent Is Nothing Then
                CType(Me.Parent.Parent.Parent, PDA.DataEntry).detailViewProjectMethodMonitoring.Visible = False
            End If
        End If
        ' Menu state follows the selected tab. Tab 1 enables Save, Delete and Cancel and disables
        ' Edit, while tabs 0 and 2 enable only Edit. Any other index leaves the items as they
        ' were.
        If Not _Menu Is Nothing Then
            If Me.TabControl1.SelectedIndex = 0 Then
                _Menu.MenuItems(0).Enabled = True
                _Menu.MenuItems(1).Enabled = False
                _Menu.MenuItems(2).Enabled = False
                _Menu.MenuItems(3).Enabled = False
            ElseIf Me.TabControl1.SelectedIndex = 1 Then
                _Menu.MenuItems(0).Enabled = False
                _Menu.MenuItems(1).Enabled = True
                _Menu.MenuItems(2).Enabled = True
                _Menu.MenuItems(3).Enabled = True
            ElseIf Me.TabControl1.SelectedIndex = 2 Then
                _Menu.MenuItems(0).Enabled = True
                _Menu.MenuItems(1).Enabled = False
                _Menu.MenuItems(2).Enabled = False
                _Menu.MenuItems(3).Enabled = False
            End If
        End If
    End Sub

    Private Sub SmartGridMethodAttributes_CustomizeCell(ByVal sender As Object, ByVal e As Renvaren.Controls.SmartGrid.CustomizeCellEventArgs)
    End Sub

    Private Sub SmartGrid2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SmartGridCBID.Click

    End Sub

    Private Sub SmartGrid3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SmartGridCBIC.Click

    End Sub

    ''' <summary>
    ''' Empty text passes. Other text is cancelled when IsNumeric rejects it, so "12.5" and "-3"
    ''' pass while "12a" is refused. Exceptions are shown in a message box rather than thrown.
    ''' </summary>
    Private Sub DetailViewFloatValidating(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ValidatingEventArgs)
        ' we don't check required fields here
        Try
            If e.NewText = "" Then
                Exit Sub
            End If
            If Not IsNumeric(e.NewText) Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the float check with an added period test: "12" and "-7" pass, "12.5" is
    ''' cancelled because it contains a period, and "12a" fails IsNumeric.
    ''' </summary>
    Private Sub DetailViewDecimalValidating(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ValidatingEventArgs)
        ' we don't check required fields here
        Try
            If e.NewText = "" Then
                Exit Sub
            End If
            If Not IsNumeric(e.NewText) Then
                e.Cancel = True
            End If
            ' This test runs even after a failed IsNumeric check, so both conditions can set
            ' Cancel on the same text.
            If e.NewText.IndexOf(".") >= 0 Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
