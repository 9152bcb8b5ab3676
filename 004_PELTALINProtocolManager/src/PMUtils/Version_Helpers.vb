Imports PELTALIN.Utilities
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess

Namespace PMUtils
Public Class Version_Helpers
#Region "Version Helpers"
    ''' <summary>
    ''' Returns Guid.Empty when the method has no version row. When there are several rows, the
    ''' exception is caught and logged here, and the function ends without a Return, so the result
    ''' is also Guid.Empty. Callers cannot tell the two cases apart.
    ''' </summary>
    Public Shared Function GetVersionGUIDGivenMethodGUID(ByVal methodguid As System.Guid) As Guid
        'this method will find the parent version guid
        'of a given method
        Try
            Using myDataView As New Data.DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion)
                myDataView.RowFilter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_Method_GUIDColumn.ColumnName, methodguid)
                If myDataView.Count = 0 Then
                    'this SHOULD not happen
                    Return System.Guid.Empty
                ElseIf myDataView.Count = 1 Then
                    Return myDataView.Item(0).Item(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_GUIDColumn.ColumnName)
                Else
                    Throw New Exception("There are multiple version entries for this method")
                End If
            End Using
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function
    ''' <summary>
    ''' With no version row, a new random GUID is returned, so two calls for the same protocol give
    ''' different values until a version row exists. Several rows, or any failure, are logged and
    ''' give Guid.Empty.
    ''' </summary>
    Public Shared Function GetVersionGUIDGivenProtocolGUID(ByVal Protocolguid As System.Guid) As Guid
        'this method will find the parent version guid
        'of a given method
        Try
            Using myDataView As New Data.DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion)
                myDataView.RowFilter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.ProtocolVersion_Protocol_GUIDColumn.ColumnName, Protocolguid)
                If myDataView.Count = 0 Then
                    'this can happen when creating a new protocol (I think)
                    'the protocol version record will have already been deleted by the method above
                    'so at this point no version records exist
                    Return System.Guid.NewGuid
                ElseIf myDataView.Count = 1 Then
                    Return myDataView.Item(0).Item(My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.ProtocolVersion_GUIDColumn.ColumnName)
                Else
                    Throw New Exception("There are multiple version entries for this Protocol")
                End If
            End Using
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function
    ''' <summary>
    ''' Generic lookup of FamilyKeyColumn for the single current row whose ParentKeyColumn equals
    ''' myguid. Nothing in a Guid function becomes Guid.Empty, so Guid.Empty means no row, several
    ''' rows, or a logged failure.
    ''' </summary>
    Public Shared Function GetVersionFamilyGUID(ByVal myguid As Guid, ByVal table As System.Data.DataTable, _
                                       ByVal ParentKeyColumn As String, ByVal FamilyKeyColumn As String) As Guid
        'this was removed as an overload of the ModifyVersion_Helper because
        'if the myguid parameters are nothing, that overload then become the one by myprotocol and mymethod
        Try
            ' CurrentRows means rows marked deleted are never counted as version entries.
            Dim myDataView As New DataView(table, _
                 DataViewTools.GetFilterStringByGuid(ParentKeyColumn, myguid), "", DataViewRowState.CurrentRows)
            If myDataView.Count = 0 Then
                Return Nothing
            ElseIf myDataView.Count = 1 Then
                Return myDataView(0)(FamilyKeyColumn)
            Else
                'throw error
                Throw New Exception("There are multiple version entries")
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        Return Nothing
    End Function
#End Region 'Version Helpers
End Class 'Version_Helpers
End Namespace
