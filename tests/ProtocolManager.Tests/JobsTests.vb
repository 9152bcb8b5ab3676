Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ProtocolManager.PMElements
Imports PELTALIN.ProtocolManager.PMForms
Imports App = PELTALIN.ProtocolManager.My.MyProject
Imports MB = PELTALIN.ProtocolManager.PMForms.Method.Method_Builder
Imports AB = PELTALIN.ProtocolManager.PMForms.MethodAttribute.MethodAttribute_Builder

''' <summary>
''' The Protocol Manager jobs through 004's own element code and dialogs, against a Protocol
''' Manager database on the SQL Server stand-in. Each change is checked after a reload, i.e. as
''' it is after a restart. The test classes share one collection, so they run one at a time and
''' no test answers another test's dialogs.
''' </summary>
<Collection("Dialogs")>
Public Class JobsTests
    Implements IClassFixture(Of PMDatabase)

    ''' <summary>
    ''' The class fixture's database, shared by every test of this class.
    ''' </summary>
    Private ReadOnly db As PMDatabase

    Public Sub New(ByVal fixture As PMDatabase)
        db = fixture
    End Sub

    ''' <summary>
    ''' The data set the running application holds and its dialogs edit. Rows added here are unsaved
    ''' until a dialog saves them.
    ''' </summary>
    Private ReadOnly Property DS As PMDataSet
        Get
            Return App.Application.CurrentProtocolManagerDataInstance.DataSet
        End Get
    End Property

    ''' <summary>
    ''' Connect loads a fresh data set, so assertions on it see only what was written to the
    ''' database.
    ''' </summary>
    Private Function Reload() As PMDataSet
        Return db.Connect().DataSet
    End Function

    Private Function NewProgram(ByVal name As String) As Guid
        ' Run opens the dialog, answers it with Build, and returns the new row's GUID.
        Return Run(Function() Program.NewProgram(), Build(name))
    End Function

    ''' <summary> A new method with one attribute (and, when given, its codes). </summary>
    Private Function NewMethod(ByVal name As String, ByVal attribute As String, ParamArray codes() As String) As Guid
        ' The answers come in the order the dialogs open: method builder (name, then New
        ' attribute), attribute builder, version dialog.
        Return Run(Function() Method.NewMethod(),
                   Build(name, Sub(f) Activate(CType(f, MB).pmcMethodAttributeManager.mnbMethodAttribute_New)),
                   Build(attribute, Sub(f)
                                        Dim ab As AB = CType(f, AB)
                                        For i As Integer = 0 To codes.Length - 1
                                            ' Codes go straight into the live data set with order
                                            ' i + 1 and the text "text <code>", all active.
                                            DS.MethodAttributeCode.AddMethodAttributeCodeRow(Guid.NewGuid, DS.MethodAttribute.FindByMethodAtt_GUID(ab.MethodAttribute_GUID), codes(i), "text " & codes(i), True, i + 1, Nothing)
                                        Next
                                        ' Ordering by code renumbers the rows: codes "2","1" first
                                        ' get orders 1,2 and end up as "1","2".
                                        Activate(ab.pmcMethodAttributeCodesManager.mnbOrderByCode)
                                    End Sub),
                   Version(name & " v1"))
    End Function

    Private Function NewProtocol(ByVal name As String, ByVal ParamArray methods() As Guid) As Guid
        Dim p As Guid = Run(Function() Protocol.NewProtocol(), Build(name), Version(name & " v1"))
        ' Tick checks the methods by their names in the protocol's method list.
        Run(Function() Protocol.EditMethodsInProtocol(p), Tick(methods.Select(Function(m) DS.Method.FindByMethod_GUID(m).Method_Name).ToArray))
        Return p
    End Function

    <Fact>
    Public Sub Program_NewRefusesEmptyName_EditDelete()
        db.Connect()
        Dim seen As New List(Of String)
        ' The first click with an empty name is refused. The refusal message is answered by Press
        ' with OK and recorded in seen, and then the named program is saved.
        Dim g As Guid = Run(Function() Program.NewProgram(),
                            Sub(f)
                                Click(f, "btnSaveAndClose")
                                Type(f, "txtName", "Prog A")
                                Click(f, "btnSaveAndClose")
                            End Sub, Press(DialogResult.OK, seen))
        Assert.Contains("Names must only contain", seen(0))
        Assert.Equal("Prog A", Reload().Program.FindByProgram_GUID(g).Program_Name)
        ' Run's True shows the edit dialog closed with a save.
        Assert.True(Run(Function() Program.EditProgram(g), Build("Prog B")))
        Assert.Equal("Prog B", Reload().Program.FindByProgram_GUID(g).Program_Name)
        ' Yes confirms the delete.
        Assert.True(Run(Function() Program.DeleteProgram(g), Yes))
        Assert.Null(Reload().Program.FindByProgram_GUID(g))
    End Sub

    <Fact>
    Public Sub Project_NewUnderSuggestedProgram_Protocols_Delete()
        db.Connect()
        Dim pg As Guid = NewProgram("Prog P")
        ' The suggested program becomes the project's program, as checked below.
        Dim pj As Guid = Run(Function() Project.NewProjectSuggestProgram(pg), Build("Proj 1"))
        Dim pr As Guid = Run(Function() Protocol.NewProtocol(), Build("Proto P"), Version("v1"))
        Assert.True(Run(Function() Project.EditProtocolsInProject(pj),
                        Sub(f)
                            ' Items are found by their display name.
                            Find(Of CheckedListBox)(f, "clbItems").SetItemChecked(Find(Of CheckedListBox)(f, "clbItems").Items.IndexOf("Proto P"), True)
                            Click(f, "btnOK")
                        End Sub))
        Dim saved As PMDataSet = Reload()
        Assert.Equal(pg, saved.Project.FindByProject_GUID(pj).Project_Program_GUID)
        Assert.Equal(pr, saved.Project.FindByProject_GUID(pj).GetMM_Project_ProtocolRows.Single.MM_Protocol_GUID)
        Assert.True(Run(Function() Project.DeleteProject(pj), Yes))
        saved = Reload()
        Assert.Null(saved.Project.FindByProject_GUID(pj))
        ' Deleting the project removes its protocol links but not the protocol itself.
        Assert.Empty(saved.MM_Project_Protocol.Select("MM_Project_GUID = '" & pj.ToString & "'"))
        Assert.NotNull(saved.Protocol.FindByProtocol_GUID(pr))
    End Sub

    <Fact>
    Public Sub ProgramsTab_SelectedProgramListsItsProjects()
        db.Connect()
        Dim pg As Guid = NewProgram("Prog Grid")
        Run(Function() Project.NewProjectSuggestProgram(pg), Build("Proj Grid"))
        Dim pr As Guid = NewProtocol("Proto Grid", NewMethod("Meth Grid", "G"))
        Using main As New ProtocolManagerBase
            main.Show()
            Dim pm = main.pmcProgramProjectManager1
            ' Selecting the program node fills the child grid with that program's projects.
            pm.trvProgramsProjects.SelectedNode = pm.trvProgramsProjects.Nodes.Cast(Of PELTALIN.Utilities.ExtendedTreeNodes.DatabaseRowTreeNode).Single(Function(n) n.PrimaryKeyGUID = pg)
            Assert.Equal("Projects (1 Shown)", pm.lblDataGridViewHeading.Text)
            Assert.Equal("Proj Grid", pm.dtgChildView.Rows(0).Cells("Project_Name").Value)
            ' Protocols tab: the selected protocol's methods, each shape shown by its name.
            main.tabcManager.SelectedIndex = 1
            Dim ptm = main.pmcProtocolManager1
            ptm.trvProtocols.SelectedNode = ptm.trvProtocols.Nodes.Cast(Of PELTALIN.Utilities.ExtendedTreeNodes.DatabaseRowTreeNode).Single(Function(n) n.PrimaryKeyGUID = pr)
            ' NewMethod never sets a shape, so the shape lookup shows NOT DEFINED rather than a
            ' GUID.
            Assert.Equal("NOT DEFINED", ptm.dtgChildView.Rows(0).Cells("Method_Shape_GUID").FormattedValue)
        End Using
    End Sub

    <Fact>
    Public Sub Method_NewWithAttributeAndCodes_DuplicatePromoteDelete()
        db.Connect()
        ' The codes are passed as "2","1", out of order.
        Dim m As Guid = NewMethod("Meth A", "Height", "2", "1")
        Dim saved As PMDataSet = Reload()
        Dim row As PMDataSet.MethodRow = saved.Method.FindByMethod_GUID(m)
        ' A new method starts as a development method.
        Assert.False(row.Method_Production)
        ' The method holds a Visited sample attribute although NewMethod never adds one.
        Assert.Equal("Visited", row.GetSampleAttributeRows.Single.SampleAtt_FieldName)
        Dim att As PMDataSet.MethodAttributeRow = row.GetMethodAttributeRows.Single
        Assert.Equal("Height", att.MethodAtt_FieldName)
        ' Sorted by MethodAttributeCode_Order, the codes read "1","2", which proves OrderByCode
        ' renumbered them.
        Assert.Equal({"1", "2"}, att.GetMethodAttributeCodeRows.OrderBy(Function(c) c.MethodAttributeCode_Order).Select(Function(c) c.MethodAttributeCode_Code).ToArray)
        Assert.Equal("Meth A v1", row.GetMethodVersionRows.Single.MethodVersion_Description)

        ' Duplicate: the default name is the next free "<name>N"; attributes and codes come along.
        Dim copy As Guid = Run(Function() Method.DuplicateMethod(m), Sub(f) Click(f, "btnOK"), Version("copy"))
        saved = Reload()
        Assert.Equal("Meth A2", saved.Method.FindByMethod_GUID(copy).Method_Name)
        Assert.Equal(2, saved.Method.FindByMethod_GUID(copy).GetMethodAttributeRows.Single.GetMethodAttributeCodeRows.Length)
        ' Meth A2 now exists, so this duplicate is refused: Run returns Guid.Empty, and OK answers
        ' the message.
        Assert.Equal(Guid.Empty, Run(Function() Method.DuplicateMethod(m), Sub(f)
                                                                                Type(f, "txtNewName", "Meth A2")
                                                                                Click(f, "btnOK")
                                                                            End Sub, OK))

        ' Promote: refused with only the Visited attribute; a promoted method cannot be edited.
        Dim bare As Guid = Run(Function() Method.NewMethod(), Build("Meth Bare"), Version("v1"))
        Dim seen As New List(Of String)
        ' The bare method holds only the Visited attribute, so promotion is refused with a
        ' message.
        Assert.False(Run(Function() Method.PromoteMethod(bare), Press(DialogResult.OK, seen)))
        Assert.Contains("visited attribute", seen(0))
        ' Yes confirms the promotion, and the version dialog follows.
        Assert.True(Run(Function() Method.PromoteMethod(m), Yes, Version("promoted")))
        Assert.True(Reload().Method.FindByMethod_GUID(m).Method_Production)
        ' Editing a production method is refused, and OK dismisses the message.
        Assert.False(Run(Function() Method.EditMethod(m), OK))

        ' Delete: a development method goes with its attributes, codes and versions.
        Assert.True(Run(Function() Method.DeleteMethod(copy), Yes))
        saved = Reload()
        Assert.Null(saved.Method.FindByMethod_GUID(copy))
        ' The filters quote the GUID as a string literal.
        Assert.Empty(saved.MethodAttribute.Select("MethodAtt_Method_GUID = '" & copy.ToString & "'"))
        Assert.Empty(saved.MethodVersion.Select("MethodVersion_Method_GUID = '" & copy.ToString & "'"))
    End Sub

    <Fact>
    Public Sub MethodAttributes_MoveDown()
        db.Connect()
        Dim m As Guid = NewMethod("Meth Order", "First")
        Run(Function() Method.EditMethod(m),
            Sub(f)
                Dim mb As MB = CType(f, MB)
                Activate(mb.pmcMethodAttributeManager.mnbMethodAttribute_New)
                Dim grid As DataGridView = Find(Of DataGridView)(mb.pmcMethodAttributeManager, "dtgMethodAttributes")
                ' Row 0 is First, so moving it down leaves the order Second, First.
                grid.Rows(0).Selected = True
                Activate(mb.pmcMethodAttributeManager.mnbMoveAttributeDown)
                Click(f, "btnSaveAndClose")
            End Sub, Build("Second"))
        Dim atts = Reload().Method.FindByMethod_GUID(m).GetMethodAttributeRows.OrderBy(Function(a) a.MethodAtt_Order).Select(Function(a) a.MethodAtt_FieldName).ToArray
        Assert.Equal({"Second", "First"}, atts)
    End Sub

    <Fact>
    Public Sub Protocol_Methods_PromoteRules_Duplicate_DeleteGuards()
        db.Connect()
        Dim m1 As Guid = NewMethod("PM One", "A1")
        Dim m2 As Guid = NewMethod("PM Two", "A2")
        Dim p As Guid = NewProtocol("Proto X", m1, m2)
        Assert.Equal(2, Reload().Protocol.FindByProtocol_GUID(p).GetMM_Protocol_MethodRows.Length)

        Dim seen As New List(Of String)
        ' seen collects across the three refusals, so they land at indexes 0, 1 and 2.
        Assert.False(Run(Function() Protocol.PromoteProtocol(p), Press(DialogResult.OK, seen)))
        Assert.Contains("development methods", seen(0))
        ' A method linked to a protocol cannot be deleted.
        Assert.False(Run(Function() Method.DeleteMethod(m1), Press(DialogResult.OK, seen)))
        Assert.Contains("referenced by Protocols", seen(1))
        ' A protocol that still has methods cannot be deleted.
        Assert.False(Run(Function() Protocol.DeleteProtocol(p), Press(DialogResult.OK, seen)))
        Assert.Contains("Methods associated", seen(2))

        Run(Function() Method.PromoteMethod(m1), Yes, Version("p"))
        Run(Function() Method.PromoteMethod(m2), Yes, Version("p"))
        ' With both methods in production, the protocol may now be promoted.
        Assert.True(Run(Function() Protocol.PromoteProtocol(p), Yes, Version("promoted")))
        Assert.False(Run(Function() Protocol.EditProtocol(p), OK))

        ' The copy is named Proto X2, stays in development and keeps both method links.
        Dim copy As Guid = Run(Function() Protocol.DuplicateProtocol(p), Sub(f) Click(f, "btnOK"), Version("copy"))
        Dim saved As PMDataSet = Reload()
        Dim c As PMDataSet.ProtocolRow = saved.Protocol.FindByProtocol_GUID(copy)
        Assert.Equal("Proto X2", c.Protocol_Name)
        Assert.False(c.Protocol_Production)
        Assert.Equal(2, c.GetMM_Protocol_MethodRows.Length)
        Assert.True(saved.Protocol.FindByProtocol_GUID(p).Protocol_Production)
        ' The version dialog of the promotion edits the protocol's version row.
        Assert.Equal("promoted", saved.Protocol.FindByProtocol_GUID(p).GetProtocolVersionRows.Single.ProtocolVersion_Description)
    End Sub

    <Fact>
    Public Sub Promote_SaveFails_StaysDevelopment()
        db.Connect()
        Dim m1 As Guid = NewMethod("Lost One", "A")
        Dim m2 As Guid = NewMethod("Lost Two", "B")
        Run(Function() Method.PromoteMethod(m1), Yes, Version("p"))
        Dim p As Guid = NewProtocol("Lost Proto", m1)
        Dim other As Guid = Run(Function() Protocol.NewProtocol(), Build("Lost Other"), Version("v1"))
        ' A pending link that is already stored makes every save of the link table fail.
        Using conn As New SqlClient.SqlConnection(App.Application.gbl_SQLDatabaseInfoObject.ConnectionString)
            conn.Open()
            ' The same link is stored directly in the database...
            Dim cmd As New SqlClient.SqlCommand("INSERT INTO MM_Protocol_Method (MM_Protocol_GUID, MM_Method_GUID) VALUES (@p, @m)", conn)
            cmd.Parameters.AddWithValue("@p", other)
            cmd.Parameters.AddWithValue("@m", m2)
            cmd.ExecuteNonQuery()
        End Using
        ' ...and added again as a pending row in the live data set.
        DS.MM_Protocol_Method.Rows.Add(other, m2)
        ' Yes confirms, and OK answers the save error; no version dialog appears.
        Assert.False(Run(Function() Method.PromoteMethod(m2), Yes, OK))
        ' The live data set is checked, so the production flag must be unset in memory after the
        ' failed save.
        Assert.False(DS.Method.FindByMethod_GUID(m2).Method_Production)
        ' p holds only m1, which is already promoted, so the development-methods guard passes and
        ' the failure comes from the save.
        Assert.False(Run(Function() Protocol.PromoteProtocol(p), Yes, OK))
        Assert.False(DS.Protocol.FindByProtocol_GUID(p).Protocol_Production)
    End Sub

    <Fact>
    Public Sub Organizations_GroupLinkFilterAndDeleteGuard()
        db.Connect()
        Dim grp As Guid = Run(Function() OrganizationGroup.NewOrganizationGroup(), Build("Region"))
        Dim org As Guid = Run(Function() Organization.NewOrganizationSuggestOrganizationGroup(grp), Build("North"))
        Dim m As Guid = NewMethod("Org Meth", "X")
        Dim other As Guid = NewMethod("Org Other", "Y")
        Assert.True(Run(Function() Method.EditMethod(m),
                        Sub(f)
                            CType(f, MB).tbcMethodProperties.SelectedTab = CType(f, MB).tabOrganizations
                            ' DoEvents lets the newly selected tab build its controls before the
                            ' combo is looked up.
                            Application.DoEvents()
                            Dim combo As ComboBox = Find(Of ComboBox)(CType(f, MB).pmcOrganizationSelector, "cboOrganizationSample1")
                            ' Index 1 selects the organization that the assert below expects to be
                            ' linked.
                            combo.SelectedIndex = 1
                            Click(f, "btnSaveAndClose")
                        End Sub))
        Dim saved As PMDataSet = Reload()
        Assert.Equal(grp, saved.Organization.FindByOrganization_GUID(org).Organization_OrganizationGroup_GUID)
        Assert.Equal(org, saved.Method.FindByMethod_GUID(m).GetMM_Organization_MethodRows.Single.MM_Organization_GUID)

        ' The Methods tab filter: methods linked to the selected organization.
        Using bar As New PELTALIN.ProtocolManager.PMControls.OrganizationControls.FilterBar
            bar.DataSource = saved
            ' AddOrganizationList adds the group's list as the bar's first control.
            bar.AddOrganizationList(grp)
            CType(bar.Controls(0), PELTALIN.ProtocolManager.PMControls.OrganizationControls.OrganizationList).SelectedOrganization_GUID = org
            ' Only methods linked to the selected organization are returned.
            Assert.Contains(m, bar.GetMethodGUIDs)
            Assert.DoesNotContain(other, bar.GetMethodGUIDs)
        End Using

        Dim seen As New List(Of String)
        Assert.False(Run(Function() Organization.DeleteOrganization(org), Press(DialogResult.OK, seen)))
        ' The refusal message counts the linked methods.
        Assert.Contains("referenced by 1 Method", seen(0))
        Assert.NotNull(Reload().Organization.FindByOrganization_GUID(org))
        ' The group guard finds the method through any one of the group's organizations.
        Run(Function() Organization.NewOrganizationSuggestOrganizationGroup(grp), Build("South"))
        Assert.False(Run(Function() OrganizationGroup.DeleteOrganizationGroup(grp), Press(DialogResult.OK, seen)))
        ' The group now has two organizations, and only one of them is linked.
        Assert.Contains("referenced by 1 Method", seen(1))
    End Sub

    <Fact>
    Public Sub References_BookSavedLinkedAndDeleted()
        db.Connect()
        Dim book As Guid = Run(Function() ReferenceBook.NewReferenceBook(),
                               Sub(f)
                                   ' The list below shows this book as Book: followed by its short
                                   ' name.
                                   Type(f, "txtShortName", "Smith 1999")
                                   Type(f, "txtTitle", "Field Methods")
                                   Click(f, "btnSaveAndClose")
                               End Sub)
        Assert.Equal("Field Methods", Reload().Reference_Book.FindByBook_GUID(book).Book_Title)
        Dim m As Guid = NewMethod("Ref Meth", "R")
        Run(Function() Method.EditMethod(m),
            Sub(f)
                ' Select References opens a checklist, answered by the next Sub; the method
                ' builder is saved after it closes.
                Activate(CType(f, MB).pmcMethodReferenceManager.mnbSelectReferences)
                Click(f, "btnSaveAndClose")
            End Sub,
            Sub(f)
                Dim list As CheckedListBox = Find(Of CheckedListBox)(f, "clbItems")
                list.SetItemChecked(list.Items.IndexOf("Book: Smith 1999"), True)
                ' DoEvents lets the check event run before OK is clicked.
                Application.DoEvents()
                Click(f, "btnOK")
            End Sub)
        Dim link As PMDataSet.MM_Method_ReferenceRow = Reload().Method.FindByMethod_GUID(m).GetMM_Method_ReferenceRows.Single
        Assert.Equal(book, link.MM_Reference_GUID)
        ' The only linked reference is marked primary.
        Assert.True(link.MM_Primary)
        ' Opened again, the linked book stays checked, so OK keeps the link.
        Run(Function() Method.EditMethod(m),
            Sub(f)
                Activate(CType(f, MB).pmcMethodReferenceManager.mnbSelectReferences)
                Click(f, "btnSaveAndClose")
            End Sub,
            Sub(f) Click(f, "btnOK"))
        ' Still a single link, not a second one.
        Assert.Single(Reload().Method.FindByMethod_GUID(m).GetMM_Method_ReferenceRows)
        Assert.True(Run(Function() ReferenceBook.DeleteReferenceBook(book), Yes))
        Dim saved As PMDataSet = Reload()
        Assert.Null(saved.Reference_Book.FindByBook_GUID(book))
        ' Deleting the book also removes the method's link to it.
        Assert.Empty(saved.Method.FindByMethod_GUID(m).GetMM_Method_ReferenceRows)
    End Sub

    <Fact>
    Public Sub MethodReport_WritesCheckedMethods()
        db.Connect()
        Dim m As Guid = NewMethod("Report Meth", "Depth", "7")
        Using report As New Reports.Method_Report
            report.Show()
            Dim node As TreeNode = report.trvReport.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "Report Meth")
            ' With no method checked, nothing is written.
            Assert.False(report.WriteReport())
            Reports.SharedReports.SelectNodes(node)
            Assert.True(report.WriteReport())
            Assert.Contains("Method Name: Report Meth", report.RichTextBox1.Text)
            Assert.Contains("Depth:", report.RichTextBox1.Text)
            ' The code and its text appear as [code=text], taken from NewMethod's "text " & code.
            Assert.Contains("[7=text 7]", report.RichTextBox1.Text)
            Assert.Contains("Visited", report.RichTextBox1.Text)
        End Using
    End Sub

End Class

''' <summary>
''' Export of a method (Methods menu) and of one project (Database export menu), then import of
''' both files (Database import menu) into an empty Protocol Manager database.
''' </summary>
<Collection("Dialogs")>
Public Class ExportImportTests
    Implements IClassFixture(Of PMDatabase)

    Private ReadOnly db As PMDatabase

    Public Sub New(ByVal fixture As PMDatabase)
        db = fixture
    End Sub

    <Fact>
    Public Sub MethodAndProject_ExportThenImportIntoEmptyDatabase()
        ' A unique folder per run keeps export files from earlier runs out of the way.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath, "pmexport_" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Try
            db.Connect()
            Dim m As Guid = Run(Function() Method.NewMethod(),
                                Build("Exported", Sub(f) Activate(CType(f, MB).pmcMethodAttributeManager.mnbMethodAttribute_New)),
                                Build("Width"), Version("v1"))
            Dim pg As Guid = Run(Function() Program.NewProgram(), Build("Exp Prog"))
            Dim pj As Guid = Run(Function() Project.NewProjectSuggestProgram(pg), Build("Exp Proj"))
            Dim pr As Guid = Run(Function() Protocol.NewProtocol(), Build("Exp Proto"), Version("v1"))
            Run(Function() Protocol.EditMethodsInProtocol(pr), Sub(f)
                                                                   Find(Of CheckedListBox)(f, "clbItems").SetItemChecked(Find(Of CheckedListBox)(f, "clbItems").Items.IndexOf("Exported"), True)
                                                                   Click(f, "btnOK")
                                                               End Sub)
            Run(Function() Project.EditProtocolsInProject(pj), Sub(f)
                                                                   Find(Of CheckedListBox)(f, "clbItems").SetItemChecked(Find(Of CheckedListBox)(f, "clbItems").Items.IndexOf("Exp Proto"), True)
                                                                   Click(f, "btnOK")
                                                               End Sub)
            ' The protocol shares the project's contact: the export holds that contact once.
            Dim ds As PMDataSet = App.Application.CurrentProtocolManagerDataInstance.DataSet
            ds.Protocol.FindByProtocol_GUID(pr).Protocol_Contact_GUID = ds.Project.FindByProject_GUID(pj).Project_Contact_GUID
            Dim methodFile As String = IO.Path.Combine(folder, "method.pm")
            Dim projectFile As String = IO.Path.Combine(folder, "project.pmd")
            ' FileName answers the save dialog.
            Run(Function() Method.ExportMethod(m), FileName(methodFile))
            Dim seen As New List(Of String)
            Using main As New ProtocolManagerBase
                Run(Sub() Activate(main.mnbSingleProject),
                    Sub(f)
                        Dim list As ListBox = Find(Of ListBox)(f, "lstProjects")
                        ' Projects are listed as program | project.
                        list.SelectedIndex = list.Items.IndexOf("Exp Prog | Exp Proj")
                        Click(f, "btnOK")
                    End Sub, FileName(projectFile), Press(DialogResult.OK, seen))
            End Using
            Assert.Contains("Project successfully exported", seen(0))

            ' A second, empty database; Connect switches the application to it until Using
            ' disposes it.
            Using empty As New PMDatabase
                empty.Connect()
                Using main As New ProtocolManagerBase
                    ' Each import answers an open-file dialog and then its result message.
                    Run(Sub() Activate(main.mnbDatabase_Import), FileName(methodFile), Press(DialogResult.OK, seen))
                    Run(Sub() Activate(main.mnbDatabase_Import), FileName(projectFile), Press(DialogResult.OK, seen))
                End Using
                ' seen(1) is the message of the method import, since seen(0) was the export's.
                Assert.Contains("rows added", seen(1))
                Dim saved As PMDataSet = empty.Connect().DataSet
                Assert.Equal("Width", saved.Method.FindByMethod_GUID(m).GetMethodAttributeRows.Single.MethodAtt_FieldName)
                Assert.Equal("Exp Prog", saved.Program.FindByProgram_GUID(pg).Program_Name)
                Assert.Equal(pr, saved.Project.FindByProject_GUID(pj).GetMM_Project_ProtocolRows.Single.MM_Protocol_GUID)
                Assert.Equal(m, saved.Protocol.FindByProtocol_GUID(pr).GetMM_Protocol_MethodRows.Single.MM_Method_GUID)
                ' The protocol's version row comes over with the project file.
                Assert.Equal("v1", saved.Protocol.FindByProtocol_GUID(pr).GetProtocolVersionRows.Single.ProtocolVersion_Description)
            End Using
        Finally
            ' Deletes the folder and both export files, even when the test fails.
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

End Class
