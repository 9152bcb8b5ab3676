Imports System.Data.SqlClient
Imports PELTALIN.DataAccessModule.PELTALINDataAccess

Namespace DataAccessModule.WinForms

    ''' <summary>
    ''' Lists the roles added to a database (not the fixed db_ roles) and drops the checked ones. A
    ''' role still holding users is refused by the server, which the dialog reports. Only a Manager
    ''' or an Administrator may delete roles.
    ''' </summary>
    Public Class DatabaseDeleteRoles

        Private _DatabaseInfo As IDatabaseInfoObject

        Public Sub New(ByVal DatabaseInfo As IDatabaseInfoObject, ByVal AccessLevel As UserAccessLevel)
            InitializeComponent()
            Try
                _DatabaseInfo = DatabaseInfo
                Me.Text = "Delete Database Roles - " & DatabaseInfo.DatabaseName
                ' Only an Administrator or a Manager gets an enabled Delete button; every other
                ' level can still open the dialog and see the list.
                btnDelete.Enabled = AccessLevel = UserAccessLevel.Administrator OrElse AccessLevel = UserAccessLevel.Manager
                ' The list is filled in the constructor; a failure here is logged by
                ' LogExceptionInFormNew and the form is still constructed.
                FillRoles()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Clearing first lets the dialog reload after deletes without doubling entries; GetRoles
        ''' with userDefinedOnly True leaves out public and every name starting with db_, compared
        ''' case-insensitively.
        ''' </summary>
        Private Sub FillRoles()
            clbItems.Items.Clear()
            For Each role As String In GetRoles(_DatabaseInfo.ConnectionString, True)
                clbItems.Items.Add(role)
            Next
        End Sub

        Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
            Try
                ' With nothing checked the user is told so, and no confirmation is asked.
                If clbItems.CheckedItems.Count = 0 Then
                    MessageBox.Show("Please check the roles to delete.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                End If
                If MessageBox.Show("Delete " & clbItems.CheckedItems.Count.ToString() & " role(s) from the database " & _DatabaseInfo.DatabaseName & "?", _
                                   Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return
                ' Each role is dropped through its own Execute call; an SqlException for one role
                ' is shown and the loop goes on with the next.
                For Each role As String In clbItems.CheckedItems
                    Try
                        Execute(_DatabaseInfo.ConnectionString, "EXEC sp_droprole @rolename = @RoleName", "@RoleName", role)
                    Catch sqlEx As SqlException
                        ShowServerError(sqlEx, Me.Text)
                    End Try
                Next
                ' Reloading after the loop removes the dropped roles and leaves any the server
                ' refused.
                FillRoles()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex)
            End Try
        End Sub

    End Class

End Namespace
