Imports System.Data.SqlClient

Namespace DataAccessModule.PELTALINDataAccess

    ''' <summary>
    ''' The audit log table (dbo.AuditLog) of a PELTALIN database.
    ''' </summary>
    Public Class SqlAuditLog

        ''' <summary>
        ''' The instance whose DatabaseInfo.ConnectionString each call opens; it is held for the
        ''' object's whole lifetime.
        ''' </summary>
        Private _DataInstance As IDataInstance

        Public Sub New(ByVal DataInstance As IDataInstance)
            _DataInstance = DataInstance
        End Sub

        ''' <summary>
        ''' Creates dbo.AuditLog when the database lacks it. True when the table exists afterwards;
        ''' a server error is logged and gives False.
        ''' </summary>
        Public Function CreateTableIfNotExists() As Boolean
            Try
                Using conn As New SqlConnection(_DataInstance.DatabaseInfo.ConnectionString)
                    conn.Open()
                    ' The IF OBJECT_ID guard turns the statement into a no-op when a user table
                    ' dbo.AuditLog already exists, so repeated calls keep the existing table and
                    ' its rows and never alter its columns.
                    Using cmd As New SqlCommand("IF OBJECT_ID(N'dbo.AuditLog', N'U') IS NULL CREATE TABLE [dbo].[AuditLog] (" & _
                                                "[AuditLog_GUID] uniqueidentifier NOT NULL PRIMARY KEY, " & _
                                                "[AuditLog_TimeStamp] datetime NOT NULL, " & _
                                                "[AuditLog_UserName] nvarchar(128) NULL, " & _
                                                "[AuditLog_TableName] nvarchar(128) NULL, " & _
                                                "[AuditLog_Row_GUID] uniqueidentifier NULL, " & _
                                                "[AuditLog_Action] nvarchar(50) NULL, " & _
                                                "[AuditLog_Details] nvarchar(max) NULL)", conn)
                        cmd.ExecuteNonQuery()
                    End Using
                    ' Existence is checked by listing the table's columns on the same open
                    ' connection; a count above zero means the table is there, whether it was just
                    ' created or already present.
                    Return PELTALINDataInstance.TableColumns(conn, "AuditLog").Count > 0
                End Using
            Catch ex As SqlException
                ' Only SqlException is caught here; exceptions of other types propagate to the
                ' caller.
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                Return False
            End Try
        End Function

    End Class

End Namespace
