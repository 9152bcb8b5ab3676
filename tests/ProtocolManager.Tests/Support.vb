Imports System.Reflection
Imports PELTALIN.DataAccessModule
Imports PELTALIN.DataAccessModule.PELTALINDataAccess
Imports PELTALIN.DataAccessModule.PELTALINDataAccess.SQLServerTools
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports App = PELTALIN.ProtocolManager.My.MyProject


''' <summary>
''' A Protocol Manager database made through the library's create path on the SQL Server stand-in
''' (env PELTALIN_SQL_SERVER/LOGIN/PASSWORD), dropped when the test class is done.
''' </summary>
Public Class PMDatabase
    Implements IDisposable

    Public ReadOnly Server As SqlServerInfoObject
    Public ReadOnly Name As String = "PMTest_" & Guid.NewGuid.ToString("N").Substring(0, 8)

    Public Sub New()
        Server = New SqlServerInfoObject(Env("PELTALIN_SQL_SERVER", "127.0.0.1,1433"), Env("PELTALIN_SQL_LOGIN", "sa"), Env("PELTALIN_SQL_PASSWORD", "StandIn-Test-1"))
        DatabaseTools.CreateDatabase(Server, DatabaseTools.DataBaseType.ProtocolManagerDatabase, Name)
    End Sub

    Private Shared Function Env(ByVal name As String, ByVal fallback As String) As String
        Dim v As String = Environment.GetEnvironmentVariable(name)
        Return If(String.IsNullOrEmpty(v), fallback, v)
    End Function

    ''' <summary> A fresh data instance, as the program makes after DatabaseSelect. </summary>
    Public Function Connect() As PMDataInstance
        Dim info As New SqlDatabaseInfoObject(Server, Name)
        App.Application.CurrentProtocolManagerDataInstance = New PMDataInstance(info)
        App.Application.gbl_SQLDatabaseInfoObject = info
        Return App.Application.CurrentProtocolManagerDataInstance
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        DatabaseTools.DeleteDatabase(Server, Name)
    End Sub
End Class

''' <summary>
''' Runs an action that opens modal windows and answers each one, in order, as a user would:
''' a timer on the test thread finds the newest modal form and hands it to the next answer.
''' </summary>
Public Module Ui

    Public Function Run(Of T)(ByVal action As Func(Of T), ByVal ParamArray answers() As Action(Of Form)) As T
        Dim queue As New Queue(Of Action(Of Form))(answers)
        Dim handled As New List(Of Form)
        Dim unexpected As New List(Of String)
        Dim result As T
        Using timer As New Timer With {.Interval = 40}
            AddHandler timer.Tick, Sub()
                                       Dim f As Form = Nothing
                                       For Each open As Form In Application.OpenForms
                                           If open.Visible AndAlso open.Modal AndAlso Not handled.Contains(open) Then f = open
                                       Next
                                       If f Is Nothing Then Return
                                       handled.Add(f)
                                       If queue.Count = 0 Then
                                           ' A window nobody expected: note it and close it, so the test ends.
                                           unexpected.Add(AllText(f))
                                           f.BeginInvoke(New MethodInvoker(Sub() f.DialogResult = DialogResult.Cancel))
                                           Return
                                       End If
                                       Dim answer As Action(Of Form) = queue.Dequeue()
                                       f.BeginInvoke(New MethodInvoker(Sub()
                                                                           Try
                                                                               answer(f)
                                                                           Catch ex As Exception
                                                                               ' A failed answer closes its window, so the test fails instead of hanging.
                                                                               unexpected.Add(f.Text & ": " & ex.ToString)
                                                                               f.DialogResult = DialogResult.Cancel
                                                                           End Try
                                                                       End Sub))
                                   End Sub
            timer.Start()
            result = action()
            timer.Stop()
        End Using
        Assert.True(queue.Count = 0, queue.Count & " expected window(s) never opened")
        Assert.True(unexpected.Count = 0, "unexpected window: " & String.Join(" | ", unexpected.ToArray))
        Return result
    End Function

    Public Sub Run(ByVal action As Action, ByVal ParamArray answers() As Action(Of Form))
        Run(Function()
                action()
                Return True
            End Function, answers)
    End Sub

    ''' <summary> Answers a message box with the given button and records its text. </summary>
    Public Function Press(ByVal result As DialogResult, Optional ByVal seen As List(Of String) = Nothing) As Action(Of Form)
        Return Sub(f)
                   If seen IsNot Nothing Then seen.Add(AllText(f))
                   f.DialogResult = result
               End Sub
    End Function

    Public ReadOnly Yes As Action(Of Form) = Press(DialogResult.Yes)
    Public ReadOnly OK As Action(Of Form) = Press(DialogResult.OK)

    ''' <summary> The window's text, its controls' texts and (for a message box) its message. </summary>
    Private Function AllText(ByVal c As Control) As String
        Dim s As String = c.Text
        For Each field As FieldInfo In c.GetType.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If field.FieldType Is GetType(String) AndAlso field.DeclaringType Is c.GetType Then s &= " " & CStr(field.GetValue(c))
        Next
        For Each child As Control In c.Controls
            s &= " " & AllText(child)
        Next
        Return s
    End Function

    Public Function Find(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Public Sub Type(ByVal f As Control, ByVal name As String, ByVal text As String)
        Dim box As TextBox = Find(Of TextBox)(f, name)
        box.Text = text
        Leave(box)
    End Sub

    ''' <summary> Leaves a field, so its bindings write the value to the row. </summary>
    Public Sub Leave(ByVal c As Control)
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    Public Sub Click(ByVal f As Control, ByVal name As String)
        Find(Of Button)(f, name).PerformClick()
    End Sub

    ''' <summary> A builder: type the name and press Save &amp; Close. </summary>
    Public Function Build(ByVal name As String, Optional ByVal more As Action(Of Form) = Nothing) As Action(Of Form)
        Return Sub(f)
                   Type(f, "txtName", name)
                   If more IsNot Nothing Then more(f)
                   Click(f, "btnSaveAndClose")
               End Sub
    End Function

    ''' <summary> The version dialog that follows new, duplicate and promote: type and save. </summary>
    Public Function Version(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   Type(f, "txtDescription", text)
                   Click(f, "btnSave")
               End Sub
    End Function

    ''' <summary> The selector dialogs: tick the named items and press OK. </summary>
    Public Function Tick(ByVal ParamArray names() As String) As Action(Of Form)
        Return Sub(f)
                   Dim list As CheckedListBox = Find(Of CheckedListBox)(f, "clbItems")
                   For Each name As String In names
                       list.SetItemChecked(list.Items.IndexOf(name), True)
                   Next
                   Click(f, "btnOK")
               End Sub
    End Function

    ''' <summary> A file dialog: type the full path as the file name and press its Save/Open button. </summary>
    Public Function FileName(ByVal path As String) As Action(Of Form)
        Return Sub(f)
                   Dim box As Control = All(f).First(Function(c) TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)
                   box.Text = path
                   CType(All(f).First(Function(c) TypeOf c Is Button AndAlso (c.Text.Contains("Save") OrElse c.Text.Contains("Open"))), Button).PerformClick()
               End Sub
    End Function

    Private Function All(ByVal c As Control) As IEnumerable(Of Control)
        Dim list As New List(Of Control)
        For Each child As Control In c.Controls
            list.Add(child)
            list.AddRange(All(child))
        Next
        Return list
    End Function

    ''' <summary> A menu or toolbar item clicked by the user. </summary>
    Public Sub Activate(ByVal item As TD.SandBar.ToolbarItemBase)
        GetType(TD.SandBar.ToolbarItemBase).GetMethod("OnActivate", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(item, New Object() {EventArgs.Empty})
    End Sub

End Module
