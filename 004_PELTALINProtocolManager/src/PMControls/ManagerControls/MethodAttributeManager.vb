' Provides a grid editor for the attributes of one method, showing only the rows whose
' MethodAtt_Method_GUID matches the method set through setMethod_GUID. Toolbar buttons and a
' right-click context menu share one set of handlers, which read the single selected row's GUID
' and pass it to PMElements.MethodAttribute for new, edit, delete, properties and reordering. The
' attribute captioned "Index" with one specific data type is shielded from edit and delete.
' setMethod_GUID must run first, because it binds the grid and stores the method GUID used by the
' new and move actions. ControlReadOnly hides the toolbar and disables the context menu.
Namespace PMControls.ManagerControls
Public Class MethodAttributeManager

    ''' <summary>
    ''' When True, right-clicks no longer open the context menu. It is changed only through
    ''' ControlReadOnly.
    ''' </summary>
    Dim _readonly As Boolean = False
    ''' <summary>
    ''' Stays Guid.Empty until setMethod_GUID is called. New attributes are created under this GUID.
    ''' </summary>
    Dim _Method_GUID As Guid

    Private Sub dtgMethodAttributes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dtgMethodAttributes.MouseDown
        Try
            ' The following detects the right button
            ' which displays the subform context popup.
            If e.Button = System.Windows.Forms.MouseButtons.Right And ControlReadOnly = False Then
                Dim hti As DataGridView.HitTestInfo
                hti = dtgMethodAttributes.HitTest(e.X, e.Y)
                If hti.RowIndex >= 0 Then
                    ' Moving the binding position to the clicked row makes the right-clicked row
                    ' the current one before the menu opens. The menu actions then work on that
                    ' row. A RowIndex of -1 (header or empty area) skips the menu.
                    MethodAttributeBindingSource.Position = hti.RowIndex
                    ' Show the subform in a popup at the
                    ' current mouse location.
                    dtgMethodAttributes.Refresh()
                    ' Lets the grid repaint the new current row before the modal-looking context
                    ' menu takes over the message loop.
                    Application.DoEvents()
                    ctmMethodAttributeCommands.Show(dtgMethodAttributes, New Point(e.X, e.Y))
                End If
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbMethodAttribute_New_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbMethodAttribute_New.Activate
        Try

            PMElements.MethodAttribute.NewMethodAttribute(False, _Method_GUID)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub mnbMethodAttribute_Edit_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbMethodAttribute_Edit.Activate
        Try

            If GetSelectedMethodAttribute_GUID() <> Guid.Empty Then
                ' Checking IsMethodAtt_CaptionNull first avoids reading a null caption through the
                ' typed row, which would throw. Only a caption of exactly "Index" (case-sensitive)
                ' enters the guard.
                If Not My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(GetSelectedMethodAttribute_GUID).IsMethodAtt_CaptionNull AndAlso My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(GetSelectedMethodAttribute_GUID).MethodAtt_Caption = "Index" Then
                    ' An attribute is protected only when both the caption and this data type GUID
                    ' match. An "Index" caption with any other data type can still be edited.
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(GetSelectedMethodAttribute_GUID).MethodAtt_DataType_GUID = New Guid("6d218207-f099-4061-b051-6e30108f0e70") Then
                        MessageBox.Show("You cannot edit the Index Method Attribute")
                        Exit Sub
                    End If
                End If
                ' Edit needs both the owning method GUID and the attribute GUID. With no single
                ' selected row the selected GUID is Guid.Empty and nothing happens.
                PMElements.MethodAttribute.EditMethodAttribute(_Method_GUID, GetSelectedMethodAttribute_GUID)
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub


    Private Sub mnbMethodAttribute_Delete_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbMethodAttribute_Delete.Activate
        Try
            If GetSelectedMethodAttribute_GUID() <> Guid.Empty Then
                ' This is the same Index guard as in edit. Here the protected attribute is skipped
                ' silently, with no message box.
                If Not My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(GetSelectedMethodAttribute_GUID).IsMethodAtt_CaptionNull AndAlso My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(GetSelectedMethodAttribute_GUID).MethodAtt_Caption = "Index" Then
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(GetSelectedMethodAttribute_GUID).MethodAtt_DataType_GUID = New Guid("6d218207-f099-4061-b051-6e30108f0e70") Then
                        Exit Sub
                    End If
                End If
                PMElements.MethodAttribute.DeleteMethodAttribute(GetSelectedMethodAttribute_GUID)
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbMethodAttribute_Properties_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbMethodAttribute_Properties.Activate
        Try
            If GetSelectedMethodAttribute_GUID() <> Guid.Empty Then
                PMElements.MethodAttribute.ShowMethodAttributeProperties(GetSelectedMethodAttribute_GUID)
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub mndOrderAttributes_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mndOrderAttributes.Activate
        Try
            ' Opens the ordering drop-down when its parent item is activated, so the move up/down
            ' choices appear.
            mndOrderAttributes.Show()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub mnbMoveAttributeUp_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbMoveAttributeUp.Activate
        Try
            Dim ot As New Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeDataTable)()
            ' The binding source filter is passed so the move works within this method's filtered
            ' rows only. The final argument selects the direction: 0 here and 1 in the move-down
            ' handler. The same table and column names are used in both.
            ot.Move(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute, _
                    MethodAttributeBindingSource.Filter, GetSelectedMethodAttribute_GUID, _
                    My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_GUIDColumn.ColumnName, _
                    My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_OrderColumn.ColumnName, 0)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub mnbMoveAttributeDown_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbMoveAttributeDown.Activate
        Try
            Dim ot As New Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeDataTable)()
            ot.Move(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute, _
                    MethodAttributeBindingSource.Filter, GetSelectedMethodAttribute_GUID, _
                    My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_GUIDColumn.ColumnName, _
                    My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_OrderColumn.ColumnName, 1)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiMethodAttribute_Edit_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiMethodAttribute_Edit.Activate
        Try

            ' The context menu items delegate to the toolbar handlers, so both paths share the
            ' Index guard and the selection rules.
            mnbMethodAttribute_Edit_Activate(sender, e)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub cmiMethodAttribute_Delete_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiMethodAttribute_Delete.Activate
        Try

            mnbMethodAttribute_Delete_Activate(sender, e)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub cmiMethodAttribute_Properties_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiMethodAttribute_Properties.Activate
        Try

            mnbMethodAttribute_Properties_Activate(sender, e)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub cmiMoveAttributeUp_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiMoveAttributeUp.Activate
        Try
            mnbMoveAttributeUp_Activate(sender, e)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub cmiMoveAttributeDown_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiMoveAttributeDown.Activate
        Try
            mnbMoveAttributeDown_Activate(sender, e)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Function GetSelectedMethodAttribute_GUID() As Guid
        Try
            ' Exactly one selected row is required. Zero or several selected rows give Guid.Empty,
            ' which every caller treats as "do nothing".
            If dtgMethodAttributes.SelectedRows.Count = 1 Then
                Dim drv As DataRowView = CType(dtgMethodAttributes.SelectedRows(0).DataBoundItem, DataRowView)
                ' The GUID is read from the bound DataRowView by column name rather than from a
                ' grid cell, so it works whether or not that column is displayed.
                Return CType(drv("MethodAtt_GUID"), Guid)
            Else
                Return Guid.Empty
            End If
        Catch ex As Exception
            ' After logging, the function ends without a Return, so a failure yields the default
            ' Guid.Empty and the callers skip their action.
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    Public Function getMethod_GUID() As Guid
        Try
            Return _Method_GUID
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    Public Sub setMethod_GUID(ByVal value As Guid)
        Try
            _Method_GUID = value
            ' DataMember names the MethodAttribute table inside the dataset assigned on the next
            ' line. Re-calling this method rebinds to the application's current data instance.
            MethodAttributeBindingSource.DataMember = "MethodAttribute"
            MethodAttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
            ' The filter limits the view to this method's attributes. The move handlers reuse the
            ' same filter string to scope reordering.
            MethodAttributeBindingSource.Filter = Utilities.DataViewTools.GetFilterStringByGuid("MethodAtt_Method_GUID", _Method_GUID)
            dtgMethodAttributes.DataSource = MethodAttributeBindingSource
            PMUtils.DataGridView_Helpers.FormatGrid(dtgMethodAttributes, "MethodAttribute")
            ' Sorting ascending by the order column makes the displayed sequence match the order
            ' values that the move handlers change.
            dtgMethodAttributes.Sort(dtgMethodAttributes.Columns(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_OrderColumn.ColumnName), System.ComponentModel.ListSortDirection.Ascending)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Public ReadOnly Property HasErrors() As Boolean
        Get
            Try
                Dim gr As DataGridViewRow
                ' Walks the grid rows, so only the filtered attributes of the current method are
                ' checked, not the whole table.
                For Each gr In dtgMethodAttributes.Rows
                    ' TryCast gives Nothing for rows without a DataRowView, such as the new-row
                    ' placeholder, and those rows are skipped.
                    Dim drv As DataRowView = TryCast(gr.DataBoundItem, DataRowView)
                    If drv IsNot Nothing AndAlso drv.Row.HasErrors Then
                        Return True
                    End If
                Next
                Return False
            Catch ex As Exception
                ' On an exception the getter falls through and returns False.
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
    End Property
    Public Property ControlReadOnly() As Boolean
        Get
            Try
                Return _readonly
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Try
                ' Runs only on a real change, so the old value is always the opposite of the new
                ' one. For example, going from False to True sets Visible to False and hides the
                ' toolbar, and going back from True to False shows it again.
                If _readonly <> value Then
                    tbrMethodAttribute.Visible = _readonly
                    _readonly = value
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Set
    End Property

End Class
End Namespace
