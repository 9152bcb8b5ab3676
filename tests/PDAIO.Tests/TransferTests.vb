Imports System.Data.SqlServerCe
Imports System.IO

''' <summary>
''' Keeps the shared Complete.txt of the transfer folder as it was before the tests ran.
''' </summary>
Public Class TransferFolderFixture
    Implements IDisposable

    ''' <summary>
    ''' Public so TransferTests builds every path from this same root. These paths use forward
    ''' slashes, while ReadBack's connection string spells the same folder with backslashes.
    ''' </summary>
    Public Const Root As String = "/My Documents/PELTALIN"
    Private Const CompleteFile As String = Root & "/Temp/Complete.txt"
    ''' <summary>
    ''' Stays Nothing when no Complete.txt existed before the tests; Dispose then deletes the file
    ''' instead of restoring it.
    ''' </summary>
    Private ReadOnly _savedComplete As String

    Public Sub New()
        ' Creates Temp (and Root with it) so WriteTransfer and PDAIO can write there; an existing
        ' folder is left as it is.
        Directory.CreateDirectory(Root & "/Temp")
        ' Read once, when xUnit builds the class fixture, which happens before the first test of
        ' TransferTests runs.
        If File.Exists(CompleteFile) Then _savedComplete = File.ReadAllText(CompleteFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _savedComplete Is Nothing Then
            ' No file existed beforehand, so the one the runs wrote is removed.
            File.Delete(CompleteFile)
        Else
            ' Puts back the exact text that was there before the runs overwrote it.
            File.WriteAllText(CompleteFile, _savedComplete)
        End If
    End Sub
End Class

''' <summary>
''' Runs PDAIO as the desktop starts it on the handheld: one argument naming the transfer file, the
''' handheld paths under /My Documents/PELTALIN (MONO_IOMAP=all).
''' </summary>
Public Class TransferTests
    Implements IClassFixture(Of TransferFolderFixture)

    Private Const Root As String = TransferFolderFixture.Root
    ''' <summary>
    ''' Fixed GUIDs let each test compare the rows PDAIO stores, or exports, with the values it put
    ''' into the transfer.
    ''' </summary>
    Private Shared ReadOnly Guid1 As New Guid("0d3c6f1e-7a52-4d3b-9a41-1f0e2b3c4d51")
    Private Shared ReadOnly Guid2 As New Guid("a8e1f2d3-4b5c-4d6e-8f70-91a2b3c4d5e6")
    ''' <summary>
    ''' Used both as the RegistrationUnit row and as the folder name where the export test saves the
    ''' method files.
    ''' </summary>
    Private Shared ReadOnly UnitGuid As New Guid("5f4e3d2c-1b0a-4987-a6b5-c4d3e2f10123")

    ' Each run is a fresh start of the program, as on the handheld, so no module state carries over.
    Private Shared Sub RunPdaio(ByVal argument As String)
        ' A separate domain per run gives each PDAIO start fresh shared and module state.
        Dim domain As AppDomain = AppDomain.CreateDomain("PDAIO " & argument)
        Try
            ' Runs the entry point of the assembly that holds LogWriter, with the transfer file
            ' name as its only command-line argument.
            domain.ExecuteAssembly(GetType(PDA_IO.LogWriter).Assembly.Location, New String() {argument})
        Finally
            ' Unloading in Finally drops the domain even when the program throws, so a failed run
            ' cannot leave state behind for the next run.
            AppDomain.Unload(domain)
        End Try
    End Sub

    Private Shared Function CompleteLines() As String()
        Return File.ReadAllLines(Root & "/Temp/Complete.txt")
    End Function

    Private Shared Function LogOf(ByVal unit As String) As String
        Return File.ReadAllText(Root & "/Temp/" & unit & "_Log.txt")
    End Function

    ''' <summary>
    ''' Removes every file a run can leave for a unit: the database, both transfer files and the
    ''' log. File.Delete does nothing for a file that is missing, so units that produced only some
    ''' of these files are handled too.
    ''' </summary>
    Private Shared Sub RemoveUnit(ByVal unit As String)
        For Each name As String In New String() {Root & "/" & unit & ".sdf", Root & "/Temp/" & unit & "_IN", _
                                                 Root & "/Temp/" & unit & "_OUT", Root & "/Temp/" & unit & "_Log.txt"}
            File.Delete(name)
        Next
    End Sub

    Private Shared Function ReadBack(ByVal unit As String, ByVal query As String) As DataTable
        Dim result As New DataTable()
        ' The database is read through SQL Server CE itself, so the checks see what PDAIO stored
        ' and not the transfer file.
        Using connection As New SqlCeConnection("Data Source=\My Documents\PELTALIN\" & unit & ".sdf")
            Dim adapter As New SqlCeDataAdapter()
            adapter.SelectCommand = New SqlCeCommand(query, connection)
            ' Fill opens the closed connection and closes it again; Using disposes it afterwards.
            adapter.Fill(result)
        End Using
        Return result
    End Function

    ' A transfer file as the desktop sends it: Schema_Def plus the data tables, with their schema.
    Private Shared Function NewTransfer() As DataSet
        Dim transfer As New DataSet()
        ' Schema_Def holds one row per column of each data table: SQL type name, length,
        ' nullability, key flag and position.
        Dim def As DataTable = transfer.Tables.Add("Schema_Def")
        def.Columns.Add("TABLE_NAME", GetType(String))
        def.Columns.Add("COLUMN_NAME", GetType(String))
        def.Columns.Add("TYPE_NAME", GetType(String))
        def.Columns.Add("PRECISION", GetType(Integer))
        def.Columns.Add("NULLABLE", GetType(Integer))
        def.Columns.Add("PKEY", GetType(Integer))
        def.Columns.Add("ORDINAL_POSITION", GetType(Integer))
        Return transfer
    End Function

    ' Adds the column to the data table and its Schema_Def row.
    Private Shared Sub AddColumn(ByVal transfer As DataSet, ByVal table As String, ByVal column As String, _
                                 ByVal typeName As String, ByVal type As Type, ByVal nullable As Integer, _
                                 ByVal ordinal As Integer, Optional ByVal precision As Integer = 0)
        ' The data table is created when its first column is added.
        If Not transfer.Tables.Contains(table) Then transfer.Tables.Add(table)
        ' The DataTable column gets the .NET type, while typeName goes only into Schema_Def.
        transfer.Tables(table).Columns.Add(column, type)
        ' Values follow the order of Schema_Def's columns. PKEY is 1 - nullable, so nullable 0
        ' gives PKEY 1 and nullable 1 gives PKEY 0: every non-nullable column is marked as a key.
        ' Precision stays 0 unless a length is passed, as for nvarchar 50.
        transfer.Tables("Schema_Def").Rows.Add(table, column, typeName, precision, nullable, 1 - nullable, ordinal)
    End Sub

    Private Shared Sub WriteTransfer(ByVal transfer As DataSet, ByVal fileName As String)
        ' WriteSchema embeds the schema, so a reader gets Guid, DateTime and Double columns back
        ' rather than strings.
        transfer.WriteXml(Root & "/Temp/" & fileName, XmlWriteMode.WriteSchema)
    End Sub

    ' A Method table and one RegistrationUnit, as the export reads them.
    Private Shared Function MethodTransfer() As DataSet
        ' Method gets two rows and RegistrationUnit one; the export test relies on UnitGuid being
        ' that unit.
        Dim transfer As DataSet = NewTransfer()
        AddColumn(transfer, "Method", "Method_GUID", "uniqueidentifier", GetType(Guid), 0, 1)
        AddColumn(transfer, "Method", "Method_Name", "nvarchar", GetType(String), 1, 2, 50)
        AddColumn(transfer, "RegistrationUnit", "RegistrationUnit_GUID", "uniqueidentifier", GetType(Guid), 0, 1)
        transfer.Tables("Method").Rows.Add(Guid1, "Trees")
        transfer.Tables("Method").Rows.Add(Guid2, "Shrubs")
        transfer.Tables("RegistrationUnit").Rows.Add(UnitGuid)
        Return transfer
    End Function

    <Fact>
    Public Sub Import_CreatesTheDatabaseFromSchemaDefAndFillsEveryTable()
        Const Unit As String = "PdaioTestImport"
        Try
            Dim transfer As DataSet = NewTransfer()
            ' Data columns are added in reverse of ORDINAL_POSITION: the ? markers must still bind
            ' each value to its own column.
            AddColumn(transfer, "Plot", "Area", "float", GetType(Double), 1, 6)
            AddColumn(transfer, "Plot", "Surveyed", "datetime", GetType(DateTime), 1, 5)
            AddColumn(transfer, "Plot", "Tree_Count", "int", GetType(Integer), 1, 4)
            AddColumn(transfer, "Plot", "Visited", "bit", GetType(Boolean), 1, 3)
            AddColumn(transfer, "Plot", "Plot_Name", "nvarchar", GetType(String), 1, 2, 50)
            AddColumn(transfer, "Plot", "Plot_GUID", "uniqueidentifier", GetType(Guid), 0, 1)
            ' The Note columns also cover ntext, a varchar with a length and a char with none.
            AddColumn(transfer, "Note", "Note_GUID", "uniqueidentifier", GetType(Guid), 0, 1)
            AddColumn(transfer, "Note", "Note_Text", "ntext", GetType(String), 1, 2)
            AddColumn(transfer, "Note", "Code", "varchar", GetType(String), 1, 3, 10)
            AddColumn(transfer, "Note", "Flag", "char", GetType(String), 1, 4)
            ' Values follow the DataTable's column order, which is reverse ordinal: 12.5 goes to
            ' Area, 7 to Tree_Count, True to Visited and North to Plot_Name.
            transfer.Tables("Plot").Rows.Add(12.5, New DateTime(2006, 5, 3, 10, 20, 30), 7, True, "North", Guid1)
            ' The second row has DBNull in the nullable Area and Surveyed columns, so nulls must
            ' survive the import.
            transfer.Tables("Plot").Rows.Add(DBNull.Value, DBNull.Value, 0, False, "South", Guid2)
            transfer.Tables("Note").Rows.Add(Guid1, "first note", "A1", "Y")
            transfer.Tables("Note").Rows.Add(Guid2, "second note", "B2", "N")
            WriteTransfer(transfer, Unit & "_IN")

            ' The second import replaces the database made by the first.
            RunPdaio(Unit & "_IN")
            ' If the second run appended rows instead of replacing the database, Plot would hold 4
            ' rows and the count check below would fail.
            RunPdaio(Unit & "_IN")

            Assert.Equal("Success", CompleteLines()(0))
            ' The SELECT lists columns in ordinal order, the opposite of the order they were built
            ' in. ORDER BY Plot_Name puts North in row 0.
            Dim plots As DataTable = ReadBack(Unit, "SELECT Plot_GUID, Plot_Name, Visited, Tree_Count, Surveyed, Area FROM Plot ORDER BY Plot_Name")
            Assert.Equal(2, plots.Rows.Count)
            Assert.Equal(New Object() {Guid1, "North", True, 7, New DateTime(2006, 5, 3, 10, 20, 30), 12.5}, plots.Rows(0).ItemArray)
            Assert.Equal(New Object() {Guid2, "South", False, 0, DBNull.Value, DBNull.Value}, plots.Rows(1).ItemArray)
            ' ORDER BY Code puts A1 before B2.
            Dim notes As DataTable = ReadBack(Unit, "SELECT Note_GUID, Note_Text, Code, Flag FROM Note ORDER BY Code")
            Assert.Equal(New Object() {Guid1, "first note", "A1", "Y"}, notes.Rows(0).ItemArray)
            Assert.Equal(New Object() {Guid2, "second note", "B2", "N"}, notes.Rows(1).ItemArray)
            Assert.Contains("Import from Desktop - Done", LogOf(Unit))
        Finally
            ' Runs even when an assert fails, so the next run of this test starts with no files
            ' for the unit.
            RemoveUnit(Unit)
        End Try
    End Sub

    <Fact>
    Public Sub Export_WritesTheSavedMethodFilesOfTheRegistrationUnit()
        Const Unit As String = "PdaioTestExport"
        ' The folder named by the RegistrationUnit GUID, where the method files are saved.
        Dim unitFolder As String = Root & "/" & UnitGuid.ToString()
        Try
            ' The import builds the unit's database with the Method and RegistrationUnit tables.
            WriteTransfer(MethodTransfer(), Unit & "_IN")
            RunPdaio(Unit & "_IN")
            ' The two files the PDA saves for a method; the second method has none.
            Directory.CreateDirectory(unitFolder)
            For Each suffix As String In New String() {"_Sample", "_Attribute"}
                ' Each file is named after the method GUID plus its suffix and holds one
                ' DataTable, written with its schema.
                Dim saved As New DataTable(Guid1.ToString() & suffix)
                saved.Columns.Add("Row_GUID", GetType(Guid))
                saved.Columns.Add("Reading", GetType(Double))
                saved.Rows.Add(Guid2, 1.5)
                saved.Rows.Add(UnitGuid, 2.5)
                saved.WriteXml(unitFolder & "/" & saved.TableName, XmlWriteMode.WriteSchema)
            Next

            ' The _OUT argument makes PDAIO export into Temp/<unit>_OUT.
            RunPdaio(Unit & "_OUT")

            Assert.Equal(New String() {"Success", Unit & "_OUT"}, CompleteLines())
            Dim exported As New DataSet()
            exported.ReadXml(Root & "/Temp/" & Unit & "_OUT")
            ' Only Guid1's two files are exported. Guid2 has no files and adds no table.
            Assert.Equal(2, exported.Tables.Count)
            For Each suffix As String In New String() {"_Sample", "_Attribute"}
                Dim table As DataTable = exported.Tables(Guid1.ToString() & suffix)
                ' Row order and column types come back as saved, because the schema was written
                ' along with the data.
                Assert.Equal(New Object() {Guid2, 1.5}, table.Rows(0).ItemArray)
                Assert.Equal(New Object() {UnitGuid, 2.5}, table.Rows(1).ItemArray)
            Next
        Finally
            RemoveUnit(Unit)
            ' Recursive delete, since the folder still holds the two saved files.
            If Directory.Exists(unitFolder) Then Directory.Delete(unitFolder, True)
        End Try
    End Sub

    ' A bad transfer ends in Failure with the error in the unit's log; a missing file leaves the
    ' existing database alone.
    <Theory>
    <InlineData("money", "Exception In Get_SqlDbType")>
    <InlineData(Nothing, "The Transfer file 'PdaioTestBad_IN' doesn't exist.")>
    Public Sub Import_BadTransferEndsInFailureWithTheErrorLogged(ByVal typeName As String, ByVal logged As String)
        Const Unit As String = "PdaioTestBad"
        Try
            ' A placeholder database file lets the last assert tell whether the import replaced
            ' the database.
            File.WriteAllText(Root & "/" & Unit & ".sdf", "existing")
            ' With typeName Nothing, no transfer file is written at all.
            If typeName IsNot Nothing Then
                Dim transfer As DataSet = MethodTransfer()
                ' The Method rows get no value for this column, so it stays DBNull; the unknown
                ' type name is what makes the import fail.
                AddColumn(transfer, "Method", "Method_Cost", typeName, GetType(Double), 1, 3)
                WriteTransfer(transfer, Unit & "_IN")
            End If

            RunPdaio(Unit & "_IN")

            Assert.Equal("Failure", CompleteLines()(0))
            Assert.Contains(logged, LogOf(Unit))
            ' For Nothing the expected value is True, so the placeholder must be untouched. For
            ' "money" it is False, so the placeholder must already have been replaced before the
            ' failure.
            Assert.Equal(typeName Is Nothing, File.ReadAllText(Root & "/" & Unit & ".sdf") = "existing")
        Finally
            RemoveUnit(Unit)
        End Try
    End Sub

    ' Rows of a table that fails are rolled back; tables filled before it stay, and the engine
    ' error is logged with its native error.
    <Fact>
    Public Sub Import_EngineErrorRollsBackOnlyTheFailingTable()
        Const Unit As String = "PdaioTestRollback"
        Try
            Dim transfer As DataSet = MethodTransfer()
            ' Zone_GUID is not nullable, so AddColumn marks it as the key.
            AddColumn(transfer, "Zone", "Zone_GUID", "uniqueidentifier", GetType(Guid), 0, 1)
            transfer.Tables("Zone").Rows.Add(Guid1)
            ' A null key makes the database engine reject this insert after Guid1's row went in.
            transfer.Tables("Zone").Rows.Add(DBNull.Value)
            WriteTransfer(transfer, Unit & "_IN")

            RunPdaio(Unit & "_IN")

            Assert.Equal("Failure", CompleteLines()(0))
            Dim log As String = LogOf(Unit)
            Assert.Contains("SqlCeException In ESQL Error at Create_N_Fill", log)
            Assert.Contains("NativeError :: ", log)
            ' Method, added to the transfer earlier, keeps both its rows.
            Assert.Equal(2, ReadBack(Unit, "SELECT Method_GUID FROM Method").Rows.Count)
            ' Zero rows means Guid1's insert was rolled back together with the failing one.
            Assert.Equal(0, ReadBack(Unit, "SELECT Zone_GUID FROM Zone").Rows.Count)
        Finally
            RemoveUnit(Unit)
        End Try
    End Sub

End Class
