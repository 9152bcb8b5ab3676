' Formats the columns a DataGridView generated from one of the protocol manager's tables: it hides
' key columns, retitles headers, sets the display order, and swaps some bound columns for
' combo-box columns that show a looked-up name or yes/no text while still writing the stored
' value. FormatGrid is the only public entry. It makes the grid's window, attaches ShowLookupText
' to CellFormatting, then dispatches on the table name to one private routine per table. Each
' routine fetches grid columns by the column names of the typed tables in
' My.Application.CurrentProtocolManagerDataInstance.DataSet and logs its own exceptions, so a
' caller never sees a failure and may be left with a partly formatted grid.
Imports PELTALIN.ErrorModule.ExceptionHandling
Namespace PMUtils
''' <summary>
''' Declared MustInherit and holding only Shared members, so it is never instantiated. Callers use
''' DataGridView_Helpers.FormatGrid, and every other member is private and reached only through that
''' call.
''' </summary>
Public MustInherit Class DataGridView_Helpers

    ''' <summary>
    ''' Attached as the DataError handler of the Method grid only. Once any handler is attached, the
    ''' grid raises this event instead of showing its own error dialog when a cell value cannot be
    ''' converted or committed. One example is a Method_Shape_GUID with no row in LU_Shape. This
    ''' handler leaves the event arguments as they arrive.
    ''' </summary>
    Private Shared Sub HandleTableErrors(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)

        Try

        Catch ex As Exception

        End Try
    End Sub
    Public Overloads Shared Sub FormatGrid(ByRef DataGrid As DataGridView, ByVal TableName As String)

        Try

            ' Mono rebinds a grid when its window is made, the first time it is shown, and remakes
            ' the columns it generated; the window is made now, so the formatting below stays. A grid
            ' whose window was made hidden lays out its scroll bars again when it is shown.
            If Not DataGrid.IsHandleCreated Then
                ' Reading Handle is what makes the window. The returned value itself is not used
                ' afterwards.
                Dim GridWindow As IntPtr = DataGrid.Handle
                ' Added only when the window is made here, and nothing in this class removes it.
                ' The grid therefore re-lays itself out on every later show or hide, not just the
                ' first one.
                AddHandler DataGrid.VisibleChanged, Sub(sender As Object, e As EventArgs) CType(sender, Control).PerformLayout()
            End If
            ' Removing first keeps exactly one subscription when FormatGrid runs again on the same
            ' grid. Removing a handler that was never added does nothing, so the first call is
            ' unaffected. Without this step, each extra call would make ShowLookupText run once
            ' more for every formatted cell.
            RemoveHandler DataGrid.CellFormatting, AddressOf ShowLookupText
            AddHandler DataGrid.CellFormatting, AddressOf ShowLookupText

            ' Each case is independent, and only the routine matching TableName runs. Supporting
            ' another table means adding a case here and a routine below that fetches columns by
            ' that table's typed column names.
            Select Case TableName
                Case Is = "Program"
                    FormatProgramGrid(DataGrid)
                Case Is = "Project"
                    FormatProjectGrid(DataGrid)
                Case Is = "Protocol"
                    FormatProtocolGrid(DataGrid)
                Case Is = "ProtocolVersion"
                    FormatProtocolVersionGrid(DataGrid)
                Case Is = "Method"
                    FormatMethodGrid(DataGrid)
                Case Is = "MethodAttribute"
                    FormatMethodAttributeGrid(DataGrid)
                Case Is = "MethodAttributeCode"
                    FormatMethodAttributeCodeGrid(DataGrid)
                Case Is = "MethodVersion"
                    FormatMethodVersionGrid(DataGrid)
                Case Is = "SampleAttribute"
                    FormatSampleAttributeGrid(DataGrid)
                Case Is = "SampleAttributeCode"
                    FormatSampleAttributeCodeGrid(DataGrid)
                Case Is = "OrganizationGroup"
                    FormatOrganizationGroupGrid(DataGrid)
                Case Is = "Organization"
                    FormatOrganizationGrid(DataGrid)
                Case Is = "Reference_Book"
                    FormatReference_BookGrid(DataGrid)
                Case Is = "Reference_Journal"
                    FormatReference_JournalGrid(DataGrid)
                Case Is = "Reference_WebSite"
                    FormatReference_WebSiteGrid(DataGrid)
            End Select

        Catch ex As Exception
            'log error
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' A look-up combo cell shows the DisplayMember of the look-up row whose ValueMember holds the
    ''' cell's value, as .NET draws it; Mono's combo cell shows the value itself.
    ''' </summary>
    Private Shared Sub ShowLookupText(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        ' TryCast gives Nothing for text, check-box and other non-combo columns. The next line
        ' then returns, and the grid formats those cells in its usual way.
        Dim LookupColumn As DataGridViewComboBoxColumn = TryCast(CType(sender, DataGridView).Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        ' Only a look-up source that is a DataTable is searched. A combo column bound to any other
        ' kind of source is left to the grid. A Nothing value returns early, but DBNull does not:
        ' it goes through the loop and matches only a look-up row whose value column also holds
        ' DBNull.
        If LookupColumn Is Nothing OrElse Not TypeOf LookupColumn.DataSource Is DataTable OrElse e.Value Is Nothing Then Return
        ' A linear scan runs for every cell the grid formats, so the cost grows with visible rows
        ' times look-up rows. When several look-up rows share a value, the first one in table
        ' order supplies the text.
        For Each LookupRow As DataRow In CType(LookupColumn.DataSource, DataTable).Rows
            ' Equals compares type as well as value. A cell holding the Boolean True matches a
            ' look-up row whose Value holds True, but not one holding the Integer 1. A Guid cell
            ' matches only a Guid. With no match the handler changes nothing, and the raw value is
            ' shown.
            If e.Value.Equals(LookupRow(LookupColumn.ValueMember)) Then
                e.Value = LookupRow(LookupColumn.DisplayMember)
                ' Setting FormattingApplied tells the grid the value is already the final display
                ' text, so the grid applies no further conversion to it.
                e.FormattingApplied = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Called at the end of most Format routines with the columns they collected. That is the name
    ''' column for Program, Project, Protocol and Method, and an empty list for every other table;
    ''' the ProtocolVersion and MethodVersion routines do not call it. Any exception raised while
    ''' iterating is logged and not rethrown.
    ''' </summary>
    Private Shared Sub FreezeColumns(ByRef DataGrid As DataGridView, ByVal FrozenColumns As List(Of DataGridViewColumn))

        Try
            For Each objCol As DataGridViewColumn In FrozenColumns
            Next

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Program grid: it hides the key and contact key columns, retitles Name, Description and
    ''' Objective, and places them at display positions 1 to 3. If a named column is missing,
    ''' gridCol is Nothing and the With block throws. The Catch then logs the error and skips every
    ''' later step, so the grid stays partly formatted.
    ''' </summary>
    Private Shared Sub FormatProgramGrid(ByRef DataGrid As DataGridView)
        Dim gridCol As DataGridViewColumn
        ' The typed table is used only for its column-name properties, and the grid's own data
        ' source is never read here. These names must therefore match the columns the grid
        ' actually generated.
        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProgramDataTable

        'we want to freeze the name column
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)
        Try
            ' The table comes from the application-wide data instance, so that instance and its
            ' DataSet must exist before FormatGrid runs. If either is Nothing, this line throws
            ' and the Catch logs the failure.
            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.Program
            'make the names more friendly
            gridCol = DataGrid.Columns(DataTable.Program_GUIDColumn.ColumnName)
            With gridCol
                ' Hidden columns stay in the grid and stay bound, so the key values remain
                ' readable from each row's cells even though nothing shows them.
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Program_NameColumn.ColumnName)
            With gridCol
                .HeaderText = "Name"
                ' Setting DisplayIndex moves the column and shifts every column between its old
                ' and new position by one. The order settles only after the later assignments:
                ' Name ends at 1, then Description at 2 and Objective at 3.
                .DisplayIndex = 1
            End With
            ' The name column is the only one collected for FreezeColumns in this grid.
            lstFrozenColumns.Add(gridCol)
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Program_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Program_ObjectiveColumn.ColumnName)
            With gridCol
                .HeaderText = "Objective"
                .DisplayIndex = 3
            End With
            gridCol = Nothing

            ' The contact key is hidden, and no look-up column replaces it here, so this grid
            ' shows no contact.
            gridCol = DataGrid.Columns(DataTable.Program_Contact_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            'Wrap up

            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            ' The exception is logged only and does not reach FormatGrid. Changes made before the
            ' failure stay in place.
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Project grid: it follows the Program pattern. Along with its own key and the contact key, it
    ''' also hides the parent Program key. Name, Description and Objective go to positions 1 to 3,
    ''' and Name is collected for FreezeColumns.
    ''' </summary>
    Private Shared Sub FormatProjectGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn
        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProjectDataTable

        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)
        Try
            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.Project
            'rename some of the headers and hide some others
            gridCol = DataGrid.Columns(DataTable.Project_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            ' The Program key ties each project to its program. It stays bound but hidden, so its
            ' value remains in each row even though no look-up shows the program name.
            gridCol = DataGrid.Columns(DataTable.Project_Program_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Project_NameColumn.ColumnName)
            With gridCol
                .HeaderText = "Name"
                .DisplayIndex = 1
                'freeze it
            End With
            lstFrozenColumns.Add(gridCol)

            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Project_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Project_ObjectiveColumn.ColumnName)
            With gridCol
                .HeaderText = "Objective"
                .DisplayIndex = 3
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Project_Contact_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Protocol grid: the Production and Retired columns are removed and replaced by combo columns
    ''' over My.Application.gbl_YesNotDataTable. These are bound back to the same data columns, so
    ''' each cell shows the Text of the row whose Value equals the stored value. Name and
    ''' Description are retitled, and the key and contact key are hidden.
    ''' </summary>
    Private Shared Sub FormatProtocolGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn
        Dim dgComboBoxCol As DataGridViewComboBoxColumn
        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProtocolDataTable

        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)

        Try

            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol

            gridCol = DataGrid.Columns(DataTable.Protocol_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            'in order to make a combobox column from a dataset table, cannot first add checkbox columns
            '   the datascources will not know it has a checkbox column bound to it so it wont know what to do with
            '   the column (i.e. bind to it)


            gridCol = DataGrid.Columns(DataTable.Protocol_ProductionColumn.ColumnName)
            ' Removing the generated column first leaves a single column bound to
            ' Protocol_Production. The combo added below takes its place under the same Name, so
            ' later look-ups by that name, including a repeat FormatGrid call, find the combo.
            DataGrid.Columns.Remove(gridCol)
            dgComboBoxCol = New DataGridViewComboBoxColumn
            With dgComboBoxCol
                .ValueType = GetType(DataGridViewComboBoxColumn)
                ' With DisplayStyle Nothing the drop-down button is not drawn, so the cell looks
                ' like plain text until it enters edit mode.
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                ' This index is set before the column joins the grid. On Add, the grid keeps a
                ' DisplayIndex that is below its column count and puts the column last only
                ' otherwise. Setting Name to 2 afterwards shifts the columns around it.
                .DisplayIndex = 1
                .HeaderText = "Production"
                .Name = DataTable.Protocol_ProductionColumn.ColumnName
                ' DataPropertyName binds the combo to the data column the removed column showed,
                ' so picking an item writes that item's Value back into Protocol_Production.
                .DataPropertyName = DataTable.Protocol_ProductionColumn.ColumnName
                ' The shared yes/no table must have columns named Text and Value, because those
                ' are the members named below. ShowLookupText searches this same table, since it
                ' is a DataTable.
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                ' The width is fixed: the column is neither auto-sized nor resizable by the user.
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
            End With
            'and  then you add the column to one of the collections
            DataGrid.Columns.Add(dgComboBoxCol)

            gridCol = Nothing
            gridCol = DataGrid.Columns(DataTable.Protocol_NameColumn.ColumnName)
            With gridCol
                .HeaderText = "Name"
                .DisplayIndex = 2
            End With
            ' As in the Program and Project grids, only Name goes into the list for FreezeColumns.
            lstFrozenColumns.Add(gridCol)

            gridCol = Nothing
            gridCol = DataGrid.Columns(DataTable.Protocol_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 3
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Protocol_RetiredColumn.ColumnName)
            ' Retired gets the same treatment as Production. It is removed and re-added as a
            ' yes/no combo bound to the same data column, at display position 4.
            DataGrid.Columns.Remove(gridCol)

            dgComboBoxCol = New DataGridViewComboBoxColumn
            With dgComboBoxCol
                .ValueType = GetType(DataGridViewComboBoxColumn)
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 4
                .HeaderText = "Retired"
                .Name = DataTable.Protocol_RetiredColumn.ColumnName
                .DataPropertyName = DataTable.Protocol_RetiredColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
            End With
            DataGrid.Columns.Add(dgComboBoxCol)

            gridCol = Nothing
            ' The contact key is hidden. Unlike the parent key in the ProtocolVersion grid, it is
            ' not turned into a look-up.
            gridCol = DataGrid.Columns(DataTable.Protocol_Contact_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' ProtocolVersion grid: the parent Protocol key is swapped for a combo that lists protocols by
    ''' name and writes the chosen protocol's GUID back, so a version can be moved to another
    ''' protocol. Version Creation and Description follow at 1 and 2, and the version and Family
    ''' keys are hidden. No column is collected, and FreezeColumns is not called.
    ''' </summary>
    Private Shared Sub FormatProtocolVersionGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn
        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProtocolVersionDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)


        Try


            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion

            'remove the protocolversion_protocol_guid column and replace with a combobox column to display the protocol name and selection
            '    but bind it to the protocolversion_protocol_guid so that you can change the versions protocol
            DataGrid.Columns.Remove(My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.ProtocolVersion_Protocol_GUIDColumn.ColumnName)
            ' The combo goes to display position 0 and binds to ProtocolVersion_Protocol_GUID.
            ' Each cell therefore holds a protocol GUID and shows the matching protocol's name.
            Dim combobox_Column As New DataGridViewComboBoxColumn()
            With combobox_Column
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 0
                .HeaderText = "Protocol"
                .Name = "PRotocolVersion_Protocol_GUID"
                .DataPropertyName = My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.ProtocolVersion_Protocol_GUIDColumn.ColumnName
                ' The items are the Protocol table of the same data instance. ShowLookupText
                ' searches these same rows, so a stored GUID with no matching protocol shows as
                ' the raw GUID.
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.Protocol_NameColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.Protocol_GUIDColumn.ColumnName
            End With
            DataGrid.Columns.Add(combobox_Column)


            ' The time stamp column is only retitled and moved, with no format string set, so it
            ' shows the value as the grid formats it by default.
            gridCol = DataGrid.Columns(DataTable.ProtocolVersion_TimeStampColumn.ColumnName)
            With gridCol
                .HeaderText = "Version Creation"
                .DisplayIndex = 1
            End With

            gridCol = Nothing
            gridCol = DataGrid.Columns(DataTable.ProtocolVersion_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            ' The version key and its Family key stay bound but are not shown. Hiding them after
            ' the combo is added does not change its display position.
            gridCol = DataGrid.Columns(DataTable.ProtocolVersion_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.ProtocolVersion_Family_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

        Catch ex As Exception

            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Method grid: it is the only routine that attaches HandleTableErrors. Production, Single
    ''' Record and Retired become yes/no combos, the Shape key becomes a combo over LU_Shape, and
    ''' RecordCount is hidden. Name is collected for FreezeColumns. The display order runs 0 to 6:
    ''' Production, Name, Shape, Description, Single Record, Unit System, Retired.
    ''' </summary>
    Private Shared Sub FormatMethodGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn
        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)

        Try

            Try

                ' Removing before adding keeps one DataError subscription across repeated calls,
                ' the same way FormatGrid treats CellFormatting. Removing a handler that was never
                ' added does nothing.
                RemoveHandler DataGrid.DataError, AddressOf HandleTableErrors

            Catch ex As Exception

            End Try
            AddHandler DataGrid.DataError, AddressOf HandleTableErrors

            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method

            gridCol = DataGrid.Columns(DataTable.Method_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            Dim combobox_Column As DataGridViewComboBoxColumn

            gridCol = DataGrid.Columns(DataTable.Method_ProductionColumn.ColumnName)
            DataGrid.Columns.Remove(gridCol)
            combobox_Column = New DataGridViewComboBoxColumn
            With combobox_Column
                .ValueType = GetType(DataGridViewComboBoxColumn)
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                ' Position 0 places Production ahead of Name, which is set to 1 next.
                .DisplayIndex = 0
                .HeaderText = "Production"
                .Name = DataTable.Method_ProductionColumn.ColumnName
                .DataPropertyName = DataTable.Method_ProductionColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                ' NotSortable means a header click does not sort the rows by this column, so the
                ' row order is left as it is.
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            DataGrid.Columns.Add(combobox_Column)

            gridCol = DataGrid.Columns(DataTable.Method_NameColumn.ColumnName)
            With gridCol
                .HeaderText = "Name"
                .DisplayIndex = 1
            End With
            lstFrozenColumns.Add(gridCol)
            gridCol = Nothing

            ' The Shape key column is replaced by a combo whose items come from LU_Shape. It shows
            ' LU_Shape_Name and stores LU_Shape_GUID into Method_Shape_GUID. A stored GUID that
            ' has no LU_Shape row has no item, and the grid reports it through DataError, which
            ' HandleTableErrors receives.
            gridCol = DataGrid.Columns(DataTable.Method_Shape_GUIDColumn.ColumnName)
            DataGrid.Columns.Remove(gridCol)

            combobox_Column = New DataGridViewComboBoxColumn

            With combobox_Column
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 2
                .HeaderText = "Shape"
                ' The combo is named after the data column, so a later look-up by that name, such
                ' as a repeat FormatGrid call, finds this combo and replaces it.
                .Name = "Method_Shape_GUID"
                .DataPropertyName = DataTable.Method_Shape_GUIDColumn.ColumnName
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Shape
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Shape.LU_Shape_NameColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Shape.LU_Shape_GUIDColumn.ColumnName
            End With

            DataGrid.Columns.Add(combobox_Column)

            gridCol = DataGrid.Columns(DataTable.Method_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 3
            End With
            gridCol = Nothing

            ' RecordCount stays bound but hidden, so its value remains in the row without being
            ' shown.
            gridCol = DataGrid.Columns(DataTable.Method_RecordCountColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Method_SingleRecordColumn.ColumnName)
            DataGrid.Columns.Remove(gridCol)

            combobox_Column = New DataGridViewComboBoxColumn

            With combobox_Column
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 4
                .HeaderText = "Single Record"
                .Name = DataTable.Method_SingleRecordColumn.ColumnName
                .DataPropertyName = DataTable.Method_SingleRecordColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                .SortMode = DataGridViewColumnSortMode.NotSortable
                ' Unlike Production, the Single Record and Retired combos declare Boolean as their
                ' value type, so their cells treat values as Boolean when parsing and formatting.
                .ValueType = GetType(Boolean)
            End With

            DataGrid.Columns.Add(combobox_Column)


            ' Unit System keeps its generated column and is only retitled and placed at 5. No
            ' look-up replaces it.
            gridCol = DataGrid.Columns(DataTable.Method_UnitSystemColumn.ColumnName)
            With gridCol
                .HeaderText = "Unit System"
                .DisplayIndex = 5
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Method_RetiredColumn.ColumnName)
            DataGrid.Columns.Remove(gridCol)
            combobox_Column = New DataGridViewComboBoxColumn

            With combobox_Column
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                ' Retired goes last at position 6. It is non-sortable and fixed-width, like the
                ' other yes/no combos in this grid.
                .DisplayIndex = 6
                .HeaderText = "Retired"
                .Name = DataTable.Method_RetiredColumn.ColumnName
                .DataPropertyName = DataTable.Method_RetiredColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .ValueType = GetType(Boolean)
            End With

            DataGrid.Columns.Add(combobox_Column)

            ' Name is the only column in the list, the same as in the Program, Project and
            ' Protocol grids.
            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)

        End Try
    End Sub

    ''' <summary>
    ''' MethodAttribute grid: it hides the row key and the parent Method key, then fills positions 0
    ''' to 17 in order. Unit, Data Type and Data Level become combos over LU_Unit, LU_DataType and
    ''' LU_DataLevel. Rolldown, Allow Null, Visible and Limit to list become yes/no combos. The
    ''' remaining value columns are only retitled. No column is collected for FreezeColumns.
    ''' </summary>
    Private Shared Sub FormatMethodAttributeGrid(ByRef datagrid As DataGridView)
        Dim gridCol As DataGridViewColumn
        Dim dgComboBoxCol As DataGridViewComboBoxColumn

        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)

        Try
            'handle the table

            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute

            gridCol = datagrid.Columns(DataTable.MethodAtt_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            ' The parent Method key is hidden and not looked up, so this grid gives no way to move
            ' an attribute to another method.
            gridCol = datagrid.Columns(DataTable.MethodAtt_Method_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAtt_FieldNameColumn.ColumnName)
            With gridCol
                .HeaderText = "Field Name"
                ' Field Name takes position 0, because nothing in this grid is placed ahead of it.
                .DisplayIndex = 0
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAtt_CaptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Caption"
                .DisplayIndex = 1
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAtt_OrderColumn.ColumnName)
            With gridCol
                .HeaderText = "Order"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAtt_Unit_GUIDColumn.ColumnName)
            ' After this removal, a look-up by this column's name finds the combo added below,
            ' which carries the name MethodAtt_Unit_GUID.
            datagrid.Columns.Remove(gridCol)

            dgComboBoxCol = New DataGridViewComboBoxColumn

            With dgComboBoxCol
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 3
                .HeaderText = "Unit"
                .Name = "MethodAtt_Unit_GUID"
                .DataPropertyName = DataTable.MethodAtt_Unit_GUIDColumn.ColumnName

                ' Unit items come from LU_Unit. The cell stores LU_Unit_GUID and shows
                ' LU_Unit_Name.
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_NameColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_GUIDColumn.ColumnName

            End With

            datagrid.Columns.Add(dgComboBoxCol)

            gridCol = datagrid.Columns(DataTable.MethodAtt_DataType_GUIDColumn.ColumnName)
            datagrid.Columns.Remove(gridCol)

            dgComboBoxCol = New DataGridViewComboBoxColumn

            With dgComboBoxCol
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 4
                .HeaderText = "Data Type"
                .Name = "MethodAtt_DataType_GUID"
                .DataPropertyName = DataTable.MethodAtt_DataType_GUIDColumn.ColumnName
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType
                ' Data Type items show the LU_DataType description column rather than a name
                ' column, while the cell stores LU_DataType_GUID.
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_DescriptionColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_GUIDColumn.ColumnName
            End With

            datagrid.Columns.Add(dgComboBoxCol)

            gridCol = datagrid.Columns(DataTable.MethodAtt_DecimalPlacesColumn.ColumnName)
            With gridCol
                .HeaderText = "Decimal Places"
                .DisplayIndex = 5
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAtt_CalculationColumn.ColumnName)
            With gridCol
                .HeaderText = "Calculation"
                .DisplayIndex = 6

            End With
            gridCol = Nothing

            ' Rolldown becomes a yes/no combo at position 7, between Calculation and the value
            ' columns.
            gridCol = datagrid.Columns(DataTable.MethodAtt_RolldownColumn.ColumnName)
            datagrid.Columns.Remove(gridCol)

            dgComboBoxCol = New DataGridViewComboBoxColumn
            With dgComboBoxCol
                .ValueType = GetType(DataGridViewComboBoxColumn)
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 7
                .HeaderText = "Rolldown"
                .Name = DataTable.MethodAtt_RolldownColumn.ColumnName
                .DataPropertyName = DataTable.MethodAtt_RolldownColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            datagrid.Columns.Add(dgComboBoxCol)

            ' Default, Minimum and Maximum values, Value Length and Display Length keep their
            ' generated columns. They are only retitled and placed at 8 to 12.
            gridCol = datagrid.Columns(DataTable.MethodAtt_Value_DefaultColumn.ColumnName)
            With gridCol
                .HeaderText = "Default Value"
                .DisplayIndex = 8
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAtt_Value_MinimumColumn.ColumnName)
            With gridCol
                .HeaderText = "Minimum Value"
                .DisplayIndex = 9
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAtt_Value_MaximumColumn.ColumnName)
            With gridCol
                .HeaderText = "Maximum Value"
                .DisplayIndex = 10
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAtt_Value_LengthColumn.ColumnName)
            With gridCol
                .HeaderText = "Value Length"
                .DisplayIndex = 11
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAtt_DisplayLengthColumn.ColumnName)
            With gridCol

                .HeaderText = "Display Length"
                .DisplayIndex = 12
            End With
            gridCol = Nothing

            ' Allow Null becomes a yes/no combo at 13. Its Text and Value come from the same
            ' shared table as the other yes/no columns.
            gridCol = datagrid.Columns(DataTable.MethodAtt_AllowNullColumn.ColumnName)
            datagrid.Columns.Remove(gridCol)

            dgComboBoxCol = New DataGridViewComboBoxColumn

            With dgComboBoxCol
                .ValueType = GetType(DataGridViewComboBoxColumn)
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 13
                .HeaderText = "Allow Null"
                .Name = DataTable.MethodAtt_AllowNullColumn.ColumnName
                .DataPropertyName = DataTable.MethodAtt_AllowNullColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            datagrid.Columns.Add(dgComboBoxCol)


            ' Visible becomes a yes/no combo at 14. It is the data column of that name, not the
            ' grid column's own Visible property.
            gridCol = datagrid.Columns(DataTable.MethodAtt_VisibleColumn.ColumnName)
            datagrid.Columns.Remove(gridCol)

            dgComboBoxCol = New DataGridViewComboBoxColumn

            With dgComboBoxCol
                .ValueType = GetType(DataGridViewComboBoxColumn)
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 14
                .HeaderText = "Visible"
                .Name = DataTable.MethodAtt_VisibleColumn.ColumnName
                .DataPropertyName = DataTable.MethodAtt_VisibleColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            datagrid.Columns.Add(dgComboBoxCol)

            gridCol = datagrid.Columns(DataTable.MethodAtt_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 15
            End With
            gridCol = Nothing

            ' Data Level items come from LU_DataLevel. The cell stores LU_DataLevel_GUID and shows
            ' LU_DataLevel_Name.
            gridCol = datagrid.Columns(DataTable.MethodAtt_DataLevel_GUIDColumn.ColumnName)
            datagrid.Columns.Remove(gridCol)

            dgComboBoxCol = New DataGridViewComboBoxColumn

            With dgComboBoxCol
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 16
                .HeaderText = "Data Level"
                .Name = "MethodAtt_DataLevel_GUID"
                .DataPropertyName = DataTable.MethodAtt_DataLevel_GUIDColumn.ColumnName
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_NameColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_GUIDColumn.ColumnName

            End With

            datagrid.Columns.Add(dgComboBoxCol)

            ' Limit to list is the last column, at position 17, and is a non-sortable yes/no
            ' combo.
            gridCol = datagrid.Columns(DataTable.MethodAtt_LimitToListColumn.ColumnName)
            datagrid.Columns.Remove(gridCol)

            dgComboBoxCol = New DataGridViewComboBoxColumn

            With dgComboBoxCol
                .ValueType = GetType(DataGridViewComboBoxColumn)
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 17
                .HeaderText = "Limit to list"
                .Name = DataTable.MethodAtt_LimitToListColumn.ColumnName
                .DataPropertyName = DataTable.MethodAtt_LimitToListColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With

            datagrid.Columns.Add(dgComboBoxCol)

            ' The list is still empty here, because no column in this grid was added to it.
            FreezeColumns(datagrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)

        End Try
    End Sub

    ''' <summary>
    ''' MethodAttributeCode grid: it hides the row key, the parent MethodAttribute GUID and ID, and
    ''' the Order column. Code, Text, Active and Description take positions 1 to 4 and are made
    ''' non-sortable, so a header click never reorders the rows. Active keeps its generated column,
    ''' and no yes/no combo replaces it.
    ''' </summary>
    Private Shared Sub FormatMethodAttributeCodeGrid(ByRef datagrid As DataGridView)
        Dim gridCol As DataGridViewColumn

        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeCodeDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)
        Try

            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode

            gridCol = datagrid.Columns(DataTable.MethodAttributeCode_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAttributeCode_MethodAttribute_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAttributeCode_MethodAttribute_IDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAttributeCode_CodeColumn.ColumnName)
            With gridCol
                .HeaderText = "Code"
                .DisplayIndex = 1
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAttributeCode_TextColumn.ColumnName)
            With gridCol
                .HeaderText = "Text"
                .DisplayIndex = 2
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            gridCol = Nothing

            ' Order gets header text but stays hidden, so the text would appear only if something
            ' later made the column visible.
            gridCol = datagrid.Columns(DataTable.MethodAttributeCode_OrderColumn.ColumnName)
            With gridCol
                .HeaderText = "Order"
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAttributeCode_ActiveColumn.ColumnName)
            With gridCol
                .HeaderText = "Active"
                .DisplayIndex = 3
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            gridCol = Nothing

            gridCol = datagrid.Columns(DataTable.MethodAttributeCode_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 4
                .SortMode = DataGridViewColumnSortMode.NotSortable

            End With
            gridCol = Nothing

            FreezeColumns(datagrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)

        End Try
    End Sub


    ''' <summary>
    ''' SampleAttribute grid: it mirrors the MethodAttribute grid, with three differences. Field
    ''' Name is titled Name, Read Only at 3 takes the yes/no slot that Rolldown held, and Unit, Data
    ''' Type, Decimal Places and Calculation move to 4 through 7. Positions still run 0 to 17, the
    ''' same three keys become look-up combos, and no column is collected for FreezeColumns.
    ''' </summary>
    Private Shared Sub FormatSampleAttributeGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn
        Dim dgComboBoxCol As DataGridViewComboBoxColumn
        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.SampleAttributeDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)

        Try

            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute

            gridCol = DataGrid.Columns(DataTable.SampleAtt_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            ' The parent Method key is hidden and not looked up, the same as in the
            ' MethodAttribute grid.
            gridCol = DataGrid.Columns(DataTable.SampleAtt_Method_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_FieldNameColumn.ColumnName)
            With gridCol
                .HeaderText = "Name"
                .DisplayIndex = 0
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_CaptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Caption"
                .DisplayIndex = 1
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_OrderColumn.ColumnName)
            With gridCol
                .HeaderText = "Order"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_ReadOnlyColumn.ColumnName)
            ' Read Only becomes a yes/no combo at 3, directly after Order, and is bound back to
            ' SampleAtt_ReadOnly.
            DataGrid.Columns.Remove(gridCol)
            dgComboBoxCol = New DataGridViewComboBoxColumn
            With dgComboBoxCol
                .ValueType = GetType(DataGridViewComboBoxColumn)
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 3
                .HeaderText = "Read Only"
                .Name = DataTable.SampleAtt_ReadOnlyColumn.ColumnName
                .DataPropertyName = DataTable.SampleAtt_ReadOnlyColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            DataGrid.Columns.Add(dgComboBoxCol)

            gridCol = DataGrid.Columns(DataTable.SampleAtt_Unit_GUIDColumn.ColumnName)
            ' This is the same LU_Unit look-up as the MethodAttribute grid's Unit column. It shows
            ' LU_Unit_Name and stores LU_Unit_GUID into SampleAtt_Unit_GUID.
            DataGrid.Columns.Remove(gridCol)
            dgComboBoxCol = New DataGridViewComboBoxColumn
            With dgComboBoxCol
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 4
                .HeaderText = "Unit"
                .Name = "SampleAtt_Unit_GUID"
                .DataPropertyName = DataTable.SampleAtt_Unit_GUIDColumn.ColumnName
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_NameColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_GUIDColumn.ColumnName
            End With
            DataGrid.Columns.Add(dgComboBoxCol)

            gridCol = DataGrid.Columns(DataTable.SampleAtt_DataType_GUIDColumn.ColumnName)
            DataGrid.Columns.Remove(gridCol)
            dgComboBoxCol = New DataGridViewComboBoxColumn
            With dgComboBoxCol
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 5
                .HeaderText = "Data Type"
                .Name = "SampleAtt_DataType_GUID"
                .DataPropertyName = DataTable.SampleAtt_DataType_GUIDColumn.ColumnName
                ' The items come from LU_DataType. The cell shows the description and stores the
                ' GUID, as in the MethodAttribute grid.
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_DescriptionColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_GUIDColumn.ColumnName
            End With
            DataGrid.Columns.Add(dgComboBoxCol)

            gridCol = DataGrid.Columns(DataTable.SampleAtt_DecimalPlacesColumn.ColumnName)
            With gridCol
                .HeaderText = "Decimal Places"
                .DisplayIndex = 6
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_CalculationColumn.ColumnName)
            With gridCol
                .HeaderText = "Calculation"
                .DisplayIndex = 7
            End With
            gridCol = Nothing


            ' The value and length columns keep their generated columns. They are only retitled
            ' and placed at 8 to 12.
            gridCol = DataGrid.Columns(DataTable.SampleAtt_Value_DefaultColumn.ColumnName)
            With gridCol
                .HeaderText = "Default Value"
                .DisplayIndex = 8
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_Value_MinimumColumn.ColumnName)
            With gridCol
                .HeaderText = "Minimum Value"
                .DisplayIndex = 9
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_Value_MaximumColumn.ColumnName)
            With gridCol
                .HeaderText = "Maximum Value"
                .DisplayIndex = 10
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_Value_LengthColumn.ColumnName)
            With gridCol
                .HeaderText = "Value Length"
                .DisplayIndex = 11
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_DisplayLengthColumn.ColumnName)
            With gridCol

                .HeaderText = "Display Length"
                .DisplayIndex = 12
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_AllowNullColumn.ColumnName)
            ' Allow Null becomes a yes/no combo at 13 over the shared Text/Value table.
            DataGrid.Columns.Remove(gridCol)
            dgComboBoxCol = New DataGridViewComboBoxColumn
            With dgComboBoxCol
                .ValueType = GetType(DataGridViewComboBoxColumn)
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 13
                .HeaderText = "Allow Null"
                .Name = DataTable.SampleAtt_AllowNullColumn.ColumnName
                .DataPropertyName = DataTable.SampleAtt_AllowNullColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            DataGrid.Columns.Add(dgComboBoxCol)

            gridCol = DataGrid.Columns(DataTable.SampleAtt_VisibleColumn.ColumnName)
            ' Visible becomes a yes/no combo at 14 over the shared Text/Value table.
            DataGrid.Columns.Remove(gridCol)
            dgComboBoxCol = New DataGridViewComboBoxColumn
            With dgComboBoxCol
                .ValueType = GetType(DataGridViewComboBoxColumn)
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 14
                .HeaderText = "Visible"
                .Name = DataTable.SampleAtt_VisibleColumn.ColumnName
                .DataPropertyName = DataTable.SampleAtt_VisibleColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            DataGrid.Columns.Add(dgComboBoxCol)

            gridCol = DataGrid.Columns(DataTable.SampleAtt_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 15
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAtt_DataLevel_GUIDColumn.ColumnName)
            DataGrid.Columns.Remove(gridCol)
            dgComboBoxCol = New DataGridViewComboBoxColumn
            With dgComboBoxCol
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 16
                .HeaderText = "Data Level"
                .Name = "SampleAtt_DataLevel_GUID"
                .DataPropertyName = DataTable.SampleAtt_DataLevel_GUIDColumn.ColumnName
                ' Data Level items come from LU_DataLevel. The cell shows the name and stores the
                ' GUID.
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_NameColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_GUIDColumn.ColumnName
            End With
            DataGrid.Columns.Add(dgComboBoxCol)

            gridCol = DataGrid.Columns(DataTable.SampleAtt_LimitToListColumn.ColumnName)
            ' Limit to list comes last, at 17.
            DataGrid.Columns.Remove(gridCol)
            dgComboBoxCol = New DataGridViewComboBoxColumn
            With dgComboBoxCol
                .ValueType = GetType(DataGridViewComboBoxColumn)
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 17
                .HeaderText = "Limit to list"
                .Name = DataTable.SampleAtt_LimitToListColumn.ColumnName
                .DataPropertyName = DataTable.SampleAtt_LimitToListColumn.ColumnName
                .DataSource = My.Application.gbl_YesNotDataTable
                'this is th eingredient
                .DisplayMember = "Text"
                .ValueMember = "Value"
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Resizable = DataGridViewTriState.[False]
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            DataGrid.Columns.Add(dgComboBoxCol)

            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)

        End Try
    End Sub

    ''' <summary>
    ''' SampleAttributeCode grid: it gives the same result as the MethodAttributeCode grid. The keys
    ''' and the parent GUID and ID are hidden, Order is hidden, and Code, Text, Active and
    ''' Description take positions 1 to 4 and are non-sortable. Here Active is placed before Order
    ''' is hidden, but hiding a column does not change any display position.
    ''' </summary>
    Private Shared Sub FormatSampleAttributeCodeGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn

        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.SampleAttributeCodeDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)
        Try

            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode

            gridCol = DataGrid.Columns(DataTable.SampleAttributeCode_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAttributeCode_SampleAttribute_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAttributeCode_SampleAttribute_IDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAttributeCode_CodeColumn.ColumnName)
            With gridCol
                .HeaderText = "Code"
                .DisplayIndex = 1
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAttributeCode_TextColumn.ColumnName)
            With gridCol
                .HeaderText = "Text"
                .DisplayIndex = 2
                .SortMode = DataGridViewColumnSortMode.NotSortable

            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAttributeCode_ActiveColumn.ColumnName)
            With gridCol
                .HeaderText = "Active"
                .DisplayIndex = 3
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAttributeCode_OrderColumn.ColumnName)
            With gridCol
                .HeaderText = "Order"
                ' Order stays hidden although it is given a header text.
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.SampleAttributeCode_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 4
                .SortMode = DataGridViewColumnSortMode.NotSortable

            End With
            gridCol = Nothing
            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)

        End Try
    End Sub


    ''' <summary>
    ''' OrganizationGroup grid: it hides the key, then places Name and Description at 1 and 2. The
    ''' list passed to FreezeColumns stays empty.
    ''' </summary>
    Private Shared Sub FormatOrganizationGroupGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn

        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.OrganizationGroupDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)

        Try

            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup

            gridCol = DataGrid.Columns(DataTable.OrganizationGroup_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.OrganizationGroup_NameColumn.ColumnName)
            With gridCol
                .HeaderText = "Name"
                .DisplayIndex = 1
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.OrganizationGroup_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)

        End Try
    End Sub

    ''' <summary>
    ''' Organization grid: it hides its own key and the parent OrganizationGroup key, then places
    ''' Name and Description at 1 and 2. No look-up shows the group's name.
    ''' </summary>
    Private Shared Sub FormatOrganizationGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn

        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.OrganizationDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)

        Try

            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization


            gridCol = DataGrid.Columns(DataTable.Organization_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            ' The group key stays bound but hidden, so each organization keeps its group value.
            gridCol = DataGrid.Columns(DataTable.Organization_OrganizationGroup_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Organization_NameColumn.ColumnName)
            With gridCol
                .HeaderText = "Name"
                .DisplayIndex = 1
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Organization_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)

        End Try
    End Sub

    ''' <summary>
    ''' Reference_Book grid: it hides the key and orders eight columns from 1 to 8: Short Name,
    ''' Authors, Title, Edition, Publisher Location, Publisher Name, Publication Year, Notes. All of
    ''' them keep their generated columns.
    ''' </summary>
    Private Shared Sub FormatReference_BookGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn

        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.Reference_BookDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)

        Try
            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book
            'make the names more friendly
            gridCol = DataGrid.Columns(DataTable.Book_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Book_ShortNameColumn.ColumnName)
            With gridCol
                .HeaderText = "Short Name"
                .DisplayIndex = 1
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Book_AuthorsColumn.ColumnName)
            With gridCol
                .HeaderText = "Authors"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Book_TitleColumn.ColumnName)
            With gridCol
                .HeaderText = "Title"
                .DisplayIndex = 3
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Book_EditionColumn.ColumnName)
            With gridCol
                .HeaderText = "Edition"
                .DisplayIndex = 4
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Book_PublisherLocationColumn.ColumnName)
            With gridCol
                .HeaderText = "Publisher Location"
                .DisplayIndex = 5
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Book_PublisherNameColumn.ColumnName)
            With gridCol
                .HeaderText = "Publisher Name"
                .DisplayIndex = 6
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Book_PublicationYearColumn.ColumnName)
            With gridCol
                .HeaderText = "Publication Year"
                .DisplayIndex = 7
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Book_NotesColumn.ColumnName)
            With gridCol
                .HeaderText = "Notes"
                .DisplayIndex = 8
            End With
            gridCol = Nothing

            'Wrap up

            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)

        End Try
    End Sub

    ''' <summary>
    ''' Reference_Journal grid: it hides the key and orders eight columns from 1 to 8. Article Title
    ''' comes before the journal's own title, and the two are kept apart by the header Journal
    ''' Title. All of them keep their generated columns.
    ''' </summary>
    Private Shared Sub FormatReference_JournalGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn

        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.Reference_JournalDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)

        Try

            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal
            'make the names more friendly
            gridCol = DataGrid.Columns(DataTable.Journal_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Journal_ShortNameColumn.ColumnName)
            With gridCol
                .HeaderText = "Short Name"
                .DisplayIndex = 1
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Journal_AuthorsColumn.ColumnName)
            With gridCol
                .HeaderText = "Authors"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Journal_ArticleTitleColumn.ColumnName)
            With gridCol
                .HeaderText = "Article Title"
                .DisplayIndex = 3
            End With
            gridCol = Nothing

            ' Journal_Title is the title of the journal itself, which is why its header reads
            ' Journal Title rather than Title.
            gridCol = DataGrid.Columns(DataTable.Journal_TitleColumn.ColumnName)
            With gridCol
                .HeaderText = "Journal Title"
                .DisplayIndex = 4
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Journal_PublicationDateColumn.ColumnName)
            With gridCol
                .HeaderText = "Publication Date"
                .DisplayIndex = 5
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Journal_VolumeNumberColumn.ColumnName)
            With gridCol
                .HeaderText = "Volume"
                .DisplayIndex = 6
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Journal_PagesColumn.ColumnName)
            With gridCol
                .HeaderText = "Pages"
                .DisplayIndex = 7
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.Journal_NotesColumn.ColumnName)
            With gridCol
                .HeaderText = "Notes"
                .DisplayIndex = 8
            End With
            gridCol = Nothing

            'Wrap up

            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)

        End Try
    End Sub

    ''' <summary>
    ''' Reference_WebSite grid: it hides the key and orders eight columns from 1 to 8. The URL stays
    ''' a generated column rather than a link column, and Date Viewed and Date are two separate data
    ''' columns.
    ''' </summary>
    Private Shared Sub FormatReference_WebSiteGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn

        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.Reference_WebSiteDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)

        Try

            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite
            'make the names more friendly
            gridCol = DataGrid.Columns(DataTable.WebSite_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.WebSite_ShortNameColumn.ColumnName)
            With gridCol
                .HeaderText = "Short Name"
                .DisplayIndex = 1
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.WebSite_NameColumn.ColumnName)
            With gridCol
                .HeaderText = "Name"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.WebSite_OrganizationColumn.ColumnName)
            With gridCol
                .HeaderText = "Organization"
                .DisplayIndex = 3
            End With
            gridCol = Nothing

            ' Date Viewed sits at 4 and the separate Date column at 7, with URL and Authors
            ' between them.
            gridCol = DataGrid.Columns(DataTable.WebSite_DateViewedColumn.ColumnName)
            With gridCol
                .HeaderText = "Date Viewed"
                .DisplayIndex = 4
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.WebSite_URLColumn.ColumnName)
            With gridCol
                .HeaderText = "URL"
                .DisplayIndex = 5
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.WebSite_AuthorsColumn.ColumnName)
            With gridCol
                .HeaderText = "Authors"
                .DisplayIndex = 6
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.WebSite_DateColumn.ColumnName)
            With gridCol
                .HeaderText = "Date"
                .DisplayIndex = 7
            End With

            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.WebSite_NotesColumn.ColumnName)
            With gridCol
                .HeaderText = "Notes"
                .DisplayIndex = 8
            End With
            gridCol = Nothing

            'Wrap up

            FreezeColumns(DataGrid, lstFrozenColumns)

        Catch ex As Exception

            LogExceptionInFunction(ex, False)

        End Try
    End Sub
    ''' <summary>
    ''' MethodVersion grid: it mirrors the ProtocolVersion grid against the Method table. The parent
    ''' Method key becomes a combo that shows method names and writes the chosen method's GUID, so a
    ''' version can be moved to another method. Version Creation and Description follow at 1 and 2,
    ''' and the version and Family keys are hidden. FreezeColumns is not called.
    ''' </summary>
    Private Shared Sub FormatMethodVersionGrid(ByRef DataGrid As DataGridView)

        Dim gridCol As DataGridViewColumn
        Dim DataTable As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodVersionDataTable
        Dim lstFrozenColumns As New System.Collections.Generic.List(Of DataGridViewColumn)


        Try
            DataTable = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion

            'remove the methodversion_method_guid column and replace with a combobox column to display the method name and selection
            '    but bind it to the methodversion_method_guid so that you can change the versions method
            DataGrid.Columns.Remove(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_Method_GUIDColumn.ColumnName)
            Dim combobox_Column As New DataGridViewComboBoxColumn()
            With combobox_Column
                .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                .DisplayIndex = 0
                .HeaderText = "Method"
                .Name = "MethodVersion_Method_GUID"
                .DataPropertyName = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_Method_GUIDColumn.ColumnName
                ' The items are the Method table of the same data instance. ShowLookupText
                ' searches these rows to show a method name for each stored GUID, and shows the
                ' raw GUID when no method matches.
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.Method_NameColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.Method_GUIDColumn.ColumnName
            End With
            DataGrid.Columns.Add(combobox_Column)


            gridCol = DataGrid.Columns(DataTable.MethodVersion_TimeStampColumn.ColumnName)
            With gridCol
                .HeaderText = "Version Creation"
                .DisplayIndex = 1
            End With

            gridCol = Nothing
            gridCol = DataGrid.Columns(DataTable.MethodVersion_DescriptionColumn.ColumnName)
            With gridCol
                .HeaderText = "Description"
                .DisplayIndex = 2
            End With
            gridCol = Nothing

            ' The version key and Family key stay bound but hidden, matching the ProtocolVersion
            ' grid.
            gridCol = DataGrid.Columns(DataTable.MethodVersion_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

            gridCol = DataGrid.Columns(DataTable.MethodVersion_Family_GUIDColumn.ColumnName)
            With gridCol
                .Visible = False
            End With
            gridCol = Nothing

        Catch ex As Exception

            ' Logging here ends the routine. Any columns already replaced or hidden stay that way,
            ' and FormatGrid returns normally.
            LogExceptionInFunction(ex, False)

        End Try
    End Sub
End Class
End Namespace
