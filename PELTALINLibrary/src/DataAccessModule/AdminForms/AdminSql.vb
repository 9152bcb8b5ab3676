Imports System.Data.SqlClient

Namespace DataAccessModule.WinForms

    ''' <summary>
    ''' The user and role statements of the administration dialogs, run against one database.
    ''' </summary>
    Friend Module AdminSql

        ''' <summary>
        ''' Runs a statement with its values as parameters (name, value pairs).
        ''' </summary>
        Friend Sub Execute(ByVal connectionString As String, ByVal sql As String, ByVal ParamArray nameValues() As String)
            Using conn As New SqlConnection(connectionString)
                conn.Open()
                Using cmd As New SqlCommand(sql, conn)
                    For i As Integer = 0 To nameValues.Length - 2 Step 2
                        cmd.Parameters.Add(nameValues(i), SqlDbType.NVarChar, 128).Value = nameValues(i + 1)
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' The users of the database that belong to a login (dbo excluded), as the tree lists them.
        ''' </summary>
        Friend Function GetUsers(ByVal connectionString As String) As List(Of String)
            Dim users As New List(Of String)
            For Each row As DataRow In DatabaseTools.ExecuteSQLAgainstDatabaseGetDataTable("exec sp_helpuser", connectionString).Rows
                If row.IsNull("LoginName") OrElse row.IsNull("UserName") Then Continue For
                Dim name As String = row("UserName").ToString()
                If name <> "dbo" AndAlso Not users.Contains(name) Then users.Add(name)
            Next
            users.Sort()
            Return users
        End Function

        ''' <summary>
        ''' The roles of the database (public excluded); with userDefinedOnly, without the fixed db_ roles.
        ''' </summary>
        Friend Function GetRoles(ByVal connectionString As String, ByVal userDefinedOnly As Boolean) As List(Of String)
            Dim roles As New List(Of String)
            For Each row As DataRow In DatabaseTools.ExecuteSQLAgainstDatabaseGetDataTable("SELECT name FROM sys.database_principals WHERE type = 'R' AND name <> 'public' ORDER BY name", connectionString).Rows
                Dim name As String = row("name").ToString()
                If userDefinedOnly AndAlso name.StartsWith("db_", StringComparison.OrdinalIgnoreCase) Then Continue For
                roles.Add(name)
            Next
            Return roles
        End Function

        ''' <summary>
        ''' Shows a server error the way every dialog reports it.
        ''' </summary>
        Friend Sub ShowServerError(ByVal ex As SqlException, ByVal caption As String)
            MessageBox.Show("The server refused the change:" & Environment.NewLine & ex.Message, caption, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

    End Module

End Namespace
