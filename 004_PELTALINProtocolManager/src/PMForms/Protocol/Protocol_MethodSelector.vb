Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities
Namespace PMForms.Protocol
''' <summary>
''' Picks the Methods of one Protocol (MM_Protocol_Method). The links change only on OK, which
''' writes them through UpdateProtocol; Cancel leaves the dataset untouched.
''' </summary>
Public Class Protocol_MethodSelector

    ''' <summary>
    ''' Found in the constructor and read again in btnOK_Click for its key and its link rows.
    ''' </summary>
    Private _ProtocolDataRow As PMDataSet.ProtocolRow
    ' Method GUIDs in the order of the list items.
    Private _Method_GUIDs As New List(Of Guid)

    ''' <summary>
    ''' Lists every Method in the dataset and checks those already linked to this Protocol through
    ''' MM_Protocol_Method.
    ''' </summary>
    Public Sub New(ByVal Protocol_GUID As Guid)
        InitializeComponent()
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                _ProtocolDataRow = .Protocol.FindByProtocol_GUID(Protocol_GUID)
                If _ProtocolDataRow Is Nothing Then
                    Throw New Exception("The Protocol you are attempting to edit does not exist in the database you are connected to.")
                End If
                Me.Text = "Methods in Protocol '" & _ProtocolDataRow.Protocol_Name & "'"
                ' Linked Method GUIDs at opening time; they only decide each item's first check
                ' state.
                Dim Linked As List(Of Guid) = RelationshipTools.GetRelatedGUIDs(.MM_Protocol_Method, .MM_Protocol_Method.MM_Protocol_GUIDColumn.ColumnName, Protocol_GUID, .MM_Protocol_Method.MM_Method_GUIDColumn.ColumnName)
                ' Method rows are sorted by name, and _Method_GUIDs is filled in the same order,
                ' so list index i always refers to _Method_GUIDs(i).
                Using MethodView As New DataView(.Method, "", .Method.Method_NameColumn.ColumnName, DataViewRowState.CurrentRows)
                    For Each MethodRowView As DataRowView In MethodView
                        Dim MethodRow As PMDataSet.MethodRow = CType(MethodRowView.Row, PMDataSet.MethodRow)
                        _Method_GUIDs.Add(MethodRow.Method_GUID)
                        clbItems.Items.Add(MethodRow.Method_Name, Linked.Contains(MethodRow.Method_GUID))
                    Next
                End Using
            End With
        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Walks the list once and turns each mismatch between check mark and link into a row change.
    ''' With linked {M1, M2} and only M2 and M3 checked, M3 gets a new link, M1 loses its link and
    ''' M2 is untouched.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                ' Recomputed rather than kept from the constructor, so the comparison reflects the
                ' links at the moment OK is pressed.
                Dim Linked As List(Of Guid) = RelationshipTools.GetRelatedGUIDs(.MM_Protocol_Method, .MM_Protocol_Method.MM_Protocol_GUIDColumn.ColumnName, _ProtocolDataRow.Protocol_GUID, .MM_Protocol_Method.MM_Method_GUIDColumn.ColumnName)
                For i As Integer = 0 To _Method_GUIDs.Count - 1
                    If clbItems.GetItemChecked(i) And Not Linked.Contains(_Method_GUIDs(i)) Then
                        ' New link rows are given 0 for their last column.
                        .MM_Protocol_Method.AddMM_Protocol_MethodRow(_ProtocolDataRow, .Method.FindByMethod_GUID(_Method_GUIDs(i)), 0)
                    ElseIf Not clbItems.GetItemChecked(i) And Linked.Contains(_Method_GUIDs(i)) Then
                        ' GetMM_Protocol_MethodRows returns an array, so Delete inside the loop
                        ' does not break the enumeration.
                        For Each LinkRow As PMDataSet.MM_Protocol_MethodRow In _ProtocolDataRow.GetMM_Protocol_MethodRows
                            If LinkRow.MM_Method_GUID = _Method_GUIDs(i) Then LinkRow.Delete()
                        Next
                    End If
                Next
            End With
            ' Only a successful UpdateProtocol closes the dialog with OK; on failure the warning
            ' shows and the form stays open.
            If My.Application.CurrentProtocolManagerDataInstance.UpdateProtocol Then
                Me.DialogResult = DialogResult.OK
            Else
                MessageBox.Show("The Methods of this Protocol could not be saved.", "Protocol has Errors", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

End Class
End Namespace
