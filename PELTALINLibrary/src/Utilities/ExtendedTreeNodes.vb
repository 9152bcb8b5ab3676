Imports PELTALIN.DataAccessModule.PELTALINDataAccess.SQLServerTools

Namespace Utilities.ExtendedTreeNodes

    ''' <summary>
    ''' A tree node for one dataset row, known by its table name and primary key GUID.
    ''' </summary>
    Public Class DatabaseRowTreeNode
        Inherits TreeNode

        ''' <summary>
        ''' The image index of each kind of node, in the order of the trees' image lists.
        ''' </summary>
        Public Enum TreeViewIconIndex
            Program = 0
            Project = 1
            ProtocolProduction = 2
            ProtocolDevelopment = 3
            MethodProduction = 4
            MethodDevelopment = 5
            MethodAttribute = 6
        End Enum

        Private _TableName As String = ""
        Private _PrimaryKeyGUID As Guid = Guid.Empty

        Public Sub New(ByVal Text As String, ByVal TableName As String, ByVal PrimaryKeyGUID As Guid, ByVal Icon As TreeViewIconIndex)
            MyBase.New(Text)
            _TableName = TableName
            _PrimaryKeyGUID = PrimaryKeyGUID
            Me.ImageIndex = Icon
            Me.SelectedImageIndex = Icon
        End Sub

        ''' <summary>
        ''' A node with no row (empty table name and GUID), such as the placeholder child that
        ''' makes a node expandable.
        ''' </summary>
        Public Sub New(ByVal IsDeleteNode As Boolean)
            MyBase.New()
        End Sub

        Public ReadOnly Property TableName() As String
            Get
                Return _TableName
            End Get
        End Property

        Public ReadOnly Property PrimaryKeyGUID() As Guid
            Get
                Return _PrimaryKeyGUID
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A tree node for one database user.
    ''' </summary>
    Public Class UserTreeNode
        Inherits TreeNode

        Private _SqlUserInfoObject As SqlUserInfoObject

        Public Sub New(ByVal UserInfo As SqlUserInfoObject)
            MyBase.New(UserInfo.Name)
            _SqlUserInfoObject = UserInfo
        End Sub

        Public ReadOnly Property SqlUserInfoObject() As SqlUserInfoObject
            Get
                Return _SqlUserInfoObject
            End Get
        End Property

    End Class

End Namespace
