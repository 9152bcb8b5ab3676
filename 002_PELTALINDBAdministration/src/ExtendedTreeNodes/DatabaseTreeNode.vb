' Wraps a database description in a tree node labelled with the database name, so databases can be
' shown and sorted in a tree view. The constructor stores the info object and copies its name into
' Text. CompareTo treats nodes with the same database and server as equal, orders the rest by that
' label and breaks ties by server name. Every member logs any exception instead of rethrowing it.
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.DataAccessModule.PELTALINDataAccess

Namespace ExtendedTreeNodes
Public Class DatabaseTreeNode

    Inherits TreeNode
    Implements IComparable(Of DatabaseTreeNode)


    Private _DatabaseInfoObject As IDatabaseInfoObject

    Public Sub New(ByVal databaseInfoObj As IDatabaseInfoObject)
        Try
            _DatabaseInfoObject = databaseInfoObj
            Me.Text = _DatabaseInfoObject.DatabaseName
        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    Public ReadOnly Property DatabaseInfoObject() As IDatabaseInfoObject
        Get
            Try
                Return _DatabaseInfoObject
            Catch ex As Exception
                LogExceptionInFunction(ex, False)
            End Try
        End Get
    End Property



    Public Function CompareTo(ByVal other As DatabaseTreeNode) As Integer Implements System.IComparable(Of PELTALIN.DBAdministration.ExtendedTreeNodes.DatabaseTreeNode).CompareTo
        Try
            ' While Text still holds the database name, equal names on different servers are
            ' ordered by server name.
            If (other.DatabaseInfoObject.DatabaseName = Me.DatabaseInfoObject.DatabaseName) And _
               (other.DatabaseInfoObject.ServerName = Me.DatabaseInfoObject.ServerName) Then
                Return 0
            Else
                Dim result As Integer = String.Compare(Me.Text, other.Text)
                If result = 0 Then result = String.Compare(Me.DatabaseInfoObject.ServerName, other.DatabaseInfoObject.ServerName)
                Return result
            End If
        Catch ex As Exception
            ' After logging, the function ends without a Return, so a failed comparison yields the
            ' Integer default 0, which callers read as equal.
            LogExceptionInFunction(ex, False)
        End Try
    End Function
End Class
End Namespace
