' Edits the codes of one method attribute in a grid bound to the shared data set's
' MethodAttributeCode table, filtered by the attribute GUID that SetMethodAttribute_GUID stores
' and binds. New rows get a fresh GUID, the attribute's GUID, an active flag and the next order
' number, filled through DefaultValuesNeeded or, where that event is not raised, through
' ListChanged. Menu items renumber the filtered codes by text or by code, or move the selected
' code up or down, through OrderTable. Callers set the attribute GUID first, call EndEdit to
' commit and drop blank new codes, and can then query HasErrors and CodeCount.
Imports PELTALIN.ProtocolManager.PMUtils

Namespace PMControls.ManagerControls
Public Class MethodAttributeCodesManager


  ''' <summary>
  ''' GUID of the attribute whose codes are shown. It is used both as the binding filter and as the
  ''' foreign key written into each new code, so it must be set before the grid is used.
  ''' </summary>
  Private _MethodAttribute_GUID As Guid


#Region "DataGridView Events"

  ''' <summary>
  ''' The new code's order is one past the largest order among this attribute's current codes, or 0
  ''' if it has none.
  ''' </summary>
  Private Sub dtgMethodAttributeCodes_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dtgMethodAttributeCodes.DefaultValuesNeeded

    Try

      e.Row.Cells("MethodAttributeCode_GUID").Value = Guid.NewGuid
      e.Row.Cells("MethodAttributeCode_MethodAttribute_GUID").Value = _MethodAttribute_GUID
      e.Row.Cells("MethodAttributeCode_Active").Value = True

      ' A separate view sorted by order ascending, independent of the grid's sort, so its last
      ' item always holds the largest order for this attribute.
      Using dv As DataView = New DataView _
      (My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode, _
      Utilities.DataViewTools.GetFilterStringByGuid( _
        "MethodAttributeCode_MethodAttribute_GUID", _MethodAttribute_GUID), _
      "MethodAttributeCode_Order ASC", DataViewRowState.CurrentRows)

        If dv.Count = 0 Then
          e.Row.Cells("MethodAttributeCode_Order").Value = 0
        Else
          ' Example: existing orders 0, 1 and 4 sort to 0, 1, 4. The last is 4, so the new code
          ' gets 5. Gaps are not filled.
          e.Row.Cells("MethodAttributeCode_Order").Value = CInt(dv.Item(dv.Count - 1)("MethodAttributeCode_Order")) + 1
        End If

      End Using

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try

  End Sub

  Private Sub MethodAttributeCodeBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles MethodAttributeCodeBindingSource.ListChanged

    Try

      ' Mono's DataGridView never raises DefaultValuesNeeded, so the grid row of a code just added
      ' gets the same values here, before the grid commits it to the table.
      If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(MethodAttributeCodeBindingSource(e.NewIndex), DataRowView).IsNew Then
        ' The grid row at NewIndex is taken as the row just added, since the grid shows the
        ' binding source's items in the binding source's order.
        dtgMethodAttributeCodes_DefaultValuesNeeded(sender, New DataGridViewRowEventArgs(dtgMethodAttributeCodes.Rows(e.NewIndex)))
      End If

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try

  End Sub

  Private Sub dtgMethodAttributeCodes_RowLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgMethodAttributeCodes.RowLeave

    Try

      ' Mono's grid leaves a new code pending when the user leaves its row, and cancels it when the
      ' user enters the grid's new row again. A code typed in is committed here, as .NET commits a row
      ' that is left, without telling the grid, which would add a second row for it.
      If e.RowIndex >= 0 AndAlso e.RowIndex < MethodAttributeCodeBindingSource.Count Then
        Dim LeftCode As DataRowView = CType(MethodAttributeCodeBindingSource(e.RowIndex), DataRowView)
        ' A new row with nothing typed stays pending, so EndEdit below can discard it rather than
        ' keep an empty code.
        If LeftCode.IsNew AndAlso IsTyped(LeftCode) Then
          MethodAttributeCodeBindingSource.RaiseListChangedEvents = False
          MethodAttributeCodeBindingSource.EndEdit()
          MethodAttributeCodeBindingSource.RaiseListChangedEvents = True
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

      ' Activating the ordering menu displays it, so its reorder items can be chosen.
      mndOrderCodes.Show()

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try

  End Sub

  Private Sub mnbOrderByText_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbOrderByText.Activate

    Try

      Dim TableOrderer As Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeCodeDataTable) = _
        New Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeCodeDataTable)
      ' Only rows matching the binding source's filter are passed for renumbering, so other
      ' attributes' codes keep their order. The text column is the sort key, and the order column
      ' is the one rewritten.
      TableOrderer.OrderBy(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode, MethodAttributeCodeBindingSource.Filter, _
      My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_TextColumn.ColumnName, _
      My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_OrderColumn.ColumnName)

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try

  End Sub

  Private Sub mnbMoveCodeDown_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMoveCodeDown.Activate

    Try

      Dim TableOrderer As Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeCodeDataTable) = _
        New Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeCodeDataTable)
      ' The selected code's GUID identifies the row to move, and the final argument 1 selects the
      ' downward direction. The move-up handler passes 0 instead.
      TableOrderer.Move(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode, MethodAttributeCodeBindingSource.Filter, _
        GetSelectedMethodAttributeCode_GUID, _
        My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_GUIDColumn.ColumnName, _
      My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_OrderColumn.ColumnName, 1)

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try

  End Sub

  Private Sub mnbMoveCodeUp_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMoveCodeUp.Activate

    Try

      Dim TableOrderer As Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeCodeDataTable) = _
        New Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeCodeDataTable)
      ' Same call as move-down, except the final argument 0 selects the upward direction.
      TableOrderer.Move(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode, MethodAttributeCodeBindingSource.Filter, _
        GetSelectedMethodAttributeCode_GUID, _
        My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_GUIDColumn.ColumnName, _
      My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_OrderColumn.ColumnName, 0)

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try

  End Sub

  Private Sub mnbOrderByCode_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbOrderByCode.Activate

    Try

      Dim TableOrderer As Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeCodeDataTable) = _
        New Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeCodeDataTable)
      ' Same as ordering by text, but the code column is the sort key.
      TableOrderer.OrderBy(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode, MethodAttributeCodeBindingSource.Filter, _
      My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_CodeColumn.ColumnName, _
      My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_OrderColumn.ColumnName)

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
    End Try

  End Sub

#End Region

  Private Sub SetMethodAttributeBindingSources()

    Try

      ' Binds to the table by name inside the shared data set, so the grid shows live rows of that
      ' data set.
      MethodAttributeCodeBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.TableName
      MethodAttributeCodeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
      ' Restricts the bound rows to codes whose foreign key equals the stored attribute GUID. The
      ' menu handlers reuse this same filter string.
      MethodAttributeCodeBindingSource.Filter = Utilities.DataViewTools.GetFilterStringByGuid( _
      My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_MethodAttribute_GUIDColumn.ColumnName, _MethodAttribute_GUID)
      dtgMethodAttributeCodes.DataSource = MethodAttributeCodeBindingSource
      DataGridView_Helpers.FormatGrid(Me.dtgMethodAttributeCodes, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.TableName)
      ' Sorting through the grid sorts the bound view by order, so rows appear in the order the
      ' menus and DefaultValuesNeeded maintain.
      Me.dtgMethodAttributeCodes.Sort( _
        Me.dtgMethodAttributeCodes.Columns( _
          My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_OrderColumn.ColumnName), _
            System.ComponentModel.ListSortDirection.Ascending)

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try

  End Sub

  ''' <summary>
  ''' Returns the selected code's GUID only when exactly one row is selected. Otherwise it returns
  ''' Guid.Empty.
  ''' </summary>
  Private Function GetSelectedMethodAttributeCode_GUID() As Guid

    Try

      If dtgMethodAttributeCodes.SelectedRows.Count = 1 Then
        ' DataBoundItem is a DataRowView because the grid is bound through the binding source to a
        ' DataTable.
        Dim MethodAttributeCodeRow As DataRowView = CType(dtgMethodAttributeCodes.SelectedRows(0).DataBoundItem, DataRowView)
        Return CType(MethodAttributeCodeRow("MethodAttributeCode_GUID"), Guid)
      Else
        Return Guid.Empty
      End If

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try

  End Function

  ''' <summary>
  ''' True when a code, text or description was typed into the code.
  ''' </summary>
  Private Shared Function IsTyped(ByVal Code As DataRowView) As Boolean

    ' Counts as typed unless all three columns are DBNull. Example: a null code and null
    ' description with a text value entered return True.
    Return Not (IsDBNull(Code("MethodAttributeCode_Code")) AndAlso IsDBNull(Code("MethodAttributeCode_Text")) AndAlso IsDBNull(Code("MethodAttributeCode_Description")))

  End Function

  Public Sub EndEdit()

    Try

      ' Entering the grid's new row makes Mono's grid add a row and commit it untouched, which .NET
      ' never commits: a new code that nothing was typed into is not kept, nor the grid's new row. The
      ' grid takes no new row meanwhile, as Mono's grid adds and commits one on each change.
      dtgMethodAttributeCodes.AllowUserToAddRows = False
      ' Commits the binding source's pending new or edited row before the table is scanned.
      MethodAttributeCodeBindingSource.EndEdit()

      ' A fresh view with the same filter and current rows only, so deleted rows are not visited
      ' and other attributes' codes are untouched.
      Using ActiveCodes As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode, MethodAttributeCodeBindingSource.Filter, "", DataViewRowState.CurrentRows)

        For Each drv As DataRowView In ActiveCodes
          ' Ends any edit still open on the row, so its RowState and column values reflect what
          ' was typed.
          drv.Row.EndEdit()
          ' Only rows added since the last accept are removed. Previously saved codes with blank
          ' fields are kept.
          If drv.Row.RowState = DataRowState.Added AndAlso Not IsTyped(drv) Then drv.Row.Delete()
        Next

      End Using

      ' Restores the grid's new row once the blank codes are gone.
      dtgMethodAttributeCodes.AllowUserToAddRows = True

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try

  End Sub

  Public Function HasErrors() As Boolean

    Try

      ' Checks only this attribute's current rows and returns True at the first one that carries a
      ' row or column error.
      Using ActiveCodes As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode, MethodAttributeCodeBindingSource.Filter, "", DataViewRowState.CurrentRows)

        For Each drv As DataRowView In ActiveCodes
          If drv.Row.HasErrors Then
            Return True
          End If
        Next

        Return False

      End Using

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try

  End Function

  Public Sub SetMethodAttribute_GUID(ByVal MethodAttribute_GUID As Guid)

    Try

      ' Stored before rebinding, because the filter and the defaults for new rows both read this
      ' field.
      _MethodAttribute_GUID = MethodAttribute_GUID
      ' Rebinding on every call replaces the filter, so the grid switches to the new attribute's
      ' codes.
      SetMethodAttributeBindingSources()

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try

  End Sub

  Public Function CodeCount() As Integer

    Try

      ' Counts items under the binding source's filter, so only this attribute's codes are
      ' included.
      Return MethodAttributeCodeBindingSource.Count

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try

  End Function

End Class
End Namespace
