Namespace Utilities

    Public NotInheritable Class TreeViewTools

        Private Sub New()
        End Sub

        ''' <summary>
        ''' The expanded nodes and the selected node of a TreeView, saved before the tree is
        ''' rebuilt and applied to the rebuilt tree. Nodes are known by their path from the root,
        ''' each step being TableName and PrimaryKeyGUID for a DatabaseRowTreeNode, or the text of
        ''' any other node, so a rebuilt node with the same row in the same place matches.
        ''' </summary>
        Public Class TreeViewState

            Private ReadOnly _ExpandedPaths As New List(Of String)
            Private _SelectedPath As String
            Private _TopPath As String

            Public Sub New(ByVal tv As TreeView)
                SaveNodes(tv.Nodes)
                If tv.SelectedNode IsNot Nothing Then _SelectedPath = NodePath(tv.SelectedNode)
                If tv.TopNode IsNot Nothing Then _TopPath = NodePath(tv.TopNode)
            End Sub

            ''' <summary>
            ''' Expands the nodes that were expanded (parents first, so children built on expand
            ''' exist before they are looked at), then selects the node that was selected, if it
            ''' is still there.
            ''' </summary>
            Public Sub ApplyTreeViewState(ByVal tv As TreeView)
                tv.BeginUpdate()
                Try
                    ApplyToNodes(tv.Nodes)
                    Dim selectedNode As TreeNode = FindNode(tv.Nodes, _SelectedPath)
                    If selectedNode IsNot Nothing Then tv.SelectedNode = selectedNode
                    Dim topNode As TreeNode = FindNode(tv.Nodes, _TopPath)
                    If topNode IsNot Nothing Then tv.TopNode = topNode
                Finally
                    tv.EndUpdate()
                End Try
            End Sub

            Private Sub SaveNodes(ByVal nodes As TreeNodeCollection)
                For Each node As TreeNode In nodes
                    If node.IsExpanded Then
                        _ExpandedPaths.Add(NodePath(node))
                        SaveNodes(node.Nodes)
                    End If
                Next
            End Sub

            Private Sub ApplyToNodes(ByVal nodes As TreeNodeCollection)
                ' Expanding may rebuild the collection, so the nodes are listed first.
                Dim list As New List(Of TreeNode)
                For Each node As TreeNode In nodes
                    list.Add(node)
                Next
                For Each node As TreeNode In list
                    If _ExpandedPaths.Contains(NodePath(node)) Then
                        node.Expand()
                        ApplyToNodes(node.Nodes)
                    End If
                Next
            End Sub

            Private Shared Function FindNode(ByVal nodes As TreeNodeCollection, ByVal path As String) As TreeNode
                If path Is Nothing Then Return Nothing
                For Each node As TreeNode In nodes
                    Dim nodeKey As String = NodePath(node)
                    If nodeKey = path Then Return node
                    If path.StartsWith(nodeKey & "/") Then
                        Dim found As TreeNode = FindNode(node.Nodes, path)
                        If found IsNot Nothing Then Return found
                    End If
                Next
                Return Nothing
            End Function

            Private Shared Function NodeKey(ByVal node As TreeNode) As String
                If TypeOf node Is ExtendedTreeNodes.DatabaseRowTreeNode Then
                    With DirectCast(node, ExtendedTreeNodes.DatabaseRowTreeNode)
                        Return .TableName & ":" & .PrimaryKeyGUID.ToString()
                    End With
                End If
                Return node.Text
            End Function

            Private Shared Function NodePath(ByVal node As TreeNode) As String
                Dim path As String = NodeKey(node)
                Dim parentNode As TreeNode = node.Parent
                While parentNode IsNot Nothing
                    path = NodeKey(parentNode) & "/" & path
                    parentNode = parentNode.Parent
                End While
                Return path
            End Function

        End Class

    End Class

End Namespace
