Imports System.Data.SqlClient
Imports PELTALIN.DataAccessModule.PELTALINDataAccess
Imports PELTALIN.ErrorModule

Namespace WinForms
''' <summary>
''' Dialog that adds a user to the database described by the info object. The user belongs to an
''' existing SQL login picked from the list, or to a new login created with the typed name and
''' password; the checked roles are given to the new user.
''' </summary>
Public Class DatabaseUsers

#Region "Private Variables"

  Dim _DatabaseInformation As IDatabaseInfoObject
  Dim _Logins As New Generic.List(Of String)

#End Region

#Region "Constructor"

  Sub New(ByVal databaseInformation As IDatabaseInfoObject)

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    Try
      _DatabaseInformation = databaseInformation
      Me.Text = "Add Database User - " & _DatabaseInformation.DatabaseName
      'SQL logins of the server (the server's own ## logins are left out)
      For Each loginRow As DataRow In DataAccessModule.DatabaseTools.ExecuteSQLAgainstDatabaseGetDataTable("SELECT name FROM sys.server_principals WHERE type = 'S' AND name NOT LIKE '##%' ORDER BY name", _DatabaseInformation.ConnectionString).Rows
        _Logins.Add(loginRow("name").ToString())
        cboLogin.Items.Add(loginRow("name").ToString())
      Next
      'Roles of the database, public excepted (every user is in it)
      For Each roleRow As DataRow In DataAccessModule.DatabaseTools.ExecuteSQLAgainstDatabaseGetDataTable("SELECT name FROM sys.database_principals WHERE type = 'R' AND name <> 'public' ORDER BY name", _DatabaseInformation.ConnectionString).Rows
        clbRoles.Items.Add(roleRow("name").ToString())
      Next
    Catch ex As Exception
      ExceptionHandling.LogExceptionInFormNew(ex)
    End Try
  End Sub

#End Region

  Private Sub cboLogin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLogin.TextChanged
    Try
      'The password is only needed for a login the server does not have yet
      Dim newLogin As Boolean = Not _Logins.Contains(cboLogin.Text.Trim())
      txtPassword.Enabled = newLogin
      txtConfirmPassword.Enabled = newLogin
      txtUserName.Text = cboLogin.Text.Trim()
    Catch ex As Exception
      ExceptionHandling.LogExceptionInHandler(ex)
    End Try
  End Sub

  ''' <summary>
  ''' Creates the login when it is new, then the database user, then the role memberships. The
  ''' first statement the server refuses is reported and the rest are not sent.
  ''' </summary>
  Private Sub btnAddUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddUser.Click
    Try
      Dim loginName As String = cboLogin.Text.Trim()
      Dim userName As String = txtUserName.Text.Trim()
      If loginName.Length = 0 Then
        MsgBox("Please choose or enter a login.", MsgBoxStyle.Information, "Database Users")
        Exit Sub
      End If
      If userName.Length = 0 Then userName = loginName
      Dim newLogin As Boolean = Not _Logins.Contains(loginName)
      If newLogin Then
        If txtPassword.Text.Length = 0 Then
          MsgBox("The login " & loginName & " is new. Please enter its password.", MsgBoxStyle.Information, "Database Users")
          Exit Sub
        End If
        If txtPassword.Text <> txtConfirmPassword.Text Then
          MsgBox("The password and its confirmation differ.", MsgBoxStyle.Information, "Database Users")
          Exit Sub
        End If
      End If

      Me.Cursor = Cursors.WaitCursor
      Try
        Using connection As New SqlConnection(_DatabaseInformation.ConnectionString)
          connection.Open()
          Using command As New SqlCommand()
            command.Connection = connection
            If newLogin Then
              command.CommandText = "EXEC sp_addlogin @loginame = @LoginName, @passwd = @Password, @defdb = @DefaultDatabase"
              command.Parameters.Add("@LoginName", SqlDbType.NVarChar, 128).Value = loginName
              command.Parameters.Add("@Password", SqlDbType.NVarChar, 128).Value = txtPassword.Text
              command.Parameters.Add("@DefaultDatabase", SqlDbType.NVarChar, 128).Value = _DatabaseInformation.DatabaseName
              command.ExecuteNonQuery()
              command.Parameters.Clear()
            End If
            command.CommandText = "EXEC sp_grantdbaccess @loginame = @LoginName, @name_in_db = @UserName"
            command.Parameters.Add("@LoginName", SqlDbType.NVarChar, 128).Value = loginName
            command.Parameters.Add("@UserName", SqlDbType.NVarChar, 128).Value = userName
            command.ExecuteNonQuery()
            command.Parameters.Clear()
            For Each roleName As String In clbRoles.CheckedItems
              command.CommandText = "EXEC sp_addrolemember @rolename = @RoleName, @membername = @UserName"
              command.Parameters.Add("@RoleName", SqlDbType.NVarChar, 128).Value = roleName
              command.Parameters.Add("@UserName", SqlDbType.NVarChar, 128).Value = userName
              command.ExecuteNonQuery()
              command.Parameters.Clear()
            Next
          End Using
        End Using
      Catch sqlEx As SqlException
        MsgBox("The server refused the change:" & Environment.NewLine & sqlEx.Message, MsgBoxStyle.Exclamation, "Database Users")
        Exit Sub
      Finally
        Me.Cursor = Cursors.Default
      End Try

      MsgBox("The user " & userName & " was added to " & _DatabaseInformation.DatabaseName & ".", MsgBoxStyle.OkOnly, "Database Users")
      Me.DialogResult = Windows.Forms.DialogResult.OK
    Catch ex As Exception
      ExceptionHandling.LogExceptionInHandler(ex)
    End Try
  End Sub

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
  End Sub

End Class
End Namespace
