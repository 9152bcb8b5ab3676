' Carries, for a manager-control event, a map from table name to the GUID of the row selected in
' that table, and answers lookups by table name. Every getter goes through HasSelectedElement. A
' table with no selection therefore yields False, Nothing or the default Guid rather than a
' KeyNotFoundException.
Imports PELTALIN.Utilities
Imports PELTALIN.ErrorModule


Namespace PMUtils.ManagerControls
Public Class ManagerControlEventArgs
    Inherits System.EventArgs

    Private _PMSelectedObjects As Generic.Dictionary(Of String, System.Guid)

#Region "Constructors"
    ''' <summary>
    ''' Keeps the caller's dictionary itself, not a copy, so later changes to it show through the
    ''' getters.
    ''' </summary>
    Public Sub New(ByVal PMSelectedObjects As Generic.Dictionary(Of String, System.Guid))
        Try
            _PMSelectedObjects = PMSelectedObjects
        Catch ex As Exception
            Call LogExceptionInFormNew(ex)
        End Try
    End Sub

#End Region

#Region "Public methods"

    Public Function HasSelectedElement(ByVal TableName As String) As Boolean
        Try
            Return _PMSelectedObjects.ContainsKey(TableName)
        Catch ex As Exception
            Call LogExceptionInFunction(ex)
        End Try
    End Function

    Public Function GetSelectedElementObject(ByVal TableName As String) As DataRowElement
        Try
            If HasSelectedElement(TableName) Then
                Return New DataRowElement(TableName, _PMSelectedObjects(TableName))
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Call LogExceptionInFunction(ex)
        End Try
    End Function

    ''' <summary>
    ''' Call HasSelectedElement first when a table with no selection must be told apart from a real
    ''' selection.
    ''' </summary>
    Public Function GetSelectedElementGUID(ByVal TableName As String) As System.Guid
        Try
            If HasSelectedElement(TableName) Then
                Return _PMSelectedObjects.Item(TableName)
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Call LogExceptionInFunction(ex)
        End Try
    End Function

#End Region
End Class
End Namespace
