Imports PELTALIN.DataAccessModule.PELTALINDataAccess.SQLServerTools
Imports PELTALIN.ErrorModule

Namespace WinForms
''' <summary>
''' Dialog that restores a database from a backup file into a chosen folder on the server described
''' by the info object.
''' </summary>
Public Class DatabaseRestore

#Region "Private Variables"

  Dim _ServerInformation As SqlServerInfoObject
  Dim _DatabaseName As String
  Dim _DatabaseLogicalName As String
  Dim _LogLogicalName As String
  Dim _BackUpPath As String

#End Region

#Region "Constructor"

  Sub New(ByVal serverInformation As SqlServerInfoObject)

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    Try
      _ServerInformation = serverInformation
      ' Start with the server's database folder so the user only browses when a different location
      ' is wanted.
      txtRestorePath.Text = DataAccessModule.DatabaseTools.GetDatabaseFolderLocation(_ServerInformation)
    Catch ex As Exception
      ExceptionHandling.LogExceptionInFormNew(ex)
    End Try
  End Sub

#End Region

  Private Sub btnBrowseDatabaseBackupFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseDatabaseBackupFiles.Click
    Try
      ofdBackUpFileToRestore.Filter = "Backup files(*.bak)|*.bak| All Files(*.*)|*.*"
      If ofdBackUpFileToRestore.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
      If Not ofdBackUpFileToRestore.CheckFileExists Then
        MsgBox("The file name entered is not valid.  Please enter a valid file name.", MsgBoxStyle.Information, "Restore Database")
        Exit Sub
      End If

      'Set the lable to the selected file name
      txtBackUpPath.Text = ofdBackUpFileToRestore.FileName
      _BackUpPath = txtBackUpPath.Text

      'Get the database name from the file        
      _DatabaseName = DataAccessModule.DatabaseTools.GetDatabaseNameForRestore(_BackUpPath, _ServerInformation)

      'Place database name back on form
      txtDatabaseName.Text = _DatabaseName

      'Get logical database and log names from backup file
      Dim logicalNames As String() = DataAccessModule.DatabaseTools.GetLogicalNamesForRestore(_BackUpPath, _ServerInformation)

      'Set back to module variables
      _DatabaseLogicalName = logicalNames(0)
      ' Index 0 is taken as the data file and index 1 as the log file, in the order
      ' GetLogicalNamesForRestore returns them.
      _LogLogicalName = logicalNames(1)

    Catch ex As Exception
      ExceptionHandling.LogExceptionInHandler(ex)
    End Try
  End Sub

  Private Sub btnBrowseDatabaseRestorationLocations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseDatabaseRestorationLocations.Click
    ' The wait cursor is set outside the Try, so Finally restores it on every exit, including
    ' Cancel.
    Me.Cursor = Cursors.WaitCursor
    Try
      'set the folder location
      fbdDatabaseRestorationLocation.SelectedPath = txtRestorePath.Text
      'open the flder brower dialog 
      If fbdDatabaseRestorationLocation.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

      'set the folder loaction text
      txtRestorePath.Text = fbdDatabaseRestorationLocation.SelectedPath
    Catch ex As Exception
      ExceptionHandling.LogExceptionInHandler(ex)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Sub

  ''' <summary>
  ''' Relies on the name and logical-name fields filled in when a backup file is picked.
  ''' </summary>
  Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
    Try
      Me.Cursor = Cursors.WaitCursor
      'Get the mdf, ldf physical database and log file names
      Dim physicalDbLocation As String = txtRestorePath.Text + "\" + _DatabaseName + ".mdf"
      ' Both files are named after the database, e.g. folder D:\Data and database Sales give
      ' D:\Data\Sales.mdf and D:\Data\Sales.ldf.
      Dim physicalLogLocation As String = txtRestorePath.Text + "\" + _DatabaseName + ".ldf"


      'Restore database
      If DataAccessModule.DatabaseTools.RestoreDatabase(_DatabaseName, _DatabaseLogicalName, _LogLogicalName, _
       _BackUpPath, physicalDbLocation, _
       physicalLogLocation, _ServerInformation) Then

        MsgBox("Database successfully restored.", MsgBoxStyle.OkOnly, "Database Restore")
        ' The result is set only on success, so a failed restore leaves the dialog open for
        ' another try.
        Me.DialogResult = Windows.Forms.DialogResult.OK
      Else
        MsgBox("There were errors and the database was not restored.", MsgBoxStyle.OkOnly, "Database Restore")
      End If
    Catch ex As Exception
      ExceptionHandling.LogExceptionInHandler(ex)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Sub

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
  End Sub

End Class
End Namespace
