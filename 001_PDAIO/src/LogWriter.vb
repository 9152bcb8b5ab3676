' Writes a plain-text log for the PDA data import/export run, and a final marker file recording
' success or failure. Every method opens its own writer on the path held in the shared
' Modmain.LogFile_Path, writes, then flushes and closes in Finally, so no handle stays open
' between calls. CreateFile should run first to set that path and start a fresh log; the
' AppendError overloads recreate the log if the file is missing. Exceptions inside each Try are
' caught and discarded, so logging problems do not reach the caller.
Imports System.IO
Imports System.Data.SqlServerCe

Public Class LogWriter

    Public Shared Sub CreateFile()
        ' Create the error log file or overwrite existing
        Dim strPath As String
        Dim writer As TextWriter = Nothing
        Try
            ' The log name comes from LandUnit_Symbol, so each land unit gets its own log; storing
            ' it in the shared path lets the other methods append to it.
            strPath = "\My Documents\PELTALIN\Temp\" & LandUnit_Symbol & "_Log.txt"
            Modmain.LogFile_Path = strPath
            ' CreateText truncates an existing file, so each run starts a new log with this
            ' header.
            writer = File.CreateText(strPath)
            writer.WriteLine("PDA Data Import/Export Started [" & Now & "]")
            writer.WriteLine("__________________________")
        Catch ex As Exception
            ' Trap Error
        Finally
            ' The writer stays Nothing if building the path or creating the file failed, so only
            ' an opened writer is closed.
            If Not writer Is Nothing Then
                writer.Flush()
                writer.Close()
            End If
        End Try
    End Sub

    Public Shared Sub WriteToLogFile(ByVal strAppendString As String)
        Dim writer As TextWriter = Nothing
        Try
            ' This relies on the path already being set; unlike AppendError, it does not recreate
            ' a missing log with a header.
            writer = File.AppendText(Modmain.LogFile_Path)
            writer.WriteLine(strAppendString)
        Catch Excpt As IOException
            ' Must be already Open: Do Nothing
        Catch ex As Exception
            ' Trap Error
        Finally
            If Not writer Is Nothing Then
                writer.Flush()
                writer.Close()
            End If
        End Try
    End Sub

    Public Shared Sub AppendError(ByVal subName As String, ByVal Err As Exception)
        Dim writer As TextWriter = Nothing
        Try
            ' Calling CreateFile here rebuilds the path from LandUnit_Symbol, so a missing log
            ' gets a fresh header before the error block.
            If Not File.Exists(Modmain.LogFile_Path) Then CreateFile()
            writer = File.AppendText(Modmain.LogFile_Path)
            writer.WriteLine("***********************************")
            writer.WriteLine(Now & " Exception In " & subName)
            writer.WriteLine("___________________________________")
            If Not Err.Message Is Nothing Then writer.WriteLine("Message :: " & Err.Message.ToString)
            If Not Err.InnerException Is Nothing Then writer.WriteLine("Inner Message :: " & Err.InnerException.ToString)
            ' GetBaseException returns the innermost exception, or the exception itself when there
            ' is no inner one, so this line may repeat the message above.
            If Not Err.GetBaseException Is Nothing Then writer.WriteLine("Base Message :: " & Err.GetBaseException.ToString)
            writer.WriteLine("***********************************")
        Catch Excpt As IOException
            ' Must be already Open or Insufficient Disk Space: so do nothing
        Catch ex As Exception
            ' Trap Error
        Finally
            If Not writer Is Nothing Then
                writer.Flush()
                writer.Close()
            End If
        End Try

    End Sub

    Public Shared Sub AppendError(ByVal subName As String, ByVal myException As SqlCeException)
        Dim writer As TextWriter = Nothing
        Try
            If Not File.Exists(Modmain.LogFile_Path) Then CreateFile()
            writer = File.AppendText(Modmain.LogFile_Path)
            writer.WriteLine("***********************************")
            writer.WriteLine(Now & " SqlCeException In " & subName)
            writer.WriteLine("___________________________________")
            ' Against Nothing, the Integer fields compare with 0, so a zero HResult or NativeError
            ' is skipped; VB string comparison treats Nothing and "" as equal, so empty text is
            ' skipped too.
            If myException.HResult <> Nothing Then writer.WriteLine("HResult :: " & myException.HResult.ToString)
            If Not myException.InnerException Is Nothing Then writer.WriteLine("InnerException :: " & myException.InnerException.ToString)
            If myException.Message <> Nothing Then writer.WriteLine("Message :: " & myException.Message.ToString)
            If myException.NativeError <> Nothing Then writer.WriteLine("NativeError :: " & myException.NativeError.ToString)
            If myException.Source <> Nothing Then writer.WriteLine("Source :: " & myException.Source.ToString)
            ' Each SqlCeError gets its own lines, followed by one line per non-null error
            ' parameter.
            For Each suError As SqlCeError In myException.Errors
                If Not suError Is Nothing Then writer.WriteLine("SqlCeError.ToString :: " & suError.ToString)
                If suError.HResult <> Nothing Then writer.WriteLine("HResult :: " & suError.HResult.ToString)
                If suError.Message <> Nothing Then writer.WriteLine("Message :: " & suError.Message.ToString)
                If suError.NativeError <> Nothing Then writer.WriteLine("NativeError # :: " & suError.NativeError.ToString)
                Dim iSQLErrorParameter As String
                For Each iSQLErrorParameter In suError.ErrorParameters
                    If Not iSQLErrorParameter Is Nothing Then writer.WriteLine("iSQLErrorParameter :: " & iSQLErrorParameter.ToString)
                Next
            Next
            writer.WriteLine("***********************************")
        Catch Excpt As IOException
            ' Must be already Open or Insufficient disk Space: so do nothing Try
        Catch ex As Exception
            ' Trap Error
        Finally
            If Not writer Is Nothing Then
                writer.Flush()
                writer.Close()
            End If
        End Try
    End Sub

    Public Shared Sub CreateCompleteFile(ByVal bErrors As Boolean, Optional ByVal Transfer_File_Name As String = Nothing)
        ' Create the complete file with success or failure
        Dim strPath As String
        Dim writer As TextWriter = Nothing
        Try
            ' The marker has a fixed name, independent of the land unit.
            strPath = "\My Documents\PELTALIN\Temp\Complete.txt"
            If File.Exists(strPath) Then File.Delete(strPath)
            ' Later WriteToLogFile or AppendError calls append to this marker, and AppendError
            ' will not rebuild the run log because this file exists.
            Modmain.LogFile_Path = strPath
            writer = File.CreateText(strPath)
            If bErrors = False Then
                writer.WriteLine("Success")
            Else
                writer.WriteLine("Failure")
            End If
            ' CreateCompleteFile(False) writes only "Success"; CreateCompleteFile(True, name)
            ' writes "Failure" and then the name on a second line.
            If Not Transfer_File_Name Is Nothing Then writer.WriteLine(Transfer_File_Name)
        Catch ex As Exception
            ' Trap Error
        Finally
            If Not writer Is Nothing Then
                writer.Flush()
                writer.Close()
            End If
        End Try
    End Sub

End Class
