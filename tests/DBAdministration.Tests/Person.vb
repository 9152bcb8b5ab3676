Imports System.Threading

' The window thread and its dialogs are shared, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's window thread: the main form and every dialog it opens live on one thread that
''' runs a message loop, as in the running program.
''' </summary>
Friend Module WindowThread

    Private _host As Control
    Private ReadOnly _lock As New Object

    Public Sub Run(ByVal work As Action)
        SyncLock _lock
            If _host Is Nothing Then
                Dim ready As New ManualResetEvent(False)
                Dim t As New Thread(Sub()
                                        _host = New Control()
                                        Dim handle As IntPtr = _host.Handle
                                        ready.Set()
                                        Application.Run()
                                    End Sub)
                t.IsBackground = True
                t.SetApartmentState(ApartmentState.STA)
                t.Start()
                ready.WaitOne()
            End If
        End SyncLock
        _host.Invoke(work)
    End Sub

End Module

''' <summary>
''' Plays the person at the dialogs a command opens. The topmost modal window gets the next answer;
''' a window still open after its answer gets the following one; with no answer left it is
''' cancelled (or OK'd when it has no Cancel). Every window met is recorded in Seen as
''' "caption: message".
''' </summary>
Public Class Person

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly _answers As Queue(Of Action(Of Form))

    Public Sub New(ByVal ParamArray answers() As Action(Of Form))
        _answers = New Queue(Of Action(Of Form))(answers)
    End Sub

    ''' <summary>Runs a command (a menu click) on the window thread while answering.</summary>
    Public Sub Run(ByVal command As Action)
        WindowThread.Run(Sub()
                             Dim busy As New HashSet(Of Form)
                             Dim met As New List(Of Form)
                             Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                             AddHandler timer.Tick, Sub()
                                                        Dim top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                                        If top Is Nothing OrElse Not busy.Add(top) Then Return
                                                        Seen.Add(top.Text & ": " & MessageText(top))
                                                        If Not met.Contains(top) Then met.Add(top)
                                                        Dim answer As Action(Of Form) = If(_answers.Count > 0, _answers.Dequeue(), AddressOf Dismiss)
                                                        top.BeginInvoke(Sub()
                                                                            answer(top)
                                                                            busy.Remove(top)
                                                                        End Sub)
                                                    End Sub
                             timer.Start()
                             Try
                                 command()
                             Finally
                                 timer.Stop()
                                 timer.Dispose()
                                 ' The program leaves its closed dialogs to the finalizer, which cannot
                                 ' dispose a window safely under Mono once its owner is gone.
                                 For i As Integer = met.Count - 1 To 0 Step -1
                                     If Not met(i).Visible Then met(i).Dispose()
                                 Next
                             End Try
                         End Sub)
    End Sub

    ''' <summary>Disposes a window with the dialogs it still owns, so no finalizer runs them later.</summary>
    Public Shared Sub Close(ByVal window As Form)
        WindowThread.Run(Sub() DisposeOwned(window))
    End Sub

    Private Shared Sub DisposeOwned(ByVal window As Form)
        For Each owned As Form In window.OwnedForms
            DisposeOwned(owned)
        Next
        window.Dispose()
    End Sub

    Public Shared Sub Click(ByVal item As TD.SandBar.ToolbarItemBase)
        item.View.PerformClick()
    End Sub

    Private Shared Function MessageText(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, "", CStr(field.GetValue(f)))
    End Function

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function

    ''' <summary>Presses the first button whose text (without the access-key ampersand) is one of these.</summary>
    Public Shared Sub Press(ByVal f As Form, ByVal ParamArray texts() As String)
        For Each text As String In texts
            For Each b As Button In AllControls(f).OfType(Of Button)()
                If b.Text.Replace("&", "") = text Then b.PerformClick() : Return
            Next
        Next
        f.Close()
    End Sub

    Public Shared Function Field(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return DirectCast(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Dismiss(ByVal f As Form)
        Press(f, "Cancel", "OK")
    End Sub

    Public Shared Function Answer(ByVal ParamArray buttonTexts() As String) As Action(Of Form)
        Return Sub(f) Press(f, buttonTexts)
    End Function

    ''' <summary>Types a path into a file dialog's name box and confirms.</summary>
    Public Shared Function FileName(ByVal path As String) As Action(Of Form)
        Return Sub(f)
                   AllControls(f).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   Press(f, "Save", "Open")
               End Sub
    End Function

    ''' <summary>Ticks an item of a checked list by name, then presses a button.</summary>
    Public Shared Function Tick(ByVal list As String, ByVal item As String, ByVal button As String) As Action(Of Form)
        Return Sub(f)
                   Dim items As CheckedListBox = Field(Of CheckedListBox)(f, list)
                   items.SetItemChecked(items.Items.IndexOf(item), True)
                   Field(Of Button)(f, button).PerformClick()
               End Sub
    End Function

    ''' <summary>Fills text boxes by name, then presses a button.</summary>
    Public Shared Function Fill(ByVal button As String, ByVal ParamArray nameValues() As String) As Action(Of Form)
        Return Sub(f)
                   For i As Integer = 0 To nameValues.Length - 1 Step 2
                       Field(Of Control)(f, nameValues(i)).Text = nameValues(i + 1)
                   Next
                   If button.StartsWith("btn") Then Field(Of Button)(f, button).PerformClick() Else Press(f, button)
               End Sub
    End Function

End Class
