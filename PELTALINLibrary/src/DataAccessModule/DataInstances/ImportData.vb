Imports System.Data.SqlClient
Imports System.Text
Imports PELTALIN.DataAccessModule.PELTALINDataAccess

Namespace DataAccessModule

    ''' <summary>
    ''' Imports an export set into a PELTALIN database; the constructor does the whole import.
    ''' Tables are written parents first (by the set's relations), the method data tables last.
    ''' Each row is inserted, or, when its primary key is already in the database and
    ''' UpdateExistingRows is set, updated. Only the columns the database table has are written;
    ''' tables the database does not have are skipped. A row the server refuses is logged and the
    ''' import goes on, unless StopOnFirstError is set.
    ''' </summary>
    Public Class ImportData

        ''' <summary>
        ''' Row counts kept across every ImportTable call of this import; they feed the summary.
        ''' </summary>
        Private _Inserted As Integer
        Private _Updated As Integer
        Private _Skipped As Integer
        Private _Failed As Integer

        ''' <param name="Reserved1">The reserved parameters are passed as Nothing by the caller.</param>
        ''' <param name="CreateMethodTables">Builds the data tables of the imported methods before
        ''' their rows are written.</param>
        Public Sub New(ByVal ImportSet As PELTALINExportImport, ByVal DataInstance As IDataInstance, _
                       ByVal Reserved1 As Object, ByVal Reserved2 As Object, ByVal Reserved3 As Object, ByVal Reserved4 As Object, ByVal Reserved5 As Object, _
                       ByVal UpdateExistingRows As Boolean, _
                       ByVal Reserved6 As Object, ByVal Reserved7 As Object, ByVal Reserved8 As Object, ByVal Reserved9 As Object, _
                       ByVal CreateMethodTables As Boolean, _
                       ByVal Reserved10 As Object, ByVal Reserved11 As Object, _
                       ByVal StopOnFirstError As Boolean, ByVal ShowSummary As Boolean)
            ' Both lists keep the parent-first order from OrderedTables.
            Dim methodTables As New List(Of DataTable)
            Dim schemaTables As New List(Of DataTable)
            For Each table As DataTable In OrderedTables(ImportSet)
                ' Method data tables are known only by their name suffix; they are held back until
                ' the schema tables are written and, when asked, their tables created.
                If table.TableName.EndsWith("_Sample") OrElse table.TableName.EndsWith("_Attribute") Then
                    methodTables.Add(table)
                    Continue For
                End If
                ' The version row belongs to the database; the import checked it matches.
                If table.TableName <> "Schema_Version" Then schemaTables.Add(table)
            Next
            ' One connection serves every table of the import.
            Using conn As New SqlConnection(DataInstance.DatabaseInfo.ConnectionString)
                conn.Open()
                For Each table As DataTable In schemaTables
                    ImportTable(conn, table, UpdateExistingRows, StopOnFirstError)
                Next
                If CreateMethodTables Then
                    ' The schema tables just written may hold new methods or attributes; reloading
                    ' the protocol data lets the next step see them. Other IDataInstance types are
                    ' used as they are.
                    If TypeOf DataInstance Is PELTALINDataInstance Then DirectCast(DataInstance, PELTALINDataInstance).RefreshProtocolData()
                    ' Passing True also adds the columns of new attributes; without created
                    ' tables, ImportTable returns early for a table the database lacks.
                    DataInstance.InitializeDatabaseProtocolStructure(True)
                End If
                For Each table As DataTable In methodTables
                    ImportTable(conn, table, UpdateExistingRows, StopOnFirstError)
                Next
            End Using
            ' The four counts cover every table, schema and method alike.
            If ShowSummary Then
                MessageBox.Show(String.Format("Rows inserted: {0}{4}Rows updated: {1}{4}Rows skipped: {2}{4}Rows failed: {3}", _
                                              _Inserted, _Updated, _Skipped, _Failed, Environment.NewLine), _
                                "Import Data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub

        ''' <summary>
        ''' The tables in an order where every parent table of a relation comes before its child.
        ''' </summary>
        Private Shared Function OrderedTables(ByVal ds As DataSet) As List(Of DataTable)
            Dim ordered As New List(Of DataTable)
            Dim remaining As New List(Of DataTable)
            For Each table As DataTable In ds.Tables
                remaining.Add(table)
            Next
            ' Each pass takes every table whose parents are already placed. Example: with Method
            ' listed before Protocol and Protocol before Program, the first pass takes Program,
            ' then Protocol, since removal is seen at once; Method follows in the second pass.
            While remaining.Count > 0
                Dim progress As Boolean = False
                ' Iterating a copy lets tables be removed from the list during the pass.
                For Each table As DataTable In remaining.ToArray()
                    Dim ready As Boolean = True
                    For Each relation As DataRelation In table.ParentRelations
                        ' A relation of a table to itself does not hold it back.
                        If relation.ParentTable IsNot table AndAlso remaining.Contains(relation.ParentTable) Then ready = False
                    Next
                    If ready Then
                        ordered.Add(table)
                        remaining.Remove(table)
                        progress = True
                    End If
                Next
                ' A cycle of relations: the rest go in the order they stand.
                If Not progress Then
                    ordered.AddRange(remaining)
                    remaining.Clear()
                End If
            End While
            Return ordered
        End Function

        ''' <summary>
        ''' Inserts or updates each row of one table through conn, keeping the counters.
        ''' </summary>
        Private Sub ImportTable(ByVal conn As SqlConnection, ByVal table As DataTable, ByVal updateExistingRows As Boolean, ByVal stopOnFirstError As Boolean)
            If table.Rows.Count = 0 Then Return
            Dim databaseColumns As List(Of String) = PELTALINDataInstance.TableColumns(conn, table.TableName)
            ' No columns found means the database has no such table, so it is skipped.
            If databaseColumns.Count = 0 Then Return
            Dim keyColumns As New List(Of DataColumn)(table.PrimaryKey)
            ' Without a primary key in the set, the first column serves as the key.
            If keyColumns.Count = 0 Then keyColumns.Add(table.Columns(0))
            Dim valueColumns As New List(Of DataColumn)
            For Each column As DataColumn In table.Columns
                ' Names are upper-cased to match TableColumns; computed columns are never written.
                If databaseColumns.Contains(column.ColumnName.ToUpperInvariant()) AndAlso column.Expression.Length = 0 Then valueColumns.Add(column)
            Next
            Dim tableName As String = "[dbo]." & DatabaseTools.QuoteName(table.TableName)
            Dim keyWhere As New StringBuilder
            For i As Integer = 0 To keyColumns.Count - 1
                If i > 0 Then keyWhere.Append(" AND ")
                keyWhere.Append(DatabaseTools.QuoteName(keyColumns(i).ColumnName)).Append(" = @Key").Append(i)
            Next
            For Each row As DataRow In table.Rows
                If row.RowState = DataRowState.Deleted Then Continue For
                Try
                    Using cmd As New SqlCommand("SELECT COUNT(*) FROM " & tableName & " WHERE " & keyWhere.ToString(), conn)
                        AddKeyParameters(cmd, keyColumns, row)
                        Dim exists As Boolean = Convert.ToInt32(cmd.ExecuteScalar()) > 0
                        ' The same command is reused for the write, so the lookup parameters must
                        ' go first.
                        cmd.Parameters.Clear()
                        ' An existing row is counted as skipped unless updates were asked for.
                        If exists AndAlso Not updateExistingRows Then
                            _Skipped += 1
                            Continue For
                        End If
                        Dim sql As New StringBuilder
                        If exists Then
                            sql.Append("UPDATE ").Append(tableName).Append(" SET ")
                            Dim first As Boolean = True
                            For i As Integer = 0 To valueColumns.Count - 1
                                ' Parameter names keep the column index, so skipping keys leaves
                                ' gaps. Example: columns ID (key), Name, Code give "[Name] = @p1,
                                ' [Code] = @p2 WHERE [ID] = @Key0".
                                If keyColumns.Contains(valueColumns(i)) Then Continue For
                                If Not first Then sql.Append(", ")
                                sql.Append(DatabaseTools.QuoteName(valueColumns(i).ColumnName)).Append(" = @p").Append(i)
                                first = False
                            Next
                            ' A table of keys only has nothing to update.
                            If first Then
                                _Skipped += 1
                                Continue For
                            End If
                            sql.Append(" WHERE ").Append(keyWhere.ToString())
                            ' The keyWhere text names @Key parameters, so they are added again for
                            ' the update.
                            AddKeyParameters(cmd, keyColumns, row)
                        Else
                            Dim names As New StringBuilder, values As New StringBuilder
                            For i As Integer = 0 To valueColumns.Count - 1
                                If i > 0 Then
                                    names.Append(", ")
                                    values.Append(", ")
                                End If
                                names.Append(DatabaseTools.QuoteName(valueColumns(i).ColumnName))
                                values.Append("@p").Append(i)
                            Next
                            sql.Append("INSERT INTO ").Append(tableName).Append(" (").Append(names.ToString()).Append(") VALUES (").Append(values.ToString()).Append(")")
                        End If
                        For i As Integer = 0 To valueColumns.Count - 1
                            ' Skips exactly the key columns left out of the SET list, so every
                            ' parameter matches a name in the text.
                            If exists AndAlso keyColumns.Contains(valueColumns(i)) Then Continue For
                            cmd.Parameters.AddWithValue("@p" & i, row(valueColumns(i)))
                        Next
                        cmd.CommandText = sql.ToString()
                        cmd.ExecuteNonQuery()
                        ' A write that throws never reaches this count.
                        If exists Then _Updated += 1 Else _Inserted += 1
                    End Using
                Catch ex As SqlException
                    ' The failure is counted before any rethrow, even though the summary is then
                    ' never shown.
                    _Failed += 1
                    ' Rethrowing leaves the constructor, closing the shared connection and ending
                    ' the import; exceptions other than SqlException always end it.
                    If stopOnFirstError Then Throw
                    ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                End Try
            Next
        End Sub

        Private Shared Sub AddKeyParameters(ByVal cmd As SqlCommand, ByVal keyColumns As List(Of DataColumn), ByVal row As DataRow)
            For i As Integer = 0 To keyColumns.Count - 1
                cmd.Parameters.AddWithValue("@Key" & i, row(keyColumns(i)))
            Next
        End Sub

    End Class

End Namespace
