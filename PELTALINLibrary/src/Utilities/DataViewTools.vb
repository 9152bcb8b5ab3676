Namespace Utilities

    ''' <summary>
    ''' DataView RowFilter text for GUID columns. The filter text is built by the handheld part's
    ''' DataViewTools (GetFilterStringByGUIDs), which these members hand on to.
    ''' </summary>
    Public NotInheritable Class DataViewTools

        Private Sub New()
        End Sub

        ''' <summary>
        ''' "Column IN (Convert('guid', 'System.Guid'))": the rows whose column holds the GUID.
        ''' </summary>
        Public Shared Function GetFilterStringByGuid(ByVal FilterOnFieldName As String, ByVal GuidToFilterBy As Guid) As String
            Return Global.PDA.DataViewTools.GetFilterStringByGUIDs(FilterOnFieldName, GuidToFilterBy)
        End Function

        ''' <summary>
        ''' "Column IN (Convert('g1', 'System.Guid'), ...)". An empty list gives the empty GUID, so
        ''' the filter is valid and matches no real row. The flag is passed as False by every caller
        ''' and changes nothing.
        ''' </summary>
        Public Shared Function GetFilterStringByGuids(ByVal FilterOnFieldName As String, ByVal GuidsToFilterBy As List(Of Guid), ByVal Flag As Boolean) As String
            If GuidsToFilterBy Is Nothing Then GuidsToFilterBy = New List(Of Guid)
            Return Global.PDA.DataViewTools.GetFilterStringByGUIDs(FilterOnFieldName, GuidsToFilterBy)
        End Function

    End Class

End Namespace
