' Lists SQL Server CE database files from a fixed folder and opens a data entry dialog against the
' one the user picks. On load the form shows the app version and calls listDatabases, which adds
' one list view entry per database that holds exactly one RegistrationUnit row. Each entry shows
' the unit's fields and schema version and keeps the file path in its Tag. Selecting an entry
' copies its name and version into text boxes and stores the entry in _CurrentAdminUnit.
' btnDataEntry_Click needs that entry and a version matching gbl_Version, then opens a fresh
' connection from the entry's Tag.
Imports System.IO
Imports System.Data.SqlServerCe

Public Class Form1

    Dim gbl_Version As String = "1.02.00.00"


    '============================= Globals ================================
    Dim gbl_DataSet As PELTALINDataSet
    Private _connectionString As String
    ''' <summary>
    ''' Set by the selection and change-unit handlers and cleared when nothing is selected; its Tag
    ''' holds the full path of the .sdf file.
    ''' </summary>
    Private _CurrentAdminUnit As ListViewItem
    Private _AdministrativeUnit As String

    '============================= Sql Connection Functions ================================


    Public Shared Function testSqlConnection(ByVal sqlConn As SqlCeConnection) As Boolean
        Try
            sqlConn.Open()
            sqlConn.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function getSQLConnection(ByVal _AdministrativeUnit As String) As SqlCeConnection
        Try
            Dim connectionstring As System.Text.StringBuilder = New System.Text.StringBuilder
            connectionstring.Append("DataSource='")
            connectionstring.Append(_AdministrativeUnit)
            connectionstring.Append("'")
            Dim sqlConn As SqlCeConnection = New SqlCeConnection(connectionstring.ToString)
            If testSqlConnection(sqlConn) = True Then
                Return sqlConn
            Else
                Throw New Exception("Error in connection string." & Chr(13) & Chr(10) & "Connection String is wrong." & Chr(13) & Chr(10) & connectionstring.ToString)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub listDatabases(ByVal mySource As String)
        'Get all files in source directory
        Try
            Dim arrfiles() As String
            Dim FStr As String
            Dim F3 As String
            Dim sqlConn As SqlCeConnection

            ' Only files directly in the folder are returned, not those in subfolders.
            arrfiles = Directory.GetFiles(mySource)

            lstAdministrativeUnits.Items.Clear()

            For Each currentFile As String In arrfiles
                ' The check ignores case: "unit.sdf" and "UNIT.SDF" are both opened.
                F3 = Strings.Right(currentFile, 3).ToLower()
                FStr = Mid(currentFile, Len(mySource) + 2, Len(currentFile) - Len(mySource))
                FStr = Strings.Left(FStr, Len(FStr) - 4)
                If F3 = "sdf" Then
                    Try
                        ' If the test open fails, this throws a plain Exception, which the
                        ' SqlCeException handler below does not catch. It then reaches the outer
                        ' handler, which shows a message box and stops listing the remaining
                        ' files.
                        sqlConn = getSQLConnection(currentFile)
                        ' The connection is disposed once both tables are read, so list entries
                        ' keep only the path and never an open connection.
                        Using sqlConn
                            Dim RUNav1Table As New PELTALINDataSet.RegistrationUnitDataTable
                            Dim RUNav1Adapter As New PELTALINTableAdapters.RegistrationUnitTableAdapter
                            RUNav1Adapter.Connection = sqlConn
                            RUNav1Adapter.Fill(RUNav1Table)
                            Dim SVNav1Table As New PELTALINDataSet.Schema_VersionDataTable
                            Dim SVNav1Adapter As New PELTALINTableAdapters.Schema_VersionTableAdapter
                            SVNav1Adapter.Connection = sqlConn
                            SVNav1Adapter.Fill(SVNav1Table)
                            ' Databases with zero or several RegistrationUnit rows are passed over
                            ' without any message.
                            If RUNav1Table.Rows.Count = 1 Then
                                Dim lvi As New ListViewItem(CType(RUNav1Table.Rows(0), PELTALINDataSet.RegistrationUnitRow).RegistrationUnit_Name)
                                lvi.Tag = currentFile
                                lvi.Checked = True
                                ' Sub-items are added in a fixed order: name (0), comment (1), UV1
                                ' to UV3 (2 to 4), version (5). Null columns still add "" so that
                                ' these positions hold, because the selection handler reads index
                                ' 5.
                                If CType(RUNav1Table.Rows(0), PELTALINDataSet.RegistrationUnitRow).IsRegistrationUnit_CommentNull = False Then
                                    lvi.SubItems.Add(CType(RUNav1Table.Rows(0), PELTALINDataSet.RegistrationUnitRow).RegistrationUnit_Comment)
                                Else
                                    lvi.SubItems.Add("")
                                End If
                                If CType(RUNav1Table.Rows(0), PELTALINDataSet.RegistrationUnitRow).IsRegistrationUnit_UV1Null = False Then
                                    lvi.SubItems.Add(CType(RUNav1Table.Rows(0), PELTALINDataSet.RegistrationUnitRow).RegistrationUnit_UV1)
                                Else
                                    lvi.SubItems.Add("")
                                End If
                                If CType(RUNav1Table.Rows(0), PELTALINDataSet.RegistrationUnitRow).IsRegistrationUnit_UV2Null = False Then
                                    lvi.SubItems.Add(CType(RUNav1Table.Rows(0), PELTALINDataSet.RegistrationUnitRow).RegistrationUnit_UV2)
                                Else
                                    lvi.SubItems.Add("")
                                End If
                                If CType(RUNav1Table.Rows(0), PELTALINDataSet.RegistrationUnitRow).IsRegistrationUnit_UV3Null = False Then
                                    lvi.SubItems.Add(CType(RUNav1Table.Rows(0), PELTALINDataSet.RegistrationUnitRow).RegistrationUnit_UV3)
                                Else
                                    lvi.SubItems.Add("")
                                End If
                                ' A database without exactly one Schema_Version row is shown with
                                ' the app's own version, so it passes the version check. A single
                                ' row with a null version gets an empty sixth column.
                                If SVNav1Table.Rows.Count = 1 Then
                                    If CType(SVNav1Table.Rows(0), PELTALINDataSet.Schema_VersionRow).IsSchema_VersionNull = False Then
                                        lvi.SubItems.Add(CType(SVNav1Table.Rows(0), PELTALINDataSet.Schema_VersionRow).Schema_Version)
                                    Else
                                        lvi.SubItems.Add("")
                                    End If
                                Else
                                    lvi.SubItems.Add(gbl_Version)
                                End If
                                lstAdministrativeUnits.Items.Add(lvi)
                            End If
                        End Using

                    Catch sqlEx As SqlCeException
                    End Try
                End If
            Next


        Catch ex As Exception
            ' Shows the stack trace as well as the message, for errors such as a missing folder
            ' from Directory.GetFiles.
            MsgBox(ex.Message & Chr(13) & Chr(10) & ex.StackTrace)

        Finally

        End Try
    End Sub


    ''' <summary>
    ''' Updates the name box and the current entry but not the version box, so the version check
    ''' uses whatever the last selection change left there.
    ''' </summary>
    Private Sub btnChangeAdminUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeAdminUnit.Click
        Try
            If lstAdministrativeUnits.SelectedIndices.Count > 0 Then
                txtAdminUnit.Text = lstAdministrativeUnits.Items(lstAdministrativeUnits.SelectedIndices(0)).SubItems(0).Text
                _CurrentAdminUnit = lstAdministrativeUnits.Items(lstAdministrativeUnits.SelectedIndices(0))
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtPDAVersion.Text = gbl_Version
            ' The folder path is fixed; "\My Documents" is a root-relative path, not resolved from
            ' any user profile.
            listDatabases("\My Documents\PELTALIN")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub btnDataEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDataEntry.Click
        Try
            ' The outer check asks for a selection; the inner one compares versions. A database
            ' listed without exactly one Schema_Version row shows gbl_Version and so always
            ' passes.
            If _CurrentAdminUnit Is Nothing = False Then
                If gbl_Version = txtAdminUnitVersion.Text Then
                    ' A new connection is made from the stored path on each click, so it is
                    ' checked again here. Both it and the dialog are disposed when the dialog
                    ' closes.
                    Using sqlConn As SqlCeConnection = getSQLConnection(_CurrentAdminUnit.Tag.ToString)
                        Using dataEntry As New DataEntry(sqlConn)
                            Cursor.Current = Cursors.WaitCursor
                            ' Exceptions from the dialog are shown here in a message box.
                            Try
                                ' The dialog is modal, so the Using blocks keep the connection
                                ' alive until the user closes it.
                                dataEntry.ShowDialog()
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try
                        End Using
                    End Using
                Else
                    MsgBox("The versions of the database and the PDA software don't match, please either reinstall the PDA or get a new database.")
                End If
            Else
                MsgBox("Select an Administrative Unit to Continue")
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads SubItems(5), which relies on listDatabases adding exactly six columns to every entry.
    ''' An empty selection clears both boxes and _CurrentAdminUnit, which makes the data entry
    ''' button ask for a selection.
    ''' </summary>
    Private Sub lstAdministrativeUnits_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAdministrativeUnits.SelectedIndexChanged
        Try
            If lstAdministrativeUnits.SelectedIndices.Count > 0 Then
                txtAdminUnit.Text = lstAdministrativeUnits.Items(lstAdministrativeUnits.SelectedIndices(0)).SubItems(0).Text
                txtAdminUnitVersion.Text = lstAdministrativeUnits.Items(lstAdministrativeUnits.SelectedIndices(0)).SubItems(5).Text
                _CurrentAdminUnit = lstAdministrativeUnits.Items(lstAdministrativeUnits.SelectedIndices(0))
            Else
                txtAdminUnit.Text = ""
                txtAdminUnitVersion.Text = ""
                _CurrentAdminUnit = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
