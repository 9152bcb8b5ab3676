Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ProtocolManager.PMElements
Imports PELTALIN.ProtocolManager.PMForms
Imports PELTALIN.ProtocolManager.PMControls.OrganizationControls
Imports App = PELTALIN.ProtocolManager.My.MyProject
Imports MB = PELTALIN.ProtocolManager.PMForms.Method.Method_Builder

''' <summary>
''' Versions, the organization filters of the Methods and Protocols tabs, the dataset errors view,
''' Help ▸ Open Log File and the Program/Project/Protocol and Organization reports, through 004's
''' own element code, menus and dialogs.
''' </summary>
<Collection("Dialogs")>
Public Class ReportAndToolTests
    Implements IClassFixture(Of PMDatabase)

    ''' <summary>
    ''' Tests version rows, the organization filters of the Methods and Protocols tabs, the dataset
    ''' errors view, opening the log file, and the Program/Project/Protocol and Organization
    ''' reports. Most tests use the shared database fixture; the filter test and the three-program
    ''' report open their own database because their assertions depend on every item in the trees.
    ''' Each report test opens the report form from the main window's menu, checks tree nodes,
    ''' generates the report, and hands a temporary file name to the save step. It then searches the
    ''' written RTF text, and deletes the file in a Finally block.
    ''' </summary>
    Private ReadOnly db As PMDatabase

    ''' <summary>
    ''' xUnit passes the same fixture instance to every test in this class.
    ''' </summary>
    Public Sub New(ByVal fixture As PMDatabase)
        db = fixture
    End Sub

    ''' <summary> A fresh file name in the temp folder; the caller deletes it. </summary>
    Private Shared Function TempFile() As String
        ' The "N" format gives the GUID as 32 digits without dashes, so each call yields a
        ' distinct name.
        Return IO.Path.Combine(IO.Path.GetTempPath, "pmreport_" & Guid.NewGuid.ToString("N") & ".rtf")
    End Function

    <Fact>
    Public Sub Versions_NewMethodAndProtocolGetOne_DuplicateStaysInFamily()
        db.Connect()
        Dim m As Guid = Run(Function() Method.NewMethod(), Build("Ver Meth"), Version("first"))
        Dim p As Guid = Run(Function() Protocol.NewProtocol(), Build("Ver Proto"), Version("first"))
        ' Duplicating confirms with OK and then describes the copy's version as "copy".
        Dim mc As Guid = Run(Function() Method.DuplicateMethod(m), Sub(f) Click(f, "btnOK"), Version("copy"))
        Dim pc As Guid = Run(Function() Protocol.DuplicateProtocol(p), Sub(f) Click(f, "btnOK"), Version("copy"))
        Dim saved As PMDataSet = db.Connect().DataSet
        Dim mv As PMDataSet.MethodVersionRow = saved.Method.FindByMethod_GUID(m).GetMethodVersionRows.Single
        Dim pv As PMDataSet.ProtocolVersionRow = saved.Protocol.FindByProtocol_GUID(p).GetProtocolVersionRows.Single
        ' A new item's version family is its own GUID: the version row of method m holds "first"
        ' and m itself.
        Assert.Equal({"first", m.ToString}, {mv.MethodVersion_Description, mv.MethodVersion_Family_GUID.ToString})
        Assert.Equal({"first", p.ToString}, {pv.ProtocolVersion_Description, pv.ProtocolVersion_Family_GUID.ToString})
        ' The copy's version names m as its family, not mc, so the duplicate stays in the
        ' original's family.
        Assert.Equal(m, saved.Method.FindByMethod_GUID(mc).GetMethodVersionRows.Single.MethodVersion_Family_GUID)
        Assert.Equal(p, saved.Protocol.FindByProtocol_GUID(pc).GetProtocolVersionRows.Single.ProtocolVersion_Family_GUID)
    End Sub

    ''' <summary>
    ''' On one tab: ticks the group in its Filters menu, turns Filter on and picks the organization,
    ''' then turns Filter off; the names the tree shows after each step.
    ''' </summary>
    Private Shared Function FilterSteps(ByVal filters As TD.SandBar.DropDownMenuItem, ByVal filter As TD.SandBar.ButtonItem, ByVal bar As FilterBar, ByVal tree As TreeView, ByVal org As Guid) As String()
        ' Names are sorted before joining, so the result does not depend on tree order, for
        ' example "In Meth | Out Meth".
        Dim names As Func(Of String) = Function() String.Join(" | ", tree.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).OrderBy(Function(s) s).ToArray)
        ' The group item is found by the hard-coded name "Region", which is the group the filter
        ' test creates.
        Activate(filters.Items.Single(Function(i) i.Text = "Region"))
        Activate(filter)
        ' The filter bar's first control is taken to be the organization list, and setting its
        ' selection filters the tree.
        CType(bar.Controls(0), OrganizationList).SelectedOrganization_GUID = org
        Dim filtered As String = names()
        ' A second activation turns Filter off again.
        Activate(filter)
        Return {filtered, names()}
    End Function

    <Fact>
    Public Sub Filters_MethodsAndProtocolsTabs_OrganizationNarrows_FilterOffRestores()
        Using own As New PMDatabase
            own.Connect()
            Dim grp As Guid = Run(Function() OrganizationGroup.NewOrganizationGroup(), Build("Region"))
            Dim org As Guid = Run(Function() Organization.NewOrganizationSuggestOrganizationGroup(grp), Build("North"))
            Run(Function() Method.NewMethod(), Build("In Meth", Sub(f)
                                                                    ' The Organizations tab is shown and DoEvents runs
                                                                    ' pending messages before the organization selector
                                                                    ' is used.
                                                                    CType(f, MB).tbcMethodProperties.SelectedTab = CType(f, MB).tabOrganizations
                                                                    Application.DoEvents()
                                                                    ' Index 1 links "In Meth" to an organization; "Out
                                                                    ' Meth" gets none.
                                                                    Find(Of ComboBox)(CType(f, MB).pmcOrganizationSelector, "cboOrganizationSample1").SelectedIndex = 1
                                                                End Sub), Version("v1"))
            Run(Function() Method.NewMethod(), Build("Out Meth"), Version("v1"))
            For Each name As String In {"In", "Out"}
                Dim p As Guid = Run(Function() Protocol.NewProtocol(), Build(name & " Proto"), Version("v1"))
                ' Each protocol holds its like-named method, so only "In Proto" reaches North
                ' through "In Meth".
                Run(Function() Protocol.EditMethodsInProtocol(p), Tick(name & " Meth"))
            Next
            Using main As New ProtocolManagerBase
                main.Show()
                Dim mm = main.pmcMethodManager1
                ' The first name list is the filtered tree; the second, after Filter is off, shows
                ' both again.
                Assert.Equal({"In Meth", "In Meth | Out Meth"}, FilterSteps(mm.mndFilters, mm.mnbFilter, mm.MethodFilterBar, mm.trvMethods, org))
                Dim pm = main.pmcProtocolManager1
                Assert.Equal({"In Proto", "In Proto | Out Proto"}, FilterSteps(pm.mndFilters, pm.mnbFilter, pm.ProtocolFilterBar, pm.trvProtocols, org))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DatasetErrors_ListsARowError()
        db.Connect()
        Dim m As Guid = Run(Function() Method.NewMethod(), Build("Err Meth"), Version("v1"))
        ' A row error set directly on the live row gives the errors view something to list.
        App.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(m).RowError = "Err Meth was refused"
        Using main As New ProtocolManagerBase
            Activate(main.mnbCheckForErrors)
        End Using
        ' The errors view stays open after the main window is disposed, and Single requires
        ' exactly one.
        Using view As DatasetErrors = Application.OpenForms.OfType(Of DatasetErrors).Single
            Assert.Contains("Table Method:", view.rtbErrors.Text)
            Assert.Contains("Err Meth was refused", view.rtbErrors.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpOpenLogFile_HandsTheLogPathToXdgOpen()
        ' PATH and XDG_DATA_HOME are saved so the Finally block can restore them.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath, "pmlog_" & Guid.NewGuid.ToString("N"))
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Dim dataHome As String = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        IO.Directory.CreateDirectory(folder)
        Try
            ' A stand-in xdg-open first on the PATH records its argument; the log lands under the folder.
            IO.File.WriteAllText(IO.Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & folder & "/arg.tmp"" && mv """ & folder & "/arg.tmp"" """ & folder & "/arg""" & vbLf)
            ' Waiting for chmod ensures the script is executable before the menu runs it.
            Process.Start("chmod", "+x " & IO.Path.Combine(folder, "xdg-open")).WaitForExit()
            ' Putting the folder first on PATH makes its xdg-open win over any other.
            Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
            ' With XDG_DATA_HOME pointing at the folder, the log path falls under it, as asserted
            ' below.
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", folder)
            Using main As New ProtocolManagerBase
                Activate(main.mnbHelp_OpenLogFile)
            End Using
            Dim arg As String = IO.Path.Combine(folder, "arg")
            ' xdg-open runs as a separate process, so the test polls up to 100 times 50 ms, about
            ' 5 seconds, for its output.
            For i As Integer = 1 To 100
                If IO.File.Exists(arg) Then Exit For
                Threading.Thread.Sleep(50)
            Next
            Dim log As String = PELTALIN.ErrorModule.ExceptionHandling.LogFilePath(App.Application.Info.AssemblyName)
            Assert.StartsWith(folder, log)
            Assert.True(IO.File.Exists(arg), "xdg-open was not started")
            ' echo ends its output with a line feed, which is trimmed before comparing.
            Assert.Equal(log, IO.File.ReadAllText(arg).TrimEnd(ControlChars.Lf))
        Finally
            ' Restored even when an assertion fails; the recursive delete removes the script, its
            ' output and the log folder.
            Environment.SetEnvironmentVariable("PATH", path)
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", dataHome)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub ProgramProjectProtocolReport_SavedWithDataAndFooter()
        db.Connect()
        Dim m As Guid = Run(Function() Method.NewMethod(), Build("Rep Meth"), Version("v1"))
        Dim pr As Guid = Run(Function() Protocol.NewProtocol(), Build("Rep Proto"), Version("v1"))
        Run(Function() Protocol.EditMethodsInProtocol(pr), Tick("Rep Meth"))
        Dim pg As Guid = Run(Function() Program.NewProgram(), Build("Rep Prog"))
        Dim pj As Guid = Run(Function() Project.NewProjectSuggestProgram(pg), Build("Rep Proj"))
        Run(Function() Project.EditProtocolsInProject(pj), Tick("Rep Proto"))
        Dim file As String = TempFile()
        Try
            Using main As New ProtocolManagerBase
                Run(Sub() Activate(main.mnbProgramProjectProtocolReporting),
                    Sub(f)
                        Dim report As Reports.ProgramProjectProtocol_Report = CType(f, Reports.ProgramProjectProtocol_Report)
                        ' Only the "Rep Prog" node is selected before RecursiveSelect is applied.
                        report.trvReport.SelectedNode = report.trvReport.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "Rep Prog")
                        Activate(report.RecursiveSelect)
                        Click(f, "btnGenerateReport")
                        ' Setting DialogResult closes the report form; FileName(file) answers the
                        ' save with the temporary path.
                        f.DialogResult = DialogResult.OK
                    End Sub, FileName(file))
            End Using
            Dim text As String = IO.File.ReadAllText(file)
            ' "{\footerr" is the RTF footer group, and "Program (1 of 1):" is the footer text it
            ' carries.
            For Each expected As String In {"Program Name: Rep Prog", "Project Name Rep Proj", "Protocol Name Rep Proto", "Rep Meth", "{\footerr", "Program (1 of 1):   Rep Prog", "Protocols (1)"}
                Assert.Contains(expected, text)
            Next
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub ProgramProjectProtocolReport_ThreePrograms_EachFooterBeforeItsOwnHeading()
        Using own As New PMDatabase
            own.Connect()
            Dim programs As New List(Of Guid)
            For Each name As String In {"PA", "PB", "PC"}
                programs.Add(Run(Function() Program.NewProgram(), Build(name)))
            Next
            For Each name As String In {"A1", "A2", "C1", "C2"}
                ' A-projects go under PA (index 0) and C-projects under PC (index 2); PB gets
                ' none.
                Dim pj As Guid = Run(Function() Project.NewProjectSuggestProgram(programs(If(name.StartsWith("A"), 0, 2))), Build("J" & name))
                ' Only PA's projects get a protocol each.
                If name.StartsWith("A") Then
                    Run(Function() Protocol.NewProtocol(), Build("R" & name), Version("v1"))
                    Run(Function() Project.EditProtocolsInProject(pj), Tick("R" & name))
                End If
            Next
            ' A name from stored data (the builders take no braces).
            App.Application.CurrentProtocolManagerDataInstance.DataSet.Program.FindByProgram_GUID(programs(0)).Program_Name = "PA {x}"
            Dim file As String = TempFile()
            Try
                Using main As New ProtocolManagerBase
                    Run(Sub() Activate(main.mnbProgramProjectProtocolReporting),
                        Sub(f)
                            Dim report As Reports.ProgramProjectProtocol_Report = CType(f, Reports.ProgramProjectProtocol_Report)
                            ' RecursiveSelect is applied to each top-level program node in turn.
                            For Each n As TreeNode In report.trvReport.Nodes
                                report.trvReport.SelectedNode = n
                                Activate(report.RecursiveSelect)
                            Next
                            ' PA's projects unchecked, their protocols still checked.
                            For Each n As TreeNode In report.trvReport.Nodes(0).Nodes
                                n.Checked = False
                            Next
                            Click(f, "btnGenerateReport")
                            f.DialogResult = DialogResult.OK
                        End Sub, FileName(file))
                End Using
                Dim text As String = IO.File.ReadAllText(file)
                Dim at As Integer = 0
                ' Braces in stored text come out escaped in RTF, so "PA {x}" appears as "PA
                ' \{x\}". PA's unchecked projects show "0 of 0" but their protocols still print.
                ' Each program's footer must come before its own "Program Name" heading.
                For Each expected As String In {"Program (1 of 3):   PA \{x\}", "Project (0 of 0):  JA1", "Protocol Name RA1", "Project (0 of 0):  JA2", "Protocol Name RA2",
                                                "Program (2 of 3):   PB", "Program Name: PB", "Program (3 of 3):   PC", "Program Name: PC",
                                                "Project (1 of 2):  JC1", "Project Name JC1", "Project (2 of 2):  JC2", "Project Name JC2"}
                    ' Searching from the previous match makes the expected texts appear in this
                    ' order.
                    at = text.IndexOf(expected, at)
                    Assert.True(at >= 0, expected & " missing or out of place")
                Next
            Finally
                IO.File.Delete(file)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub OrganizationReport_SavedWithDataAndFooter()
        db.Connect()
        Dim grp As Guid = Run(Function() OrganizationGroup.NewOrganizationGroup(), Build("Rep Group"))
        Run(Function() Organization.NewOrganizationSuggestOrganizationGroup(grp), Build("Rep Org"))
        Dim file As String = TempFile()
        Try
            Using main As New ProtocolManagerBase
                Run(Sub() Activate(main.mnbOrganizationReporting),
                    Sub(f)
                        Dim report As Reports.Organization_Report = CType(f, Reports.Organization_Report)
                        ' Only the "Rep Org" node is checked, found among the top-level nodes.
                        report.trvReport.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "Rep Org").Checked = True
                        Click(f, "btnGenerateReport")
                        f.DialogResult = DialogResult.OK
                    End Sub, FileName(file))
            End Using
            Dim text As String = IO.File.ReadAllText(file)
            ' Both the organization's name and its group's name must appear, along with the footer
            ' group and its counter text.
            For Each expected As String In {"Name: Rep Org", "Name: Rep Group", "{\footerr", "Organization (1 of 1):   Rep Org"}
                Assert.Contains(expected, text)
            Next
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

End Class
