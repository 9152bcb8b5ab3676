Imports System.Data.SqlClient
Imports PELTALIN.DataAccessModule.PELTALINDataAccess

Namespace DataAccessModule.WinForms

    ''' <summary>
    ''' Lists the users of a database and drops the checked ones (their logins stay on the server).
    ''' </summary>
    Public Class DatabaseDeleteUsers

        Private _DatabaseInfo As IDatabaseInfoObject

        Public Sub New(ByVal DatabaseInfo As IDatabaseInfoObject)
            InitializeComponent()
            Try
                ' Its connection string serves both the user list and every drop statement.
                _DatabaseInfo = DatabaseInfo
                Me.Text = "Delete Database Users - " & DatabaseInfo.DatabaseName
                FillUsers()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex)
            End Try
        End Sub

        ''' <summary>
        ''' GetUsers yields only users that have a login name, deduplicated, sorted, and without
        ''' dbo, so dbo can never be checked here.
        ''' </summary>
        Private Sub FillUsers()
            clbItems.Items.Clear()
            For Each user As String In GetUsers(_DatabaseInfo.ConnectionString)
                clbItems.Items.Add(user)
            Next
        End Sub

        Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
            Try
                If clbItems.CheckedItems.Count = 0 Then
                    MessageBox.Show("Please check the users to delete.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                End If
                ' The count of checked users goes into the prompt; any answer but Yes ends the
                ' handler without a statement.
                If MessageBox.Show("Delete " & clbItems.CheckedItems.Count.ToString() & " user(s) from the database " & _DatabaseInfo.DatabaseName & "?", _
                                   Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return
                ' Each user is revoked separately; a server refusal shows a message and the next
                ' user is still tried.
                For Each user As String In clbItems.CheckedItems
                    Try
                        Execute(_DatabaseInfo.ConnectionString, "EXEC sp_revokedbaccess @name_in_db = @UserName", "@UserName", user)
                    Catch sqlEx As SqlException
                        ShowServerError(sqlEx, Me.Text)
                    End Try
                Next
                ' The list is rebuilt after the loop so it shows the database as it now stands.
                FillUsers()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex)
            End Try
        End Sub

    End Class

End Namespace
