Imports System.Data.SqlClient
Imports System.Text
Imports PELTALIN.DataAccessModule.PELTALINDataAccess
Imports PELTALIN.ErrorModule

Namespace DataAccessModule.ProtocolManagerDataAccess

    ''' <summary>
    ''' A Protocol Manager database loaded into a PMDataSet. The constructor fills every Protocol
    ''' Manager table; each Update... commits the pending changes of its tables in one transaction
    ''' (deletes child to parent, then inserts and updates parent to child). On failure the
    ''' transaction is rolled back, the failing row gets a RowError and the result is False; the
    ''' changes are accepted only on success.
    ''' </summary>
    Public Class PMDataInstance

        Private _DatabaseInfo As IDatabaseInfoObject
        Private _DataSet As PMDataSet

        ''' <summary>
        ''' A single connection serves every Fill, in ProtocolManagerTableNames order. Nothing is
        ''' caught here, so a failing query throws out of the constructor and no instance is made.
        ''' </summary>
        Public Sub New(ByVal databaseInfo As IDatabaseInfoObject)
            _DatabaseInfo = databaseInfo
            _DataSet = New PMDataSet()
            Using conn As New SqlConnection(databaseInfo.ConnectionString)
                conn.Open()
                For Each tableName As String In PMDataSet.ProtocolManagerTableNames
                    Dim table As DataTable = _DataSet.Tables(tableName)
                    ' The SELECT names exactly the dataset's columns. Database columns the dataset
                    ' lacks are therefore never read. Fill leaves the loaded rows Unchanged, so
                    ' only later edits count as pending for CommitTables.
                    Using adapter As New SqlDataAdapter(SelectText(table), conn)
                        adapter.Fill(table)
                    End Using
                Next
            End Using
        End Sub

        Public ReadOnly Property DataSet() As PMDataSet
            Get
                Return _DataSet
            End Get
        End Property

        ''' <summary>
        ''' The server (as the login named it), for the status bar.
        ''' </summary>
        Public ReadOnly Property ServerInstanceName() As String
            Get
                ' This is the Data Source as typed at login, not the server's @@SERVERNAME.
                Return _DatabaseInfo.ServerName
            End Get
        End Property

        Public ReadOnly Property DatabaseName() As String
            Get
                Return _DatabaseInfo.DatabaseName
            End Get
        End Property

#Region " Update calls "

        ''' <summary>
        ''' Each Update call commits every pending row of the tables it names, not just the rows of
        ''' one record. The order the names are given in does not matter, because CommitTables
        ''' reorders them.
        ''' </summary>
        Public Function UpdateProgram() As Boolean
            Return CommitTables("LU_Contact", "Program", "Project", "MM_Project_Protocol")
        End Function

        Public Function UpdateProject() As Boolean
            Return CommitTables("LU_Contact", "Project", "MM_Project_Protocol")
        End Function

        Public Function UpdateProtocol() As Boolean
            Return CommitTables("LU_Contact", "Protocol", "ProtocolVersion", "MM_Project_Protocol", "MM_Protocol_Method")
        End Function

        Public Function UpdateMethod() As Boolean
            Return CommitTables("Method", "MethodVersion", "MethodAttribute", "MethodAttributeCode", "SampleAttribute", "SampleAttributeCode", _
                                "MM_Protocol_Method", "MM_Organization_Method", "MM_Method_Reference")
        End Function

        Public Function UpdateOrganization() As Boolean
            Return CommitTables("Organization", "MM_Organization_Method")
        End Function

        Public Function UpdateOrganizationGroup() As Boolean
            Return CommitTables("OrganizationGroup", "Organization", "MM_Organization_Method")
        End Function

        Public Function UpdateReference_Book() As Boolean
            Return CommitTables("Reference_Book", "MM_Method_Reference")
        End Function

        ''' <summary>
        ''' Commits a book's deletion (Reference_Book and its method links).
        ''' </summary>
        Public Function DeleteReference_Book() As Boolean
            ' The tables are the same as UpdateReference_Book's, so pending additions and edits in
            ' them are committed too.
            Return CommitTables("Reference_Book", "MM_Method_Reference")
        End Function

        Public Function UpdateReference_Journal() As Boolean
            Return CommitTables("Reference_Journal", "MM_Method_Reference")
        End Function

        Public Function UpdateReference_WebSite() As Boolean
            Return CommitTables("Reference_WebSite", "MM_Method_Reference")
        End Function

        Public Function UpdateMethodVersion() As Boolean
            Return CommitTables("MethodVersion")
        End Function

        Public Function UpdateProtocolVersion() As Boolean
            Return CommitTables("ProtocolVersion")
        End Function

        ''' <summary>
        ''' Commits every Protocol Manager table (after an import or a translation).
        ''' </summary>
        Public Function UpdateEntireDataset() As Boolean
            ' This list includes Schema_Version, whose updates and deletes match on its first
            ' column (see KeyColumns).
            Return CommitTables(PMDataSet.ProtocolManagerTableNames)
        End Function

#End Region

#Region " Commit "

        ''' <summary>
        ''' Writes the pending changes of the named tables in one transaction.
        ''' </summary>
        Private Function CommitTables(ByVal ParamArray tableNames() As String) As Boolean
            ' The tables in parent-to-child order, whatever order the caller named them in.
            Dim tables As New List(Of DataTable)
            ' Names that are not in ProtocolManagerTableNames are silently ignored.
            For Each tableName As String In PMDataSet.ProtocolManagerTableNames
                If Array.IndexOf(tableNames, tableName) >= 0 Then tables.Add(_DataSet.Tables(tableName))
            Next

            ' currentRow is the row whose command is running, so the catch block can mark it.
            ' doneRows collects the rows written in this call so their old errors can be cleared
            ' after the commit.
            Dim currentRow As DataRow = Nothing
            Dim doneRows As New List(Of DataRow)
            Try
                Using conn As New SqlConnection(_DatabaseInfo.ConnectionString)
                    conn.Open()
                    Using trans As SqlTransaction = conn.BeginTransaction()
                        Try
                            ' Deletes run in reverse list order, child tables first, so the
                            ' database does not reject removing a parent that still has children.
                            ' Deleted rows have no Current version, so their key comes from
                            ' Original.
                            For i As Integer = tables.Count - 1 To 0 Step -1
                                For Each row As DataRow In tables(i).Select("", "", DataViewRowState.Deleted)
                                    currentRow = row
                                    ExecuteRowCommand(DeleteCommand(tables(i), row), conn, trans)
                                    doneRows.Add(row)
                                Next
                            Next
                            For Each table As DataTable In tables
                                ' Inserts and updates share one forward pass, parent tables first.
                                ' For example, a new Program and a new Project under it: the
                                ' Program row is inserted before the Project row that refers to
                                ' it.
                                For Each row As DataRow In table.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
                                    currentRow = row
                                    If row.RowState = DataRowState.Added Then
                                        ExecuteRowCommand(InsertCommand(table, row), conn, trans)
                                    Else
                                        ExecuteRowCommand(UpdateCommand(table, row), conn, trans)
                                    End If
                                    doneRows.Add(row)
                                Next
                            Next
                            ' Cleared before Commit, so a failing commit marks every pending row
                            ' instead of only the last row written.
                            currentRow = Nothing
                            trans.Commit()
                        Catch
                            ' Rolling back here and rethrowing leaves the database unchanged and
                            ' passes the exception to the outer handler for logging and row
                            ' errors.
                            trans.Rollback()
                            Throw
                        End Try
                    End Using
                End Using
            Catch ex As Exception
                ' AcceptChanges is skipped on failure, so every row keeps its RowState, including
                ' rows written inside the rolled-back transaction. A later call retries all of
                ' them.
                ExceptionHandling.LogExceptionInFunction(ex, False)
                If currentRow IsNot Nothing Then
                    currentRow.RowError = ex.Message
                Else
                    ' No row was being written (e.g. the connection failed): every pending row of
                    ' these tables stays unsaved.
                    For Each table As DataTable In tables
                        For Each row As DataRow In table.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
                            row.RowError = ex.Message
                        Next
                    Next
                End If
                Return False
            End Try

            ' Clears errors left by an earlier failed attempt. Deleted rows are skipped because
            ' AcceptChanges removes them from the table.
            For Each row As DataRow In doneRows
                If row.RowState <> DataRowState.Deleted AndAlso row.RowState <> DataRowState.Detached Then row.ClearErrors()
            Next
            For Each table As DataTable In tables
                ' Only the named tables are accepted, and other tables keep their pending changes.
                ' After this, Current becomes Original, so the next UPDATE's WHERE matches the key
                ' as it was saved.
                table.AcceptChanges()
            Next
            Return True
        End Function

        ''' <summary>
        ''' Commands are built without a connection. SqlClient requires the open transaction to be
        ''' set on each command that runs on a connection that has one. Using disposes each command
        ''' after its single run.
        ''' </summary>
        Private Shared Sub ExecuteRowCommand(ByVal cmd As SqlCommand, ByVal conn As SqlConnection, ByVal trans As SqlTransaction)
            Using cmd
                cmd.Connection = conn
                cmd.Transaction = trans
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>
        ''' Column names are bracketed, and the table name is prefixed with dbo. For example,
        ''' Program with columns A and B gives "SELECT [A], [B] FROM dbo.Program".
        ''' </summary>
        Private Shared Function SelectText(ByVal table As DataTable) As String
            Dim cols As New List(Of String)
            For Each col As DataColumn In table.Columns
                cols.Add("[" & col.ColumnName & "]")
            Next
            Return "SELECT " & String.Join(", ", cols.ToArray()) & " FROM dbo." & table.TableName
        End Function

        ''' <summary>
        ''' The key columns: the primary key, or for Schema_Version (which has none in the dataset)
        ''' its first column.
        ''' </summary>
        Private Shared Function KeyColumns(ByVal table As DataTable) As DataColumn()
            ' UPDATE and DELETE match only on these columns. For Schema_Version, every row whose
            ' first column equals the original value is affected.
            If table.PrimaryKey.Length > 0 Then Return table.PrimaryKey
            Return New DataColumn() {table.Columns(0)}
        End Function

        ''' <summary>
        ''' Every column is sent, key columns included, using the row's Current values. Parameters
        ''' are named @ plus the column name.
        ''' </summary>
        Private Shared Function InsertCommand(ByVal table As DataTable, ByVal row As DataRow) As SqlCommand
            Dim cmd As New SqlCommand()
            Dim cols As New List(Of String)
            Dim values As New List(Of String)
            For Each col As DataColumn In table.Columns
                cols.Add("[" & col.ColumnName & "]")
                values.Add("@" & col.ColumnName)
                cmd.Parameters.Add(MakeParameter("@" & col.ColumnName, col, row(col, DataRowVersion.Current)))
            Next
            cmd.CommandText = "INSERT INTO dbo." & table.TableName & " (" & String.Join(", ", cols.ToArray()) & ") VALUES (" & String.Join(", ", values.ToArray()) & ")"
            Return cmd
        End Function

        Private Shared Function UpdateCommand(ByVal table As DataTable, ByVal row As DataRow) As SqlCommand
            Dim cmd As New SqlCommand()
            Dim sets As New List(Of String)
            For Each col As DataColumn In table.Columns
                sets.Add("[" & col.ColumnName & "] = @" & col.ColumnName)
                cmd.Parameters.Add(MakeParameter("@" & col.ColumnName, col, row(col, DataRowVersion.Current)))
            Next
            ' WhereOriginalKey adds its @Original_ parameters to this same command. Their names
            ' differ from the SET parameters, so both sets coexist.
            cmd.CommandText = "UPDATE dbo." & table.TableName & " SET " & String.Join(", ", sets.ToArray()) & WhereOriginalKey(table, row, cmd)
            Return cmd
        End Function

        Private Shared Function DeleteCommand(ByVal table As DataTable, ByVal row As DataRow) As SqlCommand
            Dim cmd As New SqlCommand()
            ' Only the Original key values are used, because a Deleted row has no Current version.
            cmd.CommandText = "DELETE FROM dbo." & table.TableName & WhereOriginalKey(table, row, cmd)
            Return cmd
        End Function

        Private Shared Function WhereOriginalKey(ByVal table As DataTable, ByVal row As DataRow, ByVal cmd As SqlCommand) As String
            Dim conditions As New List(Of String)
            For Each col As DataColumn In KeyColumns(table)
                conditions.Add("[" & col.ColumnName & "] = @Original_" & col.ColumnName)
                cmd.Parameters.Add(MakeParameter("@Original_" & col.ColumnName, col, row(col, DataRowVersion.Original)))
            Next
            Return " WHERE " & String.Join(" AND ", conditions.ToArray())
        End Function

        Private Shared Function MakeParameter(ByVal name As String, ByVal col As DataColumn, ByVal value As Object) As SqlParameter
            Dim p As New SqlParameter(name, SqlTypeOf(col))
            ' String sizes: MaxLength 50 gives Size 50, while MaxLength -1 (no limit) or anything
            ' above 4000 gives -1, which SqlClient sends as nvarchar(max).
            If col.DataType Is GetType(String) Then p.Size = If(col.MaxLength > 0 AndAlso col.MaxLength <= 4000, col.MaxLength, -1)
            ' Nothing becomes DBNull.Value, and a DBNull value is passed through unchanged.
            p.Value = If(value Is Nothing, DBNull.Value, value)
            Return p
        End Function

        Private Shared Function SqlTypeOf(ByVal col As DataColumn) As SqlDbType
            ' Guid is handled under Else because its TypeCode is Object. Any other type, such as
            ' Decimal or Int64, throws NotSupportedException. Inside CommitTables this rolls back
            ' the transaction and marks the row being built.
            Select Case Type.GetTypeCode(col.DataType)
                Case TypeCode.String : Return SqlDbType.NVarChar
                Case TypeCode.Boolean : Return SqlDbType.Bit
                Case TypeCode.Int32 : Return SqlDbType.Int
                Case TypeCode.Double : Return SqlDbType.Float
                Case TypeCode.DateTime : Return SqlDbType.DateTime
                Case Else
                    If col.DataType Is GetType(Guid) Then Return SqlDbType.UniqueIdentifier
                    Throw New NotSupportedException("Column type " & col.DataType.Name & " of " & col.ColumnName)
            End Select
        End Function

#End Region

    End Class

End Namespace
