Imports System.IO
Imports PELTALIN.DBAdministration
Imports PELTALIN.DBAdministration.ExtendedTreeNodes
Imports PELTALIN.DataAccessModule
Imports PELTALIN.DataAccessModule.PELTALINDataAccess
Imports PELTALIN.DataAccessModule.PELTALINDataAccess.SQLServerTools

''' <summary>
''' One DatabaseManager window, connected through Connect ▸ SQL Server to the SQL Server stand-in
''' (PELTALIN_SQL_SERVER / _LOGIN / _PASSWORD), in which Server ▸ Create Database has made one
''' database of each kind. The databases and backup files are removed at the end.
''' </summary>
Public Class ManagerSession
    Implements IDisposable

    ''' <summary>
    ''' Each setting is read once from the environment and falls back to a local server on port 1433
    ''' with the sa login when its variable is unset.
    ''' </summary>
    Public Shared ReadOnly Server As String = If(Environment.GetEnvironmentVariable("PELTALIN_SQL_SERVER"), "127.0.0.1,1433")
    Public Shared ReadOnly Login As String = If(Environment.GetEnvironmentVariable("PELTALIN_SQL_LOGIN"), "sa")
    Public Shared ReadOnly Password As String = If(Environment.GetEnvironmentVariable("PELTALIN_SQL_PASSWORD"), "StandIn-Test-1")

    ''' <summary>
    ''' "dbatest" plus six hex digits of a new GUID, e.g. "dbatest3fa2c1", so each session's names
    ''' differ; every database, role and login the tests make begins with it, which is how Dispose
    ''' finds what to drop.
    ''' </summary>
    Public ReadOnly Prefix As String = "dbatest" & Guid.NewGuid().ToString("N").Substring(0, 6)
    Public Manager As DatabaseManager
    ''' <summary>
    ''' One answer for the login dialog: server, login and password are typed, then OK is pressed;
    ''' any later window falls to the default dismissal.
    ''' </summary>
    Public ReadOnly ConnectDialogs As New Person(Person.Fill("OK", "txtServer", Server, "txtLogin", Login, "txtPassword", Password))
    Public ReadOnly CreateDialogs As New List(Of String)
    Public ReadOnly BackupFiles As New List(Of String)

    ''' <summary>
    ''' The window is built and shown on the window thread so it and its dialogs share the message
    ''' loop; connecting must come first because Create selects the server node, which exists only
    ''' after the connection.
    ''' </summary>
    Public Sub New()
        WindowThread.Run(Sub()
                             Manager = New DatabaseManager()
                             Manager.Show()
                         End Sub)
        ConnectDialogs.Run(Sub() Person.Click(Manager.mnbConnectSQLServer))
        Create(Manager.mbiProtocolManagerCreate, Prefix & "PM")
        Create(Manager.mbiCreatePELTALINDatabase, Prefix & "PL")
        Create(Manager.mbiCreateFFIMTDatabase, Prefix & "MT")
    End Sub

    ''' <summary>Server ▸ Create Database ▸ (kind), answering the name dialog, with the server node selected.</summary>
    Public Sub Create(ByVal item As TD.SandBar.ToolbarItemBase, ByVal name As String)
        ' Any window after the name dialog is dismissed by default; every window met is kept in
        ' CreateDialogs for the creation test.
        Dim p As New Person(Person.Fill("OK", "txtNewName", name))
        Select_(ServerNode)
        p.Run(Sub() Person.Click(item))
        CreateDialogs.AddRange(p.Seen)
    End Sub

    Public ReadOnly Property ServerNode() As ServerTreeNode
        Get
            ' The last server node is the most recently connected server, so a later connection in
            ' the same window would be chosen over earlier ones.
            Return Manager.trvServerExplorer.Nodes.OfType(Of ServerTreeNode)().Last()
        End Get
    End Property

    Public Function DatabaseNode(ByVal name As String) As DatabaseTreeNode
        ' Databases are looked for among the children of the server node's first child; Nothing
        ' means the database is not in the tree, which the delete test relies on.
        Return ServerNode.Nodes(0).Nodes.OfType(Of DatabaseTreeNode)().FirstOrDefault(Function(n) n.DatabaseInfoObject.DatabaseName = name)
    End Function

    Public Sub Select_(ByVal node As TreeNode)
        ' Selection is set on the window thread, where the manager's own selection handling runs,
        ' as the property-grid test checks.
        WindowThread.Run(Sub() Manager.trvServerExplorer.SelectedNode = node)
    End Sub

    ''' <summary>Selects the node, then clicks the menu item while a person answers.</summary>
    Public Function Command(ByVal node As TreeNode, ByVal item As TD.SandBar.ToolbarItemBase, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        ' The command acts on whatever node is selected, so selecting must precede the click; the
        ' result lists every window met, in order.
        Select_(node)
        Dim p As New Person(answers)
        p.Run(Sub() Person.Click(item))
        Return p.Seen
    End Function

    Public Function ServerInfo() As SqlServerInfoObject
        ' A new object each call, for checks made straight against the server rather than through
        ' the window.
        Return New SqlServerInfoObject(Server, Login, Password)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Drops every database whose name starts with Prefix, including those made by single tests
        ' such as the backup and import ones, so leftovers go even when a test fails midway.
        Dim info As SqlServerInfoObject = ServerInfo()
        For Each name As String In info.GetDatabaseNames()
            If name.StartsWith(Prefix) Then DatabaseTools.DeleteDatabase(info, name)
        Next
        For Each f As String In BackupFiles
            If File.Exists(f) Then File.Delete(f)
        Next
        ' Last, so the window and any dialogs it still owns are disposed after the server is
        ' cleaned.
        Person.Close(Manager)
    End Sub

End Class

''' <summary>
''' The Database Manager's commands as the user runs them from its menus.
''' </summary>
Public Class DatabaseManagerTests
    Implements IClassFixture(Of ManagerSession)

    ''' <summary>
    ''' xUnit builds one ManagerSession for this class and disposes it after the last test, so all
    ''' tests share its window and databases and must leave them usable.
    ''' </summary>
    Private ReadOnly S As ManagerSession

    Public Sub New(ByVal session As ManagerSession)
        S = session
    End Sub

    <Fact>
    Public Sub ConnectListsTheServerWithItsDatabases()
        ' The first entry is the login dialog itself; anything after it would be an error message.
        Assert.Empty(S.ConnectDialogs.Seen.Skip(1))
        Assert.Contains(ManagerSession.Login, S.ServerNode.Text)
        Assert.NotNull(S.DatabaseNode(S.Prefix & "PM"))
    End Sub

    <Fact>
    Public Sub CreateMakesEachKindOfDatabaseAndShowsItInTheTree()
        ' Each name dialog has the caption "Create Database" and no message text, and no other
        ' window may appear.
        Assert.All(S.CreateDialogs, Sub(m) Assert.Equal("Create Database: ", m))
        Assert.Equal("Protocol Manager", S.DatabaseNode(S.Prefix & "PM").DatabaseInfoObject.SchemaModuleName)
        Dim pl As IDatabaseInfoObject = S.DatabaseNode(S.Prefix & "PL").DatabaseInfoObject
        Assert.Equal("Data Capture", pl.SchemaModuleName)
        Assert.IsType(Of SqlDatabaseInfoObject)(pl)
        Assert.IsType(Of SqlMTDatabaseInfoObject)(S.DatabaseNode(S.Prefix & "MT").DatabaseInfoObject)
    End Sub

    <Fact>
    Public Sub PatchOneAndAllDatabases()
        ' Patching one database must show a single message naming that database.
        Dim one As List(Of String) = S.Command(S.DatabaseNode(S.Prefix & "PL"), S.Manager.mbiDatabasePatch)
        Assert.Equal({"Patch All Databases: " & S.Prefix & "PL successfully patched."}, one)

        ' The count depends on how many databases the server holds, so only the form is matched,
        ' e.g. "Patch All Databases: 5 databases successfully patched."
        Dim all As List(Of String) = S.Command(S.ServerNode, S.Manager.mnbPatchAllDatabases)
        Assert.Equal(1, all.Count)
        Assert.Matches("^Patch All Databases: \d+ databases successfully patched.$", all(0))
    End Sub

    <Fact>
    Public Sub BackupThenDeleteThenRestoreBringsTheDatabaseBack()
        ' A database of its own because this test deletes it; the prefix lets Dispose drop it if
        ' the test stops early.
        Dim name As String = S.Prefix & "BK"
        S.Create(S.Manager.mbiCreatePELTALINDatabase, name)
        Dim folder As String = DatabaseTools.GetDatabaseBackupLocation(S.DatabaseNode(name).DatabaseInfoObject)
        Dim bak As String = Path.Combine(folder, name & ".bak")
        ' Registered before the backup runs, so Dispose removes the file even when an assertion
        ' fails.
        S.BackupFiles.Add(bak)

        Assert.Empty(S.Command(S.DatabaseNode(name), S.Manager.mbiDatabaseBackup, Person.Answer("OK")).Skip(1))
        Assert.True(File.Exists(bak))

        ' Delete asks first; the node leaves the tree and the server.
        Dim deleting As List(Of String) = S.Command(S.DatabaseNode(name), S.Manager.mnbDatabaseDelete, Person.Answer("Yes"))
        ' Only the confirmation, answered Yes, may appear; afterwards the node must be gone from
        ' the tree and the name from the server.
        Assert.Single(deleting)
        Assert.Null(S.DatabaseNode(name))
        Assert.DoesNotContain(name, S.ServerInfo().GetDatabaseNames())

        ' The restore form presses Browse, which opens a file dialog on top that takes the path;
        ' when it closes, the restore form is top again and gets Restore, and the success box gets
        ' OK.
        Dim restoring As List(Of String) = S.Command(S.ServerNode, S.Manager.mnbDatabaseRestore,
            Person.Fill("btnBrowseDatabaseBackupFiles"), Person.FileName(bak), Person.Fill("btnRestore"), Person.Answer("OK"))
        Assert.Contains("Database Restore: Database successfully restored.", restoring)
        Assert.Equal("Data Capture", S.DatabaseNode(name).DatabaseInfoObject.SchemaModuleName)
    End Sub

    <Fact>
    Public Sub AddAndDeleteAUserAndARole()
        Dim db As DatabaseTreeNode = S.DatabaseNode(S.Prefix & "PL")
        Dim role As String = S.Prefix & "Role"
        Dim login As String = S.Prefix & "User"
        Try
            ' Add Role is filled and confirmed, and the next window is closed through its Close
            ' button, or by Close when it has none.
            S.Command(db, S.Manager.mbiAddRole, Person.Fill("btnAddRole", "txtRoleName", role), Person.Answer("Close"))
            Dim added As List(Of String) = S.Command(db, S.Manager.mbiAddLogin,
                Person.Fill("btnAddUser", "cboLogin", login, "txtPassword", "Pw-1x", "txtConfirmPassword", "Pw-1x"), Person.Answer("OK"))
            Assert.Contains("Database Users: The user " & login & " was added to " & db.Text & ".", added)
            ' UserNodes flattens two levels under the database node, so a user listed under a
            ' group node is found.
            Assert.Contains(login, UserNodes(db))

            ' The delete dialog gets the tick and Delete, the confirmation gets Yes, and the
            ' dialog, still open, then gets Close.
            S.Command(db, S.Manager.mbiDeleteUser, Person.Tick("clbItems", login, "btnDelete"), Person.Answer("Yes"), Person.Answer("Close"))
            Assert.DoesNotContain(login, UserNodes(db))

            ' The role list is captured twice: before ticking, and again when the same dialog
            ' comes back after Yes, so both lists belong to one dialog.
            Dim before As String() = Nothing, after As String() = Nothing
            S.Command(db, S.Manager.mbiDeleteRole,
                Sub(f)
                    before = Listed(f)
                    Person.Tick("clbItems", role, "btnDelete")(f)
                End Sub,
                Person.Answer("Yes"),
                Sub(f)
                    after = Listed(f)
                    Person.Press(f, "Close")
                End Sub)
            Assert.Contains(role, before)
            Assert.DoesNotContain(role, after)
        Finally
            ' The login is server-wide and is not dropped with the database, so it is removed
            ' here; SqlException is ignored because the test may have stopped before the login was
            ' made.
            Using connection As New SqlClient.SqlConnection(S.ServerInfo().ConnectionString)
                connection.Open()
                Using drop As New SqlClient.SqlCommand("EXEC sp_droplogin @loginame = @Login", connection)
                    drop.Parameters.AddWithValue("@Login", login)
                    Try
                        drop.ExecuteNonQuery()
                    Catch ex As SqlClient.SqlException
                    End Try
                End Using
            End Using
        End Try
    End Sub

    Private Shared Function Listed(ByVal f As Form) As String()
        Return Person.Field(Of CheckedListBox)(f, "clbItems").Items.Cast(Of String)().ToArray()
    End Function

    Private Function UserNodes(ByVal db As DatabaseTreeNode) As List(Of String)
        ' Each child's own children come before the child, e.g. a child "Users" holding "bob"
        ' gives {"bob", "Users"}; deeper levels are left out.
        Return db.Nodes.Cast(Of TreeNode)().SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)().Concat({n})).Select(Function(n) n.Text).ToList()
    End Function

    <Fact>
    Public Sub RebuildIndexesRunsWithoutAnError()
        ' An empty list means the command finished without showing any window.
        Assert.Empty(S.Command(S.DatabaseNode(S.Prefix & "PM"), S.Manager.mnbRebuildIndexes))
    End Sub

    <Fact>
    Public Sub ToggleAuditingSavesTheFlagAndRenamesTheCommand()
        Dim node As DatabaseTreeNode = S.DatabaseNode(S.Prefix & "PL")
        ' The flag is checked on the tree's object, on the command text and on an object read
        ' fresh from the server, which shows it was saved; the second toggle restores the shared
        ' database for later tests.
        Assert.Empty(S.Command(node, S.Manager.mnbToggleAuditing))
        Assert.True(node.DatabaseInfoObject.AuditingEnabled)
        Assert.Equal("Disable Auditing", S.Manager.mnbToggleAuditing.Text)
        Assert.True(New SqlDatabaseInfoObject(S.ServerInfo(), node.DatabaseInfoObject.DatabaseName).AuditingEnabled)

        Assert.Empty(S.Command(node, S.Manager.mnbToggleAuditing))
        Assert.False(New SqlDatabaseInfoObject(S.ServerInfo(), node.DatabaseInfoObject.DatabaseName).AuditingEnabled)
        Assert.Equal("Enable Auditing", S.Manager.mnbToggleAuditing.Text)
    End Sub

    <Fact>
    Public Sub DataCountReportWritesACsvFile()
        Dim csv As String = Path.Combine(Path.GetTempPath(), S.Prefix & "count.csv")
        Try
            ' The first window is the save dialog, which takes the path; nothing may follow it.
            Assert.Empty(S.Command(S.DatabaseNode(S.Prefix & "PL"), S.Manager.mnbDataCountReport, Person.FileName(csv)).Skip(1))
            Assert.True(File.Exists(csv))
            Assert.NotEmpty(File.ReadAllLines(csv))
        Finally
            ' File.Delete does not throw for a missing file, so this also runs when the report was
            ' never written.
            File.Delete(csv)
        End Try
    End Sub

    ' Tools ▸ Import .75 from a 0.75 database whose rows leave optional parents and codes empty.
    <Fact>
    Public Sub Import75KeepsRowsAfterOnesWithEmptyParents()
        ' Both names carry the prefix, so Dispose drops the origin and target databases.
        Dim origin As String = S.Prefix & "75", target As String = S.Prefix & "PM75"
        Dim m As Guid = Guid.NewGuid(), p As Guid = Guid.NewGuid(), ot As Guid = Guid.NewGuid(), ma As Guid = Guid.NewGuid()
        Using c As SqlClient.SqlConnection = NewOrigin(origin)
            ' Two versions each of a method and a protocol, one organization with a type and one
            ' without, and one attribute code with a code value and one without.
            Sql(c, "INSERT INTO dbo.Method (Method_GUID, Method_Name, Method_Shape_GUID, Method_Production) VALUES (@0, 'Trees', '3F1C2A6E-5B0D-4C44-9E21-7D0A8B6C1E10', 1)", m)
            Sql(c, "INSERT INTO dbo.Protocol (Protocol_GUID, Protocol_Name) VALUES (@0, 'Survey')", p)
            For i As Integer = 1 To 2
                Sql(c, "INSERT INTO dbo.Method_Version (MV_GUID, MV_Method_GUID, MV_Version, MV_Description, MV_TimeStamp) VALUES (@0, @1, @2, 'v', '2007-01-01')", Guid.NewGuid(), m, i)
                Sql(c, "INSERT INTO dbo.Protocol_Version (PV_GUID, PV_Protocol_GUID, PV_Version, PV_Description, PV_TimeStamp) VALUES (@0, @1, @2, 'v', '2007-01-01')", Guid.NewGuid(), p, i)
            Next
            Sql(c, "INSERT INTO dbo.Organization_Type (OrganizationType_GUID, OrganizationType_Name) VALUES (@0, 'Agency')", ot)
            Sql(c, "INSERT INTO dbo.Organization (Organization_GUID, Organization_Name) VALUES (@0, 'No type')", Guid.NewGuid())
            Sql(c, "INSERT INTO dbo.Organization (Organization_GUID, Organization_Type_GUID, Organization_Name) VALUES (@0, @1, 'Typed')", Guid.NewGuid(), ot)
            Sql(c, "INSERT INTO dbo.Method_Attribute (MethodAtt_GUID, MethodAtt_Method_GUID, MethodAtt_FieldName) VALUES (@0, @1, 'Height')", ma, m)
            Sql(c, "INSERT INTO dbo.Method_Attribute_Codes (MA_Code_GUID, MA_Code_MethodAtt_GUID, MA_Code_Text) VALUES (@0, @1, 'No code')", Guid.NewGuid(), ma)
            Sql(c, "INSERT INTO dbo.Method_Attribute_Codes (MA_Code_GUID, MA_Code_MethodAtt_GUID, MA_Code_Code, MA_Code_Text) VALUES (@0, @1, 'T', 'Tall')", Guid.NewGuid(), ma)
        End Using

        ' Nothing happens between connecting and translating in this case.
        Assert.Contains(Import75(origin, target, Sub() Return), Function(msg) msg.EndsWith("Import Succeeded."))
        Using c As New SqlClient.SqlConnection(S.ServerInfo().ConnectionStringForDatabase(target))
            c.Open()
            ' Both versions of each kind and both codes must arrive, and one of the two
            ' organizations.
            Assert.Equal(2, Count(c, "MethodVersion"))
            Assert.Equal(2, Count(c, "ProtocolVersion"))
            Assert.Equal(1, Count(c, "Organization"))
            Assert.Equal(2, Count(c, "MethodAttributeCode"))
        End Using
    End Sub

    ' The 0.75 database is gone by the time Translate runs: no success is reported.
    <Fact>
    Public Sub Import75FromAnUnreachableDatabaseReportsNoSuccess()
        Dim origin As String = S.Prefix & "75gone"
        ' The origin exists when the translator lists databases and is deleted just before
        ' Translate, so the connection succeeds but the translation cannot read it.
        NewOrigin(origin).Dispose()
        Dim seen As List(Of String) = Import75(origin, S.Prefix & "PM75gone", Sub() DatabaseTools.DeleteDatabase(S.ServerInfo(), origin))
        Assert.DoesNotContain(seen, Function(msg) msg.EndsWith("Import Succeeded."))
    End Sub

    ''' <summary>Tools ▸ Import .75 into a new Protocol Manager database; returns the messages of Translate.</summary>
    Private Function Import75(ByVal origin As String, ByVal target As String, ByVal beforeTranslate As Action) As List(Of String)
        ' The import command opens the translator without blocking, so it is found afterwards as
        ' the newest open translator window on the window thread.
        S.Create(S.Manager.mbiProtocolManagerCreate, target)
        S.Command(S.DatabaseNode(target), S.Manager.mnbImport75pbd)
        Dim translator As ProtocolManager75Tools.PM75Translator = Nothing
        WindowThread.Run(Sub() translator = Application.OpenForms.OfType(Of ProtocolManager75Tools.PM75Translator)().Last())
        Try
            ' Connect fills lstDatabases, then the origin is selected by name and OK is pressed;
            ' IndexOf gives -1 when the origin is not listed, which leaves nothing selected.
            Dim login As New Person(Sub(f)
                                        Person.Fill("btnConnect", "txtServer", ManagerSession.Server, "txtLogin", ManagerSession.Login, "txtPassword", ManagerSession.Password)(f)
                                        Dim list As ListBox = Person.Field(Of ListBox)(f, "lstDatabases")
                                        list.SelectedIndex = list.Items.IndexOf(origin)
                                        Person.Press(f, "OK")
                                    End Sub)
            login.Run(Sub() Person.Click(translator.mnbConnectOldPMDatabase))
            beforeTranslate()
            ' Translate asks for confirmation, answered Yes; the windows it shows are what is
            ' returned.
            Dim asked As New Person(Person.Answer("Yes"))
            asked.Run(Sub() Person.Click(translator.mnbTranslate))
            Return asked.Seen
        Finally
            ' Closed even on failure, so the translator and its dialogs do not outlive the test.
            Person.Close(translator)
        End Try
    End Function

    ''' <summary>A 0.75 database with every table of the translator's dataset; returns an open connection to it.</summary>
    Private Function NewOrigin(ByVal origin As String) As SqlClient.SqlConnection
        ' The database is created over the server connection, then one table is made per table of
        ' the translator's dataset, with types from SqlType and no keys or constraints, so rows
        ' can leave any column empty.
        Using c As New SqlClient.SqlConnection(S.ServerInfo().ConnectionString)
            c.Open()
            Sql(c, "CREATE DATABASE [" & origin & "]")
        End Using
        Dim db As New SqlClient.SqlConnection(S.ServerInfo().ConnectionStringForDatabase(origin))
        ' The caller owns this open connection and must dispose it.
        db.Open()
        For Each t As DataTable In New ProtocolManager75Tools.PM75Dataset().Tables
            Sql(db, "CREATE TABLE dbo.[" & t.TableName & "] (" & String.Join(", ", t.Columns.Cast(Of DataColumn)().Select(Function(col) "[" & col.ColumnName & "] " & SqlType(col.DataType))) & ")")
        Next
        ' This row gives the new database the name and version of a 0.75 schema.
        Sql(db, "INSERT INTO dbo.Schema_Version (Schema_PK, Schema_Name, Schema_Version) VALUES (@0, 'Protocol Builder Beta 0.75', '0.75.0.1')", Guid.NewGuid())
        Return db
    End Function

    ''' <summary>
    ''' For example a String column becomes nvarchar(4000); any other type code, Guid among them,
    ''' becomes uniqueidentifier.
    ''' </summary>
    Private Shared Function SqlType(ByVal type As Type) As String
        Select Case Type.GetTypeCode(type)
            Case TypeCode.String : Return "nvarchar(4000)"
            Case TypeCode.Int32 : Return "int"
            Case TypeCode.Boolean : Return "bit"
            Case TypeCode.DateTime : Return "datetime"
            Case TypeCode.Double : Return "float"
        End Select
        Return "uniqueidentifier"
    End Function

    Private Shared Sub Sql(ByVal c As SqlClient.SqlConnection, ByVal text As String, ByVal ParamArray values() As Object)
        Using cmd As New SqlClient.SqlCommand(text, c)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Count(ByVal c As SqlClient.SqlConnection, ByVal table As String) As Integer
        ' The table name is placed in brackets, and only names from this class are passed.
        Using cmd As New SqlClient.SqlCommand("SELECT COUNT(*) FROM dbo.[" & table & "]", c)
            Return CInt(cmd.ExecuteScalar())
        End Using
    End Function

    <Fact>
    Public Sub SelectingADatabaseShowsItsPropertiesAndEnablesItsCommands()
        ' Selecting MT puts its own info object into the property grid and enables Data Count
        ' Report, which selecting PM then disables.
        S.Select_(S.DatabaseNode(S.Prefix & "MT"))
        Assert.Same(S.DatabaseNode(S.Prefix & "MT").DatabaseInfoObject, S.Manager.pgrdInformation.SelectedObject)
        Assert.True(S.Manager.mnbDataCountReport.Enabled)
        S.Select_(S.DatabaseNode(S.Prefix & "PM"))
        Assert.False(S.Manager.mnbDataCountReport.Enabled)
    End Sub

End Class

''' <summary>
''' A login the server refuses, in a window of its own (the refused login stays in that window's
''' login dialog).
''' </summary>
Public Class RefusedLoginTests

    <Fact>
    Public Sub AWrongPasswordIsRefusedWithAMessageAndAddsNoServer()
        ' A second manager that is never shown; the refused login is kept apart from the shared
        ' session's window.
        Dim manager As DatabaseManager = Nothing
        WindowThread.Run(Sub() manager = New DatabaseManager())
        Try
            ' The login dialog gets the wrong password and OK, the refusal box gets OK, and the
            ' login dialog shown again is cancelled.
            Dim p As New Person(Person.Fill("OK", "txtServer", ManagerSession.Server, "txtLogin", ManagerSession.Login, "txtPassword", "wrong"), Person.Answer("OK"), Person.Answer("Cancel"))
            p.Run(Sub() Person.Click(manager.mnbConnectSQLServer))
            Assert.Contains(p.Seen, Function(m) m.StartsWith("Database Select: Cannot log in"))
            Assert.Equal(0, manager.trvServerExplorer.Nodes.Count)
        Finally
            ' Disposed with its owned dialogs even when an assertion fails.
            Person.Close(manager)
        End Try
    End Sub

End Class
