' A user control that edits the codes of one sample attribute in a grid bound to the shared
' SampleAttributeCode table and filtered by that attribute's GUID. SetSampleAttribute_GUID stores
' the GUID and binds, filters, formats and sorts the grid; the new-row handlers then use the same
' GUID as each new code's owner. New codes get a fresh GUID, the active flag and an order one past
' the highest order in the filtered view. Menu items hand the table and the current filter to
' OrderTable to reorder codes or move the selected one. Callers run EndEdit to commit pending rows
' and drop untouched new ones before relying on HasErrors or CodeCount.
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess

Namespace PMControls.ManagerControls
Public Class SampleAttributeCodeManager

#Region "Class Fields"
  ''' <summary>
  ''' The attribute whose codes are shown. It is used both in the grid's filter and as the owner
  ''' written into each new row, so it should only change through SetSampleAttribute_GUID, which
  ''' rebinds with it; until then it is Guid.Empty.
  ''' </summary>
  Private _SampleAttribute_GUID As Guid
#End Region

#Region "DataGridView Events"
  Private Sub dtgSampleAttributeCodes_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dtgSampleAttributeCodes.DefaultValuesNeeded
    Try
      e.Row.Cells("SampleAttributeCode_GUID").Value = System.Guid.NewGuid
      e.Row.Cells("SampleAttributeCode_SampleAttribute_GUID").Value = _SampleAttribute_GUID
      e.Row.Cells("SampleAttributeCode_Active").Value = True

      ' The view holds only this attribute's current rows, sorted ascending by order, so its last
      ' row has the highest order. For orders 0, 1 and 4 the new code gets 5; with no codes it
      ' gets 0. Deleted rows are not current, so a deleted code's order can be handed out again.
      ' If the last order is DBNull, CInt throws and the handler only logs, leaving the order
      ' unset.
      Using dv As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode, Utilities.DataViewTools.GetFilterStringByGuid("SampleAttributeCode_SampleAttribute_GUID", _SampleAttribute_GUID), "SampleAttributeCode_Order ASC", DataViewRowState.CurrentRows)
        If dv.Count = 0 Then
          e.Row.Cells("SampleAttributeCode_Order").Value = 0
        Else
          e.Row.Cells("SampleAttributeCode_Order").Value = CInt(dv(dv.Count - 1)("SampleAttributeCode_Order")) + 1
        End If
      End Using
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try
  End Sub
  Private Sub SampleAttributeCodeBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles SampleAttributeCodeBindingSource.ListChanged
    Try
      ' Mono's DataGridView never raises DefaultValuesNeeded, so the grid row of a code just added
      ' gets the same values here, before the grid commits it to the table.
      If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.SampleAttributeCodeBindingSource(e.NewIndex), DataRowView).IsNew Then
        ' This relies on the grid row index matching the binding source index given by NewIndex.
        dtgSampleAttributeCodes_DefaultValuesNeeded(sender, New DataGridViewRowEventArgs(Me.dtgSampleAttributeCodes.Rows(e.NewIndex)))
      End If
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try
  End Sub
  Private Sub dtgSampleAttributeCodes_RowLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgSampleAttributeCodes.RowLeave
    Try
      ' Mono's grid leaves a new code pending when the user leaves its row, and cancels it when the
      ' user enters the grid's new row again. A code typed in is committed here, as .NET commits a row
      ' that is left, without telling the grid, which would add a second row for it.
      If e.RowIndex >= 0 AndAlso e.RowIndex < Me.SampleAttributeCodeBindingSource.Count Then
        Dim LeftCode As DataRowView = CType(Me.SampleAttributeCodeBindingSource(e.RowIndex), DataRowView)
        If LeftCode.IsNew AndAlso IsTyped(LeftCode) Then
          ' List change events are switched off only for the commit and switched back on right
          ' after it.
          Me.SampleAttributeCodeBindingSource.RaiseListChangedEvents = False
          Me.SampleAttributeCodeBindingSource.EndEdit()
          Me.SampleAttributeCodeBindingSource.RaiseListChangedEvents = True
        End If
      End If
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try
  End Sub
#End Region

#Region "Menu Events"
  Private Sub mndOrderCodes_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mndOrderCodes.Activate
    Try
      ' Opening the ordering menu just shows it. The items below act on its choices.
      mndOrderCodes.Show()
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try
  End Sub
  Private Sub mnbOrderByText_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbOrderByText.Activate
    Try
      Dim ordtbl As New Utilities.DataTableTools.OrderTable(Of PMDataSet.SampleAttributeCodeDataTable)
      ' The arguments are the code table, the grid's current attribute filter, the text column to
      ' order by and the order column to rewrite.
      ordtbl.OrderBy(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode, SampleAttributeCodeBindingSource.Filter, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_TextColumn.ColumnName, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_OrderColumn.ColumnName)
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try
  End Sub
  Private Sub mnbMoveCodeDown_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMoveCodeDown.Activate
    Try
      Dim ordtbl As New Utilities.DataTableTools.OrderTable(Of PMDataSet.SampleAttributeCodeDataTable)
      ' This differs from moving up only in its final argument, 1 here and 0 there. When not
      ' exactly one row is selected, the GUID passed is Guid.Empty.
      ordtbl.Move(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode, SampleAttributeCodeBindingSource.Filter, GetSelectedSampleAttributeCode_GUID, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_GUIDColumn.ColumnName, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_OrderColumn.ColumnName, 1)
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try
  End Sub
  Private Sub mnbMoveCodeUp_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMoveCodeUp.Activate
    Try
      Dim ordtbl As New Utilities.DataTableTools.OrderTable(Of PMDataSet.SampleAttributeCodeDataTable)
      ordtbl.Move(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode, SampleAttributeCodeBindingSource.Filter, GetSelectedSampleAttributeCode_GUID, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_GUIDColumn.ColumnName, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_OrderColumn.ColumnName, 0)
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try
  End Sub
  Private Sub mnbOrderByCode_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbOrderByCode.Activate
    Try
      Dim ordtbl As New Utilities.DataTableTools.OrderTable(Of PMDataSet.SampleAttributeCodeDataTable)
      ' This is the same call as ordering by text, but it orders by the code column.
      ordtbl.OrderBy(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode, SampleAttributeCodeBindingSource.Filter, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_CodeColumn.ColumnName, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_OrderColumn.ColumnName)
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try
  End Sub
#End Region

#Region "Class Methods"
  Private Sub SetSampleAttributeBindingSources()
    Try
      Me.SampleAttributeCodeBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.TableName
      Me.SampleAttributeCodeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
      ' The filter uses the stored attribute GUID, so _SampleAttribute_GUID must be set before
      ' this runs.
      Me.SampleAttributeCodeBindingSource.Filter = Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_SampleAttribute_GUIDColumn.ColumnName, _SampleAttribute_GUID)
      Me.dtgSampleAttributeCodes.DataSource = SampleAttributeCodeBindingSource
      PMUtils.DataGridView_Helpers.FormatGrid(Me.dtgSampleAttributeCodes, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.TableName)
      ' The grid is sorted by the order column, so the display follows the order values that the
      ' menus and the new-row default write.
      Me.dtgSampleAttributeCodes.Sort(Me.dtgSampleAttributeCodes.Columns(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_OrderColumn.ColumnName), System.ComponentModel.ListSortDirection.Ascending)
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try
  End Sub
  ''' <summary>
  ''' Returns the GUID of the single selected row, or Guid.Empty when zero or several rows are
  ''' selected. If an error is logged, the function falls through and also returns Guid.Empty, the
  ''' default Guid.
  ''' </summary>
  Private Function GetSelectedSampleAttributeCode_GUID() As Guid
    Try
      If Me.dtgSampleAttributeCodes.SelectedRows.Count = 1 Then
        Dim drv As DataRowView = CType(Me.dtgSampleAttributeCodes.SelectedRows(0).DataBoundItem, DataRowView)
        Return CType(drv("SampleAttributeCode_GUID"), Guid)
      Else
        Return System.Guid.Empty
      End If
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try
  End Function

  ''' <summary>
  ''' True when a code, text or description was typed into the code.
  ''' </summary>
  Private Shared Function IsTyped(ByVal Code As DataRowView) As Boolean
    ' Only DBNull counts as empty, so a column holding an empty string counts as typed.
    Return Not (IsDBNull(Code("SampleAttributeCode_Code")) AndAlso IsDBNull(Code("SampleAttributeCode_Text")) AndAlso IsDBNull(Code("SampleAttributeCode_Description")))
  End Function

  Public Sub EndEdit()
    Try
      ' Entering the grid's new row makes Mono's grid add a row and commit it untouched, which .NET
      ' never commits: a new code that nothing was typed into is not kept, nor the grid's new row. The
      ' grid takes no new row meanwhile, as Mono's grid adds and commits one on each change.
      Me.dtgSampleAttributeCodes.AllowUserToAddRows = False
      ' This commits the binding source's pending row first, so the loop below sees it as a table
      ' row.
      Me.SampleAttributeCodeBindingSource.EndEdit()
      Using dv As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode, SampleAttributeCodeBindingSource.Filter, "", DataViewRowState.CurrentRows)
        For Each drv As DataRowView In dv
          ' Ending any edit still open on the row makes its stored values and RowState the ones
          ' tested next.
          drv.Row.EndEdit()
          ' Only Added rows with no code, text or description are removed. Deleting an Added row
          ' takes it out of the table instead of marking it for deletion.
          If drv.Row.RowState = DataRowState.Added AndAlso Not IsTyped(drv) Then drv.Row.Delete()
        Next
      End Using
      ' The grid's new row is restored once the cleanup is done.
      Me.dtgSampleAttributeCodes.AllowUserToAddRows = True
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try
  End Sub
  Public Function HasErrors() As Boolean
    Try
      ' Only this attribute's current rows are checked, so errors on deleted rows or on other
      ' attributes' codes do not count. If an error is logged, the function returns False, the
      ' default Boolean.
      Using dv As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode, SampleAttributeCodeBindingSource.Filter, "", DataViewRowState.CurrentRows)
        For Each drv As DataRowView In dv
          If drv.Row.HasErrors Then Return True
        Next
        Return False
      End Using
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try
  End Function


#End Region

#Region "Public Methods"
  Public Sub SetSampleAttribute_GUID(ByVal SampleAttribute_GUID As Guid)
    Try
      _SampleAttribute_GUID = SampleAttribute_GUID
      ' The GUID is stored before binding because the binding's filter reads it.
      SetSampleAttributeBindingSources()
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try
  End Sub
  Public Function CodeCount() As Integer
    Try
      ' This counts the rows that pass the attribute filter, including a row the binding source is
      ' still adding. If an error is logged, it returns 0.
      Return Me.SampleAttributeCodeBindingSource.Count
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try
  End Function
#End Region

End Class
End Namespace
