' Provides the data-entry control for one method. It shows a read-only view of the latest sample
' row, a grid of method attribute rows, and an entry tab whose fields are built at run time from
' the attribute columns of the tables held by a MethodEntryDetails. Four items of a main menu
' drive it: item 0 starts editing, 1 saves, 2 deletes and 3 cancels. The tab control's
' SelectedIndexChanged handler builds the entry fields when tab 1 opens and asks to save when the
' user leaves it. The _Mode field goes from Viewing to Adding or Editing and back, and Save,
' Delete, cancel and the tab handler all read and set it. Species fields get a Match box and, once
' per entry view, picklist and lifeform filter combos that narrow every species combo through
' NameValuePair lists.
Imports System.ComponentModel
Imports Renvaren.Controls
Imports Renvaren.Controls.DetailView


''' <summary>
''' The control must sit directly on a TabPage of a TabControl whose parent is a DataEntry. The menu
''' handlers and the tab handler reach these through Parent, Parent.Parent and Parent.Parent.Parent.
''' </summary>
Public Class SingleMethodDataEntry
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Every table, view, save and reload comes from this object. The grid, both entry views and
    ''' the calculations bind to its views, so row positions are shared with the binding managers
    ''' used below.
    ''' </summary>
    Private _MethodDetails As MethodEntryDetails
    ''' <summary>
    ''' The first four items of this menu are wired in the constructor. It is kept so the Disposed
    ''' handler can unhook the same items and the tab handler can enable them by tab.
    ''' </summary>
    Private _Menu As System.Windows.Forms.Menu
    ''' <summary>
    ''' The page passed in at construction; edit checks that it is the page selected in its parent
    ''' tab control before switching to Editing.
    ''' </summary>
    Private _TabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Lookup source for attribute codes, local species, species picklists and life forms. These
    ''' fill the combos and are searched by matchvalidation.
    ''' </summary>
    Private _DataSet As PELTALINDataSet
    ''' <summary>
    ''' Viewing means no record is open. Entering tab 1 turns Viewing into Adding, and the edit menu
    ''' sets Editing. Delete, cancel and a successful leave of tab 1 set Viewing again. Save sets
    ''' Adding after saving a method that allows many records.
    ''' </summary>
    Private _Mode As MethodEntryHelpers.modes = MethodEntryHelpers.modes.Viewing

    ''' <summary>
    ''' True only while the tab handler itself forces the selection back to tab 1. The nested
    ''' SelectedIndexChanged call then returns at once instead of rebuilding the entry views and
    ''' adding another new row.
    ''' </summary>
    Private _Canceling As Boolean = False


    ''' <summary>
    ''' Order matters here. The sample view is built and bound first. filtergrid runs after the
    ''' grid's DataSource is set, because it works on the columns the grid generated from the view.
    ''' </summary>
    Public Sub New(ByRef MethodDetails As MethodEntryDetails, ByVal CurrentDataSet As PELTALINDataSet, _
    ByRef myMenu As Windows.Forms.MainMenu, ByRef tabpage As TabPage)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        _Menu = myMenu

        _MethodDetails = MethodDetails
        _TabPage = tabpage

        _DataSet = CurrentDataSet

        ' AutoColumns is reached through the type, so it is a shared setting that affects grids
        ' bound after this point, not just this one. It lets the grid create a column for every
        ' view column, which filtergrid then prunes.
        Renvaren.Controls.SmartGrid.SmartGrid.AutoColumns = True

        ' Passing True builds the sample fields, which also empties dtvSpecies. The view is then
        ' disabled, so sample values are shown but cannot be typed here.
        FillDetailView(DetailViewSampleAttributes, True)
        DetailViewSampleAttributes.DataSource = MethodDetails.SampleAttributeDataView
        DetailViewSampleAttributes.Enabled = False

        ' With rows present the binding moves to the last sample row; three rows give position 2.
        ' With no rows the step is skipped, since Count - 1 would be -1.
        If MethodDetails.SampleAttributeDataView.Count > 0 Then
            Dim TempBind As BindingManagerBase
            TempBind = DetailViewSampleAttributes.BindingContext(DetailViewSampleAttributes.DataSource)
            TempBind.Position = _MethodDetails.SampleAttributeDataView.Count - 1
        End If


        ' The grid lists the same view that the entry tab later filters and adds to, so rows added
        ' or deleted there show in the grid.
        SmartGridMethodAttributes.DataSource = MethodDetails.MethodAttributeDataView

        SmartGridMethodAttributes.RowHeadersVisible = True

        filtergrid()

        'Menu handlers
        AddHandler myMenu.MenuItems(0).Click, AddressOf edit
        AddHandler myMenu.MenuItems(1).Click, AddressOf Saved
        AddHandler myMenu.MenuItems(2).Click, AddressOf Delete
        AddHandler myMenu.MenuItems(3).Click, AddressOf cancel

    End Sub


    ''' <summary>
    ''' Keeps only grid columns backed by an AttributeDataColumn and titles them from the attribute
    ''' caption. It marks the two data types that need converted cell text, then fixes row heights
    ''' and sizes the grid.
    ''' </summary>
    Public Sub filtergrid()

        Dim i As Integer
        Dim MethodAttributeColumn As AttributeDataColumn
        Dim MethodAttributeRow As PELTALINDataSet.MethodAttributeRow

        ' Walks from the last column down, so removing column i leaves the indices of the columns
        ' still to visit unchanged. With 5 columns it visits 4, 3, 2, 1, 0.
        i = SmartGridMethodAttributes.Columns.Count
        While i > 0
            i = i - 1
            With SmartGridMethodAttributes.Columns.Item(i)
                ' Columns(.DataMember) finds the table column the grid column shows. Only
                ' attribute columns carry the AttributeRow metadata used below; any other column
                ' is removed from the grid.
                If TypeOf _MethodDetails.MethodAttributeDataTable.Columns(.DataMember) Is AttributeDataColumn Then
                    MethodAttributeColumn = _MethodDetails.MethodAttributeDataTable.Columns(.DataMember)
                    MethodAttributeRow = MethodAttributeColumn.AttributeRow

                    ' A null caption leaves whatever header the grid generated.
                    If Not MethodAttributeRow.IsMethodAtt_CaptionNull Then
                        .HeaderText = CType(MethodAttributeColumn.AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                    End If

                    ' CustomizeCells is turned on only for these two data types. They are the ones
                    ' the CustomizeCell handler converts, one into a species symbol and the other
                    ' into Yes or No.
                    If MethodAttributeRow.MethodAtt_DataType_GUID = New Guid("80859F74-8B8D-4D47-9110-BF154E06F5F1") Or _
                        MethodAttributeRow.MethodAtt_DataType_GUID = New Guid("429a3dd5-ffc9-48a9-9598-0a6abbc37e1c") Then
                        .CustomizeCells = True

                    End If
                Else
                    .Width = 0
                    SmartGridMethodAttributes.Columns.Remove(SmartGridMethodAttributes.Columns.Item(i))
                End If
            End With
        End While

        ' Averageheight ends up as the sum of all row heights after each is forced to 32. Room for
        ' two header heights is added and the total is capped at 280. With 5 rows and a 20-pixel
        ' header: 160 + 40 = 200. With 8 rows: 256 + 40 = 296, so the grid is held at 280.
        Dim Averageheight As Integer = 0
        Dim r As Renvaren.Controls.SmartGrid.Row
        For Each r In SmartGridMethodAttributes.Rows
            r.Height = 32
            Averageheight += r.Height
        Next

        If Averageheight + (SmartGridMethodAttributes.ColumnHeaderHeight * 2) >= 280 Then
            Me.SmartGridMethodAttributes.Height = 280
        Else
            Me.SmartGridMethodAttributes.Height = Averageheight + (SmartGridMethodAttributes.ColumnHeaderHeight * 2)
        End If

    End Sub


    ''' <summary>
    ''' A control that has lost its tab control disposes itself, which also unhooks its menu
    ''' handlers. Otherwise only the control on the selected page goes on.
    ''' </summary>
    Private Sub edit(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.Parent.Parent Is Nothing Then
            Me.Dispose()
            Exit Sub
        End If
        If CType(Me.Parent.Parent, TabControl).SelectedIndex <> CType(Me.Parent.Parent, TabControl).TabPages.IndexOf(Me.Parent) Then
            Exit Sub
        End If
        ' Compares the stored page with the page selected in its parent. Only then is the mode set
        ' to Editing before tab 1 is selected. The tab handler then puts the entry view on the
        ' grid's selected row instead of adding one.
        If CType(_TabPage.Parent, TabControl).TabPages(CType(_TabPage.Parent, TabControl).SelectedIndex).Equals(_TabPage) Then

            _Mode = MethodEntryHelpers.modes.Editing
            Me.TabControl1.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' The menu save passes True. On failure this shows the error message box. After a save, for
    ''' methods that allow many records, it starts a new blank record.
    ''' </summary>
    Private Sub Saved(ByVal Sender As Object, ByVal e As System.EventArgs)

        Save(True)

    End Sub

    ''' <summary>
    ''' Commits pending edits and recomputes calculated method attributes on the current entry row.
    ''' It then saves through _MethodDetails when that reports no errors. Returns True only when
    ''' that save succeeds. The guard exits and the error path give False, because Exit Function
    ''' returns the Boolean default.
    ''' </summary>
    Private Function Save(ByVal dontcreatenewrecord As Boolean) As Boolean
        If Me.Parent.Parent Is Nothing Then
            Me.Dispose()
            Exit Function
        End If
        If CType(Me.Parent.Parent, TabControl).SelectedIndex <> CType(Me.Parent.Parent, TabControl).TabPages.IndexOf(Me.Parent) Then
            Exit Function
        End If

        ' EndEdit on every row view and every table row pushes values still being typed into the
        ' rows. Both the calculations and the HasErrors check below then see them.
        Dim drv As DataRowView
        For Each drv In _MethodDetails.MethodAttributeDataView
            drv.EndEdit()
        Next
        For Each drv In _MethodDetails.SampleAttributeDataView
            drv.EndEdit()
        Next
        Dim r As DataRow
        For Each r In _MethodDetails.MethodAttributeDataTable.Rows
            r.EndEdit()
        Next
        For Each r In _MethodDetails.SampleAttributeDataTable.Rows
            r.EndEdit()
        Next

        ' A column is computed only if it is an AttributeDataColumn whose metadata is a
        ' MethodAttributeRow with a non-null calculation. The empty If branches pass every other
        ' column over.
        For Each column As System.Data.DataColumn In _MethodDetails.MethodAttributeDataTable.Columns
            If Not TypeOf column Is AttributeDataColumn Then

            ElseIf Not TypeOf DirectCast(column, AttributeDataColumn).AttributeRow Is PELTALINDataSet.MethodAttributeRow Then

            Else
                Dim attributerow As PELTALINDataSet.MethodAttributeRow = DirectCast(column, AttributeDataColumn).AttributeRow
                If attributerow.IsMethodAtt_CalculationNull Then

                Else
                    ' Position -1 means the entry view has no current row, so there is nothing to
                    ' calculate into. Otherwise the DataRowView at the current position supplies
                    ' the row that is written to.
                    If Me.DetailViewAttributeDataEntry.BindingContext(_MethodDetails.MethodAttributeDataView).Position <> -1 Then
                        Dim CurrentRow As DataRow = CType(Me.DetailViewAttributeDataEntry.BindingContext(_MethodDetails.MethodAttributeDataView).Current, DataRowView).Row
                        ' The formula is evaluated against the whole table, the method row, the
                        ' current row and the details object, and comes back as text. An empty
                        ' string stands for no value.
                        Dim ResultString As String = CalculationTools.Calculations(_MethodDetails.MethodAttributeDataTable, attributerow.MethodAtt_Calculation, _MethodDetails.MethodRow, CurrentRow, _MethodDetails)
                        If ResultString.Length > 0 Then
                            ' A result whose decimal point comes after its first character is cut,
                            ' not rounded, to MethodAtt_DecimalPlaces digits. For "3.14159" with 2
                            ' places the point is at index 1 and 6 characters run from it, 6 > 2,
                            ' so Substring(0, 1 + 2 + 1) stores "3.14". "12.5" has only 2, so it
                            ' is stored whole. ".5" has its point at index 0 and is never cut.
                            If Not attributerow.IsNull("MethodAtt_DecimalPlaces") AndAlso ResultString.IndexOf("."c) > 0 AndAlso ResultString.Length - ResultString.IndexOf("."c) > CInt(attributerow("MethodAtt_DecimalPlaces")) Then
                                CurrentRow(attributerow.MethodAtt_FieldName) = ResultString.Substring(0, ResultString.IndexOf("."c) + CInt(attributerow("MethodAtt_DecimalPlaces")) + 1)
                            Else
                                CurrentRow(attributerow.MethodAtt_FieldName) = ResultString
                            End If
                        Else
                            ' An empty result clears the field to DBNull. It writes only when the
                            ' field is not already null, so an unchanged row gets no new
                            ' assignment.
                            If Not IsDBNull(CurrentRow(attributerow.MethodAtt_FieldName)) Then
                                CurrentRow(attributerow.MethodAtt_FieldName) = DBNull.Value
                            End If
                        End If
                    End If
                End If
            End If
        Next

        ' Earlier error messages on all three views are cleared before HasErrors is consulted.
        DetailViewSampleAttributes.ClearErrorMessages()
        DetailViewSampleDataEntry.ClearErrorMessages()
        DetailViewAttributeDataEntry.ClearErrorMessages()

        If Not _MethodDetails.HasErrors Then


            ' Items whose label is green or red are the Match boxes. They start green, and
            ' matchvalidation sets only these two colours. Each is blanked and turned green, with
            ' matchvalidation unhooked around the change and hooked again afterwards.
            For Each X As Item In DetailViewAttributeDataEntry.Items
                If X.LabelBackColor = Color.Green Or X.LabelBackColor = Color.Red Then
                    RemoveHandler X.Validating, AddressOf matchvalidation
                    X.Text = ""
                    X.LabelBackColor = Color.Green
                    AddHandler X.Validating, AddressOf matchvalidation
                End If
            Next

            ' The sample entry view gets the same reset, since its species fields carry Match
            ' boxes too.
            For Each X As Item In DetailViewSampleDataEntry.Items
                If X.LabelBackColor = Color.Green Or X.LabelBackColor = Color.Red Then
                    RemoveHandler X.Validating, AddressOf matchvalidation
                    X.Text = ""
                    X.LabelBackColor = Color.Green
                    AddHandler X.Validating, AddressOf matchvalidation
                End If
            Next

            ' A failed save returns False with the mode unchanged. On False the tab handler sends
            ' the user back to tab 1.
            If Not _MethodDetails.Save Then
                Return (False)
            End If
            ' A method that allows many records stays open for a further record. A single-record
            ' method keeps its current mode.
            If _MethodDetails.MethodRow.Method_SingleRecord = False Then
                _Mode = MethodEntryHelpers.modes.Adding
            End If
            Me.DetailViewSampleAttributes.ClearErrorMessages()
            Me.DetailViewAttributeDataEntry.ClearErrorMessages()
            Me.DetailViewSampleDataEntry.ClearErrorMessages()

            ' With True, a blank row is added to the method table and the entry binding moves to
            ' the last row of the view; a view of 4 rows gives position 3. Delete and the tab
            ' handler pass False, so no row is added after deleting or while leaving the form.
            If dontcreatenewrecord Then
                If _MethodDetails.MethodRow.Method_SingleRecord = False Then
                    _MethodDetails.MethodAttributeDataTable.Rows.Add(_MethodDetails.MethodAttributeDataTable.NewRow)
                    Dim TempBind As BindingManagerBase
                    TempBind = Me.DetailViewAttributeDataEntry.BindingContext(Me.DetailViewAttributeDataEntry.DataSource)
                    TempBind.Position = _MethodDetails.MethodAttributeDataView.Count - 1
                End If


            End If

        Else
            ' The error box appears only for the menu save. The tab handler adds no message of its
            ' own and just returns the user to tab 1.
            If dontcreatenewrecord Then
                MsgBox("You have errors, please fix them before continuing.")
            End If
            ' ResetInputPanel is called on the DataEntry that hosts the tab control. Each level of
            ' the parent chain and its type are checked first.
            If Me.Parent.Parent IsNot Nothing AndAlso Me.Parent.Parent.Parent IsNot Nothing AndAlso TypeOf Me.Parent.Parent.Parent Is DataEntry Then

                CType(Me.Parent.Parent.Parent, DataEntry).ResetInputPanel()
            End If
            Return (False)
        End If


        ' Recomputes the grid height with the same 280 cap as filtergrid. This time it uses the
        ' rows' current heights instead of forcing 32, so the saved or removed rows are counted.
        Dim Averageheight As Integer = 0
        Dim gridRow As Renvaren.Controls.SmartGrid.Row

        For Each gridRow In SmartGridMethodAttributes.Rows
            Averageheight += gridRow.Height
        Next

        If Averageheight + (SmartGridMethodAttributes.ColumnHeaderHeight * 2) >= 280 Then
            Me.SmartGridMethodAttributes.Height = 280
        Else
            Me.SmartGridMethodAttributes.Height = Averageheight + (SmartGridMethodAttributes.ColumnHeaderHeight * 2)
        End If

        Return (True)
    End Function

    ''' <summary>
    ''' In Adding and Editing it deletes the row current in the entry binding. In Viewing it deletes
    ''' the grid's selected row when the grid has an active row. The deletion is then saved with
    ''' False, so no blank record is started.
    ''' </summary>
    Private Sub Delete(ByVal Sender As Object, ByVal e As System.EventArgs)
        If Me.Parent.Parent Is Nothing Then
            Me.Dispose()
            Exit Sub
        End If
        If CType(Me.Parent.Parent, TabControl).SelectedIndex <> CType(Me.Parent.Parent, TabControl).TabPages.IndexOf(Me.Parent) Then
            Exit Sub
        End If
        If _Mode = MethodEntryHelpers.modes.Adding Then
            Dim TempBind As BindingManagerBase
            TempBind = Me.DetailViewAttributeDataEntry.BindingContext(Me.DetailViewAttributeDataEntry.DataSource)
            DirectCast(TempBind.Current, DataRowView).Delete()

        ElseIf _Mode = MethodEntryHelpers.modes.Editing Then
            Dim TempBind As BindingManagerBase
            TempBind = Me.DetailViewAttributeDataEntry.BindingContext(Me.DetailViewAttributeDataEntry.DataSource)
            DirectCast(TempBind.Current, DataRowView).Delete()
        ElseIf _Mode = MethodEntryHelpers.modes.Viewing Then
            If Me.SmartGridMethodAttributes.ActiveRowIndex > -1 Then
                _MethodDetails.MethodAttributeDataView.Item(Me.SmartGridMethodAttributes.SelectedCell.RowIndex).Delete()
            End If

        End If
        Save(False)

        ' The mode is set to Viewing before tab 0 is selected. The tab handler then finds no open
        ' record and does not ask to save again.
        _Mode = MethodEntryHelpers.modes.Viewing
        TabControl1.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Discards the open record. In Adding, the new row is deleted from the view; in Editing, the
    ''' data is reloaded through _MethodDetails and the grid row height reset. It does not change
    ''' tabs. The tab handler calls it directly with Nothing arguments when the user answers No.
    ''' </summary>
    Private Sub cancel(ByVal Sender As Object, ByVal e As System.EventArgs)
        If Me.Parent.Parent Is Nothing Then
            Me.Dispose()
            Exit Sub
        End If
        If CType(Me.Parent.Parent, TabControl).SelectedIndex <> CType(Me.Parent.Parent, TabControl).TabPages.IndexOf(Me.Parent) Then
            Exit Sub
        End If
        If _Mode = MethodEntryHelpers.modes.Adding Then
            Dim TempBind As BindingManagerBase
            TempBind = Me.DetailViewAttributeDataEntry.BindingContext(Me.DetailViewAttributeDataEntry.DataSource)
            ' Position -1 means there is no current row, and Current cannot be read then, so
            ' nothing is deleted.
            If TempBind.Position > -1 Then DirectCast(TempBind.Current, DataRowView).Delete()

        ElseIf _Mode = MethodEntryHelpers.modes.Editing Then
            _MethodDetails.Reload()
            SmartGridMethodAttributes.RowHeight = 30
        End If
        ' Reached only when both guards pass. The tab handler therefore sets Viewing again itself
        ' after calling this.
        _Mode = MethodEntryHelpers.modes.Viewing

    End Sub

    ''' <summary>
    ''' Tab 1 is the entry form and tab 0 the attribute grid. Tab 2 is handled like tab 0, except
    ''' that the project monitoring view stays hidden. Any exception during the switch is shown in a
    ''' message box rather than raised.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            If Me.TabControl1.SelectedIndex = 1 Then

                ' Set when the code itself pushes the selection back to tab 1 after a refused or
                ' failed leave. Returning here keeps the open record and its bindings instead of
                ' building the form again.
                If _Canceling = True Then
                    Exit Sub
                End If

                ' A single-record method that already has a method row can only be opened through
                ' edit. A plain entry is refused with a message before any row is added. A null
                ' Method_SingleRecord counts as allowing many records.
                If Not _MethodDetails.MethodRow.IsMethod_SingleRecordNull AndAlso _MethodDetails.MethodRow.Method_SingleRecord = True AndAlso _
                     _MethodDetails.MethodAttributeDataView.Count > 0 AndAlso _Mode <> MethodEntryHelpers.modes.Editing Then
                    MsgBox("Single Entry does not allow multiple method attributes")
                    Exit Sub
                End If
                ' Entering the form from the grid starts a new record. Editing, set by edit, is
                ' left as it is.
                If _Mode = MethodEntryHelpers.modes.Viewing Then
                    _Mode = MethodEntryHelpers.modes.Adding
                End If

                Dim BindAttributeDataEntry As BindingManagerBase
                ' The sample fields are rebuilt first. This also empties dtvSpecies, so the method
                ' build below can create the filter combos afresh.
                FillDetailView(DetailViewSampleDataEntry, True)

                ' A method record needs a sample row, so an empty sample view gets one added and
                ' committed with EndEdit. In both cases the sample binding moves to the last row;
                ' a single newly added row gives position 0.
                If _MethodDetails.SampleAttributeDataView.Count = 0 Then
                    _MethodDetails.SampleAttributeDataView.AddNew().EndEdit()
                    Dim BindSampleDataEntry As BindingManagerBase = DetailViewSampleDataEntry.BindingContext(_MethodDetails.SampleAttributeDataView)
                    BindSampleDataEntry.Position = _MethodDetails.SampleAttributeDataView.Count - 1
                Else
                    Dim BindSampleDataEntry As BindingManagerBase = DetailViewSampleDataEntry.BindingContext(_MethodDetails.SampleAttributeDataView)
                    BindSampleDataEntry.Position = _MethodDetails.SampleAttributeDataView.Count - 1
                End If

                ' Method rows are filtered to those whose AttributeData_SampleRow_GUID equals the
                ' SampleData_SampleRow_GUID of the sample view's first row. Only then is the
                ' method form built and bound to that filtered view.
                _MethodDetails.MethodAttributeDataView.RowFilter = DataViewTools.GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", CType(_MethodDetails.SampleAttributeDataView.Item(0).Row.Item("SampleData_SampleRow_GUID"), Guid))
                FillDetailView(Me.DetailViewAttributeDataEntry, False)

                ' Adding appends a row through AddNew and moves to the last position, which is
                ' that new row. Editing moves the form to the row index selected in the grid. The
                ' grid shows the same view, so the form opens on the record the user picked.
                If _Mode = MethodEntryHelpers.modes.Adding Then

                    _MethodDetails.MethodAttributeDataView.AddNew()
                    BindAttributeDataEntry = DetailViewAttributeDataEntry.BindingContext(DetailViewAttributeDataEntry.DataSource)
                    BindAttributeDataEntry.Position = _MethodDetails.MethodAttributeDataView.Count - 1
                ElseIf _Mode = MethodEntryHelpers.modes.Editing Then

                    BindAttributeDataEntry = Me.DetailViewAttributeDataEntry.BindingContext(_MethodDetails.MethodAttributeDataView)
                    BindAttributeDataEntry.Position = Me.SmartGridMethodAttributes.SelectedCell.RowIndex

                End If

                ' Whenever Parent is set, a DataEntry is required three levels up. Its project
                ' monitoring view is hidden while the form is open.
                If Not (Me.Parent Is Nothing) Then
                    CType(Me.Parent.Parent.Parent, DataEntry).detailViewProjectMethodMonitoring.Visible = False
                End If
                ' The form panel scrolls in steps of 4 pixels. Maximum is the part of the entry
                ' view below the scroll bar's height, divided by 4; the Double result is converted
                ' to an Integer when stored. A view bottom of 900 with a 300-pixel bar gives
                ' Maximum 150.
                Me.ScrollBar.Value = 0
                Me.ScrollBar.Maximum = ((Me.DetailViewAttributeDataEntry.Bottom - Me.ScrollBar.Height) / 4)
                ' The panel is narrowed by the scroll bar's width so the bar stays uncovered.
                Me.pnlDataEntry.Width = Me.Width - Me.ScrollBar.Width

            ElseIf Me.TabControl1.SelectedIndex = 0 Then
                If _Mode <> MethodEntryHelpers.modes.Viewing Then


                    ' Leaving the form while a record is open asks Yes, No or Cancel. Yes saves
                    ' without starting a new row and goes back to tab 1 if the save fails. No
                    ' discards through cancel, and Cancel returns to tab 1. Both returns to tab 1
                    ' are wrapped in _Canceling, so the nested change event exits at once.
                    Dim Res As MsgBoxResult = MsgBox("Would you like to Save This Record?", MsgBoxStyle.YesNoCancel)
                    If Res = MsgBoxResult.Yes Then

                        If Me.Save(False) Then
                            _Mode = MethodEntryHelpers.modes.Viewing
                        Else
                            _Canceling = True
                            Me.TabControl1.SelectedIndex = 1
                            _Canceling = False
                            Exit Sub
                        End If

                    ElseIf Res = MsgBoxResult.No Then
                        ' cancel sets Viewing only when its guards pass. The assignment here makes
                        ' sure the mode is Viewing either way.
                        cancel(Nothing, Nothing)
                        _Mode = MethodEntryHelpers.modes.Viewing
                    ElseIf Res = MsgBoxResult.Cancel Then
                        _Canceling = True
                        Me.TabControl1.SelectedIndex = 1
                        _Canceling = False
                        Exit Sub
                    End If
                End If

                ' Grid rows are shown at 30 pixels once the form is left, and the monitoring view
                ' on the hosting DataEntry is shown again.
                SmartGridMethodAttributes.RowHeight = 30

                If Not (Me.Parent Is Nothing) Then
                    CType(Me.Parent.Parent.Parent, DataEntry).detailViewProjectMethodMonitoring.Visible = True
                End If

            ElseIf Me.TabControl1.SelectedIndex = 2 Then

                ' Same save prompt as for tab 0, including the return to tab 1 on a failed save or
                ' on Cancel. Afterwards the monitoring view stays hidden.
                If _Mode <> MethodEntryHelpers.modes.Viewing Then

                    Dim Res As MsgBoxResult = MsgBox("Would you like to Save This Record?", MsgBoxStyle.YesNoCancel)
                    If Res = MsgBoxResult.Yes Then

                        If Me.Save(False) Then
                            _Mode = MethodEntryHelpers.modes.Viewing
                        Else
                            _Canceling = True
                            Me.TabControl1.SelectedIndex = 1
                            _Canceling = False
                            Exit Sub
                        End If

                    ElseIf Res = MsgBoxResult.No Then
                        cancel(Nothing, Nothing)
                        _Mode = MethodEntryHelpers.modes.Viewing
                    ElseIf Res = MsgBoxResult.Cancel Then
                        _Canceling = True
                        Me.TabControl1.SelectedIndex = 1
                        _Canceling = False
                        Exit Sub
                    End If

                End If

                SmartGridMethodAttributes.RowHeight = 30
                If Not (Me.Parent Is Nothing) Then
                    CType(Me.Parent.Parent.Parent, DataEntry).detailViewProjectMethodMonitoring.Visible = False
                End If

            End If

            ' Menu state follows the tab. The grid and tab 2 enable only item 0. The form disables
            ' item 0 and enables items 1 to 3. This runs only when the switch was not abandoned by
            ' one of the Exit Sub paths above.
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
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs when the picklist combo in dtvSpecies changes. Each NameValuePair in it carries the
    ''' list of species combos built by FillDetailView. The no-filter entry clears their RowFilter,
    ''' while a picklist entry limits them to the LocalSpecies GUIDs linked to its row. Either way
    ''' the item right after the sender, the lifeform combo, is blanked.
    ''' </summary>
    Private Sub SpeciesPickChanged(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ItemEventArgs)
        Try
            ' Anything other than a NameValuePair, including no selection, leaves the filters as
            ' they are.
            If TypeOf DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).SelectedItem Is NameValuePair Then

                Dim SelectedPicklist As NameValuePair = DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).SelectedItem
                If SelectedPicklist.Null Then
                    ' The no-filter entry's list holds every species combo. Clearing RowFilter on
                    ' each shows all local species again.
                    For Each Item As Renvaren.Controls.DetailView.ItemComboBox In DirectCast(SelectedPicklist.Value, List(Of Renvaren.Controls.DetailView.ItemComboBox))
                        DirectCast(Item.DataSource, DataView).RowFilter = ""
                    Next
                    DirectCast(DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).Parent.Items(DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).Index + 1), Renvaren.Controls.DetailView.ItemComboBox).Text = ""
                Else
                    Dim SpeciesGuids As New List(Of Guid)
                    Dim SpeciesPickListSpeciesRow As PELTALINDataSet.MM_LocalSpecies_SpeciesPickListRow
                    ' The picklist's member rows are reached through its
                    ' MM_LocalSpecies_SpeciesPickList child rows. Their MM_LocalSpecies_GUID
                    ' values become the set the filter keeps.
                    For Each SpeciesPickListSpeciesRow In DirectCast(SelectedPicklist.Row, PELTALINDataSet.SpeciesPickListRow).GetMM_LocalSpecies_SpeciesPickListRows
                        SpeciesGuids.Add(SpeciesPickListSpeciesRow.MM_LocalSpecies_GUID)
                    Next

                    For Each Item As Renvaren.Controls.DetailView.ItemComboBox In DirectCast(SelectedPicklist.Value, List(Of Renvaren.Controls.DetailView.ItemComboBox))
                        DirectCast(Item.DataSource, DataView).RowFilter = DataViewTools.GetFilterStringByGUIDs(_DataSet.LocalSpecies.LocalSpecies_GUIDColumn.ColumnName, SpeciesGuids)
                    Next
                    DirectCast(DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).Parent.Items(DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).Index + 1), Renvaren.Controls.DetailView.ItemComboBox).Text = ""
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of SpeciesPickChanged for the lifeform combo. Species come from the LocalSpecies rows
    ''' under the chosen LU_LifeForm row, and the item just before the sender, the picklist combo,
    ''' is blanked. Assigning RowFilter replaces any picklist filter instead of combining with it.
    ''' </summary>
    Private Sub LifeFormPickChanged(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ItemEventArgs)
        Try
            If TypeOf DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).SelectedItem Is NameValuePair Then

                Dim SelectedPicklist As NameValuePair = DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).SelectedItem
                If SelectedPicklist.Null Then
                    For Each Item As Renvaren.Controls.DetailView.ItemComboBox In DirectCast(SelectedPicklist.Value, List(Of Renvaren.Controls.DetailView.ItemComboBox))
                        DirectCast(Item.DataSource, DataView).RowFilter = ""
                    Next
                    DirectCast(DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).Parent.Items(DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).Index - 1), Renvaren.Controls.DetailView.ItemComboBox).Text = ""
                Else
                    Dim SpeciesGuids As New List(Of Guid)
                    Dim SpeciesPickListSpeciesRow As PELTALINDataSet.LocalSpeciesRow
                    For Each SpeciesPickListSpeciesRow In DirectCast(SelectedPicklist.Row, PELTALINDataSet.LU_LifeFormRow).GetLocalSpeciesRows
                        SpeciesGuids.Add(SpeciesPickListSpeciesRow.LocalSpecies_GUID)
                    Next

                    For Each Item As Renvaren.Controls.DetailView.ItemComboBox In DirectCast(SelectedPicklist.Value, List(Of Renvaren.Controls.DetailView.ItemComboBox))
                        DirectCast(Item.DataSource, DataView).RowFilter = DataViewTools.GetFilterStringByGUIDs(_DataSet.LocalSpecies.LocalSpecies_GUIDColumn.ColumnName, SpeciesGuids)
                    Next
                    DirectCast(DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).Parent.Items(DirectCast(sender, Renvaren.Controls.DetailView.ItemComboBox).Index - 1), Renvaren.Controls.DetailView.ItemComboBox).Text = ""
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Entry type for the picklist and lifeform combos. ToString returns Name, so a combo that
    ''' shows items by their text shows it. Value holds the list of species combos to filter, and
    ''' Row holds the picklist or lifeform row the entry stands for. Null marks the no-filter entry,
    ''' which has no Row.
    ''' </summary>
    Private Class NameValuePair
        Public Sub New(ByVal Name As String, ByVal value As Object, Optional ByVal Null As Boolean = False)
            _Name = Name
            _Value = value
            _Null = Null
        End Sub
        Private _Name As String
        Public Property Name() As String
            Get
                Return (_Name)
            End Get
            Set(ByVal Value As String)
                _Name = Value
            End Set
        End Property

        Private _Value As Object
        Public Property Value() As Object
            Get
                Return (_Value)
            End Get
            Set(ByVal value As Object)
                _Value = value
            End Set
        End Property

        Private _Row As DataRow
        Public Property Row() As DataRow
            Get
                Return (_Row)
            End Get
            Set(ByVal Value As DataRow)
                _Row = Value
            End Set
        End Property

        Private _Null As Boolean = False
        Public Property Null() As Boolean
            Get
                Return (_Null)
            End Get
            Set(ByVal Value As Boolean)
                _Null = Value
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return (_Name)
        End Function
    End Class

    ''' <summary>
    ''' Rebuilds a detail view's items from the attribute columns of either the sample table (Sample
    ''' True) or the method table (False). Each column gets a code combo when its attribute has code
    ''' rows; otherwise the item kind is chosen by the attribute's data-type GUID. Items bind by
    ''' DataMember to the attribute's field name. Calculated attributes become disabled grey items.
    ''' </summary>
    Private Sub FillDetailView(ByVal detailView As Renvaren.Controls.DetailView.DetailView, ByVal Sample As Boolean)
        Dim column As DataColumn

        If Sample = True Then

            ' Only the sample build empties dtvSpecies, and only the method build fills it, so the
            ' sample build must run first. The view stays unbound while its items are replaced.
            detailView.Items.Clear()
            dtvSpecies.Items.Clear()
            detailView.DataSource = Nothing

            For Each column In _MethodDetails.SampleAttributeDataTable.Columns
                If TypeOf column Is AttributeDataColumn Then
                    Dim attributerow As PELTALINDataSet.SampleAttributeRow = DirectCast(column, AttributeDataColumn).AttributeRow
                    ' Attributes with code rows always get a code combo, whatever their data type.
                    ' The DataView keeps only this attribute's codes, ordered by their Order
                    ' column and then by code. The combo shows the description and stores the
                    ' code.
                    If attributerow.GetSampleAttributeCodeRows.Length > 0 Then
                        Dim dv As New DataView(_DataSet.SampleAttributeCode, DataViewTools.GetFilterStringByGUIDs(_DataSet.SampleAttributeCode.SampleAttributeCode_SampleAttribute_GUIDColumn.ColumnName, attributerow.SampleAtt_GUID), _DataSet.SampleAttributeCode.SampleAttributeCode_OrderColumn.ColumnName & " ASC, " & _DataSet.SampleAttributeCode.SampleAttributeCode_CodeColumn.ColumnName & " ASC", DataViewRowState.CurrentRows)

                        Dim itemcombo As New Renvaren.Controls.DetailView.ItemComboBox(CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption)
                        itemcombo.DisplayMember = _DataSet.SampleAttributeCode.SampleAttributeCode_DescriptionColumn.ColumnName
                        itemcombo.ValueMember = _DataSet.SampleAttributeCode.SampleAttributeCode_CodeColumn.ColumnName
                        itemcombo.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                        itemcombo.DataSource = dv
                        detailView.Items.Add(itemcombo)

                    Else
                        ' A data type with no matching Case gets no item, so its field does not
                        ' appear in this view.
                        Select Case attributerow.SampleAtt_DataType_GUID
                            Case New Guid("5a0dc27b-59d1-4488-9d34-04d52c158c9a") 'Text
                                Dim Itemtext As New Renvaren.Controls.DetailView.ItemTextBox
                                If Not attributerow.IsSampleAtt_CaptionNull Then
                                    Itemtext.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                                Else
                                    ' A null caption shows the literal label "null"; every Case
                                    ' below does the same.
                                    Itemtext.Label = "null"
                                End If
                                Itemtext.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                                detailView.Items.Add(Itemtext)
                                If Not attributerow.IsSampleAtt_CalculationNull Then
                                    Itemtext.Enabled = False
                                    Itemtext.TextBackColor = Color.LightGray
                                End If

                            ' A species field lists local species unfiltered, sorted by symbol,
                            ' and stores the species GUID. A Match text box added right after it
                            ' lets the user type a symbol prefix. matchvalidation relies on the
                            ' species combo being the item immediately before its Match box.
                            ' Nothing is added when _DataSet is Nothing.
                            Case New Guid("80859F74-8B8D-4D47-9110-BF154E06F5F1") 'SingleSelectPicklist
                                If Not IsNothing(_DataSet) Then

                                    Dim dv As New DataView(_DataSet.LocalSpecies, "", _DataSet.LocalSpecies.LocalSpecies_SymbolColumn.ColumnName & " ASC", DataViewRowState.CurrentRows)

                                    Dim itemspecies As New Renvaren.Controls.DetailView.ItemComboBox(CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption, Renvaren.Controls.DetailView.RenvarenComboBoxStyle.ComboBox)
                                    itemspecies.DisplayMember = _DataSet.LocalSpecies.LocalSpecies_SymbolColumn.ColumnName
                                    itemspecies.ValueMember = _DataSet.LocalSpecies.LocalSpecies_GUIDColumn.ColumnName
                                    itemspecies.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                                    itemspecies.DataSource = dv
                                    detailView.Items.Add(itemspecies)
                                    Dim Itemmatchtext As New Renvaren.Controls.DetailView.ItemTextBox("Match")
                                    Itemmatchtext.LabelBackColor = Color.Green
                                    AddHandler Itemmatchtext.Validating, AddressOf matchvalidation
                                    detailView.Items.Add(Itemmatchtext)
                                    If Not attributerow.IsSampleAtt_CalculationNull Then
                                        itemspecies.Enabled = False
                                        itemspecies.TextBackColor = Color.LightGray
                                    End If

                                End If
                            ' Offers Yes and No, plus a Null entry storing DBNull only when the
                            ' attribute allows null.
                            Case New Guid("429a3dd5-ffc9-48a9-9598-0a6abbc37e1c") 'Yes/No/Null
                                Dim itembool As New Renvaren.Controls.DetailView.ItemComboBox
                                If Not attributerow.IsSampleAtt_CaptionNull Then
                                    itembool.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                                Else
                                    itembool.Label = "null"
                                End If
                                itembool.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                                detailView.Items.Add(itembool)
                                itembool.DisplayMember = "Text"
                                itembool.ValueMember = "Value"
                                itembool.Add(New MethodEntryHelpers.ComboItem(True, "Yes"))
                                itembool.Add(New MethodEntryHelpers.ComboItem(False, "No"))
                                If attributerow.SampleAtt_AllowNull = True Then
                                    itembool.Add(New MethodEntryHelpers.ComboItem(DBNull.Value, "Null"))
                                End If
                                If Not attributerow.IsSampleAtt_CalculationNull Then
                                    itembool.Enabled = False

                                    itembool.TextBackColor = Color.LightGray
                                End If
                            ' Whole numbers are checked by DetailViewDecimalValidating, which also
                            ' refuses a decimal point. Decimal fields below use
                            ' DetailViewFloatValidating, which only requires numeric text.
                            Case New Guid("be1d33d1-3df7-42e3-9bba-54d0e7d92ca8") 'Whole Number

                                Dim itemint As New Renvaren.Controls.DetailView.ItemTextBox
                                If Not attributerow.IsSampleAtt_CaptionNull Then
                                    itemint.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                                Else
                                    itemint.Label = "null"
                                End If
                                itemint.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                                detailView.Items.Add(itemint)
                                AddHandler itemint.Validating, AddressOf DetailViewDecimalValidating
                                If Not attributerow.IsSampleAtt_CalculationNull Then
                                    itemint.Enabled = False

                                    itemint.TextBackColor = Color.LightGray
                                End If

                            Case New Guid("d3bfeb32-f487-4912-a02c-700afe579f45") 'Date


                                Dim itemdate As New Renvaren.Controls.DetailView.ItemDateTime("", RenvarenDateTimePickerStyle.Date)
                                If Not attributerow.IsSampleAtt_CaptionNull Then
                                    itemdate.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                                Else
                                    itemdate.Label = "null"
                                End If
                                itemdate.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                                detailView.Items.Add(itemdate)
                                If Not attributerow.IsSampleAtt_CalculationNull Then
                                    itemdate.Enabled = False
                                    itemdate.TextBackColor = Color.LightGray
                                End If

                            Case New Guid("575c7c4c-a734-4fb7-bc5b-84344741b9f2") 'Collet Number
                                Dim itemcolletnumber As New Renvaren.Controls.DetailView.ItemTextBox
                                If Not attributerow.IsSampleAtt_CaptionNull Then
                                    itemcolletnumber.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                                Else
                                    itemcolletnumber.Label = "null"
                                End If
                                itemcolletnumber.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                                detailView.Items.Add(itemcolletnumber)
                                If Not attributerow.IsSampleAtt_CalculationNull Then
                                    itemcolletnumber.Enabled = False
                                    itemcolletnumber.TextBackColor = Color.LightGray
                                End If

                            Case New Guid("8afa371f-6e79-44e2-aa53-a07d8c4e4bc9") 'Decimal
                                Dim itemdecimal As New Renvaren.Controls.DetailView.ItemTextBox
                                If Not attributerow.IsSampleAtt_CaptionNull Then
                                    itemdecimal.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                                Else
                                    itemdecimal.Label = "null"
                                End If
                                itemdecimal.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                                detailView.Items.Add(itemdecimal)
                                AddHandler itemdecimal.Validating, AddressOf DetailViewFloatValidating
                                If Not attributerow.IsSampleAtt_CalculationNull Then
                                    itemdecimal.Enabled = False
                                    itemdecimal.TextBackColor = Color.LightGray
                                End If
                            Case New Guid("c9bfcc8a-a245-433d-9476-dc1a67843197") 'Imported
                                Dim itemimported As New Renvaren.Controls.DetailView.ItemTextBox
                                If Not attributerow.IsSampleAtt_CaptionNull Then
                                    itemimported.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_Caption
                                Else
                                    itemimported.Label = "null"
                                End If
                                itemimported.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow).SampleAtt_FieldName
                                detailView.Items.Add(itemimported)
                                If Not attributerow.IsSampleAtt_CalculationNull Then
                                    itemimported.Enabled = False
                                    itemimported.TextBackColor = Color.LightGray
                                End If
                        End Select
                    End If
                End If
            Next

            ' Every item is 30 pixels high, and the view is sized to fit them plus 3 pixels; 4
            ' items give 123.
            For Each di As Renvaren.Controls.DetailView.Item In detailView.Items
                di.Height = 30
            Next

            detailView.DataSource = _MethodDetails.SampleAttributeDataView

            detailView.Height = (30 * (detailView.Items.Count) + 3)

        Else

            ' HasSpecies becomes True after the first species column, so only that column creates
            ' the picklist and lifeform filter combos. Later species columns join the lists of the
            ' existing filter entries, so one filter choice narrows all species combos together.
            Dim HasSpecies As Boolean = False

            HasSpecies = False

            detailView.Items.Clear()
            detailView.DataSource = Nothing
            For Each column In _MethodDetails.MethodAttributeDataTable.Columns
                If TypeOf column Is AttributeDataColumn Then

                    Dim attributerow As PELTALINDataSet.MethodAttributeRow = DirectCast(column, AttributeDataColumn).AttributeRow
                    ' As in the sample branch, code rows take precedence over the data type.
                    If attributerow.GetMethodAttributeCodeRows.Length > 0 Then
                        Dim dv As New DataView(_DataSet.MethodAttributeCode, DataViewTools.GetFilterStringByGUIDs(_DataSet.MethodAttributeCode.MethodAttributeCode_MethodAttribute_GUIDColumn.ColumnName, attributerow.MethodAtt_GUID), _DataSet.MethodAttributeCode.MethodAttributeCode_OrderColumn.ColumnName & " ASC, " & _DataSet.MethodAttributeCode.MethodAttributeCode_CodeColumn.ColumnName & " ASC", DataViewRowState.CurrentRows)

                        Dim itemcombo As New Renvaren.Controls.DetailView.ItemComboBox(CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption)
                        itemcombo.DisplayMember = _DataSet.MethodAttributeCode.MethodAttributeCode_DescriptionColumn.ColumnName
                        itemcombo.ValueMember = _DataSet.MethodAttributeCode.MethodAttributeCode_CodeColumn.ColumnName
                        itemcombo.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                        itemcombo.DataSource = dv
                        detailView.Items.Add(itemcombo)
                    Else
                        Select Case attributerow.MethodAtt_DataType_GUID
                            Case New Guid("5a0dc27b-59d1-4488-9d34-04d52c158c9a") 'Text
                                Dim itemtext As New Renvaren.Controls.DetailView.ItemTextBox
                                If Not attributerow.IsMethodAtt_CaptionNull Then
                                    itemtext.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                                Else
                                    itemtext.Label = "null"
                                End If
                                itemtext.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                                detailView.Items.Add(itemtext)
                                If Not attributerow.IsMethodAtt_CalculationNull Then
                                    itemtext.Enabled = False
                                    itemtext.TextBackColor = Color.LightGray
                                End If
                                ' Method items carry MethodAtt_Rolldown in Tag as True or False.
                                ' Sample items leave Tag unset.
                                If attributerow.MethodAtt_Rolldown = True Then
                                    itemtext.Tag = True
                                Else
                                    itemtext.Tag = False
                                End If

                            Case New Guid("80859F74-8B8D-4D47-9110-BF154E06F5F1") 'SingleSelectPicklist
                                If Not IsNothing(_DataSet) Then

                                    Dim dv As New DataView(_DataSet.LocalSpecies, "", _DataSet.LocalSpecies.LocalSpecies_SymbolColumn.ColumnName & " ASC", DataViewRowState.CurrentRows)

                                    Dim itemspecies As New Renvaren.Controls.DetailView.ItemComboBox(CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption, Renvaren.Controls.DetailView.RenvarenComboBoxStyle.ComboBox)
                                    itemspecies.DisplayMember = _DataSet.LocalSpecies.LocalSpecies_SymbolColumn.ColumnName
                                    itemspecies.ValueMember = _DataSet.LocalSpecies.LocalSpecies_GUIDColumn.ColumnName
                                    itemspecies.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                                    itemspecies.DataSource = dv
                                    detailView.Items.Add(itemspecies)

                                    Dim Itemmatchtext As New Renvaren.Controls.DetailView.ItemTextBox("Match")
                                    Itemmatchtext.LabelBackColor = Color.Green
                                    AddHandler Itemmatchtext.Validating, AddressOf matchvalidation
                                    detailView.Items.Add(Itemmatchtext)

                                    ' The filter combos go into dtvSpecies in a fixed order,
                                    ' picklist at index 0 and lifeform at index 1. The change
                                    ' handlers clear each other through Index + 1 and Index - 1,
                                    ' so that order must hold.
                                    If Not HasSpecies Then
                                        Dim ItemPickList As New Renvaren.Controls.DetailView.ItemComboBox("Picklist =", Renvaren.Controls.DetailView.RenvarenComboBoxStyle.ComboBox)
                                        ' Entry 0 of each combo is the no-filter pair, with Null
                                        ' True and no Row. Every other pair stands for one
                                        ' picklist or lifeform row and has its own list, starting
                                        ' with this species combo.
                                        ItemPickList.Add(New NameValuePair("<no picklist filter>", New List(Of Renvaren.Controls.DetailView.ItemComboBox), True))
                                        DirectCast(CType(ItemPickList.Items(0), NameValuePair).Value, List(Of Renvaren.Controls.DetailView.ItemComboBox)).Add(itemspecies)

                                        For Each row As PELTALINDataSet.SpeciesPickListRow In _DataSet.SpeciesPickList
                                            Dim nvp As New NameValuePair(row.SpeciesPickList_Name, New List(Of Renvaren.Controls.DetailView.ItemComboBox), False)
                                            DirectCast(nvp.Value, List(Of Renvaren.Controls.DetailView.ItemComboBox)).Add(itemspecies)
                                            nvp.Row = row
                                            ItemPickList.Add(nvp)
                                        Next
                                        AddHandler ItemPickList.Changed, AddressOf SpeciesPickChanged
                                        Me.dtvSpecies.Items.Add(ItemPickList)
                                        ItemPickList.Height = 30

                                        Dim ItemLifeForm As New Renvaren.Controls.DetailView.ItemComboBox("Lifeform =", Renvaren.Controls.DetailView.RenvarenComboBoxStyle.ComboBox)
                                        ItemLifeForm.Add(New NameValuePair("<no lifeform filter>", New List(Of Renvaren.Controls.DetailView.ItemComboBox), True))
                                        DirectCast(CType(ItemLifeForm.Items(0), NameValuePair).Value, List(Of Renvaren.Controls.DetailView.ItemComboBox)).Add(itemspecies)

                                        For Each row As PELTALINDataSet.LU_LifeFormRow In _DataSet.LU_LifeForm
                                            Dim nvp As New NameValuePair(row.LU_LifeForm_Name, New List(Of Renvaren.Controls.DetailView.ItemComboBox), False)
                                            DirectCast(nvp.Value, List(Of Renvaren.Controls.DetailView.ItemComboBox)).Add(itemspecies)
                                            nvp.Row = row
                                            ItemLifeForm.Add(nvp)
                                        Next
                                        AddHandler ItemLifeForm.Changed, AddressOf LifeFormPickChanged
                                        Me.dtvSpecies.Items.Add(ItemLifeForm)
                                        ItemLifeForm.Height = 30

                                    Else
                                        ' Later species columns reuse the two combos by those
                                        ' fixed indices. They append their combo to the list of
                                        ' every entry, including the no-filter one.
                                        Dim ItemPicklist As Renvaren.Controls.DetailView.ItemComboBox = CType(dtvSpecies.Items(0), Renvaren.Controls.DetailView.ItemComboBox)
                                        Dim ItemLifeform As Renvaren.Controls.DetailView.ItemComboBox = CType(dtvSpecies.Items(1), Renvaren.Controls.DetailView.ItemComboBox)

                                        For Each nvp As NameValuePair In ItemPicklist.Items
                                            DirectCast(nvp.Value, List(Of Renvaren.Controls.DetailView.ItemComboBox)).Add(itemspecies)
                                        Next

                                        For Each nvp As NameValuePair In ItemLifeform.Items
                                            DirectCast(nvp.Value, List(Of Renvaren.Controls.DetailView.ItemComboBox)).Add(itemspecies)
                                        Next

                                    End If

                                    If Not attributerow.IsMethodAtt_CalculationNull Then
                                        itemspecies.Enabled = False
                                        itemspecies.TextBackColor = Color.LightGray
                                    End If
                                    If attributerow.MethodAtt_Rolldown = True Then
                                        itemspecies.Tag = True
                                    Else
                                        itemspecies.Tag = False
                                    End If
                                End If
                                HasSpecies = True

                            Case New Guid("429a3dd5-ffc9-48a9-9598-0a6abbc37e1c") 'Yes/No/Null
                                Dim itembool As New Renvaren.Controls.DetailView.ItemComboBox
                                If Not attributerow.IsMethodAtt_CaptionNull Then
                                    itembool.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                                Else
                                    itembool.Label = "null"
                                End If
                                itembool.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                                detailView.Items.Add(itembool)
                                itembool.DisplayMember = "Text"
                                itembool.ValueMember = "Value"
                                itembool.Add(New MethodEntryHelpers.ComboItem(True, "Yes"))
                                itembool.Add(New MethodEntryHelpers.ComboItem(False, "No"))
                                If attributerow.MethodAtt_AllowNull = True Then
                                    itembool.Add(New MethodEntryHelpers.ComboItem(DBNull.Value, "Null"))
                                End If
                                If Not attributerow.IsMethodAtt_CalculationNull Then
                                    itembool.Enabled = False
                                    itembool.TextBackColor = Color.LightGray
                                End If

                            Case New Guid("be1d33d1-3df7-42e3-9bba-54d0e7d92ca8") 'Whole Number

                                Dim itemint As New Renvaren.Controls.DetailView.ItemTextBox
                                If Not attributerow.IsMethodAtt_CaptionNull Then
                                    itemint.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                                Else
                                    itemint.Label = "null"
                                End If
                                itemint.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                                detailView.Items.Add(itemint)
                                AddHandler itemint.Validating, AddressOf DetailViewDecimalValidating
                                If Not attributerow.IsMethodAtt_CalculationNull Then
                                    itemint.Enabled = False
                                    itemint.TextBackColor = Color.LightGray
                                End If
                                If attributerow.MethodAtt_Rolldown = True Then
                                    itemint.Tag = True
                                Else
                                    itemint.Tag = False
                                End If

                            Case New Guid("d3bfeb32-f487-4912-a02c-700afe579f45") 'Date

                                Dim itemdate As New Renvaren.Controls.DetailView.ItemDateTime("", RenvarenDateTimePickerStyle.Date)
                                If Not attributerow.IsMethodAtt_CaptionNull Then
                                    itemdate.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                                Else
                                    itemdate.Label = "null"
                                End If
                                itemdate.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                                detailView.Items.Add(itemdate)
                                If Not attributerow.IsMethodAtt_CalculationNull Then
                                    itemdate.Enabled = False
                                    itemdate.TextBackColor = Color.LightGray
                                End If
                                If attributerow.MethodAtt_Rolldown = True Then
                                    itemdate.Tag = True
                                Else
                                    itemdate.Tag = False
                                End If

                            Case New Guid("575c7c4c-a734-4fb7-bc5b-84344741b9f2") 'Collet Number
                                Dim itemcolletnumber As New Renvaren.Controls.DetailView.ItemTextBox
                                If Not attributerow.IsMethodAtt_CaptionNull Then
                                    itemcolletnumber.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                                Else
                                    itemcolletnumber.Label = "null"
                                End If
                                itemcolletnumber.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                                detailView.Items.Add(itemcolletnumber)
                                If Not attributerow.IsMethodAtt_CalculationNull Then
                                    itemcolletnumber.Enabled = False
                                    itemcolletnumber.TextBackColor = Color.LightGray
                                End If
                                If attributerow.MethodAtt_Rolldown = True Then
                                    itemcolletnumber.Tag = True
                                Else
                                    itemcolletnumber.Tag = False
                                End If

                            Case New Guid("8afa371f-6e79-44e2-aa53-a07d8c4e4bc9") 'Decimal
                                Dim itemdecimal As New Renvaren.Controls.DetailView.ItemTextBox
                                If Not attributerow.IsMethodAtt_CaptionNull Then
                                    itemdecimal.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                                Else
                                    itemdecimal.Label = "null"
                                End If
                                itemdecimal.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                                detailView.Items.Add(itemdecimal)
                                AddHandler itemdecimal.Validating, AddressOf DetailViewFloatValidating
                                If Not attributerow.IsMethodAtt_CalculationNull Then
                                    itemdecimal.Enabled = False
                                    itemdecimal.TextBackColor = Color.LightGray
                                End If
                                If attributerow.MethodAtt_Rolldown = True Then
                                    itemdecimal.Tag = True
                                Else
                                    itemdecimal.Tag = False
                                End If

                            Case New Guid("c9bfcc8a-a245-433d-9476-dc1a67843197") 'Imported
                                Dim itemimported As New Renvaren.Controls.DetailView.ItemTextBox
                                If Not attributerow.IsMethodAtt_CaptionNull Then
                                    itemimported.Label = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Caption
                                Else
                                    itemimported.Label = "null"
                                End If
                                itemimported.DataMember = CType(DirectCast(column, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_FieldName
                                detailView.Items.Add(itemimported)
                                If Not attributerow.IsMethodAtt_CalculationNull Then
                                    itemimported.Enabled = False
                                    itemimported.TextBackColor = Color.LightGray
                                End If
                                If attributerow.MethodAtt_Rolldown = True Then
                                    itemimported.Tag = True
                                Else
                                    itemimported.Tag = False
                                End If

                        End Select
                    End If
                End If
            Next

            If Not HasSpecies Then
                Me.lblSpecies.Visible = False
                Me.dtvSpecies.Visible = False
            End If

            For Each di As Renvaren.Controls.DetailView.Item In detailView.Items
                di.Height = 30

            Next

            ' Panel and view heights leave 110 pixels below the items. With 6 items and the view's
            ' Top at 40, the panel is 40 + 180 + 110 = 330 and the view 290.
            pnlDataEntry.Height = detailView.Top + (detailView.Items.Count * 30) + 110
            detailView.Height = (detailView.Items.Count * 30) + 110

            ' The spacer is a label-less multiline item 110 pixels high with no DataMember. It is
            ' added after the sizes above are computed.
            Dim spacer As New Renvaren.Controls.DetailView.Item

            spacer.Name = "Spacer"
            spacer.Style = Renvaren.Controls.DetailView.RenvarenItemStyle.MultiLineTextBox
            spacer.LabelHeight = 0
            spacer.Height = 110
            detailView.Items.Add(spacer)

            ' Binding happens last, after the spacer, so every item is in the list when the view
            ' is bound to the filtered method view.
            detailView.DataSource = _MethodDetails.MethodAttributeDataView


        End If

    End Sub

    ''' <summary>
    ''' Looks up the first local species, by ascending symbol, whose symbol starts with the typed
    ''' text. Single quotes are doubled so the text stays inside the LIKE literal. A hit writes that
    ''' symbol into the species combo and turns the label green; no hit turns it red. Typing "AB"
    ''' picks the first symbol beginning with "AB". Empty text matches every row.
    ''' </summary>
    Private Sub matchvalidation(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ValidatingEventArgs)
        Try

            Dim Temp As DataView = New DataView(_DataSet.LocalSpecies, "LocalSpecies_Symbol LIKE '" & Replace(e.NewText, "'", "''") & "%'", "LocalSpecies_Symbol ASC", DataViewRowState.CurrentRows)

            If Temp.Count > 0 Then
                ' The species combo is found as the item one position before this Match box in the
                ' same view, which is the order FillDetailView adds them in.
                DirectCast(DirectCast(sender, Renvaren.Controls.DetailView.ItemTextBox).Parent.Items(DirectCast(sender, Renvaren.Controls.DetailView.ItemTextBox).Parent.Items.IndexOf(DirectCast(sender, Renvaren.Controls.DetailView.Item)) - 1), Renvaren.Controls.DetailView.ItemComboBox).Text = Temp.Item(0).Item("LocalSpecies_Symbol").ToString
                DirectCast(sender, Renvaren.Controls.DetailView.ItemTextBox).LabelBackColor = Color.Green
            Else
                DirectCast(sender, Renvaren.Controls.DetailView.ItemTextBox).LabelBackColor = Color.Red
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Empty text is accepted so a field can be cleared. Other text must pass IsNumeric, or the
    ''' edit is cancelled through the arguments cast to CancelEventArgs. "12.5" passes, "12a" is
    ''' cancelled.
    ''' </summary>
    Private Sub DetailViewFloatValidating(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ValidatingEventArgs)
        Try
            If e.NewText = "" Then
                Exit Sub
            End If

            If Not IsNumeric(e.NewText) Then
                DirectCast(e, ComponentModel.CancelEventArgs).Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a ban on any '.' to the float rule. "12" passes, while "12.0" and "abc" are cancelled;
    ''' the two checks are independent and either one cancels.
    ''' </summary>
    Private Sub DetailViewDecimalValidating(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ValidatingEventArgs)
        Try
            If e.NewText = "" Then
                Exit Sub
            End If

            If Not IsNumeric(e.NewText) Then
                DirectCast(e, ComponentModel.CancelEventArgs).Cancel = True
            End If
            If e.NewText.IndexOf("."c) >= 0 Then
                DirectCast(e, ComponentModel.CancelEventArgs).Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unhooks the same four menu handlers the constructor added, so the menu no longer calls into
    ''' this disposed control. It also runs when edit, Save, Delete or cancel dispose a control that
    ''' has left its tab control.
    ''' </summary>
    Public Sub SingleMethodDataEntry_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        RemoveHandler _Menu.MenuItems(0).Click, AddressOf edit
        RemoveHandler _Menu.MenuItems(1).Click, AddressOf Saved
        RemoveHandler _Menu.MenuItems(2).Click, AddressOf Delete
        RemoveHandler _Menu.MenuItems(3).Click, AddressOf cancel
    End Sub

    ''' <summary>
    ''' Exposes _Mode read-only to callers outside the control.
    ''' </summary>
    Public ReadOnly Property CurrentMode() As MethodEntryHelpers.modes
        Get
            Return _Mode
        End Get
    End Property

    ''' <summary>
    ''' Runs for the grid columns that filtergrid marked with CustomizeCells. Null or DBNull data
    ''' shows as empty text. A species GUID is shown as its LocalSpecies symbol and a Boolean as Yes
    ''' or No. Header cells, which have RowIndex -1, are left alone.
    ''' </summary>
    Private Sub SmartGridMethodAttributes_CustomizeCell(ByVal sender As Object, ByVal e As Renvaren.Controls.SmartGrid.CustomizeCellEventArgs) Handles SmartGridMethodAttributes.CustomizeCell

        Dim methodattributerow As PELTALINDataSet.MethodAttributeRow

        ' The grid column's DataMember names the table column, whose AttributeRow supplies the
        ' data-type GUID.
        Dim methodattributecolumn As AttributeDataColumn = _MethodDetails.MethodAttributeDataTable.Columns.Item(e.Cell.Column.DataMember)

        methodattributerow = methodattributecolumn.AttributeRow

        If e.Cell.RowIndex = -1 Then
            Exit Sub
        End If

        If e.Cell.Data Is Nothing Or IsDBNull(e.Cell.Data) Then
            e.Cell.Text = ""
        Else


            Select Case methodattributerow.MethodAtt_DataType_GUID
                Case New Guid("80859F74-8B8D-4D47-9110-BF154E06F5F1") 'SingleSelectPicklist
                    ' FindByLocalSpecies_GUID looks the value up by key, so the stored value has
                    ' to be a GUID present in LocalSpecies.
                    e.Cell.Text = _DataSet.LocalSpecies.FindByLocalSpecies_GUID(e.Cell.Data).LocalSpecies_Symbol
                Case New Guid("429a3dd5-ffc9-48a9-9598-0a6abbc37e1c")
                    If e.Cell.Data Is Nothing Then
                        e.Cell.Text = "null"
                    ElseIf CBool(e.Cell.Data) Then
                        e.Cell.Text = "Yes"
                    ElseIf CBool(e.Cell.Data) = False Then
                        e.Cell.Text = "No"
                    End If
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Inverse of the Maximum set in the tab handler. Each step is 4 pixels, so Value 10 puts the
    ''' panel's top at -40.
    ''' </summary>
    Private Sub ScrollBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScrollBar.ValueChanged
        Me.pnlDataEntry.Top = (0 - Me.ScrollBar.Value) * 4
    End Sub

    ''' <summary>
    ''' True while a record is open in Adding or Editing mode, that is whenever the mode is not
    ''' Viewing.
    ''' </summary>
    Function AmIEditing() As Boolean
        If _Mode = MethodEntryHelpers.modes.Viewing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Selecting tab 0 raises SelectedIndexChanged only when the tab actually changes. That runs
    ''' the save prompt if a record is open. When tab 0 is already selected nothing else happens.
    ''' </summary>
    Sub EndEditing()
        Me.TabControl1.SelectedIndex = 0
    End Sub

End Class
