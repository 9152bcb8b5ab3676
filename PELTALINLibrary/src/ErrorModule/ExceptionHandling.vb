Imports System.IO
Imports System.Reflection
Imports System.Text

Namespace ErrorModule

    ''' <summary>
    ''' Logs exceptions caught by the programs to one log file per program, and optionally shows
    ''' them to the user. The members are called unqualified through Imports, so this is a Module.
    ''' </summary>
    Public Module ExceptionHandling

        Private ReadOnly _LogLock As New Object

        ''' <summary>
        ''' An exception caught in an event handler.
        ''' </summary>
        Public Sub LogExceptionInHandler(ByVal ex As Exception, Optional ByVal showMessage As Boolean = True)
            LogException("Handler", ex, showMessage)
        End Sub

        ''' <summary>
        ''' An exception caught in a function or a sub.
        ''' </summary>
        Public Sub LogExceptionInFunction(ByVal ex As Exception, Optional ByVal showMessage As Boolean = True)
            LogException("Function", ex, showMessage)
        End Sub

        ''' <summary>
        ''' An exception caught while a form was created or shown by its caller.
        ''' </summary>
        Public Sub LogExceptionFromFormLaunch(ByVal ex As Exception, Optional ByVal showMessage As Boolean = True)
            LogException("Form Launch", ex, showMessage)
        End Sub

        ''' <summary>
        ''' An exception caught in a form's Load handler.
        ''' </summary>
        Public Sub LogExceptionInFormLoad(ByVal ex As Exception, Optional ByVal showMessage As Boolean = True)
            LogException("Form Load", ex, showMessage)
        End Sub

        ''' <summary>
        ''' An exception caught in a form's constructor.
        ''' </summary>
        Public Sub LogExceptionInFormNew(ByVal ex As Exception, Optional ByVal showMessage As Boolean = True)
            LogException("Form New", ex, showMessage)
        End Sub

        ''' <summary>
        ''' Opens the log file of the named program with the viewer the system has for .log files.
        ''' The file is created empty when nothing has been logged yet.
        ''' </summary>
        Public Sub OpenLogFileInDefaultViewer(ByVal assemblyName As String)
            Dim logFile As String = LogFilePath(assemblyName)
            If Not File.Exists(logFile) Then
                Directory.CreateDirectory(Path.GetDirectoryName(logFile))
                File.WriteAllText(logFile, "")
            End If
            If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", """" & logFile & """") Else Process.Start(logFile)
        End Sub

        ''' <summary>
        ''' The log file of a program: &lt;local application data&gt;/PELTALIN/Logs/&lt;assembly name&gt;.log.
        ''' </summary>
        Public Function LogFilePath(ByVal assemblyName As String) As String
            Return Path.Combine(Path.Combine(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "PELTALIN"), "Logs"), assemblyName & ".log")
        End Function

        ''' <summary>
        ''' The name of the running program; a library loaded by a test runner falls back to the
        ''' calling assembly.
        ''' </summary>
        Private Function ProgramName() As String
            Dim entry As Assembly = Assembly.GetEntryAssembly()
            If entry Is Nothing Then entry = Assembly.GetExecutingAssembly()
            Return entry.GetName().Name
        End Function

        Private Sub LogException(ByVal kind As String, ByVal ex As Exception, ByVal showMessage As Boolean)
            If ex Is Nothing Then Return
            ' The frame above the public Log* sub is the method that caught the exception.
            Dim caughtIn As String = ""
            Dim frame As StackFrame = New StackTrace().GetFrame(2)
            If frame IsNot Nothing AndAlso frame.GetMethod() IsNot Nothing Then
                Dim m As MethodBase = frame.GetMethod()
                If m.DeclaringType IsNot Nothing Then caughtIn = m.DeclaringType.FullName & "."
                caughtIn &= m.Name
            End If
            Dim entry As New StringBuilder
            entry.AppendLine(String.Format("{0:yyyy-MM-dd HH:mm:ss} Exception in {1}: {2}", Now, kind, caughtIn))
            entry.AppendLine(ex.ToString())
            entry.AppendLine()
            Try
                Dim logFile As String = LogFilePath(ProgramName())
                SyncLock _LogLock
                    Directory.CreateDirectory(Path.GetDirectoryName(logFile))
                    File.AppendAllText(logFile, entry.ToString())
                End SyncLock
            Catch logEx As Exception
                ' A log that cannot be written must not end the program; the trace keeps the entry.
                Trace.WriteLine(entry.ToString())
            End Try
            If showMessage Then
                MessageBox.Show(ex.Message, ProgramName() & " - Error (" & kind & ")", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

    End Module

End Namespace
