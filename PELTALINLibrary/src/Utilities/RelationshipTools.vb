Namespace Utilities

    ''' <summary>
    ''' Follows GUID relationships through a table: from the rows whose key column holds given
    ''' GUIDs to the GUIDs in another column of the same rows.
    ''' </summary>
    Public NotInheritable Class RelationshipTools

        Private Sub New()
        End Sub

        ''' <summary>
        ''' How several key GUIDs combine. Intersection (0): the GUIDs related to every key. Union (1):
        ''' the GUIDs related to any key (the union).
        ''' </summary>
        Public Enum VennArgVar
            Intersection = 0
            Union = 1
        End Enum

        ''' <summary>
        ''' The distinct values of ReturnColumn in the current rows whose KeyColumn equals Key, in
        ''' table order. Null values are skipped.
        ''' </summary>
        Public Shared Function GetRelatedGUIDs(ByVal Table As DataTable, ByVal KeyColumn As String, ByVal Key As Guid, ByVal ReturnColumn As String) As List(Of Guid)
            Dim result As New List(Of Guid)
            For Each row As DataRow In Table.Rows
                If row.RowState = DataRowState.Deleted OrElse row.RowState = DataRowState.Detached Then Continue For
                If IsDBNull(row(KeyColumn)) OrElse Not CType(row(KeyColumn), Guid).Equals(Key) Then Continue For
                If IsDBNull(row(ReturnColumn)) Then Continue For
                Dim related As Guid = CType(row(ReturnColumn), Guid)
                If Not result.Contains(related) Then result.Add(related)
            Next
            Return result
        End Function

        ''' <summary>
        ''' The GUIDs related to the given keys, combined as Mode says (union when omitted). An empty
        ''' key list gives an empty list.
        ''' </summary>
        Public Shared Function GetRelatedGUIDs(ByVal Table As DataTable, ByVal KeyColumn As String, ByVal Keys As List(Of Guid), ByVal ReturnColumn As String, Optional ByVal Mode As VennArgVar = VennArgVar.Union) As List(Of Guid)
            Dim result As New List(Of Guid)
            If Keys Is Nothing OrElse Keys.Count = 0 Then Return result
            Dim first As Boolean = True
            For Each key As Guid In Keys
                Dim related As List(Of Guid) = GetRelatedGUIDs(Table, KeyColumn, key, ReturnColumn)
                If Mode = VennArgVar.Union Then
                    For Each g As Guid In related
                        If Not result.Contains(g) Then result.Add(g)
                    Next
                ElseIf first Then
                    result.AddRange(related)
                Else
                    result.RemoveAll(Function(g As Guid) Not related.Contains(g))
                End If
                first = False
            Next
            Return result
        End Function

    End Class

End Namespace
