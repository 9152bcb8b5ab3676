Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ProtocolManager.PMElements
Imports PELTALIN.ProtocolManager.PMForms
Imports App = PELTALIN.ProtocolManager.My.MyProject
Imports MB = PELTALIN.ProtocolManager.PMForms.Method.Method_Builder

''' <summary>
''' Journal and website references (builders with date pickers) and a builder field whose text
''' its column can't take, through 004's own element code, menus and dialogs.
''' </summary>
<Collection("Dialogs")>
Public Class ReferenceTests
    Implements IClassFixture(Of PMDatabase)

    ''' <summary>
    ''' Drives the journal, website and book reference forms end to end, then checks what was
    ''' stored. The database fixture is shared by the tests of this class, and each test connects
    ''' before it touches data. DS reads the running application's dataset, while Reload connects
    ''' again and returns the dataset that comes back, so a test can tell in-memory changes from
    ''' stored ones. Pick and ClickAsUser feed input the way a user would, so the handlers tied to
    ''' focus changes run. The Properties test opens its own database so its records do not mix with
    ''' the shared fixture's.
    ''' </summary>
    Private ReadOnly db As PMDatabase

    ''' <summary>
    ''' xUnit builds the class fixture once and passes the same instance to every test in this
    ''' class.
    ''' </summary>
    Public Sub New(ByVal fixture As PMDatabase)
        db = fixture
    End Sub

    ''' <summary>
    ''' The picker is left after its value is set, so whatever runs when the field loses focus sees
    ''' the new date, as it would after a user's edit.
    ''' </summary>
    Private Shared Sub Pick(ByVal f As Control, ByVal name As String, ByVal day As Date)
        Dim picker As DateTimePicker = Find(Of DateTimePicker)(f, name)
        picker.Value = day
        Leave(picker)
    End Sub

    ''' <summary>
    ''' A button clicked with the mouse: it takes the focus first, which validates the field left;
    ''' when that field keeps the focus, the click is lost.
    ''' </summary>
    Private Shared Sub ClickAsUser(ByVal f As ContainerControl, ByVal name As String)
        Dim button As Button = Find(Of Button)(f, name)
        button.Select()
        ' Select returns nothing, so only the focus outcome shows whether validation of the field
        ' left let go of it.
        If f.ActiveControl Is button Then button.PerformClick()
    End Sub

    <Fact>
    Public Sub JournalAndWebsite_OpenWithEmptyDates_SavedListedLinkedDeleted()
        db.Connect()
        Dim day As New Date(2001, 2, 3)
        Dim manager As New Reference.Reference_Manager
        manager.Show()
        ' New on the Journals and Websites tabs: the website's dates are left empty.
        Run(Sub() Activate(manager.pmcReferenceJournalControl.cmbReferenceNew),
            Sub(f)
                ' Only the journal gets a publication date; the website below keeps both of its
                ' dates empty.
                Type(f, "txtShortName", "Jones 2001")
                Pick(f, "dtpPublicationDate", day)
                Click(f, "btnSaveAndClose")
            End Sub)
        Run(Sub() Activate(manager.pmcReferenceWebsiteControl.cmbReferenceNew), Sub(f)
                                                                                  Type(f, "txtShortName", "Site A")
                                                                                  Click(f, "btnSaveAndClose")
                                                                              End Sub)
        ' One row in each grid shows that each tab's list took in the record saved from its own
        ' New menu.
        Assert.Equal(1, manager.pmcReferenceJournalControl.dtgReference.Rows.Count)
        Assert.Equal(1, manager.pmcReferenceWebsiteControl.dtgReference.Rows.Count)
        manager.Close()
        ' Index 0 relies on each table holding just the record made in this test.
        Dim journal As PMDataSet.Reference_JournalRow = Reload().Reference_Journal(0)
        Dim site As Guid = DS.Reference_WebSite(0).WebSite_GUID
        Assert.Equal(day, journal.Journal_PublicationDate)
        ' The website's viewed date is stored as null because it was left empty in the builder.
        Assert.True(DS.Reference_WebSite(0).IsWebSite_DateViewedNull)
        ' Edit of the website whose dates are empty.
        Assert.True(Run(Function() ReferenceWebsite.EditReferenceWebsite(site), Sub(f)
                                                                                   ' A website whose dates are null must still open for
                                                                                   ' edit; the date picked here is then saved.
                                                                                   Pick(f, "dtpDateViewed", day)
                                                                                   Click(f, "btnSaveAndClose")
                                                                               End Sub))
        Assert.Equal(day, Reload().Reference_WebSite.FindByWebSite_GUID(site).WebSite_DateViewed)
        Dim m As Guid = Run(Function() Method.NewMethod(), Build("Journal Meth"), Version("v1"))
        Run(Function() Method.EditMethod(m),
            Sub(f)
                ' The reference selection opened here is answered by the third argument, which
                ' ticks the journal's entry, listed with a "Journal: " prefix before its short
                ' name.
                Activate(CType(f, MB).pmcMethodReferenceManager.mnbSelectReferences)
                Click(f, "btnSaveAndClose")
            End Sub,
            Tick("Journal: Jones 2001"))
        ' Single fails unless the method has exactly one reference link, and that link must point
        ' at the journal.
        Assert.Equal(journal.Journal_GUID, Reload().Method.FindByMethod_GUID(m).GetMM_Method_ReferenceRows.Single.MM_Reference_GUID)
        ' Each delete answers its confirmation with Yes and must report True.
        Assert.True(Run(Function() ReferenceJournal.DeleteReferenceJournal(journal.Journal_GUID), Yes))
        Assert.True(Run(Function() ReferenceWebsite.DeleteReferenceWebsite(site), Yes))
        Dim saved As PMDataSet = Reload()
        Assert.Equal(0, saved.Reference_Journal.Count)
        Assert.Equal(0, saved.Reference_WebSite.Count)
        ' Deleting the journal also removes the method's link to it.
        Assert.Empty(saved.Method.FindByMethod_GUID(m).GetMM_Method_ReferenceRows)
    End Sub

    <Fact>
    Public Sub Book_YearThatIsNoNumber_SaveRefused_CancelDiscards()
        db.Connect()
        ' Collects the text of each message box answered by Press(DialogResult.OK, seen).
        Dim seen As New List(Of String)
        Dim book As Guid = Run(Function() ReferenceBook.NewReferenceBook(),
                               Sub(f)
                                   Type(f, "txtShortName", "Bad Year")
                                   Dim year As TextBox = Find(Of TextBox)(f, "txtPublicationYear")
                                   year.Select()
                                   ' The box is selected before its text is set, so it holds the
                                   ' focus when a button takes it and its validation runs on
                                   ' leaving.
                                   year.Text = "nineteen"
                                   ClickAsUser(f, "btnSaveAndClose")
                                   ' Exactly one message, with the builder still visible, means
                                   ' the save was refused and not merely reported.
                                   Assert.True(seen.Count = 1 AndAlso f.Visible, "Save & Close did not refuse the year")
                                   ClickAsUser(f, "btnCancel")
                                   ' Checked here, so a form that stays open fails the test instead of hanging it.
                                   Assert.True(f.DialogResult <> DialogResult.None, "Cancel left the form open")
                               End Sub, Press(DialogResult.OK, seen), Press(DialogResult.No))
        ' Guid.Empty comes back because the builder closed without saving.
        Assert.Equal(Guid.Empty, book)
        ' The refusal message names the column whose value was rejected.
        Assert.Contains("Book_PublicationYear", seen(0))
        ' Neither the live dataset nor the stored one keeps the book after the cancel.
        Assert.Equal(0, DS.Reference_Book.Count)
        Assert.Equal(0, Reload().Reference_Book.Count)
    End Sub

    <Fact>
    Public Sub Properties_GuidNotInDatabase_ShowNoOtherRecord()
        ' Its own database keeps the records made here apart from the shared fixture.
        Using own As New PMDatabase
            own.Connect()
            Run(Function() ReferenceJournal.NewReferenceJournal(), Sub(f)
                                                                      Type(f, "txtShortName", "Shown J")
                                                                      Pick(f, "dtpPublicationDate", New Date(2001, 2, 3))
                                                                      Click(f, "btnSaveAndClose")
                                                                  End Sub)
            Run(Function() ReferenceWebsite.NewReferenceWebsite(), Sub(f)
                                                                      Type(f, "txtShortName", "Shown W")
                                                                      Click(f, "btnSaveAndClose")
                                                                  End Sub)
            Run(Function() ReferenceBook.NewReferenceBook(), Sub(f)
                                                                Type(f, "txtShortName", "Shown B")
                                                                Click(f, "btnSaveAndClose")
                                                            End Sub)
            Dim pg As Guid = Run(Function() Program.NewProgram(), Build("Shown Prog"))
            Run(Function() Project.NewProjectSuggestProgram(pg), Build("Shown Proj"))
            ' Fresh GUIDs match no record, so each properties form must open with blank fields and
            ' not show one of the records created above.
            ReferenceJournal.ShowReferenceJournalProperties(Guid.NewGuid)
            ReferenceWebsite.ShowReferenceWebsiteProperties(Guid.NewGuid)
            ReferenceBook.ShowReferenceBookProperties(Guid.NewGuid)
            Program.ShowProgramProperties(Guid.NewGuid)
            Project.ShowProjectProperties(Guid.NewGuid)
            Dim shown As New List(Of String)
            ' ToArray copies the list first because disposing a form removes it from OpenForms,
            ' which would break the enumeration.
            For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name.EndsWith("_Properties")).ToArray
                Using f
                    ' Every matching control on a form adds its text, so the assertion checks both
                    ' how many fields were found and that all are empty.
                    shown.AddRange({"txtShortName", "txtProgramName", "txtProjectName"}.SelectMany(Function(n) f.Controls.Find(n, True)).Select(Function(c) c.Text))
                End Using
            Next
            Assert.Equal({"", "", "", "", "", ""}, shown)
        End Using
    End Sub

    ''' <summary>
    ''' The dataset held by the running application instance.
    ''' </summary>
    Private ReadOnly Property DS As PMDataSet
        Get
            Return App.Application.CurrentProtocolManagerDataInstance.DataSet
        End Get
    End Property

    ''' <summary>
    ''' Connects again and returns the dataset of that connection, which is read as what was stored.
    ''' </summary>
    Private Function Reload() As PMDataSet
        Return db.Connect().DataSet
    End Function

End Class
