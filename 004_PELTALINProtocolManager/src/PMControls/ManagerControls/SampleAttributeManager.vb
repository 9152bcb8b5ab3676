' Shows and edits the sample attributes that belong to one method, in a grid bound to the
' SampleAttribute table of the application's current data set. setMethod_GUID must be called
' first: it stores the method GUID, binds and filters the grid to that method's rows and sorts
' them by their order column. Toolbar buttons and a right-click context menu act on the single
' selected row, which GetSelectedSampleAttribute_GUID reads, and pass its GUID to the shared
' SampleAttribute routines. Context-menu items reuse the toolbar handlers, and ControlReadOnly
' hides the toolbar and turns off the context menu.
Imports System.ComponentModel
Imports PELTALIN.ProtocolManager.PMUtils.DataGridView_Helpers
Imports PELTALIN.ProtocolManager.PMElements

Namespace PMControls.ManagerControls
Public Class SampleAttributeManager

#Region " Fields and Properties "

	''' <summary>
	''' Method whose attributes are shown. It stays Guid.Empty until setMethod_GUID runs, and the
	''' New handler passes it on as the owner of new attributes.
	''' </summary>
	Private _Method_GUID As Guid
	''' <summary>
	''' Backing value for ControlReadOnly. The toolbar's visibility is kept in step with it.
	''' </summary>
	Private _readonly As Boolean = False

#End Region

#Region " Form Event Handlers "

	''' <summary>
	''' Right-clicking a data row makes that row current and opens the context menu at the pointer.
	''' Clicks on headers or empty space give a negative RowIndex and do nothing.
	''' </summary>
	Private Sub dtgSampleAttributes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dtgSampleAttributes.MouseDown
		Try
			If e.Button = Windows.Forms.MouseButtons.Right And Not ControlReadOnly Then
				Dim hti As DataGridView.HitTestInfo = dtgSampleAttributes.HitTest(e.X, e.Y)
				If hti.RowIndex >= 0 Then
					SampleAttributeBindingSource.Position = hti.RowIndex
					' Refresh and DoEvents let the grid repaint the new current row before the
					' menu opens over it.
					dtgSampleAttributes.Refresh()
					Application.DoEvents()
					ctmSampleAttributeCommands.Show(dtgSampleAttributes, New Point(e.X, e.Y))
				End If
			End If
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

#End Region

#Region " ToolBar Element Event Handlers "

	Private Sub mnbSampleAttribute_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbSampleAttribute_New.Activate
		Try
			SampleAttribute.NewSampleAttribute(False, _Method_GUID)
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

	''' <summary>
	''' The attribute captioned "Visited" is protected: editing it only shows a message. A null
	''' caption is checked first, because reading it would otherwise throw.
	''' </summary>
	Private Sub mnbSampleAttribute_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbSampleAttribute_Edit.Activate
		Try
			If Not GetSelectedSampleAttribute_GUID.Equals(Guid.Empty) Then
				If Not My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.FindBySampleAtt_GUID(GetSelectedSampleAttribute_GUID).IsSampleAtt_CaptionNull() Then
					If My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.FindBySampleAtt_GUID(GetSelectedSampleAttribute_GUID).SampleAtt_Caption = "Visited" Then
						MessageBox.Show("You cannot edit the Visited Sample Attribute")
						Exit Sub
					End If
				End If
				SampleAttribute.EditSampleAttribute(_Method_GUID, GetSelectedSampleAttribute_GUID())
			End If
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

	''' <summary>
	''' Same "Visited" guard as Edit, but here the handler exits without a message, so nothing is
	''' deleted.
	''' </summary>
	Private Sub mnbSampleAttribute_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbSampleAttribute_Delete.Activate
		Try
			If Not GetSelectedSampleAttribute_GUID.Equals(Guid.Empty) Then
				If Not My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.FindBySampleAtt_GUID(GetSelectedSampleAttribute_GUID).IsSampleAtt_CaptionNull() Then
					If My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.FindBySampleAtt_GUID(GetSelectedSampleAttribute_GUID).SampleAtt_Caption = "Visited" Then
						Exit Sub
					End If
				End If
				SampleAttribute.DeleteSampleAttribute(GetSelectedSampleAttribute_GUID)
			End If
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

	Private Sub mnbSampleAttribute_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbSampleAttribute_Properties.Activate
		Try
			If Not GetSelectedSampleAttribute_GUID.Equals(Guid.Empty) Then
				SampleAttribute.ShowSampleAttributeProperties(GetSelectedSampleAttribute_GUID)
			End If
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

	''' <summary>
	''' Activating this item shows the item itself, which opens its drop-down with the move-up and
	''' move-down buttons.
	''' </summary>
	Private Sub mndOrderAttributes_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mndOrderAttributes.Activate
		Try
			mndOrderAttributes.Show()
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

	''' <summary>
	''' Reorders the selected attribute among the rows passed by the binding source's filter, using
	''' the GUID and order column names. This handler passes 0 and the move-down handler passes 1;
	''' the two are otherwise identical.
	''' </summary>
	Private Sub mnbMoveAttributeUp_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMoveAttributeUp.Activate
		Try
			Dim OT As New Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.SampleAttributeDataTable)()
			OT.Move(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute, SampleAttributeBindingSource.Filter, GetSelectedSampleAttribute_GUID, _
				  My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_GUIDColumn.ColumnName, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_OrderColumn.ColumnName, 0)
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

	Private Sub mnbMoveAttributeDown_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbMoveAttributeDown.Activate
		Try
			Dim OT As New Utilities.DataTableTools.OrderTable(Of DataAccessModule.ProtocolManagerDataAccess.PMDataSet.SampleAttributeDataTable)()
			OT.Move(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute, SampleAttributeBindingSource.Filter, GetSelectedSampleAttribute_GUID, _
				  My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_GUIDColumn.ColumnName, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_OrderColumn.ColumnName, 1)
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

#End Region

#Region " Context Menu Event Handlers "

	''' <summary>
	''' Each context-menu item forwards to its toolbar handler, so both entry points share the same
	''' checks.
	''' </summary>
	Private Sub cmiSampleAttribute_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiSampleAttribute_Edit.Activate
		Try
			mnbSampleAttribute_Edit_Activate(sender, e)
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

	Private Sub cmiSampleAttribute_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiSampleAttribute_Delete.Activate
		Try
			mnbSampleAttribute_Delete_Activate(sender, e)
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

	Private Sub cmiSampleAttribute_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiSampleAttribute_Properties.Activate
		Try
			mnbSampleAttribute_Properties_Activate(sender, e)
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

	Private Sub cmiMoveAttributeUp_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMoveAttributeUp.Activate
		Try
			mnbMoveAttributeUp_Activate(sender, e)
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

	Private Sub cmiMoveAttributeDown_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMoveAttributeDown.Activate
		Try
			mnbMoveAttributeDown_Activate(sender, e)
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
		End Try
	End Sub

#End Region

#Region " Private Helper Methods "

	''' <summary>
	''' Returns the GUID only when exactly one row is selected, and Guid.Empty for zero or several.
	''' If an error is logged, the function ends without a Return and so also yields Guid.Empty.
	''' Callers treat Guid.Empty as "nothing selected".
	''' </summary>
	Private Function GetSelectedSampleAttribute_GUID() As Guid
		Try
			If dtgSampleAttributes.SelectedRows.Count = 1 Then
				Dim dvr As DataRowView = DirectCast(dtgSampleAttributes.SelectedRows(0).DataBoundItem, DataRowView)
				Return dvr("SampleAtt_GUID")
			Else
				Return Guid.Empty
			End If
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
		End Try
	End Function

#End Region

#Region " Public Methods "

	Public Function getMethod_GUID() As Guid
		Try
			getMethod_GUID = _Method_GUID
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
		End Try
	End Function

	''' <summary>
	''' Sets DataMember before DataSource so the binding source attaches straight to the
	''' SampleAttribute table. The filter then limits the view to rows whose SampleAtt_Method_GUID
	''' matches. After the grid is bound and formatted, it is sorted ascending on the order column,
	''' so the row order matches the order that the move buttons change.
	''' </summary>
	Public Sub setMethod_GUID(ByVal value As Guid)
		Try
			_Method_GUID = value
			SampleAttributeBindingSource.DataMember = "SampleAttribute"
			SampleAttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
			SampleAttributeBindingSource.Filter = Utilities.DataViewTools.GetFilterStringByGuid("SampleAtt_Method_GUID", _Method_GUID)
			dtgSampleAttributes.DataSource = SampleAttributeBindingSource
			PMUtils.DataGridView_Helpers.FormatGrid(dtgSampleAttributes, "SampleAttribute")
			dtgSampleAttributes.Sort(dtgSampleAttributes.Columns(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_OrderColumn.ColumnName), System.ComponentModel.ListSortDirection.Ascending)
		Catch ex As Exception
			ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
		End Try
	End Sub

	''' <summary>
	''' True as soon as any bound row in the grid has errors. Only rows passed by the current filter
	''' are checked.
	''' </summary>
	Public ReadOnly Property HasErrors() As Boolean
		Get
			Try
				For Each dgvr As DataGridViewRow In dtgSampleAttributes.Rows
					Dim dr As DataRow = DirectCast(dgvr.DataBoundItem, DataRowView).Row
					If dr.HasErrors Then
						Return True
					End If
				Next
				Return False
			Catch ex As Exception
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
				' Because the toolbar is set before _readonly changes, it takes the old value,
				' which is the opposite of the new one. Switching from False to True hides the
				' toolbar, and switching back shows it. Assigning the current value changes
				' nothing.
				If (_readonly <> value) Then
                    tbrSampleAttribute.Visible = _readonly
                    _readonly = value
                End If
			Catch ex As Exception
				ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
			End Try
		End Set
	End Property

#End Region

End Class
End Namespace
