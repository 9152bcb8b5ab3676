Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities
Namespace PMForms.Reference
''' <summary>
''' Picks the references (books, journals, websites) of one Method and its primary reference
''' (MM_Method_Reference). On OK the links are changed in the dataset only; the hosting
''' Method_Builder writes them with the method.
''' </summary>
Public Class Reference_Selector

    ''' <summary>
    ''' Kept for btnOK_Click, which finds the Method row and stamps new link rows with this GUID.
    ''' </summary>
    Private _Method_GUID As Guid
    ' Reference GUIDs in the order of the list items.
    Private _Reference_GUIDs As New List(Of Guid)

    ''' <summary>
    ''' Fills one checklist from three reference tables and marks the references already linked to
    ''' the Method. It then picks the stored primary reference in the combo box.
    ''' </summary>
    Public Sub New(ByVal Method_GUID As Guid)
        InitializeComponent()
        Try
            _Method_GUID = Method_GUID
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                Dim Linked As List(Of Guid) = RelationshipTools.GetRelatedGUIDs(.MM_Method_Reference, .MM_Method_Reference.MM_Method_GUIDColumn.ColumnName, Method_GUID, .MM_Method_Reference.MM_Reference_GUIDColumn.ColumnName)
                ' Books, then journals, then websites, each sorted by short name. Because all
                ' three append to one list, _Reference_GUIDs(i) matches clbItems item i across the
                ' whole list.
                AddReferences(.Reference_Book, .Reference_Book.Book_GUIDColumn.ColumnName, .Reference_Book.Book_ShortNameColumn.ColumnName, "Book", Linked)
                AddReferences(.Reference_Journal, .Reference_Journal.Journal_GUIDColumn.ColumnName, .Reference_Journal.Journal_ShortNameColumn.ColumnName, "Journal", Linked)
                AddReferences(.Reference_WebSite, .Reference_WebSite.WebSite_GUIDColumn.ColumnName, .Reference_WebSite.WebSite_ShortNameColumn.ColumnName, "Website", Linked)
                ' FillPrimary may select the first checked item; the loop below then overrides
                ' that with the stored primary link, if one exists.
                FillPrimary()
                For Each LinkRow As PMDataSet.MM_Method_ReferenceRow In .MM_Method_Reference.Select(DataViewTools.GetFilterStringByGuid(.MM_Method_Reference.MM_Method_GUIDColumn.ColumnName, Method_GUID))
                    If LinkRow.MM_Primary Then cboPrimary.SelectedIndex = PrimaryIndexOf(LinkRow.MM_Reference_GUID)
                Next
            End With
        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Each item is labelled with its type prefix, as in "Journal: ShortName", and checked when its
    ''' GUID is in Linked.
    ''' </summary>
    Private Sub AddReferences(ByVal Table As DataTable, ByVal GuidColumn As String, ByVal NameColumn As String, ByVal TypeName As String, ByVal Linked As List(Of Guid))
        Using ReferenceView As New DataView(Table, "", NameColumn, DataViewRowState.CurrentRows)
            For Each ReferenceRowView As DataRowView In ReferenceView
                _Reference_GUIDs.Add(CType(ReferenceRowView(GuidColumn), Guid))
                clbItems.Items.Add(TypeName & ": " & ReferenceRowView(NameColumn).ToString, Linked.Contains(CType(ReferenceRowView(GuidColumn), Guid)))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' The primary reference is chosen among the checked references.
    ''' </summary>
    Private Sub FillPrimary()
        ' The current choice is remembered so refilling the list keeps it while that reference
        ' stays checked.
        Dim Selected As Object = cboPrimary.SelectedItem
        cboPrimary.Items.Clear()
        For Each Item As Object In clbItems.CheckedItems
            cboPrimary.Items.Add(Item)
        Next
        ' If the old primary was unchecked, the first checked reference becomes primary. With
        ' nothing checked, the combo stays empty and no item is selected.
        If Selected IsNot Nothing AndAlso cboPrimary.Items.Contains(Selected) Then
            cboPrimary.SelectedItem = Selected
        ElseIf cboPrimary.Items.Count > 0 Then
            cboPrimary.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Maps a reference GUID to its checklist item, then to that item's position in the combo box.
    ''' It returns -1 when the GUID is unknown or the reference is not checked.
    ''' </summary>
    Private Function PrimaryIndexOf(ByVal Reference_GUID As Guid) As Integer
        Dim i As Integer = _Reference_GUIDs.IndexOf(Reference_GUID)
        If i < 0 Then Return -1
        Return cboPrimary.Items.IndexOf(clbItems.Items(i))
    End Function

    ''' <summary>
    ''' BeginInvoke needs a window handle, so check changes made before the form is shown are
    ''' skipped; the constructor calls FillPrimary itself.
    ''' </summary>
    Private Sub clbItems_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbItems.ItemCheck
        ' ItemCheck comes before the checked state changes, so the list is refilled afterwards.
        If Me.IsHandleCreated Then Me.BeginInvoke(New MethodInvoker(AddressOf FillPrimary))
    End Sub

    ''' <summary>
    ''' Applies the checklist to the Method's link rows in the dataset only; nothing is written to
    ''' the database here.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                Dim MethodRow As PMDataSet.MethodRow = .Method.FindByMethod_GUID(_Method_GUID)
                ' Existing links are keyed by reference GUID so each item can be matched to its
                ' row in one lookup.
                Dim Links As New Dictionary(Of Guid, PMDataSet.MM_Method_ReferenceRow)
                For Each LinkRow As PMDataSet.MM_Method_ReferenceRow In MethodRow.GetMM_Method_ReferenceRows
                    Links(LinkRow.MM_Reference_GUID) = LinkRow
                Next
                For i As Integer = 0 To _Reference_GUIDs.Count - 1
                    ' The combo box holds the same item objects as the checklist, so a reference
                    ' comparison picks out exactly the selected primary. An unchecked item is
                    ' never primary.
                    Dim IsPrimary As Boolean = clbItems.GetItemChecked(i) AndAlso clbItems.Items(i) Is cboPrimary.SelectedItem
                    If clbItems.GetItemChecked(i) Then
                        If Not Links.ContainsKey(_Reference_GUIDs(i)) Then
                            Dim NewLink As PMDataSet.MM_Method_ReferenceRow = .MM_Method_Reference.NewMM_Method_ReferenceRow
                            NewLink.MM_Reference_GUID = _Reference_GUIDs(i)
                            NewLink.MM_Method_GUID = _Method_GUID
                            NewLink.MM_Primary = IsPrimary
                            .MM_Method_Reference.AddMM_Method_ReferenceRow(NewLink)
                        ElseIf Links(_Reference_GUIDs(i)).MM_Primary <> IsPrimary Then
                            Links(_Reference_GUIDs(i)).MM_Primary = IsPrimary
                        End If
                    ElseIf Links.ContainsKey(_Reference_GUIDs(i)) Then
                        ' An unchecked reference that still has a link loses that link row.
                        Links(_Reference_GUIDs(i)).Delete()
                    End If
                Next
            End With
            ' OK is returned even when nothing changed; the dataset now holds the new links for
            ' the caller to save.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

End Class
End Namespace
