Imports System.IO
Imports System.Linq
Imports System.Data.SqlServerCe
Imports Renvaren.Controls.DetailView

''' <summary>
''' The PDA's jobs on a unit imported by 001, driven through Form1, DataEntry and the method tabs
''' as a user drives them (menu Edit, Save, Delete, Cancel; tabs Setup, Enter Data, View Data).
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Sets one combo in the top detail view by its item name, then pumps so that the change
    ''' handler fills the next list before the caller moves on. The text must match an entry already
    ''' in that combo's list.
    ''' </summary>
    Private Shared Sub Pick(ByVal entry As DataEntry, ByVal list As String, ByVal text As String)
        CType(entry.detailViewProjectMethodMonitoring.Items.Item(list), ItemComboBox).Text = text
        TestUnit.Pump()
    End Sub

    ''' <summary>Opens Data Entry on the unit and cascades Project Unit, Macro Plot, Sample Event, Protocol.</summary>
    Friend Shared Function OpenProtocol(ByVal unit As TestUnit, ByVal protocol As String) As DataEntry
        ' Gets the connection from a Form1 so the unit's database opens the way the start screen
        ' opens it. The picks must run in this order, because each pick fills the list the next
        ' pick reads. Sample Event is formatted with ToShortDateString so it matches the text the
        ' combo shows under the current culture.
        Dim entry As New DataEntry(New Form1().getSQLConnection(unit.SdfPath))
        entry.Show()
        TestUnit.Pump()
        Pick(entry, "Project Unit", "Demo Project Unit")
        Pick(entry, "Macro Plot", "Plot 1")
        Pick(entry, "Sample Event", New Date(2026, 6, 15).ToShortDateString())
        Pick(entry, "Protocol", protocol)
        Return entry
    End Function

    ''' <summary>
    ''' Selecting the page and pumping lets the tab change run before the page's first control is
    ''' returned. The cast throws if that control is not a SingleMethodDataEntry, as on the CBI tab.
    ''' </summary>
    Friend Shared Function MethodTab(ByVal entry As DataEntry, ByVal name As String) As SingleMethodDataEntry
        entry.tabMethods.SelectedTab = entry.tabMethods.TabPages(name)
        TestUnit.Pump()
        Return CType(entry.tabMethods.TabPages(name).Controls(0), SingleMethodDataEntry)
    End Function

    ''' <summary>
    ''' The currency manager's Current is the record the detail view is editing. Writing to the
    ''' returned DataRowView changes the bound row directly, without going through the editors.
    ''' </summary>
    Private Shared Function Current(ByVal view As DetailView) As DataRowView
        Return CType(view.BindingContext(view.DataSource).Current, DataRowView)
    End Function

    ' What a tap on the first grid row does.
    Private Shared Sub SelectFirstRow(ByVal grid As Control)
        ' The grid control holds its DataGridView as its first child. Only a visible cell can be
        ' made current, so the first visible cell of row 0 is chosen; that moves the grid's
        ' current row to the first record.
        Dim inner As DataGridView = CType(grid.Controls(0), DataGridView)
        inner.CurrentCell = inner.Rows(0).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        TestUnit.Pump()
    End Sub

    ''' <summary>
    ''' The Enabled check fails with the item's index instead of letting a disabled item ignore the
    ''' click. The tests use index 0 for Edit, 1 for Save, 2 for Delete and 3 for Cancel.
    ''' </summary>
    Private Shared Sub Click(ByVal entry As DataEntry, ByVal index As Integer)
        Assert.True(entry.MainMenu.MenuItems(index).Enabled, "menu item " & index)
        entry.MainMenu.MenuItems(index).PerformClick()
        TestUnit.Pump()
    End Sub

    ' An entry for one of DataEntry's lists, as Load and the change handlers make them.
    Private Shared Function ListEntry(ByVal text As String, ByVal row As DataRow) As Object
        ' DisplayItem is a non-public type nested in DataEntry, so it is reached by reflection and
        ' built with the (text, row) arguments. CreateInstance throws if no constructor takes
        ' those two arguments.
        Return Activator.CreateInstance(GetType(DataEntry).GetNestedType("DisplayItem", Reflection.BindingFlags.NonPublic), text, row)
    End Function

    ''' <summary>
    ''' On the start screen the new unit is listed with its description in the second column.
    ''' Selecting it fills the name and version boxes, and Data Entry opens it without raising any
    ''' message.
    ''' </summary>
    <Fact>
    Public Sub ListsUnitsWithVersionAndSelectsOne()
        Using unit As New TestUnit(), start As New Form1()
            start.Show()
            TestUnit.Pump()
            ' Single fails unless the new unit's name appears exactly once in the list.
            Dim item As ListViewItem = start.lstAdministrativeUnits.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = unit.Name)
            Assert.Equal("Sample unit for trying the PDA", item.SubItems(1).Text)
            item.Selected = True
            TestUnit.Pump()
            Assert.Equal(unit.Name, start.txtAdminUnit.Text)
            Assert.Equal("1.02.00.00", start.txtAdminUnitVersion.Text)
            ' Data Entry passes the version check and opens the unit; the timer closes the dialog.
            Dim opened As DataEntry = Nothing
            ' PerformClick does not return while the Data Entry dialog is open, so the timer is
            ' started before the click. Its tick runs inside the dialog's loop, keeps the form for
            ' the later asserts and closes it.
            Using closer As New Timer With {.Interval = 100}
                AddHandler closer.Tick, Sub()
                                            opened = Application.OpenForms.OfType(Of DataEntry)().FirstOrDefault()
                                            If opened IsNot Nothing Then opened.Close()
                                        End Sub
                closer.Start()
                start.btnDataEntry.PerformClick()
            End Using
            ' The combo is read after the form has closed. It lists only the unit's one project
            ' unit.
            Assert.Equal(1, CType(opened.detailViewProjectMethodMonitoring.Items.Item("Project Unit"), ItemComboBox).Items.Count)
            Assert.Empty(unit.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' With Schema_Version nulled, the unit is still listed and selectable and its version box is
    ''' empty. The Data Entry button then shows exactly one mismatch message, which the TestUnit
    ''' watcher records.
    ''' </summary>
    <Fact>
    Public Sub UnitWithANullVersionIsSelectedButRefused()
        Using unit As New TestUnit(), start As New Form1()
            Using conn As SqlCeConnection = start.getSQLConnection(unit.SdfPath)
                conn.Open()
                ' Call runs the command on a new object in one statement. The Using closes the
                ' connection before Form1 reads the database.
                Call New SqlCeCommand("UPDATE Schema_Version SET Schema_Version = NULL", conn).ExecuteNonQuery()
            End Using
            start.Show()
            TestUnit.Pump()
            start.lstAdministrativeUnits.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = unit.Name).Selected = True
            TestUnit.Pump()
            Assert.Equal(unit.Name, start.txtAdminUnit.Text)
            Assert.Equal("", start.txtAdminUnitVersion.Text)
            ' No closing timer is needed here, because the version check stops before Data Entry
            ' opens.
            start.btnDataEntry.PerformClick()
            Assert.Equal({"The versions of the database and the PDA software don't match, please either reinstall the PDA or get a new database."}, unit.Messages.ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' Demo Protocol gives one tab per method, in the order Trees then Site. Picking CBI replaces
    ''' both with a single page that hosts a CBIDattaEntry.
    ''' </summary>
    <Fact>
    Public Sub CascadeOpensOneTabPerMethodOrTheCbiTab()
        Using unit As New TestUnit()
            Dim entry As DataEntry = OpenProtocol(unit, "Demo Protocol")
            Assert.Equal({"Trees", "Site"}, entry.tabMethods.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
            Pick(entry, "Protocol", "CBI")
            Assert.Equal("CBI", entry.tabMethods.TabPages.Cast(Of TabPage)().Single().Text)
            Assert.IsType(Of CBIDattaEntry)(entry.tabMethods.TabPages(0).Controls(0))
            entry.Close()
            Assert.Empty(unit.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' Walks one Trees record through every menu action, and checks each step against the saved
    ''' files rather than the in-memory tables.
    ''' </summary>
    <Fact>
    Public Sub EnterSaveReloadEditCancelAndDeleteARecord()
        Using unit As New TestUnit()
            Dim entry As DataEntry = OpenProtocol(unit, "Demo Protocol")
            Dim trees As SingleMethodDataEntry = MethodTab(entry, "Trees")
            ' Index 1 is Enter Data, which binds a new record to the detail views.
            trees.TabControl1.SelectedIndex = 1
            TestUnit.Pump()
            Dim row As DataRowView = Current(trees.DetailViewAttributeDataEntry)
            ' _DataSet is DataEntry's private dataset. Species is stored as the LocalSpecies GUID,
            ' not as its symbol.
            Dim ds As PELTALINDataSet = TestUnit.Field(Of PELTALINDataSet)(entry, "_DataSet")
            Dim abco As Guid = ds.LocalSpecies.Rows.Cast(Of PELTALINDataSet.LocalSpeciesRow)().Single(Function(s) s.LocalSpecies_Symbol = "ABCO").LocalSpecies_GUID
            row("Species") = abco
            row("Status") = "L"
            row("Height") = 12.5
            Click(entry, 1)
            Assert.Empty(unit.Messages)
            ' Saved with the calculation (Height x 2), and a blank row follows for the next entry.
            Dim treesGuid As Guid = ds.Method.Rows.Cast(Of PELTALINDataSet.MethodRow)().Single(Function(m) m.Method_Name = "Trees").Method_GUID
            ' Save writes each method's records to the unit's entry folder, in files named by the
            ' method GUID with an _Attribute suffix (and _Sample, as the next test reads).
            Assert.True(File.Exists(unit.EntryFolder & "/" & treesGuid.ToString() & "_Attribute"))
            ' Cancel drops the blank row that follows the save, so View Data holds only the saved
            ' record.
            Click(entry, 3)
            trees.TabControl1.SelectedIndex = 2
            TestUnit.Pump()
            ' A fresh MethodEntryDetails with no owner form reads the saved files back. That way
            ' these asserts see what was written, and Twice shows 25.0 from a Height of 12.5.
            Dim reloaded As New MethodEntryDetails(Nothing, ds, ds.Method.FindByMethod_GUID(treesGuid), ds.SampleEvent(0))
            Assert.Equal(1, reloaded.MethodAttributeDataView.Count)
            Assert.Equal(abco, reloaded.MethodAttributeDataView(0)("Species"))
            Assert.Equal(25.0, reloaded.MethodAttributeDataView(0)("Twice"))
            Assert.Equal(True, reloaded.SampleAttributeDataView(0)("Visited"))
            ' The View Data grid shows the one saved record.
            Assert.Equal(1, trees.SmartGridMethodAttributes.Rows.Count)

            ' Edit, then Cancel: the saved value comes back.
            Click(entry, 0)
            ' The edit goes through the bound row. Cancel must then put back the saved 12.5 in the
            ' form's own _MethodDetails.
            Current(trees.DetailViewAttributeDataEntry)("Height") = 40.0
            Click(entry, 3)
            Dim details As MethodEntryDetails = TestUnit.Field(Of MethodEntryDetails)(trees, "_MethodDetails")
            Assert.Equal(12.5, details.MethodAttributeDataView(0)("Height"))

            ' Edit from View Data, then Delete: the row leaves the saved file.
            trees.TabControl1.SelectedIndex = 2
            TestUnit.Pump()
            ' Selecting the first row on View Data is what gives Edit a record to load. Delete
            ' then rewrites the file without that record, so a fresh reload finds none.
            SelectFirstRow(trees.SmartGridMethodAttributes)
            Click(entry, 0)
            Click(entry, 2)
            Dim afterDelete As New MethodEntryDetails(Nothing, ds, ds.Method.FindByMethod_GUID(treesGuid), ds.SampleEvent(0))
            Assert.Equal(0, afterDelete.MethodAttributeDataView.Count)
            entry.Close()
            Assert.Empty(unit.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' A sample value typed before the first record is saved lands in one sample row, and the
    ''' attribute row points to that row through its SampleRow GUID.
    ''' </summary>
    <Fact>
    Public Sub FirstRecordKeepsItsSampleValuesInOneSampleRow()
        Using unit As New TestUnit()
            Dim entry As DataEntry = OpenProtocol(unit, "Demo Protocol")
            Dim trees As SingleMethodDataEntry = MethodTab(entry, "Trees")
            trees.TabControl1.SelectedIndex = 1
            TestUnit.Pump()
            Current(trees.DetailViewSampleDataEntry)("Crew") = "Ann and Bo"
            Dim ds As PELTALINDataSet = TestUnit.Field(Of PELTALINDataSet)(entry, "_DataSet")
            Current(trees.DetailViewAttributeDataEntry)("Species") = ds.LocalSpecies.Rows.Cast(Of PELTALINDataSet.LocalSpeciesRow)().Single(Function(s) s.LocalSpecies_Symbol = "PIPO").LocalSpecies_GUID
            Click(entry, 1)
            ' The path is built from the GUID in the form's own method row, so it names the same
            ' files Save wrote.
            Dim method As String = unit.EntryFolder & "/" & TestUnit.Field(Of MethodEntryDetails)(trees, "_MethodDetails").MethodRow.Method_GUID.ToString()
            Dim sample As New DataTable(), records As New DataTable()
            sample.ReadXml(method & "_Sample")
            records.ReadXml(method & "_Attribute")
            ' Single also checks that saving made no second sample row.
            Assert.Equal("Ann and Bo", sample.Rows.Cast(Of DataRow)().Single()("Crew"))
            Assert.Equal(sample.Rows(0)("SampleData_SampleRow_GUID"), records.Rows(0)("AttributeData_SampleRow_GUID"))
            entry.Close()
            Assert.Empty(unit.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' The species combo is followed by its Match box and then the next item.
    ''' </summary>
    <Fact>
    Public Sub SpeciesChosenInTheComboSurvivesAnUntouchedMatchBox()
        Using unit As New TestUnit()
            Dim entry As DataEntry = OpenProtocol(unit, "Demo Protocol")
            Dim trees As SingleMethodDataEntry = MethodTab(entry, "Trees")
            trees.TabControl1.SelectedIndex = 1
            TestUnit.Pump()
            Dim items As ItemCollection = trees.DetailViewAttributeDataEntry.Items
            Dim species As Item = items.Cast(Of Item)().Single(Function(i) i.DataMember = "Species")
            species.Text = "PIPO"
            ' Focus passes from the combo through the empty Match box to the next item.
            For i As Integer = 0 To 2
                ' Editor is a non-public field of each Item that holds its control. Focusing the
                ' combo, then the empty Match box, then the next item imitates tabbing past the
                ' Match box, which must not clear the chosen PIPO.
                TestUnit.Field(Of Control)(items(items.IndexOf(species) + i), "Editor").Focus()
                TestUnit.Pump()
            Next
            Assert.Equal("PIPO", species.Text)
            ' A typed prefix still picks the first matching symbol.
            TestUnit.Field(Of Control)(items(items.IndexOf(species) + 1), "Editor").Focus()
            ' On leaving the Match box, the prefix AR is matched against the species symbols. The
            ' first match, ARTR, is written into the combo.
            items(items.IndexOf(species) + 1).Text = "AR"
            TestUnit.Field(Of Control)(items(items.IndexOf(species) + 2), "Editor").Focus()
            TestUnit.Pump()
            Assert.Equal("ARTR", species.Text)
            ' Cancel discards the unsaved record so that closing the form raises no prompt.
            Click(entry, 3)
            entry.Close()
            Assert.Empty(unit.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' A Height of 150 is over the maximum of 100, and Species is left null. Save shows one
    ''' message, marks both columns and writes nothing, so the entry folder is never created.
    ''' </summary>
    <Fact>
    Public Sub SaveWithAnErrorIsRefusedAndMarksTheValue()
        Using unit As New TestUnit()
            Dim entry As DataEntry = OpenProtocol(unit, "Demo Protocol")
            Dim trees As SingleMethodDataEntry = MethodTab(entry, "Trees")
            trees.TabControl1.SelectedIndex = 1
            TestUnit.Pump()
            Dim row As DataRowView = Current(trees.DetailViewAttributeDataEntry)
            row("Height") = 150.0
            Click(entry, 1)
            Assert.Equal({"You have errors, please fix them before continuing."}, unit.Messages.ToArray())
            Assert.Equal("Maximum value of this column is: 100", row.Row.GetColumnError("Height"))
            Assert.Equal("Null Values Not Allowed", row.Row.GetColumnError("Species"))
            Assert.False(Directory.Exists(unit.EntryFolder))
            ' The record is still pending: picking another project unit warns once and keeps the unit.
            Dim units As ItemComboBox = CType(entry.detailViewProjectMethodMonitoring.Items.Item("Project Unit"), ItemComboBox)
            ' The second combo entry reuses the existing ProjectUnit row, which gives the combo
            ' something to switch to. Messages are cleared first so that only the pending-change
            ' warning is counted.
            units.Add(ListEntry("Other Unit", TestUnit.Field(Of PELTALINDataSet)(entry, "_DataSet").ProjectUnit(0)))
            unit.Messages.Clear()
            Pick(entry, "Project Unit", "Other Unit")
            Assert.Equal({"You have pending changes in your active method" & vbCrLf & "Save or Cancel them before continuing"}, unit.Messages.ToArray())
            ' After the warning the combo goes back to the original project unit.
            Assert.Equal("Demo Project Unit", units.Text)
            Click(entry, 3)
            entry.Close()
        End Using
    End Sub

    ''' <summary>
    ''' _CBIA, _CBIB and _CBIF are the CBI control's private details for sections A, B and F, read
    ''' through reflection.
    ''' </summary>
    <Fact>
    Public Sub CbiSavesAllSevenSectionsWithTheCrossSectionCalculation()
        Using unit As New TestUnit()
            Dim entry As DataEntry = OpenProtocol(unit, "CBI")
            Dim cbi As CBIDattaEntry = CType(entry.tabMethods.TabPages(0).Controls(0), CBIDattaEntry)
            cbi.TabControl1.SelectedIndex = 1
            TestUnit.Pump()
            Dim a As MethodEntryDetails = TestUnit.Field(Of MethodEntryDetails)(cbi, "_CBIA")
            Dim b As MethodEntryDetails = TestUnit.Field(Of MethodEntryDetails)(cbi, "_CBIB")
            Dim f As MethodEntryDetails = TestUnit.Field(Of MethodEntryDetails)(cbi, "_CBIF")
            ' Leaving for View Data and answering No to the save prompt drops the unsaved record.
            a.MethodAttributeDataView(0)("AScore") = 9.0
            ' Answer sets the watcher's reply to Yes/No boxes. Leaving Enter Data with a pending
            ' record prompts once, and No empties section A's table.
            unit.Answer = MsgBoxResult.No
            cbi.TabControl1.SelectedIndex = 2
            TestUnit.Pump()
            Assert.Equal({"Would you like to Save This Record?"}, unit.Messages.ToArray())
            Assert.Equal(0, a.MethodAttributeDataTable.Rows.Count)
            unit.Messages.Clear()
            ' Yes is put back for any later prompt. Returning to Enter Data starts a new record in
            ' every section.
            unit.Answer = MsgBoxResult.Yes
            cbi.TabControl1.SelectedIndex = 1
            TestUnit.Pump()
            a.MethodAttributeDataView(0)("AScore") = 1.5
            b.MethodAttributeDataView(0)("BScore") = 2.0
            Click(entry, 1)
            Assert.Empty(unit.Messages)
            ' Fourteen files are seven sections, each saved as a _Sample and an _Attribute file.
            Assert.Equal(14, Directory.GetFiles(unit.EntryFolder).Length)
            Dim ds As PELTALINDataSet = TestUnit.Field(Of PELTALINDataSet)(entry, "_DataSet")
            Dim reloaded As New MethodEntryDetails(Nothing, ds, f.MethodRow, ds.SampleEvent(0))
            ' FTotal of 3.5 is the 1.5 entered in section A plus the 2.0 entered in section B,
            ' read back from the saved files.
            Assert.Equal(3.5, reloaded.MethodAttributeDataView(0)("FTotal"))
            entry.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Runs PDAIO with an _OUT name after the Site save. The output is XML for a DataSet under
    ''' Root/Temp, with tables named by method GUID plus _Attribute or _Sample.
    ''' </summary>
    <Fact>
    Public Sub ExportCarriesTheSavedRecord()
        Using unit As New TestUnit()
            Dim entry As DataEntry = OpenProtocol(unit, "Demo Protocol")
            Dim site As SingleMethodDataEntry = MethodTab(entry, "Site")
            site.TabControl1.SelectedIndex = 1
            TestUnit.Pump()
            Current(site.DetailViewAttributeDataEntry)("Slope") = 30.0
            Current(site.DetailViewAttributeDataEntry)("Aspect") = "N"
            Click(entry, 1)
            entry.Close()
            Assert.Empty(unit.Messages)
            unit.RunPDAIO(unit.Name & "_OUT")
            Dim out As New DataSet()
            out.ReadXml(TestUnit.Root & "/Temp/" & unit.Name & "_OUT")
            Dim siteGuid As Guid = TestUnit.Field(Of MethodEntryDetails)(site, "_MethodDetails").MethodRow.Method_GUID
            Dim saved As DataTable = out.Tables(siteGuid.ToString() & "_Attribute")
            Assert.Equal(30.0, saved.Rows(0)("Slope"))
            Assert.Equal("N", saved.Rows(0)("Aspect"))
            Assert.Equal(True, out.Tables(siteGuid.ToString() & "_Sample").Rows(0)("Visited"))
        End Using
    End Sub
    ''' <summary>
    ''' The Yes, No and Null choices of the Tagged combo write True, False and DBNull.Value to the
    ''' bound row.
    ''' </summary>
    <Fact>
    Public Sub YesNoNullChoicesStoreTrueFalseAndNull()
        Using unit As New TestUnit(), start As New Form1()
            ' Crew is made a Local Plant sample attribute: its combo lists species symbols and stores the GUID.
            Using conn As SqlCeConnection = start.getSQLConnection(unit.SdfPath)
                conn.Open()
                ' This runs before OpenProtocol so that Data Entry loads the changed attribute
                ' type.
                Call New SqlCeCommand("UPDATE SampleAttribute SET SampleAtt_DataType_GUID = '80859f74-8b8d-4d47-9110-bf154e06f5f1' WHERE SampleAtt_FieldName = 'Crew'", conn).ExecuteNonQuery()
            End Using
            Dim entry As DataEntry = OpenProtocol(unit, "Demo Protocol")
            Dim trees As SingleMethodDataEntry = MethodTab(entry, "Trees")
            trees.TabControl1.SelectedIndex = 1
            TestUnit.Pump()
            Dim tagged As ItemComboBox = trees.DetailViewAttributeDataEntry.Items.Cast(Of Item)().OfType(Of ItemComboBox)().Single(Function(i) i.DataMember = "Tagged")
            Dim row As DataRowView = Current(trees.DetailViewAttributeDataEntry)
            ' Each choice is set by its text and then pumped, so the combo's handler writes to the
            ' row before the compare. Null must become DBNull.Value, not Nothing.
            For Each choice As KeyValuePair(Of String, Object) In {New KeyValuePair(Of String, Object)("Yes", True), New KeyValuePair(Of String, Object)("No", False), New KeyValuePair(Of String, Object)("Null", DBNull.Value)}
                tagged.Text = choice.Key
                TestUnit.Pump()
                Assert.Equal(choice.Value, row("Tagged"))
            Next
            Dim crew As ItemComboBox = trees.DetailViewSampleDataEntry.Items.Cast(Of Item)().OfType(Of ItemComboBox)().Single(Function(i) i.DataMember = "Crew")
            crew.Text = "ABCO"
            TestUnit.Pump()
            Dim ds As PELTALINDataSet = TestUnit.Field(Of PELTALINDataSet)(entry, "_DataSet")
            Assert.Equal(ds.LocalSpecies.Rows.Cast(Of PELTALINDataSet.LocalSpeciesRow)().Single(Function(s) s.LocalSpecies_Symbol = "ABCO").LocalSpecies_GUID, Current(trees.DetailViewSampleDataEntry)("Crew"))
            Click(entry, 3)
            entry.Close()
            Assert.Empty(unit.Messages)
        End Using
    End Sub
End Class
