Imports System.Data.SqlClient
Imports System.Text
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess

Namespace DataAccessModule.PELTALINDataAccess

    ''' <summary>
    ''' A PELTALIN (Data Capture) database. Each method of its protocol tables has two data tables,
    ''' named as on the handheld: [&lt;Method_GUID&gt;_Sample] (SampleData_SampleRow_GUID,
    ''' SampleData_SampleEvent_GUID, then one column per sample attribute) and
    ''' [&lt;Method_GUID&gt;_Attribute] (AttributeData_DataRow_GUID, AttributeData_SampleRow_GUID,
    ''' then one column per method attribute).
    ''' </summary>
    Public Class PELTALINDataInstance
        Implements IDataInstance

        Private _DatabaseInfo As IDatabaseInfoObject
        Private _ProtocolDataInstance As PMDataInstance

        ''' <param name="Reserved">Passed as Nothing by every caller.</param>
        ''' <param name="LoadProtocolData">True loads the protocol tables now; False waits until
        ''' they are first needed, so making an instance costs nothing.</param>
        Public Sub New(ByVal DatabaseInfo As SqlDatabaseInfoObject, ByVal Reserved As Object, ByVal LoadProtocolData As Boolean)
            Me.New(DirectCast(DatabaseInfo, IDatabaseInfoObject), Reserved, LoadProtocolData)
        End Sub

        Protected Sub New(ByVal DatabaseInfo As IDatabaseInfoObject, ByVal Reserved As Object, ByVal LoadProtocolData As Boolean)
            _DatabaseInfo = DatabaseInfo
            If LoadProtocolData Then _ProtocolDataInstance = New PMDataInstance(_DatabaseInfo)
        End Sub

        Public ReadOnly Property DatabaseInfo() As IDatabaseInfoObject Implements IDataInstance.DatabaseInfo
            Get
                Return _DatabaseInfo
            End Get
        End Property

        Public ReadOnly Property ProtocolDataInstance() As PMDataInstance Implements IDataInstance.ProtocolDataInstance
            Get
                If _ProtocolDataInstance Is Nothing Then _ProtocolDataInstance = New PMDataInstance(_DatabaseInfo)
                Return _ProtocolDataInstance
            End Get
        End Property

        ''' <summary>
        ''' Loads the protocol tables again, after something (an import) has written to them.
        ''' </summary>
        Friend Sub RefreshProtocolData()
            _ProtocolDataInstance = New PMDataInstance(_DatabaseInfo)
        End Sub

#Region " Method data tables "

        Public Sub InitializeDatabaseProtocolStructure(ByVal AddMissingColumns As Boolean) Implements IDataInstance.InitializeDatabaseProtocolStructure
            Dim protocolData As PMDataSet = ProtocolDataInstance.DataSet
            Using conn As New SqlConnection(_DatabaseInfo.ConnectionString)
                conn.Open()
                For Each methodRow As PMDataSet.MethodRow In protocolData.Method
                    If methodRow.RowState = DataRowState.Deleted Then Continue For
                    EnsureTable(conn, methodRow.Method_GUID.ToString() & "_Sample", _
                                "SampleData_SampleRow_GUID", "SampleData_SampleEvent_GUID", _
                                SampleColumns(protocolData, methodRow), AddMissingColumns)
                    EnsureTable(conn, methodRow.Method_GUID.ToString() & "_Attribute", _
                                "AttributeData_DataRow_GUID", "AttributeData_SampleRow_GUID", _
                                AttributeColumns(protocolData, methodRow), AddMissingColumns)
                Next
            End Using
        End Sub

        ''' <summary>
        ''' Field name and SQL type of each sample attribute of the method, in attribute order.
        ''' </summary>
        Private Shared Function SampleColumns(ByVal ds As PMDataSet, ByVal methodRow As PMDataSet.MethodRow) As List(Of KeyValuePair(Of String, String))
            Dim columns As New List(Of KeyValuePair(Of String, String))
            Dim view As New DataView(ds.SampleAttribute, Utilities.DataViewTools.GetFilterStringByGuid("SampleAtt_Method_GUID", methodRow.Method_GUID), _
                                     "SampleAtt_Order ASC", DataViewRowState.CurrentRows)
            For Each drv As DataRowView In view
                Dim row As PMDataSet.SampleAttributeRow = CType(drv.Row, PMDataSet.SampleAttributeRow)
                If row.IsSampleAtt_FieldNameNull OrElse row.SampleAtt_FieldName.Trim().Length = 0 Then Continue For
                Dim dataType As String = DataTypeName(ds, row("SampleAtt_DataType_GUID"))
                columns.Add(New KeyValuePair(Of String, String)(row.SampleAtt_FieldName, SqlType(dataType, row.GetSampleAttributeCodeRows.Length > 0)))
            Next
            Return columns
        End Function

        ''' <summary>
        ''' Field name and SQL type of each method attribute of the method, in attribute order.
        ''' </summary>
        Private Shared Function AttributeColumns(ByVal ds As PMDataSet, ByVal methodRow As PMDataSet.MethodRow) As List(Of KeyValuePair(Of String, String))
            Dim columns As New List(Of KeyValuePair(Of String, String))
            Dim view As New DataView(ds.MethodAttribute, Utilities.DataViewTools.GetFilterStringByGuid("MethodAtt_Method_GUID", methodRow.Method_GUID), _
                                     "MethodAtt_Order ASC", DataViewRowState.CurrentRows)
            For Each drv As DataRowView In view
                Dim row As PMDataSet.MethodAttributeRow = CType(drv.Row, PMDataSet.MethodAttributeRow)
                If row.IsMethodAtt_FieldNameNull OrElse row.MethodAtt_FieldName.Trim().Length = 0 Then Continue For
                Dim dataType As String = DataTypeName(ds, row("MethodAtt_DataType_GUID"))
                columns.Add(New KeyValuePair(Of String, String)(row.MethodAtt_FieldName, SqlType(dataType, row.GetMethodAttributeCodeRows.Length > 0)))
            Next
            Return columns
        End Function

        Private Shared Function DataTypeName(ByVal ds As PMDataSet, ByVal dataTypeGuid As Object) As String
            If IsDBNull(dataTypeGuid) Then Return Nothing
            Dim typeRow As PMDataSet.LU_DataTypeRow = ds.LU_DataType.FindByLU_DataType_GUID(CType(dataTypeGuid, Guid))
            If typeRow Is Nothing OrElse typeRow.IsLU_DataType_NameNull Then Return Nothing
            Return typeRow.LU_DataType_Name
        End Function

        ''' <summary>
        ''' The column type for an attribute, as the handheld types its data columns: an attribute
        ''' with codes holds the code text.
        ''' </summary>
        Private Shared Function SqlType(ByVal dataTypeName As String, ByVal hasCodes As Boolean) As String
            If hasCodes Then Return "nvarchar(255)"
            Select Case dataTypeName
                Case "GUID", "Species"
                    Return "uniqueidentifier"
                Case "Boolean", "Yes/No"
                    Return "bit"
                Case "Long"
                    Return "bigint"
                Case "Date/Time"
                    Return "datetime"
                Case "Text"
                    Return "nvarchar(255)"
                Case "Float", "Decimal"
                    Return "float"
                Case Else
                    ' Memo, and any type the lookup does not name.
                    Return "nvarchar(max)"
            End Select
        End Function

        ''' <summary>
        ''' Creates the table if the database lacks it; otherwise, when asked, adds the attribute
        ''' columns it lacks. Columns are never dropped, so data of removed attributes stays.
        ''' </summary>
        Private Shared Sub EnsureTable(ByVal conn As SqlConnection, ByVal tableName As String, ByVal keyColumn As String, ByVal parentColumn As String, _
                                       ByVal columns As List(Of KeyValuePair(Of String, String)), ByVal addMissingColumns As Boolean)
            Dim existing As List(Of String) = TableColumns(conn, tableName)
            If existing.Count = 0 Then
                Dim sql As New StringBuilder
                sql.Append("CREATE TABLE [dbo].").Append(DatabaseTools.QuoteName(tableName)).Append(" (")
                sql.Append(DatabaseTools.QuoteName(keyColumn)).Append(" uniqueidentifier NOT NULL PRIMARY KEY, ")
                sql.Append(DatabaseTools.QuoteName(parentColumn)).Append(" uniqueidentifier NULL")
                Dim added As New List(Of String)
                For Each column As KeyValuePair(Of String, String) In columns
                    If added.Contains(column.Key.ToUpperInvariant()) Then Continue For
                    added.Add(column.Key.ToUpperInvariant())
                    sql.Append(", ").Append(DatabaseTools.QuoteName(column.Key)).Append(" ").Append(column.Value).Append(" NULL")
                Next
                sql.Append(")")
                Using cmd As New SqlCommand(sql.ToString(), conn)
                    cmd.ExecuteNonQuery()
                End Using
            ElseIf addMissingColumns Then
                For Each column As KeyValuePair(Of String, String) In columns
                    If existing.Contains(column.Key.ToUpperInvariant()) Then Continue For
                    Using cmd As New SqlCommand("ALTER TABLE [dbo]." & DatabaseTools.QuoteName(tableName) & " ADD " & DatabaseTools.QuoteName(column.Key) & " " & column.Value & " NULL", conn)
                        cmd.ExecuteNonQuery()
                    End Using
                    existing.Add(column.Key.ToUpperInvariant())
                Next
            End If
        End Sub

        ''' <summary>
        ''' The (upper-cased) column names of a table; empty when the table does not exist.
        ''' </summary>
        Friend Shared Function TableColumns(ByVal conn As SqlConnection, ByVal tableName As String) As List(Of String)
            Dim columns As New List(Of String)
            Using cmd As New SqlCommand("SELECT COLUMN_NAME FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = 'dbo' AND TABLE_NAME = @TableName", conn)
                cmd.Parameters.Add("@TableName", SqlDbType.NVarChar, 128).Value = tableName
                Using reader As SqlDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        columns.Add(reader.GetString(0).ToUpperInvariant())
                    End While
                End Using
            End Using
            Return columns
        End Function

#End Region

#Region " Export "

        ''' <summary>
        ''' Every table of the database that the export set knows, plus the method data tables,
        ''' read through the given connection string.
        ''' </summary>
        Public Function GetExport(ByVal ConnectionString As String, ByVal Reserved1 As Object, ByVal Reserved2 As Object, ByVal Reserved3 As Object, ByVal Reserved4 As Object) As PELTALINExportImport Implements IDataInstance.GetExport
            Dim export As New PELTALINExportImport()
            export.EnforceConstraints = False
            Using conn As New SqlConnection(ConnectionString)
                conn.Open()
                Dim databaseTables As New List(Of String)
                Using cmd As New SqlCommand("SELECT TABLE_NAME FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_SCHEMA = 'dbo' AND TABLE_TYPE = 'BASE TABLE'", conn)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            databaseTables.Add(reader.GetString(0))
                        End While
                    End Using
                End Using
                For Each table As DataTable In export.Tables
                    If ContainsName(databaseTables, table.TableName) Then FillTable(conn, table)
                Next
                For Each methodRow As DataRow In export.Tables("Method").Rows
                    For Each suffix As String In New String() {"_Sample", "_Attribute"}
                        Dim tableName As String = methodRow("Method_GUID").ToString() & suffix
                        If ContainsName(databaseTables, tableName) AndAlso Not export.Tables.Contains(tableName) Then
                            FillTable(conn, export.Tables.Add(tableName))
                        End If
                    Next
                Next
            End Using
            Return export
        End Function

        Private Shared Function ContainsName(ByVal names As List(Of String), ByVal name As String) As Boolean
            Return names.Exists(Function(n As String) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Private Shared Sub FillTable(ByVal conn As SqlConnection, ByVal table As DataTable)
            Using adapter As New SqlDataAdapter("SELECT * FROM [dbo]." & DatabaseTools.QuoteName(table.TableName), conn)
                adapter.Fill(table)
            End Using
            ' A method data table is keyed by its first column (its row GUID).
            If table.PrimaryKey.Length = 0 AndAlso table.Columns.Count > 0 Then table.PrimaryKey = New DataColumn() {table.Columns(0)}
        End Sub

#End Region

    End Class

    ''' <summary>
    ''' A PELTALIN MT (Data Capture) database: the same protocol tables and method data tables.
    ''' </summary>
    Public Class FFIMTDataInstance
        Inherits PELTALINDataInstance

        Public Sub New(ByVal DatabaseInfo As SqlMTDatabaseInfoObject, ByVal Reserved As Object, ByVal LoadProtocolData As Boolean)
            MyBase.New(DirectCast(DatabaseInfo, IDatabaseInfoObject), Reserved, LoadProtocolData)
        End Sub

    End Class

End Namespace
