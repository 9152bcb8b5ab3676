Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Data.SqlServerCe
Imports Renvaren.Controls.DetailView

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A unit made the way a user makes one: the shipped sample transfer file, with its own unit name
''' and RegistrationUnit GUID, imported by 001 (PDAIO.exe) into /My Documents/PELTALIN. Dispose
''' removes the database, the transfer files and the entry folder. Message boxes are answered by
''' a timer and kept in Messages, so a failing path shows up as a message instead of a hang.
''' </summary>
Public Class TestUnit
    Implements IDisposable

    Public Const Root As String = "/My Documents/PELTALIN"
    Public ReadOnly Name As String = "PDATEST" & Guid.NewGuid().ToString("N").Substring(0, 8)
    Public ReadOnly RegistrationUnitGuid As Guid = Guid.NewGuid()
    Public ReadOnly Messages As New List(Of String)
    Public Answer As MsgBoxResult = MsgBoxResult.Yes
    Private WithEvents _Watcher As New Timer With {.Interval = 50}

    Public Sub New()
        Environment.CurrentDirectory = "/"
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not File.Exists(Path.Combine(dir.FullName, "003_PDA/sample/DEMO_IN"))
            dir = dir.Parent
        End While
        Dim sample As String = File.ReadAllText(Path.Combine(dir.FullName, "003_PDA/sample/DEMO_IN"))
        Dim oldGuid As String = Regex.Match(sample, "<RegistrationUnit RegistrationUnit_GUID=""([^""]+)""").Groups(1).Value
        Directory.CreateDirectory(Root & "/Temp")
        File.WriteAllText(Root & "/Temp/" & Name & "_IN", sample.Replace(oldGuid, RegistrationUnitGuid.ToString()).Replace("RegistrationUnit_Name=""DEMO""", "RegistrationUnit_Name=""" & Name & """"))
        RunPDAIO(Name & "_IN")
        _Watcher.Start()
    End Sub

    ''' <summary>Runs 001 as the handheld does: from /, with the file name as the only argument.</summary>
    Public Sub RunPDAIO(ByVal argument As String)
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PDAIO.exe") & """ " & argument)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.WorkingDirectory = "/"
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(info)
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        End Using
    End Sub

    Public ReadOnly Property SdfPath() As String
        Get
            Return "\My Documents\PELTALIN/" & Name & ".sdf"
        End Get
    End Property

    Public ReadOnly Property EntryFolder() As String
        Get
            Return Root & "/" & RegistrationUnitGuid.ToString()
        End Get
    End Property

    Private Sub _Watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _Watcher.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                Dim yesNo As Boolean = f.Controls.Cast(Of Control)().Any(Function(c) c.Text.Replace("&", "") = "Yes")
                f.DialogResult = If(yesNo, CType(Answer, DialogResult), DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>Lets the forms handle their pending events.</summary>
    Public Shared Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Public Shared Function Field(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner), T)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _Watcher.Stop()
        For Each f As String In {Root & "/" & Name & ".sdf", Root & "/Temp/" & Name & "_IN", Root & "/Temp/" & Name & "_OUT", Root & "/Temp/" & Name & "_Log.txt"}
            If File.Exists(f) Then File.Delete(f)
        Next
        If Directory.Exists(EntryFolder) Then Directory.Delete(EntryFolder, True)
    End Sub
End Class
