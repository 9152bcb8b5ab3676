Imports System.Data.SqlClient

Namespace DataAccessModule.PELTALINDataAccess

    ''' <summary>
    ''' The access level of a login on a server, from its server roles: sysadmin is Administrator,
    ''' dbcreator (may create and drop databases) is Manager, any other login that connects is Reader.
    ''' </summary>
    Public Module Permissions

        Public Function gbl_CheckPermissions(ByVal userID As String, ByVal csb As SqlConnectionStringBuilder) As UserAccessLevel
            Try
                Using conn As New SqlConnection(csb.ConnectionString)
                    conn.Open()
                    Using cmd As New SqlCommand("SELECT IS_SRVROLEMEMBER('sysadmin', @login), IS_SRVROLEMEMBER('dbcreator', @login)", conn)
                        cmd.Parameters.Add("@login", SqlDbType.NVarChar, 128).Value = userID
                        Using reader As SqlDataReader = cmd.ExecuteReader()
                            If Not reader.Read() Then Return UserAccessLevel.None
                            If Not reader.IsDBNull(0) AndAlso CInt(reader.GetValue(0)) = 1 Then Return UserAccessLevel.Administrator
                            If Not reader.IsDBNull(1) AndAlso CInt(reader.GetValue(1)) = 1 Then Return UserAccessLevel.Manager
                            Return UserAccessLevel.Reader
                        End Using
                    End Using
                End Using
            Catch ex As SqlException
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                Return UserAccessLevel.None
            End Try
        End Function

    End Module

End Namespace
