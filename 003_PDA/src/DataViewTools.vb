' Builds filter expressions that match a column against one or more GUIDs, as "Field IN (…)" with
' each GUID written as a Convert(…, 'System.Guid') literal. The single-GUID overload wraps its
' value in a list and hands it to the list overload. Any exception is shown in a message box, and
' the function then returns Nothing.
Imports System.Data.SqlServerCe
Imports System.Text


Public Module DataViewTools

    Public Function GetFilterStringByGUIDs(ByVal FilterOnFieldName As String, ByVal GuidToFilterBy As Guid) As String
        Try
            Dim GuidToFilterByList As New List(Of Guid)
            GuidToFilterByList.Add(GuidToFilterBy)
            Return GetFilterStringByGUIDs(FilterOnFieldName, GuidToFilterByList)
        Catch Exc As Exception
            MsgBox(Exc.Message)
        End Try
    End Function


    Public Function GetFilterStringByGUIDs(ByVal FilterOnFieldName As String, ByVal GuidsToFilterBy As List(Of Guid)) As String
        Try
            Dim FilterString As New StringBuilder
            FilterString.Append(FilterOnFieldName)
            FilterString.Append(" IN (")
            ' An empty list still gets one literal, so the parentheses are never empty.
            If GuidsToFilterBy.Count = 0 Then
                FilterString.Append(GuidToSQL_String(Guid.Empty))
            Else
                For Each CurGuid As Guid In GuidsToFilterBy
                    ' Detects whether a GUID is already appended: for field "Id", the prefix "Id
                    ' IN (" is 7 characters, so only later entries get a comma.
                    If FilterString.Length > FilterOnFieldName.Length + " IN (".Length Then
                        FilterString.Append(", ")
                    End If
                    FilterString.Append(GuidToSQL_String(CurGuid))
                Next
            End If
            FilterString.Append(")")
            Return FilterString.ToString()

        Catch Exc As Exception
            MsgBox(Exc.Message)
        End Try
    End Function

    Public Function GuidToSQL_String(ByVal GUIDtoConvert As Guid) As String
        Try
            ' The Convert wrapper makes the expression compare the column against a Guid value
            ' rather than a string.
            Return "Convert('" + GUIDtoConvert.ToString() + "', 'System.Guid')"

        Catch Exc As Exception
            MsgBox(Exc.Message)
        End Try
    End Function

End Module
