' Moves data in either direction between an XML transfer file and a SQL Server CE database, and is
' driven by the single command-line argument. Parse_File_Name picks the direction: a name
' containing "_IN" means import, and anything else means export. It also sets LandUnit_Symbol and
' Transfer_Document, which later steps use to build paths. Import must run in order:
' Create_Database, Create_DataSet_In, Create_SQL, then Create_N_Fill_Tables. Each step relies on
' the previous one's DataSet_In or TableItems and on the shared dbConn. Export runs
' Fill_Dataset_OUT, which gathers per-table XML files into one output file. Every failure is
' logged through LogWriter and rethrown up to Main, which records a completion file flagged as
' failed.
#Region " Options "

Option Explicit On
Option Strict Off

#End Region

#Region " Imports "

Imports System.Data
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Xml
Imports System.Text
Imports System.Collections

#End Region

Module modMain

#Region " Types "

    ''' <summary>
    ''' Pairs a table name with the commands built for it. Import fills the name, create and insert
    ''' commands through Create_SQL; export fills the name and select command through
    ''' Fill_Dataset_OUT.
    ''' </summary>
    Private Class TableItem
        Private myTableName As String
        Private myCreate As SqlCeCommand
        Private myInsert As SqlCeCommand
        Private mySelect As SqlCeCommand

        Public Sub New(ByVal TableName As String, _
                       ByVal cmd_Create As SqlCeCommand, _
                       ByVal cmd_Insert As SqlCeCommand, _
                       ByVal cmd_Select As SqlCeCommand)

            Me.myTableName = TableName
            Me.myCreate = cmd_Create
            Me.myInsert = cmd_Insert
            Me.mySelect = cmd_Select
        End Sub

        Public Sub New(ByVal TableName As String, _
                           ByVal cmd_Create As SqlCeCommand, _
                           ByVal cmd_Insert As SqlCeCommand)

            Me.myTableName = TableName
            Me.myCreate = cmd_Create
            Me.myInsert = cmd_Insert
        End Sub

        Public Sub New(ByVal TableName As String, _
           ByVal cmd_Select As SqlCeCommand)

            Me.myTableName = TableName
            Me.mySelect = cmd_Select
        End Sub
        Public Sub New(ByVal TableName As String)
            myTableName = TableName
        End Sub

        Public Property TableName() As String
            Get
                Return Me.myTableName
            End Get
            Set(ByVal value As String)
                Me.myTableName = value
            End Set
        End Property

        Public Property cmd_Create() As SqlCeCommand
            Get
                Return Me.myCreate
            End Get
            Set(ByVal Value As SqlCeCommand)
                Me.myCreate = Value
            End Set
        End Property

        Public Property cmd_Insert() As SqlCeCommand
            Get
                Return Me.myInsert
            End Get
            Set(ByVal Value As SqlCeCommand)
                Me.myInsert = Value
            End Set
        End Property

        ''' <summary>
        ''' Exposed as Object, but the setter casts with CType, so assigning anything other than a
        ''' SqlCeCommand or Nothing throws InvalidCastException.
        ''' </summary>
        Public Property cmd_Select() As Object
            Get
                Return Me.mySelect
            End Get
            Set(ByVal Value As Object)
                Me.mySelect = CType(Value, SqlCeCommand)
            End Set
        End Property

    End Class

#End Region

#Region "Members"

    ''' <summary>
    ''' One connection shared by every command in the module. Each step opens and closes it itself,
    ''' so it must be closed again before the next step opens it.
    ''' </summary>
    Private dbConn As SqlCeConnection

    Public LandUnit_Symbol As String
    Public Transfer_Document As String
    Public PDA_to_Desktop As Boolean
    Public LogFile_Path As String

    ''' <summary>
    ''' Built by Create_Database and Create_DataSet_In from LandUnit_Symbol and Transfer_Document,
    ''' so Parse_File_Name must run first.
    ''' </summary>
    Private DB_File_Path As String
    Private XML_File_Path As String
    Private DataSet_In As DataSet
    Private DataSet_Out As DataSet
    ''' <summary>
    ''' Filled by Create_SQL on import or Fill_Dataset_OUT on export and never cleared. Its order
    ''' decides the order in which tables are created and exported.
    ''' </summary>
    Private TableItems As New ArrayList()
#End Region

#Region " Main "

    Public Sub Main(ByVal CmdArgs() As String)

        Try
            ' With no argument the program returns at once, before any log or completion file is
            ' created.
            If CmdArgs.GetLength(0) < 1 Then
                Return
            End If

            Parse_File_Name(CmdArgs(0))

            ' Create the error log for this sync
            LogWriter.CreateFile()

            ' create the data connection for reuse
            LogWriter.WriteToLogFile("Data Source=\My Documents\PELTALIN\" & LandUnit_Symbol & ".sdf")
            ' The connection is only constructed here, not opened. For example, argument
            ' "ABC_IN.xml" gives the database path \My Documents\PELTALIN\ABC.sdf, the same file
            ' Create_Database recreates.
            dbConn = New SqlCeConnection("Data Source=\My Documents\PELTALIN\" & LandUnit_Symbol & ".sdf")
            LogWriter.WriteToLogFile("Created Connection")

            ' Import recreates the database before reading the XML, so a bad transfer file leaves
            ' an empty database behind.
            If PDA_to_Desktop = False Then ' IMPORT from Desktop

                ' Delete current database
                Create_Database()
                LogWriter.WriteToLogFile(Now() & " Create_Database - Complete")

                'fill in the xml dataset
                Create_DataSet_In()
                LogWriter.WriteToLogFile(Now() & " Create_DataSet_In - Complete")

                'create the SQL queries for each table
                Create_SQL()
                LogWriter.WriteToLogFile(Now() & " Create_SQL - Complete")


                'Create the Table in SQLServerCE
                Create_N_Fill_Tables()
                LogWriter.WriteToLogFile(Now() & " Create_N_Fill_Tables - Complete")
                LogWriter.WriteToLogFile(Now() & "Import from Desktop - Done")

                LogWriter.CreateCompleteFile(False, Nothing)


            Else ' EXPORT from PDA

                Fill_Dataset_OUT()
                LogWriter.WriteToLogFile(Now() & "Export from PDA - Done")
                ' Transfer_Document was changed by Fill_Dataset_OUT to the output name, so the
                ' completion file refers to the file just written.
                LogWriter.CreateCompleteFile(False, Transfer_Document)
            End If

        Catch exptn As SqlCeException
            ' Both handlers end the run the same way. The exception is not rethrown, so Main
            ' returns normally and the outcome is carried only by the completion file's failure
            ' flag.
            LogWriter.AppendError("Main", exptn)
            LogWriter.CreateCompleteFile(True, Nothing)

        Catch ex As System.Exception
            LogWriter.AppendError("Main", ex)
            LogWriter.CreateCompleteFile(True, Nothing)

        End Try

    End Sub ' Main

#End Region

#Region " Initialize "

    ''' <summary>
    ''' Derives the direction and the symbol from the name's prefix. InStr is 1-based and
    ''' case-insensitive here, so "ABC_in.xml" finds "_in" at 4 and Left keeps 3 characters, "ABC".
    ''' Import also requires the file to exist in the Temp folder. Any name without "_IN" is export,
    ''' and "ABC_OUT" gives "ABC" the same way. A name containing neither makes InStr return 0, and
    ''' Left with length -1 throws ArgumentException. A name such as "X_INFO_OUT" contains "_IN" and
    ''' is treated as import.
    ''' </summary>
    Public Sub Parse_File_Name(ByVal File_Name As String)

        Try

            If (InStr(File_Name, "_IN", CompareMethod.Text) > 0) Then

                PDA_to_Desktop = False
                LandUnit_Symbol = Left(File_Name, InStr(File_Name, "_IN", CompareMethod.Text) - 1)
                Transfer_Document = File_Name

                If File.Exists("\My Documents\PELTALIN\Temp\" & Transfer_Document) = False Then
                    Throw New Exception("The Transfer file '" & Transfer_Document & "' doesn't exist.")
                End If

            Else

                PDA_to_Desktop = True
                LandUnit_Symbol = Left(File_Name, InStr(File_Name, "_OUT", CompareMethod.Text) - 1)

            End If

        Catch ex As SqlCeException
            LogWriter.AppendError("Parse_File_Name", ex)
            ' Logged here and rethrown so Main's handler still writes the failed completion file.
            Throw ex

        Catch ex As Exception
            LogWriter.AppendError("Parse_File_Name", ex)
            Throw ex
        End Try

    End Sub ' Parse_File_Name

#End Region

#Region " Create_Database "

    ''' <summary>
    ''' Always leaves a new, empty database at the path. An existing file is deleted first because
    ''' SqlCeEngine.CreateDatabase refuses to overwrite an existing file. dbConn is still closed at
    ''' this point, so the file is not held open by this module.
    ''' </summary>
    Private Sub Create_Database()

        Dim sqlEngine As SqlCeEngine

        Try
            LogWriter.WriteToLogFile("Create Database")
            DB_File_Path = "\My Documents\PELTALIN\" & LandUnit_Symbol & ".sdf"
            sqlEngine = New SqlCeEngine()
            sqlEngine.LocalConnectionString = "Data Source=" & DB_File_Path & ";Encrypt Database=False"

            If Not File.Exists(DB_File_Path) Then
                sqlEngine.CreateDatabase()
            Else
                File.Delete(DB_File_Path)
                sqlEngine.CreateDatabase()
            End If
            LogWriter.WriteToLogFile("Create Database - Done")

        Catch ex As SqlCeException
            LogWriter.AppendError("Create_Database", ex)
            Throw ex

        Catch ex As Exception
            LogWriter.AppendError("Create_Database", ex)
            Throw ex

        Finally
            ' Disposes the engine on both success and failure paths.
            sqlEngine.Dispose()

        End Try

    End Sub ' Create_Database

#End Region

#Region " Create_DataSet_In "

    ''' <summary>
    ''' The file was already confirmed to exist by Parse_File_Name. ReadXML takes DataSet_In ByRef
    ''' and replaces it with a newly loaded DataSet.
    ''' </summary>
    Private Sub Create_DataSet_In()

        Try
            XML_File_Path = "\My Documents\PELTALIN\Temp\" & Transfer_Document
            ReadXML(DataSet_In, XML_File_Path)

        Catch ex As SqlCeException
            LogWriter.AppendError("Create_DataSet_In", ex)
            Throw ex

        Catch ex As Exception
            LogWriter.AppendError("Create_DataSet_In", ex)
            Throw ex

        End Try

    End Sub ' Create_DataSet_In

#End Region

#Region " Create_SQL "

    ''' <summary>
    ''' For every table except Schema_Def, builds a CREATE TABLE statement and a parameterized
    ''' INSERT from the Schema_Def rows whose TABLE_NAME matches. Those rows are read in
    ''' ORDINAL_POSITION order and supply COLUMN_NAME, TYPE_NAME, PRECISION, NULLABLE and PKEY.
    ''' Nothing is executed here; the commands are stored in TableItems for Create_N_Fill_Tables.
    ''' </summary>
    Private Sub Create_SQL()

        Try
            For Each currTable As DataTable In DataSet_In.Tables
                ' Like with no wildcard characters is an exact comparison, so only a table named
                ' exactly Schema_Def is skipped.
                If currTable.TableName Like "Schema_Def" = False Then
                    Dim newTableItem As New TableItem(currTable.TableName)
                    LogWriter.WriteToLogFile(Now() & " SQL for " & currTable.TableName & " - Beginning")

                    Dim sbCreateTable As New StringBuilder()
                    Dim sbInsertTable As New StringBuilder()

                    newTableItem.cmd_Create = New SqlCeCommand()
                    With newTableItem.cmd_Create
                        .Connection = dbConn
                    End With

                    newTableItem.cmd_Insert = New SqlCeCommand()
                    With newTableItem.cmd_Insert
                        .Connection = dbConn
                    End With

                    ' get the column information for this table from the _DEF table
                    Dim dv As New DataView()
                    dv.Table = DataSet_In.Tables("Schema_Def")
                    ' Single quotes are doubled so a name like O'Neil becomes the filter literal
                    ' 'O''Neil' instead of breaking the expression.
                    dv.RowFilter = "TABLE_NAME = '" & currTable.TableName.Replace("'", "''") & "'"
                    ' Sorting fixes the column order of both statements. The INSERT uses
                    ' positional ? placeholders, which line up with parameters in the order they
                    ' are added below.
                    dv.Sort = "ORDINAL_POSITION ASC"

                    ' Now loop through the _DEF table for this table
                    For Each dvRow As DataRowView In dv
                        With sbCreateTable
                            If .Length > 0 Then
                                .Append(", ")
                            End If
                            ' Get_SqlDbType throws for an unknown TYPE_NAME. That aborts the whole
                            ' import before any table is created, although the database file has
                            ' already been recreated.
                            LogWriter.WriteToLogFile(Get_SqlDbType(dvRow("TYPE_NAME")).ToString)
                            ' Identifiers are wrapped in double quotes with embedded quotes
                            ' doubled, so a column a"b is written as "a""b".
                            .Append("""" & CStr(dvRow("COLUMN_NAME")).Replace("""", """""") & """")
                            .Append(" ")
                            ' The type written is the SqlDbType enum name, for example "Int" or
                            ' "NVarChar", not the TYPE_NAME text from the schema.
                            .Append("""" & Get_SqlDbType(dvRow("TYPE_NAME")).ToString & """")
                            ' Only NVarChar and NChar get a length, taken from PRECISION. That
                            ' includes mapped varchar and char columns. For example PRECISION 50
                            ' gives NVarChar(50).
                            If (Get_SqlDbType(dvRow("TYPE_NAME")).ToString.ToLower Like "nvarchar") _
                               Or (Get_SqlDbType(dvRow("TYPE_NAME")).ToString.ToLower Like "nchar") Then
                                .Append("(" & dvRow("PRECISION") & ")")
                            End If

                            .Append(" ")

                            ' NULLABLE 0 gives NOT NULL whatever PKEY holds, and any other value
                            ' gives NULL. No PRIMARY KEY clause is emitted.
                            If (CInt(dvRow("NULLABLE")) = 0) And (CInt(dvRow("PKEY")) = 1) Then
                                .Append("NOT NULL")
                            ElseIf (CInt(dvRow("NULLABLE")) = 0) Then
                                .Append("NOT NULL")
                            Else
                                .Append("NULL")
                            End If
                        End With

                        With sbInsertTable
                            If .Length > 0 Then
                                .Append(", ")
                            End If
                            .Append("""" & CStr(dvRow("COLUMN_NAME")).Replace("""", """""") & """")
                        End With

                        ' One parameter per schema row, named "@" plus the column name. The name
                        ' is used later to assign row values by column, and its position matches
                        ' its ? placeholder. DBNull is the starting value until a row is copied
                        ' in.
                        Dim paramInsert As SqlCeParameter = New SqlCeParameter()
                        With paramInsert
                            .ParameterName = "@" & dvRow("COLUMN_NAME")
                            If (CInt(dvRow("NULLABLE")) = 0) Then
                                .IsNullable = False
                            Else
                                .IsNullable = True
                            End If
                            .Value = DBNull.Value
                            .SqlDbType = Get_SqlDbType(dvRow("TYPE_NAME"))
                        End With
                        newTableItem.cmd_Insert.Parameters.Add(paramInsert)

                    Next ' row in DEF_Table View
                    ' Create the sql queries
                    With sbCreateTable
                        ' For example, columns a (int, NULLABLE 0) and b (varchar, PRECISION 10,
                        ' NULLABLE 1) give: CREATE TABLE "T" ("a" "Int" NOT NULL, "b"
                        ' "NVarChar"(10) NULL).
                        .Insert(0, "CREATE TABLE " & """" & currTable.TableName.Replace("""", """""") & """" & " (")
                        .Append(") ")
                    End With
                    With sbInsertTable
                        .Insert(0, "INSERT INTO " & """" & currTable.TableName.Replace("""", """""") & """" & " (")
                        .Append(") ")
                        .Append("VALUES (")
                        ' Emits one ? per parameter with commas between them, so three columns
                        ' give VALUES (?, ?, ?). A table with no schema rows gets empty column and
                        ' value lists.
                        For iParam As Integer = 0 To newTableItem.cmd_Insert.Parameters.Count - 1
                            .Append("?")
                            If iParam <> newTableItem.cmd_Insert.Parameters.Count - 1 Then
                                .Append(", ")
                            End If
                        Next
                        .Append(")")
                    End With
                    ' Save the queries to the table object
                    newTableItem.cmd_Create.CommandText = sbCreateTable.ToString
                    newTableItem.cmd_Insert.CommandText = sbInsertTable.ToString
                    TableItems.Add(newTableItem)
                    LogWriter.WriteToLogFile(Now() & " SQL for " & currTable.TableName & " - Complete")
                End If ' Table Name Not Equal to Schema_Def
            Next ' Table in XML Dataset

        Catch ex As SqlCeException
            LogWriter.AppendError("Create_SQL", ex)
            Throw ex

        Catch ex As System.Exception
            LogWriter.AppendError("Create_SQL", ex)
            Throw ex
        End Try
    End Sub ' Create_SQL

#End Region

#Region " Create_N_Fill_Tables "
    ''' <summary>
    ''' Processes tables in TableItems order. For each table it opens the connection, runs CREATE
    ''' and closes. It then reopens, starts a transaction, inserts every row of the matching
    ''' DataSet_In table, commits and closes. Each table has its own transaction, so a failure rolls
    ''' back only the current table's rows. Earlier tables stay committed, and the failed table's
    ''' CREATE has already run outside the transaction.
    ''' </summary>
    Private Sub Create_N_Fill_Tables()

        Dim dbTrans As SqlCeTransaction

        Try

            LogWriter.WriteToLogFile(Now() & " Taylor Version 5/3/06 4 Create_N_Fill_Tables is Entering the for-each-tableItem loop")
            LogWriter.WriteToLogFile(Now() & " Count of table items: " + TableItems.Count.ToString())
            For Each iTableItem As TableItem In TableItems
                LogWriter.WriteToLogFile(Now() & " Table name: " + iTableItem.TableName)
                Console.WriteLine(iTableItem.TableName)
                LogWriter.WriteToLogFile(Now() & " iTableItem.cmd_Create")
                Console.WriteLine(iTableItem.cmd_Create)
                LogWriter.WriteToLogFile(Now() & " iTableItem.cmd_Insert")
                Console.WriteLine(iTableItem.cmd_Insert)

                'Create the table 


                LogWriter.WriteToLogFile(Now() & " cmd_Create.Connection.State before open: " + iTableItem.cmd_Create.Connection.State.ToString)
                LogWriter.WriteToLogFile(Now() & " cmd_Create.CommandText: " + iTableItem.cmd_Create.CommandText)
                LogWriter.WriteToLogFile(Now() & " cmd_Create.CommandTimeout: " + iTableItem.cmd_Create.CommandTimeout.ToString)
                LogWriter.WriteToLogFile(Now() & " cmd_Create.Connection.ConnectionString: " + iTableItem.cmd_Create.Connection.ConnectionString)
                iTableItem.cmd_Create.Connection.Open()
                iTableItem.cmd_Create.ExecuteNonQuery()
                iTableItem.cmd_Create.Connection.Close()

                'fill in the tables with the data in the Dataset_In

                iTableItem.cmd_Insert.Connection.Open()
                LogWriter.WriteToLogFile(Now() & " cmd_Insert.Connection.State after open: " + iTableItem.cmd_Insert.Connection.State.ToString)

                dbTrans = iTableItem.cmd_Insert.Connection.BeginTransaction()
                LogWriter.WriteToLogFile(Now() & " cmd_Insert.Connection.State after begin transaction: " + iTableItem.cmd_Insert.Connection.State.ToString)

                ' Values are copied by column name, so every column of the DataTable needs a
                ' parameter "@" plus that name from Create_SQL. A parameter with no matching
                ' column keeps its initial DBNull.
                For Each row As DataRow In DataSet_In.Tables(iTableItem.TableName).Rows ' For Each row in the datarow of TableItems
                    With iTableItem.cmd_Insert
                        For Each column As DataColumn In DataSet_In.Tables(iTableItem.TableName).Columns
                            .Parameters.Item("@" & column.ColumnName).Value = row(column.ColumnName)
                        Next
                        ' Each insert is attached to this table's transaction before it executes,
                        ' so its rows stay uncommitted until Commit.
                        .Transaction = dbTrans
                        .Prepare()
                        .ExecuteNonQuery()
                    End With
                    LogWriter.WriteToLogFile(Now() & " Create and Fill " & iTableItem.TableName & " - added row")
                Next

                ' Committing only after the last row makes each table's data all-or-nothing.
                dbTrans.Commit()
                iTableItem.cmd_Insert.Connection.Close()

                LogWriter.WriteToLogFile(Now() & " Create and Fill " & iTableItem.TableName & " - Complete")
            Next

        Catch eSql As SqlCeException
            LogWriter.WriteToLogFile(Now() & " Hit Catch eSql")
            Try
                ' The rollback is attempted on the transaction from the most recent table. Any
                ' error from the rollback itself is only logged, so the original exception is what
                ' gets rethrown.
                dbTrans.Rollback()

            Catch exRoll As Exception
                LogWriter.WriteToLogFile(Now() & " Error in rollback: " & exRoll.Message)

            End Try

            LogWriter.AppendError("ESQL Error at Create_N_Fill " & eSql.Message & "     " & eSql.Source, eSql)
            Throw eSql

        Catch ex As Exception
            LogWriter.WriteToLogFile(Now() & " Hit Catch ex")
            Try
                dbTrans.Rollback()

            Catch exRoll As Exception
                LogWriter.WriteToLogFile(Now() & " Error in rollback: " & exRoll.Message)

            End Try

            LogWriter.AppendError("EX Error at Create_N_Fill " & ex.Message, ex)
            Throw ex

        End Try

    End Sub

#End Region

#Region " Get Sql DataType "

    ''' <summary>
    ''' Maps a schema type name to a SqlDbType, ignoring case through ToLower. varchar maps to
    ''' NVarChar and char to NChar, so those columns become Unicode types. Any other name throws an
    ''' Exception whose message is the lowered name, for example "Money" gives "money". Create_SQL
    ''' calls it several times per column, and each call writes its own log lines.
    ''' </summary>
    Private Function Get_SqlDbType(ByVal DataType_Name As String) As SqlDbType

        Try
            LogWriter.WriteToLogFile("Get_SqlDbType")
            Select Case DataType_Name.ToLower

                Case "uniqueidentifier"
                    LogWriter.WriteToLogFile("UniqueIdentifier")
                    Return SqlDbType.UniqueIdentifier

                Case "bit"
                    LogWriter.WriteToLogFile("bit")
                    Return SqlDbType.Bit

                Case "int"
                    LogWriter.WriteToLogFile("int")
                    Return SqlDbType.Int

                Case "datetime"
                    LogWriter.WriteToLogFile("datetime")
                    Return SqlDbType.DateTime

                Case "nvarchar"
                    LogWriter.WriteToLogFile("nvarchar")
                    Return SqlDbType.NVarChar

                Case "varchar"
                    LogWriter.WriteToLogFile("varchar")
                    Return SqlDbType.NVarChar

                Case "float"
                    LogWriter.WriteToLogFile("float")
                    Return SqlDbType.Float

                Case "ntext"
                    LogWriter.WriteToLogFile("ntext")
                    Return SqlDbType.NText

                Case "char"
                    LogWriter.WriteToLogFile("char")
                    Return SqlDbType.NChar

                Case Else
                    LogWriter.WriteToLogFile("Else")
                    Console.WriteLine(DataType_Name.ToLower)
                    Throw New Exception(DataType_Name.ToLower)
            End Select

        Catch exSql As SqlCeException
            LogWriter.AppendError("Get_SqlDbType", exSql)
            Throw exSql

        Catch ex As Exception
            LogWriter.AppendError("Get_SqlDbType", ex)
            Throw ex

        End Try

    End Function

#End Region

#Region " Import/Export "

    ''' <summary>
    ''' Builds the list of export tables from the method table: two entries per method_guid, named
    ''' "&lt;guid&gt;_Sample" and "&lt;guid&gt;_Attribute". It then reads the RegistrationUnit GUID
    ''' that names the folder holding one XML file per table. Files that exist and load are merged
    ''' into DataSet_Out. The result is written to Temp as "&lt;symbol&gt;_OUT".
    ''' </summary>
    Private Sub Fill_Dataset_OUT()
        Try
            Dim cmdMethodGuid As New SqlCeCommand("Select method_guid FROM method", dbConn)
            cmdMethodGuid.Connection.Open()
            Dim drMethodGuid As SqlCeDataReader = cmdMethodGuid.ExecuteReader
            Dim RegistrationUnitGuid As New System.Guid
            While drMethodGuid.Read
                TableItems.Add(New TableItem(drMethodGuid("method_guid").ToString & "_Sample", _
                                                   New SqlCeCommand("SELECT * FROM [" & drMethodGuid("method_guid").ToString & "_Sample]", dbConn)))
                LogWriter.WriteToLogFile(Now() & " SELECT SQL for " & drMethodGuid("method_guid").ToString & "_Sample - Complete")
                TableItems.Add(New TableItem(drMethodGuid("method_guid").ToString & "_Attribute", _
                                                   New SqlCeCommand("SELECT * FROM [" & drMethodGuid("method_guid").ToString & "_Attribute]", dbConn)))
                LogWriter.WriteToLogFile(Now() & " SELECT SQL for " & drMethodGuid("method_guid").ToString & "_Attribute - Complete")

            End While

            ' The reader is closed before the connection, and both are closed before the next
            ' query reuses dbConn.
            drMethodGuid.Close()
            cmdMethodGuid.Connection.Close()
            LogWriter.WriteToLogFile(Now() & " SELECT SQL - Complete")


            Dim cmdGuid As New SqlCeCommand("Select RegistrationUnit_GUID FROM RegistrationUnit", dbConn)
            cmdGuid.Connection.Open()
            Dim drGuid As SqlCeDataReader = cmdGuid.ExecuteReader
            While drGuid.Read
                LogWriter.WriteToLogFile("RegistrationUnitFound")
                ' With several RegistrationUnit rows, each row overwrites the value, so the last
                ' row read wins. Option Strict Off lets the Object value be assigned to a Guid.
                RegistrationUnitGuid = drGuid("RegistrationUnit_GUID")
                LogWriter.WriteToLogFile("RegistrationUnit GUID Set")
                LogWriter.WriteToLogFile(Now() & "RegistrationUnit_GUID for = " & drGuid("RegistrationUnit_GUID").ToString & " - Complete")
            End While
            LogWriter.WriteToLogFile("RegistrationUnit GUID Gotten")
            drGuid.Close()
            cmdGuid.Connection.Close()
            LogWriter.WriteToLogFile(Now() & " SELECT RegistrationUnit SQL - Complete")


            DataSet_Out = New DataSet()
            For Each currTable As TableItem In TableItems
                ' The file name has no extension and equals the table name, for example \My
                ' Documents\PELTALIN\<registration guid>\<method guid>_Sample.
                Dim tableFile As New FileInfo("\My Documents\PELTALIN\" & RegistrationUnitGuid.ToString() & "\" & currTable.TableName)
                If tableFile.Exists = True Then
                    Try
                        Dim dataTable As New DataTable()
                        ' A file that fails to load is logged as "Not Present" and skipped, so one
                        ' unreadable file does not stop the export.
                        dataTable.ReadXml(tableFile.FullName)
                        DataSet_Out.Tables.Add(dataTable)
                        LogWriter.WriteToLogFile(Now() & " Filled " & currTable.TableName)
                    Catch ex As Exception
                        LogWriter.WriteToLogFile(Now() & " Not Present " & currTable.TableName)
                    End Try
                End If
            Next
            LogWriter.WriteToLogFile(Now() & " Filling Dataset - Complete")
            ' For symbol ABC the output is \My Documents\PELTALIN\Temp\ABC_OUT, with no extension.
            ' Main passes this name on to the completion file.
            Transfer_Document = LandUnit_Symbol & "_OUT"
            WriteXML(DataSet_Out, "\My Documents\PELTALIN\Temp\" & Transfer_Document)
            LogWriter.WriteToLogFile(Now() & " Write XML - Complete")

        Catch exSql As SqlCeException
            LogWriter.AppendError("Fill_Dataset_OUT", exSql)
            Throw exSql
        Catch ex As Exception
            LogWriter.AppendError("Fill_Dataset_OUT", ex)
            Throw ex
        End Try
    End Sub ' Fill_Dataset_OUT

#End Region

#Region "Read & Write XML"

    ''' <summary>
    ''' Waits for the file to become openable, then loads it into a new DataSet returned through the
    ''' ByRef argument. Only IOException is retried, and FileNotFoundException is one of those, so a
    ''' missing file is retried as well. The counter starts at 60 and drops on each failure: the
    ''' first 59 failures sleep one second each, and the 60th throws the timeout exception. That
    ''' gives about 59 seconds of waiting. Any other exception propagates at once.
    ''' </summary>
    Friend Sub ReadXML(ByRef ds As System.Data.DataSet, ByVal xmlfile As String)

        Dim iLOCK_WAIT_SECONDS As Integer = 60
        Dim bFileLocked As Boolean = True


        Try
            LogWriter.WriteToLogFile("Going to Sleep to wait for file access.")

            Dim fs As FileStream
            While bFileLocked = True
                bFileLocked = False
                Try
                    ' FileMode.Open with no access argument asks for read/write access, so it
                    ' fails with IOException while another process holds the file open in a
                    ' conflicting way.
                    fs = New FileStream(xmlfile, FileMode.Open)
                Catch exIO As IOException
                    bFileLocked = True
                    iLOCK_WAIT_SECONDS -= 1
                    If iLOCK_WAIT_SECONDS > 0 Then
                        Threading.Thread.Sleep(1000)
                        LogWriter.WriteToLogFile("Sleeping :: Waiting for File Access  @  " & Now)
                    Else
                        Throw New Exception("Waiting for lock on " & xmlfile & " exceeded timeout")
                    End If

                End Try
            End While

            LogWriter.WriteToLogFile("Awake :: Has file access.")

            ' Open an XML Reader on the file.
            Dim XmlFileReader As New XmlTextReader(fs)
            Try
                ' Setting XmlResolver to Nothing stops the reader from resolving external DTDs or
                ' entities referenced by the file.
                XmlFileReader.XmlResolver = Nothing
                ds = New DataSet()
                ds.ReadXml(XmlFileReader)
            Finally
                XmlFileReader.Close()
            End Try

        Catch exSql As SqlCeException
            LogWriter.AppendError("ReadXML", exSql)
            Throw exSql

        Catch ex As Exception
            LogWriter.AppendError("ReadXML", ex)
            Throw ex

        End Try

    End Sub 'ReadXML

    ''' <summary>
    ''' Returns without writing anything when the DataSet is Nothing. Otherwise it overwrites the
    ''' file (FileMode.Create) with UTF-16 XML that embeds the schema, so the reader can rebuild the
    ''' tables and column types. AcceptChanges first marks every row unchanged before the write.
    ''' </summary>
    Friend Sub WriteXML(ByVal ds As DataSet, ByVal xmlfile As String)


        Try

            If (ds Is Nothing) Then
                Exit Sub
            End If
            ds.AcceptChanges()
            Dim fs As New FileStream(xmlfile, FileMode.Create, FileAccess.Write)
            Dim XmlFileReader As New XmlTextWriter(fs, System.Text.Encoding.Unicode)

            Try
                ds.WriteXml(XmlFileReader, XmlWriteMode.WriteSchema)
            Finally
                ' The nested Finally closes the stream even if closing the writer throws.
                Try
                    XmlFileReader.Close()
                Finally
                    fs.Close()
                End Try
            End Try

        Catch exSql As SqlCeException
            LogWriter.AppendError("WriteXML", exSql)
            Throw exSql

        Catch ex As Exception
            LogWriter.AppendError("WriteXML", ex)
            Throw ex

        End Try

    End Sub 'WriteXML

#End Region

End Module ' modMain
