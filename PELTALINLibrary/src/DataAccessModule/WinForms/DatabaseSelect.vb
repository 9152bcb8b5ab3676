Imports System.Data.SqlClient
Imports PELTALIN.DataAccessModule.PELTALINDataAccess
Imports PELTALIN.DataAccessModule.PELTALINDataAccess.SQLServerTools

Namespace DataAccessModule.WinForms

    ''' <summary>
    ''' Login to a SQL Server (server, SQL login, password) and choice of one of its databases whose
    ''' Schema_Version row names the given module and version. A login the server refuses is
    ''' reported and the dialog stays open. When no database of the module exists, OK returns with
    ''' the server login only (the administration tool uses the dialog that way).
    ''' </summary>
    Public Class DatabaseSelect

        Private _ModuleName As String
        Private _SchemaVersion As String
        Private _ServerInformation As SqlServerInfoObject
        Private _Databases As New List(Of SqlDatabaseInfoObject)

        Public Sub New(ByVal moduleName As String, ByVal schemaVersion As String)
            InitializeComponent()
            _ModuleName = moduleName
            _SchemaVersion = schemaVersion
            lblModule.Text = moduleName & " " & schemaVersion
        End Sub

        ''' <summary>
        ''' The server and login of the last successful connection.
        ''' </summary>
        Public ReadOnly Property SQLServerInformation() As SqlServerInfoObject
            Get
                Return _ServerInformation
            End Get
        End Property

        ''' <summary>
        ''' The database chosen in the list, or Nothing.
        ''' </summary>
        Public ReadOnly Property SelectedDatabaseInformation() As SqlDatabaseInfoObject
            Get
                If _ServerInformation Is Nothing OrElse lstDatabases.SelectedIndex < 0 Then Return Nothing
                Return _Databases(lstDatabases.SelectedIndex)
            End Get
        End Property

        ''' <summary>
        ''' Logs in and lists the matching databases. False (after a message) when the server refuses.
        ''' </summary>
        Private Function Connect() As Boolean
            _Databases.Clear()
            lstDatabases.Items.Clear()
            Try
                Me.Cursor = Cursors.WaitCursor
                Dim server As New SqlServerInfoObject(txtServer.Text.Trim(), txtLogin.Text.Trim(), txtPassword.Text)
                For Each databaseName As String In server.GetDatabaseNames()
                    If DatabaseTools.GetSchemaKind(server, databaseName) <> DatabaseTools.SchemaKind.Plain Then Continue For
                    Dim info As New SqlDatabaseInfoObject(server, databaseName)
                    If info.SchemaModuleName = _ModuleName AndAlso info.SchemaVersion = _SchemaVersion Then
                        _Databases.Add(info)
                        lstDatabases.Items.Add(info.DatabaseName)
                    End If
                Next
                _ServerInformation = server
                If lstDatabases.Items.Count > 0 Then lstDatabases.SelectedIndex = 0
                lblStatus.Text = "Connected to " & server.ToString() & " (SQL " & server.ServerVersion & "): " & _Databases.Count.ToString() & " " & _ModuleName & " database(s)."
                Return True
            Catch ex As SqlException
                lblStatus.Text = "Not connected."
                MsgBox("Cannot log in to " & txtServer.Text.Trim() & "." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Database Select")
                Return False
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End Function

        Private Sub btnConnect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnConnect.Click
            Connect()
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            If _ServerInformation Is Nothing OrElse Not _ServerInformation.ServerName.Equals(txtServer.Text.Trim()) _
               OrElse Not _ServerInformation.UserID.Equals(txtLogin.Text.Trim()) OrElse Not _ServerInformation.Password.Equals(txtPassword.Text) Then
                If Not Connect() Then Exit Sub
                ' A fresh list is shown first when it offers a choice.
                If lstDatabases.Items.Count > 1 Then Exit Sub
            End If
            If lstDatabases.Items.Count > 0 AndAlso lstDatabases.SelectedIndex < 0 Then
                MsgBox("Select a database.", MsgBoxStyle.Information, "Database Select")
                Exit Sub
            End If
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End Sub

        Private Sub lstDatabases_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstDatabases.DoubleClick
            If lstDatabases.SelectedIndex >= 0 Then
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        End Sub

    End Class

End Namespace
