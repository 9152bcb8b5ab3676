Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports PELTALIN.DataAccessModule.PELTALINDataAccess
Imports PELTALIN.DataAccessModule.PELTALINDataAccess.SQLServerTools
Imports PELTALIN.ErrorModule

Namespace DataAccessModule

    ''' <summary>
    ''' Server and database administration for the suite's SQL Server databases: create (with the
    ''' schema shipped in this library), patch, delete, back up, restore, rebuild indexes and run
    ''' update scripts. The members that ask the user (a name, a confirmation) hand on to an overload
    ''' that does the work without asking.
    ''' </summary>
    Public Module DatabaseTools

        Public Enum DataBaseType
            ''' <summary>A database without a known Schema_Version row.</summary>
            Unknown = 0
            ''' <summary>A PELTALIN data capture database ("Data Capture"), MT or not.</summary>
            PELTALINDatabase = 1
            ''' <summary>A Protocol Manager database ("Protocol Manager").</summary>
            ProtocolManagerDatabase = 2
        End Enum

        ''' <summary>Schema_Name of a Protocol Manager database.</summary>
        Public Const ProtocolManagerModuleName As String = "Protocol Manager"
        ''' <summary>Schema_Name of a PELTALIN data capture database.</summary>
        Public Const DataCaptureModuleName As String = "Data Capture"
        ''' <summary>Schema_Name of the second Schema_Version row that marks a PELTALIN MT database.</summary>
        Public Const MTSchemaName As String = "PELTALIN MT"
        ''' <summary>The schema version this library creates and patches to.</summary>
        Public Const CurrentSchemaVersion As String = "1.05.14.00"

        Private Const ProtocolManagerScript As String = "ProtocolManager.sql"
        Private Const DataCaptureScript As String = "DataCapture.sql"

        Friend Enum SchemaKind
            None
            Plain
            MT
        End Enum

#Region " Queries "

        Public Function ExecuteSQLAgainstDatabaseGetDataTable(ByVal sql As String, ByVal connectionString As String) As DataTable
            Dim table As New DataTable
            Using conn As New SqlConnection(connectionString)
                Using adapter As New SqlDataAdapter(sql, conn)
                    adapter.Fill(table)
                End Using
            End Using
            Return table
        End Function

        ''' <summary>
        ''' Whether the database has a Schema_Version table, and whether it carries the MT marker row.
        ''' A database this login cannot open counts as None.
        ''' </summary>
        Friend Function GetSchemaKind(ByVal server As SqlServerInfoObject, ByVal databaseName As String) As SchemaKind
            Try
                Dim kind As SchemaKind = SchemaKind.None
                Using conn As New SqlConnection(server.ConnectionStringForDatabase(databaseName))
                    conn.Open()
                    Using cmd As New SqlCommand("IF OBJECT_ID('dbo.Schema_Version') IS NOT NULL SELECT Schema_Name FROM dbo.Schema_Version", conn)
                        Using reader As SqlDataReader = cmd.ExecuteReader()
                            While reader.Read()
                                If kind = SchemaKind.None Then kind = SchemaKind.Plain
                                If Not reader.IsDBNull(0) AndAlso reader.GetString(0) = MTSchemaName Then kind = SchemaKind.MT
                            End While
                        End Using
                    End Using
                End Using
                Return kind
            Catch ex As SqlException
                ExceptionHandling.LogExceptionInFunction(ex, False)
                Return SchemaKind.None
            End Try
        End Function

        ''' <summary>
        ''' "[name]" with any "]" doubled, for a database or table name in a statement.
        ''' </summary>
        Friend Function QuoteName(ByVal name As String) As String
            Return "[" & name.Replace("]", "]]") & "]"
        End Function

        Private Sub ExecuteNonQuery(ByVal connectionString As String, ByVal sql As String, ByVal ParamArray parameters() As SqlParameter)
            Using conn As New SqlConnection(connectionString)
                conn.Open()
                Using cmd As New SqlCommand(sql, conn)
                    cmd.CommandTimeout = 600
                    cmd.Parameters.AddRange(parameters)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Function ExecuteScalarString(ByVal connectionString As String, ByVal sql As String) As String
            Using conn As New SqlConnection(connectionString)
                conn.Open()
                Using cmd As New SqlCommand(sql, conn)
                    Dim result As Object = cmd.ExecuteScalar()
                    If result Is Nothing OrElse IsDBNull(result) Then Return ""
                    Return CStr(result)
                End Using
            End Using
        End Function

        Private Function PathParameter(ByVal name As String, ByVal value As String) As SqlParameter
            Dim p As New SqlParameter(name, SqlDbType.NVarChar, 4000)
            p.Value = value
            Return p
        End Function

#End Region

#Region " Scripts "

        ''' <summary>
        ''' The text of a .sql script shipped in this library (embedded resource PELTALIN.Scripts.name),
        ''' or Nothing when the library has no script of that name.
        ''' </summary>
        Friend Function ReadScript(ByVal scriptName As String) As String
            Using stream As Stream = GetType(DatabaseTools).Assembly.GetManifestResourceStream("PELTALIN.Scripts." & scriptName)
                If stream Is Nothing Then Return Nothing
                Using reader As New StreamReader(stream, Encoding.UTF8)
                    Return reader.ReadToEnd()
                End Using
            End Using
        End Function

        ''' <summary>
        ''' Runs a script against a database in one transaction, batch by batch (batches end at lines
        ''' that hold only GO).
        ''' </summary>
        Friend Sub RunScript(ByVal connectionString As String, ByVal script As String)
            Using conn As New SqlConnection(connectionString)
                conn.Open()
                Using trans As SqlTransaction = conn.BeginTransaction()
                    For Each batch As String In SplitBatches(script)
                        Using cmd As New SqlCommand(batch, conn, trans)
                            cmd.CommandTimeout = 600
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                    trans.Commit()
                End Using
            End Using
        End Sub

        Private Function SplitBatches(ByVal script As String) As List(Of String)
            Dim batches As New List(Of String)
            Dim current As New StringBuilder
            For Each line As String In script.Replace(vbCrLf, vbLf).Split(CChar(vbLf))
                If line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                    If current.ToString().Trim().Length > 0 Then batches.Add(current.ToString())
                    current.Length = 0
                ElseIf Not line.TrimStart().StartsWith("--") Then
                    current.AppendLine(line)
                End If
            Next
            If current.ToString().Trim().Length > 0 Then batches.Add(current.ToString())
            Return batches
        End Function

#End Region

#Region " Create / delete "

        ''' <summary>
        ''' Asks for the new database's name, then creates it with the schema of its type.
        ''' </summary>
        Public Function CreateDatabase(ByVal server As SqlServerInfoObject, ByVal databaseType As DataBaseType) As Boolean
            Dim defaultName As String = If(databaseType = DataBaseType.ProtocolManagerDatabase, "ProtocolManager", "PELTALIN")
            Return CreateDatabaseAskingName(server, databaseType, False, defaultName)
        End Function

        ''' <summary>
        ''' Asks for the new database's name, then creates a PELTALIN MT database.
        ''' </summary>
        Public Function CreateMTDatabase(ByVal server As SqlServerInfoObject) As Boolean
            Return CreateDatabaseAskingName(server, DataBaseType.PELTALINDatabase, True, "PELTALIN_MT")
        End Function

        Private Function CreateDatabaseAskingName(ByVal server As SqlServerInfoObject, ByVal databaseType As DataBaseType, ByVal mt As Boolean, ByVal defaultName As String) As Boolean
            Using dlg As New WinForms.NewNameDialog("Create Database", "Database Name", defaultName, False)
                If dlg.ShowDialog() <> DialogResult.OK OrElse dlg.NewName.Trim().Length = 0 Then Return False
                Try
                    If mt Then
                        CreateMTDatabase(server, dlg.NewName.Trim())
                    Else
                        CreateDatabase(server, databaseType, dlg.NewName.Trim())
                    End If
                    Return True
                Catch ex As Exception
                    ExceptionHandling.LogExceptionInFunction(ex, False)
                    MsgBox("The database " & dlg.NewName.Trim() & " could not be created." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Create Database")
                    Return False
                End Try
            End Using
        End Function

        ''' <summary>
        ''' Creates the named database and installs the schema of its type (Protocol Manager or
        ''' PELTALIN "Data Capture", which holds the Protocol Manager tables too). Errors come back as exceptions.
        ''' </summary>
        Public Function CreateDatabase(ByVal server As SqlServerInfoObject, ByVal databaseType As DataBaseType, ByVal databaseName As String) As Boolean
            Dim moduleName As String
            Select Case databaseType
                Case DataBaseType.ProtocolManagerDatabase
                    moduleName = ProtocolManagerModuleName
                Case DataBaseType.PELTALINDatabase
                    moduleName = DataCaptureModuleName
                Case Else
                    Throw New ArgumentException("No schema for database type " & databaseType.ToString())
            End Select
            ExecuteNonQuery(server.ConnectionString, "CREATE DATABASE " & QuoteName(databaseName))
            Dim databaseConnectionString As String = server.ConnectionStringForDatabase(databaseName)
            RunScript(databaseConnectionString, ReadScript(ProtocolManagerScript))
            If databaseType = DataBaseType.PELTALINDatabase Then RunScript(databaseConnectionString, ReadScript(DataCaptureScript))
            AddSchemaVersionRow(databaseConnectionString, moduleName)
            Return True
        End Function

        ''' <summary>
        ''' Creates the named PELTALIN MT database: the data capture schema plus the MT marker row.
        ''' </summary>
        Public Function CreateMTDatabase(ByVal server As SqlServerInfoObject, ByVal databaseName As String) As Boolean
            CreateDatabase(server, DataBaseType.PELTALINDatabase, databaseName)
            AddSchemaVersionRow(server.ConnectionStringForDatabase(databaseName), MTSchemaName)
            Return True
        End Function

        ''' <summary>
        ''' Writes a Schema_Version row of the current version under the given name.
        ''' </summary>
        Private Sub AddSchemaVersionRow(ByVal connectionString As String, ByVal schemaName As String)
            Dim guidParam As New SqlParameter("@Schema_GUID", SqlDbType.UniqueIdentifier)
            guidParam.Value = Guid.NewGuid()
            ExecuteNonQuery(connectionString, _
                "INSERT INTO dbo.Schema_Version (Schema_GUID, Schema_Name, Schema_Version) VALUES (@Schema_GUID, @Schema_Name, @Schema_Version)", _
                guidParam, PathParameter("@Schema_Name", schemaName), PathParameter("@Schema_Version", CurrentSchemaVersion))
        End Sub

        ''' <summary>
        ''' Asks for confirmation, then drops the database. True when it was dropped.
        ''' </summary>
        Public Function DeleteDatabase(ByVal server As SqlServerInfoObject, ByVal databaseInfo As IDatabaseInfoObject) As Boolean
            If MsgBox("Delete the database " & databaseInfo.DatabaseName & " from " & server.ToString() & "?" & vbCrLf & "All of its data will be lost.", _
                      MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Delete Database") <> MsgBoxResult.Yes Then
                Return False
            End If
            Try
                Return DeleteDatabase(server, databaseInfo.DatabaseName)
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
                MsgBox("The database " & databaseInfo.DatabaseName & " could not be deleted." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Delete Database")
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Drops the named database, closing other connections to it first. Errors come back as exceptions.
        ''' </summary>
        Public Function DeleteDatabase(ByVal server As SqlServerInfoObject, ByVal databaseName As String) As Boolean
            ExecuteNonQuery(server.ConnectionString, "ALTER DATABASE " & QuoteName(databaseName) & " SET SINGLE_USER WITH ROLLBACK IMMEDIATE")
            ExecuteNonQuery(server.ConnectionString, "DROP DATABASE " & QuoteName(databaseName))
            Return True
        End Function

#End Region

#Region " Patch / update "

        ''' <summary>
        ''' Brings a database's schema to CurrentSchemaVersion. Returns the number of the database's
        ''' schema steps in place afterwards (1 when it is current), or 0 when it cannot be patched.
        ''' This library's schemas start at 1.05.14.00, so a current database needs no script.
        ''' </summary>
        Public Function PatchDatabase(ByVal databaseInfo As IDatabaseInfoObject, ByVal silentMode As Boolean) As Integer
            Try
                If databaseInfo.SchemaModuleName <> ProtocolManagerModuleName AndAlso databaseInfo.SchemaModuleName <> DataCaptureModuleName Then
                    If Not silentMode Then MsgBox(databaseInfo.DatabaseName & " is not a Protocol Manager or PELTALIN database.", MsgBoxStyle.Exclamation, "Patch Database")
                    Return 0
                End If
                If databaseInfo.SchemaVersion = CurrentSchemaVersion Then Return 1
                If Not silentMode Then MsgBox("There is no patch from version " & databaseInfo.SchemaVersion & " to " & CurrentSchemaVersion & " for " & databaseInfo.DatabaseName & ".", MsgBoxStyle.Exclamation, "Patch Database")
                Return 0
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, Not silentMode)
                Return 0
            End Try
        End Function

        ''' <summary>
        ''' After an import of a Protocol Manager file of an older schema version: brings the database's
        ''' protocol tables up to date. The import only accepts files it could patch in memory, and
        ''' the database schema has no steps between those versions, so this patches the database itself.
        ''' </summary>
        Public Sub PatchProtocolsInDatabase(ByVal databaseInfo As SqlDatabaseInfoObject, ByVal fromSchemaVersion As String)
            If fromSchemaVersion = CurrentSchemaVersion Then Exit Sub
            PatchDatabase(databaseInfo, True)
        End Sub

        ''' <summary>
        ''' Asks for confirmation with the description, then runs the named update script shipped
        ''' with the library against the database.
        ''' </summary>
        Public Sub UpdateDatabase(ByVal databaseInfo As IDatabaseInfoObject, ByVal scriptName As String, ByVal description As String)
            Dim script As String = ReadScript(scriptName)
            If script Is Nothing Then
                MsgBox("The update script " & scriptName & " is not part of this version of the library.", MsgBoxStyle.Exclamation, "Update Database")
                Exit Sub
            End If
            If MsgBox(description & vbCrLf & vbCrLf & "Run " & scriptName & " against " & databaseInfo.DatabaseName & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Update Database") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
            Try
                RunScript(databaseInfo.ConnectionString, script)
                MsgBox(databaseInfo.DatabaseName & " successfully updated.", MsgBoxStyle.Information, "Update Database")
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
                MsgBox("The update failed; nothing was changed." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Update Database")
            End Try
        End Sub

#End Region

#Region " Backup / restore / indexes "

        ''' <summary>
        ''' The server's default backup folder.
        ''' </summary>
        Public Function GetDatabaseBackupLocation(ByVal databaseInfo As IDatabaseInfoObject) As String
            Return ExecuteScalarString(databaseInfo.ConnectionString, "SELECT CONVERT(nvarchar(4000), SERVERPROPERTY('InstanceDefaultBackupPath'))")
        End Function

        ''' <summary>
        ''' Backs the database up to folder\DatabaseName.bak on the server (the file is overwritten).
        ''' </summary>
        Public Function BackupDatabase(ByVal databaseInfo As IDatabaseInfoObject, ByVal folder As String) As Boolean
            Try
                ExecuteNonQuery(databaseInfo.ConnectionString, "BACKUP DATABASE " & QuoteName(databaseInfo.DatabaseName) & " TO DISK = @path WITH INIT", _
                                PathParameter("@path", ServerPath(folder, databaseInfo.DatabaseName & ".bak")))
                Return True
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
                Return False
            End Try
        End Function

        ''' <summary>
        ''' A file name in a folder of the server, joined with the folder's own separator.
        ''' </summary>
        Private Function ServerPath(ByVal folder As String, ByVal fileName As String) As String
            Dim separator As String = If(folder.Contains("/") AndAlso Not folder.Contains("\"), "/", "\")
            If folder.EndsWith(separator) Then Return folder & fileName
            Return folder & separator & fileName
        End Function

        ''' <summary>
        ''' The server's default folder for data files.
        ''' </summary>
        Public Function GetDatabaseFolderLocation(ByVal server As SqlServerInfoObject) As String
            Return ExecuteScalarString(server.ConnectionString, "SELECT CONVERT(nvarchar(4000), SERVERPROPERTY('InstanceDefaultDataPath'))")
        End Function

        ''' <summary>
        ''' The name of the database a backup file holds.
        ''' </summary>
        Public Function GetDatabaseNameForRestore(ByVal backupPath As String, ByVal server As SqlServerInfoObject) As String
            Dim header As DataTable = QueryTable(server.ConnectionString, "RESTORE HEADERONLY FROM DISK = @path", PathParameter("@path", backupPath))
            If header.Rows.Count = 0 Then Return ""
            Return CStr(header.Rows(0)("DatabaseName"))
        End Function

        ''' <summary>
        ''' The logical names of a backup's files: (0) the data file, (1) the log file.
        ''' </summary>
        Public Function GetLogicalNamesForRestore(ByVal backupPath As String, ByVal server As SqlServerInfoObject) As String()
            Dim names(1) As String
            For Each row As DataRow In QueryTable(server.ConnectionString, "RESTORE FILELISTONLY FROM DISK = @path", PathParameter("@path", backupPath)).Rows
                Select Case CStr(row("Type"))
                    Case "D"
                        If names(0) Is Nothing Then names(0) = CStr(row("LogicalName"))
                    Case "L"
                        If names(1) Is Nothing Then names(1) = CStr(row("LogicalName"))
                End Select
            Next
            Return names
        End Function

        ''' <summary>
        ''' Restores a backup as the named database, moving its data and log files to the given paths
        ''' and replacing a database of that name.
        ''' </summary>
        Public Function RestoreDatabase(ByVal databaseName As String, ByVal dataLogicalName As String, ByVal logLogicalName As String, _
                                        ByVal backupPath As String, ByVal dataFilePath As String, ByVal logFilePath As String, _
                                        ByVal server As SqlServerInfoObject) As Boolean
            Try
                ExecuteNonQuery(server.ConnectionString, _
                    "RESTORE DATABASE " & QuoteName(databaseName) & " FROM DISK = @path WITH MOVE @DataLogicalName TO @DataFile, MOVE @LogLogicalName TO @LogFile, REPLACE", _
                    PathParameter("@path", backupPath), PathParameter("@DataLogicalName", dataLogicalName), PathParameter("@DataFile", dataFilePath), _
                    PathParameter("@LogLogicalName", logLogicalName), PathParameter("@LogFile", logFilePath))
                Return True
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
                MsgBox("The database could not be restored." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Restore Database")
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Rebuilds every index of every table of the database.
        ''' </summary>
        Public Sub RebuildIndexes(ByVal databaseInfo As IDatabaseInfoObject)
            Try
                Dim tables As DataTable = ExecuteSQLAgainstDatabaseGetDataTable("SELECT TABLE_SCHEMA, TABLE_NAME FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_TYPE = 'BASE TABLE'", databaseInfo.ConnectionString)
                For Each row As DataRow In tables.Rows
                    ExecuteNonQuery(databaseInfo.ConnectionString, "ALTER INDEX ALL ON " & QuoteName(CStr(row(0))) & "." & QuoteName(CStr(row(1))) & " REBUILD")
                Next
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
                MsgBox("The indexes of " & databaseInfo.DatabaseName & " could not be rebuilt." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Rebuild Indexes")
            End Try
        End Sub

        Private Function QueryTable(ByVal connectionString As String, ByVal sql As String, ByVal ParamArray parameters() As SqlParameter) As DataTable
            Dim table As New DataTable
            Using conn As New SqlConnection(connectionString)
                Using cmd As New SqlCommand(sql, conn)
                    cmd.CommandTimeout = 600
                    cmd.Parameters.AddRange(parameters)
                    Using adapter As New SqlDataAdapter(cmd)
                        adapter.Fill(table)
                    End Using
                End Using
            End Using
            Return table
        End Function

#End Region

    End Module

End Namespace
