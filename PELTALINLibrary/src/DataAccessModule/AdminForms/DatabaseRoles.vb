Imports System.Data.SqlClient
Imports PELTALIN.DataAccessModule.PELTALINDataAccess

Namespace DataAccessModule.WinForms

    ''' <summary>
    ''' Adds a role to a database. Every new role may read the data (member of db_datareader);
    ''' with "Members may change data" it may also write it (db_datawriter). Only a Manager or an
    ''' Administrator may add roles.
    ''' </summary>
    Public Class DatabaseRoles

        Private _DatabaseInfo As IDatabaseInfoObject

        Public Sub New(ByVal DatabaseInfo As IDatabaseInfoObject, ByVal AccessLevel As UserAccessLevel)
            InitializeComponent()
            Try
                _DatabaseInfo = DatabaseInfo
                Me.Text = "Add Database Role - " & DatabaseInfo.DatabaseName
                ' One flag drives the name box, the write checkbox and the Add button together, so
                ' a lower level can only view the roles.
                Dim allowed As Boolean = AccessLevel = UserAccessLevel.Administrator OrElse AccessLevel = UserAccessLevel.Manager
                txtRoleName.Enabled = allowed
                chkWrite.Enabled = allowed
                btnAddRole.Enabled = allowed
                FillRoles()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex)
            End Try
        End Sub

        ''' <summary>
        ''' GetRoles with userDefinedOnly False lists the fixed db_ roles as well, leaving out only
        ''' public.
        ''' </summary>
        Private Sub FillRoles()
            lstRoles.Items.Clear()
            For Each role As String In GetRoles(_DatabaseInfo.ConnectionString, False)
                lstRoles.Items.Add(role)
            Next
        End Sub

        Private Sub btnAddRole_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddRole.Click
            Try
                ' The name is trimmed, so a blank or all-space entry is refused before any
                ' statement runs.
                Dim roleName As String = txtRoleName.Text.Trim()
                If roleName.Length = 0 Then
                    MessageBox.Show("Please enter a name for the new role.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                End If
                Try
                    ' The role must exist before sp_addrolemember can name it as a member, so
                    ' creation comes first; each Execute opens its own connection, so no
                    ' transaction joins the steps.
                    Execute(_DatabaseInfo.ConnectionString, "EXEC sp_addrole @rolename = @RoleName", "@RoleName", roleName)
                    ' Here the new role is the member and db_datareader the role it joins.
                    Execute(_DatabaseInfo.ConnectionString, "EXEC sp_addrolemember @rolename = @RoleName, @membername = @MemberName", _
                            "@RoleName", "db_datareader", "@MemberName", roleName)
                    If chkWrite.Checked Then
                        Execute(_DatabaseInfo.ConnectionString, "EXEC sp_addrolemember @rolename = @RoleName, @membername = @MemberName", _
                                "@RoleName", "db_datawriter", "@MemberName", roleName)
                    End If
                Catch sqlEx As SqlException
                    ' An SqlException at any step skips the steps after it.
                    ShowServerError(sqlEx, Me.Text)
                End Try
                ' The box and checkbox are reset and the list reloaded whether or not the server
                ' accepted the statements.
                txtRoleName.Clear()
                chkWrite.Checked = False
                FillRoles()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex)
            End Try
        End Sub

    End Class

End Namespace
