Imports PELTALIN.ErrorModule.ExceptionHandling

Namespace PMControls.ManagerControls

' The Programs & Projects and Protocols tabs show every child table in one grid through one
' BindingSource, switching its DataMember per selected node. Mono's DataGridView makes its
' columns only when its own DataSource or DataMember is set, not when the list's properties
' change, so the grid kept the columns of its first table (none, or Protocol's), FormatGrid and
' Sort found no columns and the child rows were never shown. When the BindingSource reports new
' properties, the grid is bound again and so gets the new table's columns; the columns
' FormatGrid added for the previous table (yes/no combos) go too, as FormatGrid adds them again.
' MetaDataChanged comes before the grid hears of the change, so it never lays the new rows out
' in the old columns.

Friend Module ChildGridBinding
    ''' <summary>
    ''' Binds the grid again whenever the binding source reports a new table.
    ''' </summary>
    Friend Sub Attach(ByVal Source As BindingSource, ByVal Grid As DataGridView)
        AddHandler Source.CurrencyManager.MetaDataChanged, Sub(sender As Object, e As EventArgs)
                                                               Try
                                                                   Rebind(Grid)
                                                               Catch _Exception As Exception
                                                                   LogExceptionInHandler(_Exception, False)
                                                               End Try
                                                           End Sub
    End Sub

    Private Sub Rebind(ByVal Grid As DataGridView)
        If Grid.DataSource Is Nothing Then Exit Sub
        Dim Source As Object = Grid.DataSource
        ' The old rows still stand on the old columns while the list is already the new table's, so
        ' column auto-sizing must not read their cells while the columns are taken away.
        Dim SizeMode As DataGridViewAutoSizeColumnsMode = Grid.AutoSizeColumnsMode
        Grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        Grid.DataSource = Nothing
        Grid.Columns.Clear()
        Grid.DataSource = Source
        Grid.AutoSizeColumnsMode = SizeMode
    End Sub
End Module

Partial Class ProgramProjectManager
    Public Sub New()
        InitializeComponent()
        ChildGridBinding.Attach(ChildBindingSource, dtgChildView)
    End Sub
End Class

Partial Class ProtocolManager
    Public Sub New()
        InitializeComponent()
        ChildGridBinding.Attach(ChildBindingSource, dtgChildView)
    End Sub
End Class

End Namespace
