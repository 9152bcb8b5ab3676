Imports System.ComponentModel

Namespace ClassLibrary.WinForms

    ''' <summary>
    ''' The base form of the builders: a right-docked command panel with Save &amp; Close, Save
    ''' (shown when SaveButton is True) and Cancel, and the save/cancel protocol. A builder edits
    ''' the live DataSet directly. While it is open, every row it adds, edits or deletes is noted
    ''' with the values the row had before; Cancel (or closing, after asking when the user changed
    ''' something) puts back exactly those rows. Rows changed before the builder opened, such as a
    ''' parent builder's pending edits, keep their values.
    ''' </summary>
    Partial Public Class Abstract_Builder

        ''' <summary>
        ''' What one row looked like before this builder first touched it.
        ''' </summary>
        Private Class RowChange
            Public Row As DataRow
            Public Table As DataTable
            Public AddedHere As Boolean
            Public AddedAfterShown As Boolean
            Public StateBefore As DataRowState
            Public ValuesBefore As Object()
            Public ValuesAtShown As Object()
            Public ShownTaken As Boolean
        End Class

        Private _DataSet As DataSet
        Private _SolutionName As String = ""
        Private ReadOnly _Changes As New Dictionary(Of DataRow, RowChange)
        Private ReadOnly _ChangeOrder As New List(Of RowChange)
        Private _Tracking As Boolean
        Private _Rejecting As Boolean
        Private _Shown As Boolean
        Private _ClosingSaved As Boolean
        Private _SavedOnce As Boolean
        Private ReadOnly _RefusedFields As New List(Of Control)

        ''' <summary>
        ''' For the designer: no DataSet, so nothing is tracked.
        ''' </summary>
        Public Sub New()
            InitializeComponent()
        End Sub

        ''' <summary>
        ''' A builder that edits ds. Tracking starts here, so rows the derived constructor adds
        ''' belong to this builder.
        ''' </summary>
        Public Sub New(ByVal ds As DataSet, ByVal SolutionName As String)
            Me.New()
            _DataSet = ds
            If SolutionName IsNot Nothing Then _SolutionName = SolutionName
            StartTracking()
        End Sub

#Region " Overridable members "

        ''' <summary>
        ''' Commits the form's pending edits (binding sources, child controls) to the rows.
        ''' </summary>
        Protected Overridable Sub EndEdit()
            WriteActiveControl()
        End Sub

        ''' <summary>
        ''' Checks and saves the records; False keeps the form open.
        ''' </summary>
        Protected Overridable Function Save_Records() As Boolean
            Return True
        End Function

        ''' <summary>
        ''' The sentence that tells the user what is about to be lost.
        ''' </summary>
        Protected Overridable Function GetChangesString() As String
            Return "You have made changes."
        End Function

#End Region

        ''' <summary>
        ''' Whether the Save button (save and stay open) is shown.
        ''' </summary>
        <DefaultValue(False)> _
        Public Property SaveButton() As Boolean
            Get
                Return btnSave.Visible
            End Get
            Set(ByVal value As Boolean)
                btnSave.Visible = value
            End Set
        End Property

#Region " Commands "

        Private Sub btnSaveAndClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveAndClose.Click
            Try
                If SaveNow() Then
                    _ClosingSaved = True
                    Me.DialogResult = DialogResult.OK
                    Me.Close()
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Sub

        Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
            Try
                If SaveNow() Then
                    ' What is saved is no longer this form's to undo.
                    _SavedOnce = True
                    ClearChanges()
                    TakeShownValues()
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Sub

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
            Try
                Me.Close()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Sub

        Private Function SaveNow() As Boolean
            Dim problem As String = WriteActiveControl()
            For Each field As Control In _RefusedFields
                If problem Is Nothing Then problem = WriteActiveControl(field)
            Next
            If problem IsNot Nothing Then
                MessageBox.Show("The form has errors." & Environment.NewLine & problem, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
            EndEdit()
            Return Save_Records()
        End Function

        ''' <summary>
        ''' Writes the value of the control that has the focus to its data source, as leaving the
        ''' control would, so a value still being typed is part of the save or the change check.
        ''' Given a field, writes that one. Gives the field and the error when its column can't take
        ''' the text (Mono's WriteValue throws there), else Nothing.
        ''' </summary>
        Private Function WriteActiveControl(Optional ByVal active As Control = Nothing) As String
            If active Is Nothing Then active = Me.ActiveControl
            While TypeOf active Is ContainerControl AndAlso DirectCast(active, ContainerControl).ActiveControl IsNot Nothing
                active = DirectCast(active, ContainerControl).ActiveControl
            End While
            If active Is Nothing Then Return Nothing
            For Each activeBinding As Binding In active.DataBindings
                Try
                    activeBinding.WriteValue()
                Catch ex As Exception
                    Return activeBinding.BindingMemberInfo.BindingField & ": " & ex.Message
                End Try
            Next
            Return Nothing
        End Function

        Private Sub WatchFields(ByVal parent As Control)
            For Each child As Control In parent.Controls
                If child.DataBindings.Count > 0 Then AddHandler child.Validating, AddressOf Field_Validating
                WatchFields(child)
            Next
        End Sub

        ''' <summary>
        ''' Mono's Binding cancels the Validating of a field whose column can't take its text, without
        ''' a word, so the focus could not leave it and no button could be clicked. The field is let
        ''' go and noted, and the save refuses it.
        ''' </summary>
        Private Sub Field_Validating(ByVal sender As Object, ByVal e As CancelEventArgs)
            _RefusedFields.Remove(DirectCast(sender, Control))
            If e.Cancel Then _RefusedFields.Add(DirectCast(sender, Control))
            e.Cancel = False
        End Sub

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            TakeShownValues()
            _Shown = True
            WatchFields(Me)
            MyBase.OnShown(e)
        End Sub

        ''' <summary>
        ''' Closing without Save &amp; Close: if the user changed something, ask whether to save
        ''' it (Yes saves, No discards, Cancel keeps the form open). Whatever is not saved is
        ''' rejected, including rows the form added when it opened.
        ''' </summary>
        Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
            Try
                If _DataSet IsNot Nothing AndAlso _Tracking AndAlso Not _ClosingSaved Then
                    WriteActiveControl()
                    EndEdit()
                    If HasFormChanges() Then
                        Select Case MessageBox.Show(GetChangesString() & Environment.NewLine & Environment.NewLine & _
                                                    "Do you want to save the changes?", _
                                                    If(_SolutionName.Length > 0, _SolutionName, Me.Text), _
                                                    MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                            Case DialogResult.Yes
                                If SaveNow() Then
                                    _ClosingSaved = True
                                    Me.DialogResult = DialogResult.OK
                                Else
                                    e.Cancel = True
                                End If
                            Case DialogResult.No
                                RejectFormChanges()
                                Me.DialogResult = If(_SavedOnce, DialogResult.OK, DialogResult.Cancel)
                            Case Else
                                e.Cancel = True
                        End Select
                    Else
                        RejectFormChanges()
                        Me.DialogResult = If(_SavedOnce, DialogResult.OK, DialogResult.Cancel)
                    End If
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
            MyBase.OnFormClosing(e)
        End Sub

        Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
            StopTracking()
            MyBase.OnFormClosed(e)
        End Sub

#End Region

#Region " Change tracking "

        Private Sub StartTracking()
            If _DataSet Is Nothing OrElse _Tracking Then Return
            For Each table As DataTable In _DataSet.Tables
                AddHandler table.ColumnChanging, AddressOf Table_ColumnChanging
                AddHandler table.RowChanging, AddressOf Table_RowChanging
                AddHandler table.RowDeleting, AddressOf Table_RowChanging
                AddHandler table.RowChanged, AddressOf Table_RowChanged
            Next
            _Tracking = True
        End Sub

        Private Sub StopTracking()
            If _DataSet Is Nothing OrElse Not _Tracking Then Return
            For Each table As DataTable In _DataSet.Tables
                RemoveHandler table.ColumnChanging, AddressOf Table_ColumnChanging
                RemoveHandler table.RowChanging, AddressOf Table_RowChanging
                RemoveHandler table.RowDeleting, AddressOf Table_RowChanging
                RemoveHandler table.RowChanged, AddressOf Table_RowChanged
            Next
            _Tracking = False
        End Sub

        Private Sub Table_ColumnChanging(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
            NoteBefore(e.Row)
        End Sub

        Private Sub Table_RowChanging(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
            If e.Action = DataRowAction.Change OrElse e.Action = DataRowAction.Delete Then NoteBefore(e.Row)
        End Sub

        Private Sub Table_RowChanged(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
            If _Rejecting Then Return
            If e.Action = DataRowAction.Add AndAlso Not _Changes.ContainsKey(e.Row) Then
                Dim change As New RowChange
                change.Row = e.Row
                change.Table = e.Row.Table
                change.AddedHere = True
                change.AddedAfterShown = _Shown
                change.StateBefore = DataRowState.Detached
                Remember(change)
            ElseIf e.Action = DataRowAction.Commit AndAlso _Changes.ContainsKey(e.Row) Then
                ' Saved to the database (AcceptChanges): no longer this form's to undo.
                Forget(e.Row)
            End If
        End Sub

        ''' <summary>
        ''' Notes the row's current values the first time this form changes it. Rows not yet in a
        ''' table are noted when they are added.
        ''' </summary>
        Private Sub NoteBefore(ByVal row As DataRow)
            If _Rejecting OrElse _Changes.ContainsKey(row) Then Return
            If row.RowState = DataRowState.Detached OrElse row.RowState = DataRowState.Deleted Then Return
            Dim change As New RowChange
            change.Row = row
            change.Table = row.Table
            change.StateBefore = row.RowState
            change.ValuesBefore = CurrentValues(row)
            Remember(change)
        End Sub

        Private Sub Remember(ByVal change As RowChange)
            _Changes.Add(change.Row, change)
            _ChangeOrder.Add(change)
        End Sub

        Private Sub Forget(ByVal row As DataRow)
            _ChangeOrder.Remove(_Changes(row))
            _Changes.Remove(row)
        End Sub

        Private Sub ClearChanges()
            _Changes.Clear()
            _ChangeOrder.Clear()
        End Sub

        Private Sub TakeShownValues()
            For Each change As RowChange In _ChangeOrder
                change.ValuesAtShown = CurrentValues(change.Row)
                change.ShownTaken = True
                change.AddedAfterShown = False
            Next
        End Sub

        Private Shared Function CurrentValues(ByVal row As DataRow) As Object()
            If Not row.HasVersion(DataRowVersion.Current) Then Return Nothing
            Dim values(row.Table.Columns.Count - 1) As Object
            For i As Integer = 0 To values.Length - 1
                values(i) = row(i, DataRowVersion.Current)
            Next
            Return values
        End Function

        Private Shared Function SameValues(ByVal a As Object(), ByVal b As Object()) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            If a.Length <> b.Length Then Return False
            For i As Integer = 0 To a.Length - 1
                If Not Object.Equals(a(i), b(i)) Then Return False
            Next
            Return True
        End Function

        ''' <summary>
        ''' True when the user changed something since the form was shown: a row added, deleted or
        ''' holding other values than it had then.
        ''' </summary>
        Private Function HasFormChanges() As Boolean
            For Each change As RowChange In _ChangeOrder
                If change.AddedHere AndAlso change.Row.RowState = DataRowState.Detached Then Continue For
                If change.AddedAfterShown Then Return True
                Dim baseline As Object() = change.ValuesBefore
                If change.ShownTaken Then baseline = change.ValuesAtShown
                If Not SameValues(baseline, CurrentValues(change.Row)) Then Return True
            Next
            Return False
        End Function

        ''' <summary>
        ''' Puts back every row this form changed, newest first: rows it added are removed, rows it
        ''' edited or deleted get back the values (and state) they had before.
        ''' </summary>
        Private Sub RejectFormChanges()
            _Rejecting = True
            Try
                For Each change As RowChange In _ChangeOrder
                    If change.Row.HasVersion(DataRowVersion.Proposed) Then change.Row.CancelEdit()
                Next
                For i As Integer = _ChangeOrder.Count - 1 To 0 Step -1
                    Dim change As RowChange = _ChangeOrder(i)
                    Dim row As DataRow = change.Row
                    Try
                        If change.AddedHere Then
                            If row.RowState = DataRowState.Added Then row.RejectChanges()
                        ElseIf row.RowState = DataRowState.Detached Then
                            ' A row added before this form opened and deleted by it comes back as a
                            ' new row with the same values.
                            Dim restored As DataRow = change.Table.NewRow()
                            restored.ItemArray = change.ValuesBefore
                            change.Table.Rows.Add(restored)
                        ElseIf change.StateBefore = DataRowState.Unchanged Then
                            row.RejectChanges()
                        Else
                            If row.RowState = DataRowState.Deleted Then row.RejectChanges()
                            row.ItemArray = change.ValuesBefore
                        End If
                    Catch ex As Exception
                        ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                    End Try
                Next
                ClearChanges()
            Finally
                _Rejecting = False
            End Try
        End Sub

#End Region

    End Class

End Namespace
