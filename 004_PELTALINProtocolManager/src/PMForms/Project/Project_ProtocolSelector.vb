Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities
Namespace PMForms.Project
''' <summary>
''' Picks the Protocols of one Project (MM_Project_Protocol). The links change only on OK, which
''' writes them through UpdateProject; Cancel leaves the dataset untouched.
''' </summary>
Public Class Project_ProtocolSelector

    ''' <summary>
    ''' Found by the constructor and used again in btnOK_Click. If the lookup fails, the constructor
    ''' throws before the list is filled, so the dialog shows no items.
    ''' </summary>
    Private _ProjectDataRow As PMDataSet.ProjectRow
    ' Protocol GUIDs in the order of the list items.
    Private _Protocol_GUIDs As New List(Of Guid)

    ''' <summary>
    ''' Fills the checklist from the shared dataset with one item per Protocol. An item starts
    ''' checked when a link row already joins that Protocol to this Project.
    ''' </summary>
    Public Sub New(ByVal Project_GUID As Guid)
        InitializeComponent()
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                _ProjectDataRow = .Project.FindByProject_GUID(Project_GUID)
                If _ProjectDataRow Is Nothing Then
                    Throw New Exception("The Project you are attempting to edit does not exist in the database you are connected to.")
                End If
                Me.Text = "Protocols in Project '" & _ProjectDataRow.Project_Name & "'"
                ' GUIDs of the Protocols linked to this Project when the dialog opens; used here
                ' only to set the first check marks.
                Dim Linked As List(Of Guid) = RelationshipTools.GetRelatedGUIDs(.MM_Project_Protocol, .MM_Project_Protocol.MM_Project_GUIDColumn.ColumnName, Project_GUID, .MM_Project_Protocol.MM_Protocol_GUIDColumn.ColumnName)
                ' All current Protocol rows are listed, sorted by name. Each item's index equals
                ' its position in _Protocol_GUIDs, and btnOK_Click relies on that pairing.
                Using ProtocolView As New DataView(.Protocol, "", .Protocol.Protocol_NameColumn.ColumnName, DataViewRowState.CurrentRows)
                    For Each ProtocolRowView As DataRowView In ProtocolView
                        Dim ProtocolRow As PMDataSet.ProtocolRow = CType(ProtocolRowView.Row, PMDataSet.ProtocolRow)
                        _Protocol_GUIDs.Add(ProtocolRow.Protocol_GUID)
                        clbItems.Items.Add(ProtocolRow.Protocol_Name, Linked.Contains(ProtocolRow.Protocol_GUID))
                    Next
                End Using
            End With
        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Changes only the difference between check marks and existing links. For example, with linked
    ''' {A, B} and A and C checked, it adds a link for C, deletes the link for B and leaves A alone.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                ' The links are read again here rather than reused from the constructor, so the
                ' comparison uses the links as they stand when OK is pressed.
                Dim Linked As List(Of Guid) = RelationshipTools.GetRelatedGUIDs(.MM_Project_Protocol, .MM_Project_Protocol.MM_Project_GUIDColumn.ColumnName, _ProjectDataRow.Project_GUID, .MM_Project_Protocol.MM_Protocol_GUIDColumn.ColumnName)
                For i As Integer = 0 To _Protocol_GUIDs.Count - 1
                    If clbItems.GetItemChecked(i) And Not Linked.Contains(_Protocol_GUIDs(i)) Then
                        .MM_Project_Protocol.AddMM_Project_ProtocolRow(_ProjectDataRow, .Protocol.FindByProtocol_GUID(_Protocol_GUIDs(i)))
                    ElseIf Not clbItems.GetItemChecked(i) And Linked.Contains(_Protocol_GUIDs(i)) Then
                        ' The child rows come back as an array, so deleting a row inside this loop
                        ' does not disturb the enumeration.
                        For Each LinkRow As PMDataSet.MM_Project_ProtocolRow In _ProjectDataRow.GetMM_Project_ProtocolRows
                            If LinkRow.MM_Protocol_GUID = _Protocol_GUIDs(i) Then LinkRow.Delete()
                        Next
                    End If
                Next
            End With
            ' The dialog closes with OK only when UpdateProject reports success; otherwise it
            ' stays open behind the warning.
            If My.Application.CurrentProtocolManagerDataInstance.UpdateProject Then
                Me.DialogResult = DialogResult.OK
            Else
                MessageBox.Show("The Protocols of this Project could not be saved.", "Project has Errors", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

End Class
End Namespace
