' Wraps SQL Server connection details in a tree node labelled with the server, its version and the
' login user. The node holds one info object, and UserName and Password write straight into it, so
' code that later reads SqlServerInformation sees the changed credentials. CompareTo treats nodes
' as equal when server name, service name and version all match, and otherwise sorts them by label
' text. Every member logs and swallows its exceptions.
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.DataAccessModule.PELTALINDataAccess.SQLServerTools
Namespace ExtendedTreeNodes
Public Class ServerTreeNode

    Inherits TreeNode
    Implements IComparable(Of ServerTreeNode)

    Private _SqlServerInfoObject As SqlServerInfoObject


    Public Sub New(ByVal SQLServerInfoObj As SqlServerInfoObject)
        Try
            _SqlServerInfoObject = SQLServerInfoObj
            ' If ToString gives SRV1, the version is 10.0 and the user is admin, the label is
            ' "SRV1 ( SQL : 10.0 - admin)". The label is built only here, so a later UserName
            ' change leaves it as it was.
            Me.Text = _SqlServerInfoObject.ToString & " ( SQL : " & _SqlServerInfoObject.ServerVersion & " - " & _SqlServerInfoObject.UserID & ")"
        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    Public Property UserName() As String
        Get
            Try
                Return _SqlServerInfoObject.UserID
            Catch ex As Exception
                LogExceptionInFunction(ex, False)
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                _SqlServerInfoObject.UserID = Value
            Catch ex As Exception
                LogExceptionInFunction(ex, False)
            End Try
        End Set
    End Property

    Public WriteOnly Property Password() As String

        Set(ByVal Value As String)
            Try
                _SqlServerInfoObject.Password = Value
            Catch ex As Exception
                LogExceptionInFunction(ex, False)
            End Try
        End Set
    End Property

    Public ReadOnly Property SqlServerInformation() As SqlServerInfoObject
        Get
            Try
                Return _SqlServerInfoObject
            Catch ex As Exception
                LogExceptionInFunction(ex, False)
            End Try
        End Get
    End Property

    Public Function CompareTo(ByVal other As ServerTreeNode) As Integer Implements System.IComparable(Of PELTALIN.DBAdministration.ExtendedTreeNodes.ServerTreeNode).CompareTo
        Try
            ' The user ID is not part of this test, so two logins to the same instance and version
            ' compare as 0.
            If (other.SqlServerInformation.ServerName = Me.SqlServerInformation.ServerName) And _
               (other.SqlServerInformation.ServiceName = Me.SqlServerInformation.ServiceName) And _
               (other.SqlServerInformation.ServerVersion = Me.SqlServerInformation.ServerVersion) Then
                Return 0
            Else
                Return String.Compare(Me.Text, other.Text)
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

End Class
End Namespace
