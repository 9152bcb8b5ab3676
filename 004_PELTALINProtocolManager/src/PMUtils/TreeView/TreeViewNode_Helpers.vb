' Turns rows of the protocol-manager dataset (organizations, programs, projects, protocols,
' methods and method attributes) into lists of DatabaseRowTreeNode objects for a tree view. Each
' public builder takes a list of GUIDs and a PMDataSet, filters the matching table through a
' DataView, sorts it, and wraps each row in a node that carries its display name, a type string,
' its GUID and an icon index. When asked, each builder hangs a fresh placeholder child from
' Make_Delete_Node under every node. On any exception a builder logs it and returns Nothing
' instead of a partial list.
Imports PELTALIN.Utilities
Imports PELTALIN.Utilities.ExtendedTreeNodes
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Namespace PMUtils.TreeView
Public Class TreeViewNode_Helpers
#Region "Tree Node Helpers"
    ''' <summary>
    ''' Chooses which protocol or method rows GetProtocolNodes and GetMethodNodes keep; Both adds no
    ''' extra filter, so rows of either kind are kept.
    ''' </summary>
    Public Enum ProtocolMethodType
        Development
        Production
        Both
    End Enum
    ''' <summary>
    ''' The DataView restricts Organization to the given GUIDs and to current rows, so rows marked
    ''' deleted in the dataset never become nodes, and it orders the result by name.
    ''' </summary>
    Public Shared Function GetOrganizationNodes(ByVal Organization_GUIDs As List(Of System.Guid), _
                  ByVal inDataSet As PMDataSet, ByVal WithDeleteNodes As Boolean) As List(Of DatabaseRowTreeNode)
        Dim myOrganizationNodes As New List(Of DatabaseRowTreeNode)
        Try
            Dim myDataView As New DataView(inDataSet.Organization, _
                                           DataViewTools.GetFilterStringByGuids("Organization_GUID", Organization_GUIDs, False), _
                                           "Organization_Name ASC", _
                                           DataViewRowState.CurrentRows)
            For Each RowView As DataRowView In myDataView
                Dim OrganizationRow As PMDataSet.OrganizationRow = RowView.Row
                Dim NewNode As New DatabaseRowTreeNode(OrganizationRow.Organization_Name, "Organization", OrganizationRow.Organization_GUID, DatabaseRowTreeNode.TreeViewIconIndex.Program)
                ' Make_Delete_Node is called once per node because a TreeNode can belong to only
                ' one parent, so one shared instance could not be added under several nodes.
                If WithDeleteNodes Then NewNode.Nodes.Add(Make_Delete_Node)
                myOrganizationNodes.Add(NewNode)
            Next
            ' A successful run always returns a list, which is empty when no row matches; Nothing
            ' below means an exception was caught and logged.
            Return myOrganizationNodes
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Works the same way as GetOrganizationNodes on the Program table, sorted by Program_Name and
    ''' shown with the Program icon.
    ''' </summary>
    Public Shared Function GetProgramNodes(ByVal Program_GUIDs As List(Of System.Guid), _
                       ByVal inDataSet As PMDataSet, ByVal WithDeleteNodes As Boolean) As List(Of DatabaseRowTreeNode)
        Dim myProgramNodes As New List(Of DatabaseRowTreeNode)
        Try
            Dim myDataView As New DataView(inDataSet.Program, _
                                           DataViewTools.GetFilterStringByGuids("Program_GUID", Program_GUIDs, False), _
                                           "Program_Name ASC", _
                                           DataViewRowState.CurrentRows)
            For Each RowView As DataRowView In myDataView
                Dim ProgramRow As PMDataSet.ProgramRow = RowView.Row
                Dim NewNode As New DatabaseRowTreeNode(ProgramRow.Program_Name, "Program", ProgramRow.Program_GUID, _
                                                       DatabaseRowTreeNode.TreeViewIconIndex.Program)
                If WithDeleteNodes Then NewNode.Nodes.Add(Make_Delete_Node)
                myProgramNodes.Add(NewNode)
            Next
            Return myProgramNodes
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Works the same way on the Project table, sorted by Project_Name and shown with the Project
    ''' icon.
    ''' </summary>
    Public Shared Function GetProjectNodes(ByVal Project_GUIDs As List(Of System.Guid), _
                     ByVal inDataSet As PMDataSet, ByVal WithDeleteNodes As Boolean) As List(Of DatabaseRowTreeNode)
        Dim myProjectNodes As New List(Of DatabaseRowTreeNode)
        Try
            Dim myDataView As New DataView(inDataSet.Project, _
                                           DataViewTools.GetFilterStringByGuids("Project_GUID", Project_GUIDs, False), _
                                           "Project_Name ASC", _
                                           DataViewRowState.CurrentRows)
            For Each RowView As DataRowView In myDataView
                Dim ProjectRow As PMDataSet.ProjectRow = RowView.Row
                Dim NewNode As New DatabaseRowTreeNode(ProjectRow.Project_Name, "Project", ProjectRow.Project_GUID, _
                                                       DatabaseRowTreeNode.TreeViewIconIndex.Project)
                If WithDeleteNodes Then NewNode.Nodes.Add(Make_Delete_Node)
                myProjectNodes.Add(NewNode)
            Next
            Return myProjectNodes
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        Return Nothing
    End Function
    Public Shared Function GetProtocolNodes(ByVal Protocol_GUIDs As List(Of Guid), ByVal ProtocolType As ProtocolMethodType, _
                                            ByVal inDataset As PMDataSet, ByVal WithDeleteNodes As Boolean) As List(Of DatabaseRowTreeNode)
        Dim myProtocolNodes As New List(Of DatabaseRowTreeNode)
        Try
            Dim myDataView As New DataView(inDataset.Protocol, DataViewTools.GetFilterStringByGuids("Protocol_GUID", Protocol_GUIDs, False), _
                                           "Protocol_Name ASC", DataViewRowState.CurrentRows)
            'filter for the protocol type
            Select Case ProtocolType
                ' The GUID filter is wrapped in parentheses before the flag test is ANDed on, so a
                ' filter such as "(A OR B)" becomes "((A OR B)) AND (Protocol_Production = FALSE)"
                ' and the OR cannot swallow the AND.
                Case ProtocolMethodType.Development
                    myDataView.RowFilter = "(" & myDataView.RowFilter & ")" & " AND " & _
                                           "(" & "Protocol_Production" & " = FALSE" & ")"
                Case ProtocolMethodType.Production
                    myDataView.RowFilter = "(" & myDataView.RowFilter & ")" & " AND " & _
                                           "(" & "Protocol_Production" & " = TRUE" & ")"
            End Select

            For Each RowView As DataRowView In myDataView
                Dim ProtocolRow As PMDataSet.ProtocolRow = RowView.Row()
                Dim NewNode As DatabaseRowTreeNode
                ' The icon follows each row's own production flag rather than the requested type,
                ' so with Both a single list mixes production and development icons.
                If ProtocolRow.Protocol_Production Then
                    NewNode = New DatabaseRowTreeNode(ProtocolRow.Protocol_Name, "Protocol", _
                                                      ProtocolRow.Protocol_GUID, DatabaseRowTreeNode.TreeViewIconIndex.ProtocolProduction)
                Else
                    NewNode = New DatabaseRowTreeNode(ProtocolRow.Protocol_Name, "Protocol", _
                                                      ProtocolRow.Protocol_GUID, DatabaseRowTreeNode.TreeViewIconIndex.ProtocolDevelopment)
                End If
                If WithDeleteNodes Then NewNode.Nodes.Add(Make_Delete_Node)
                myProtocolNodes.Add(NewNode)
            Next
            Return myProtocolNodes
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Matches GetProtocolNodes step for step on the Method table, using Method_Production for both
    ''' the type filter and the icon.
    ''' </summary>
    Public Shared Function GetMethodNodes(ByVal Method_GUIDs As List(Of Guid), _
                        ByVal MethodType As ProtocolMethodType, ByVal inDataset As PMDataSet, ByVal WithDeleteNodes As Boolean) As List(Of DatabaseRowTreeNode)
        Dim myMethodNodes As New List(Of DatabaseRowTreeNode)
        Try
            Dim myDataView As New DataView(inDataset.Method, DataViewTools.GetFilterStringByGuids("Method_GUID", Method_GUIDs, False), _
                                           "Method_Name ASC", DataViewRowState.CurrentRows)
            'filter for the method type
            Select Case MethodType
                Case ProtocolMethodType.Development
                    myDataView.RowFilter = "(" & myDataView.RowFilter & ")" & " AND " & _
                                           "(" & "Method_Production" & " = FALSE" & ")"
                Case ProtocolMethodType.Production
                    myDataView.RowFilter = "(" & myDataView.RowFilter & ")" & " AND " & _
                                           "(" & "Method_Production" & " = TRUE" & ")"
            End Select

            For Each RowView As DataRowView In myDataView
                Dim MethodRow As PMDataSet.MethodRow = RowView.Row
                Dim NewNode As DatabaseRowTreeNode
                If MethodRow.Method_Production Then
                    NewNode = New DatabaseRowTreeNode(MethodRow.Method_Name, "Method", MethodRow.Method_GUID, DatabaseRowTreeNode.TreeViewIconIndex.MethodProduction)
                Else
                    NewNode = New DatabaseRowTreeNode(MethodRow.Method_Name, "Method", MethodRow.Method_GUID, DatabaseRowTreeNode.TreeViewIconIndex.MethodDevelopment)
                End If
                If WithDeleteNodes Then NewNode.Nodes.Add(Make_Delete_Node)
                myMethodNodes.Add(NewNode)
            Next
            Return myMethodNodes
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        Return Nothing
    End Function
    Public Shared Function GetMethodAttributeNodes(ByVal MethodAttribute_GUIDs As List(Of Guid), _
                       ByVal inDataset As PMDataSet, ByVal WithDeleteNodes As Boolean) As List(Of DatabaseRowTreeNode)
        Dim myMethodAttributeNodes As New List(Of DatabaseRowTreeNode)
        Try
            ' Attributes are sorted by MethodAtt_Order first and by field name only among equal
            ' orders, so orders 2, 1, 1 with names C, B, A come out as A(1), B(1), C(2).
            Dim myDataView As New DataView(inDataset.MethodAttribute, DataViewTools.GetFilterStringByGuids("MethodAtt_GUID", _
                                              MethodAttribute_GUIDs, False), "MethodAtt_Order ASC, MethodAtt_FieldName ASC", _
                                              DataViewRowState.CurrentRows)
            For Each RowView As DataRowView In myDataView
                Dim MethodAttributeRow As PMDataSet.MethodAttributeRow = RowView.Row
                Dim NewNode As New DatabaseRowTreeNode(MethodAttributeRow.MethodAtt_FieldName, "MethodAttribute", MethodAttributeRow.MethodAtt_GUID, DatabaseRowTreeNode.TreeViewIconIndex.MethodAttribute)
                If WithDeleteNodes Then NewNode.Nodes.Add(Make_Delete_Node)
                myMethodAttributeNodes.Add(NewNode)
            Next
            Return myMethodAttributeNodes
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds the placeholder child added under nodes when WithDeleteNodes is True; its only
    ''' content is the "..." text and the marker tag.
    ''' </summary>
    Public Shared Function Make_Delete_Node() As TreeNode
        Try
            Dim myDeleteNode As New ExtendedTreeNodes.DatabaseRowTreeNode(True)
            With myDeleteNode
                .Text = "..."
                ' The tag is a plain string rather than a GUID, which sets this node apart from
                ' the row nodes, whose GUIDs are passed to their constructor.
                .Tag = "***Delete***"
            End With
            Return myDeleteNode
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unlike the builders, this reads from the application's current data instance rather than
    ''' from a dataset passed in.
    ''' </summary>
    Private Shared Function GetPrimaryReferenceShortName(ByVal MethodGUID As Guid) As String
        'this function gets the primary reference shortname for a method
        'the returning string will be formatted so that it can be appended directly
        '(ex: " (ShortName)")
        Try
            ' Using disposes the temporary view on every exit, including the early Returns inside
            ' the branches.
            Using myDataView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference)
                ' The filter keeps only link rows for this method whose primary flag is set.
                myDataView.RowFilter = "(" & DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.MM_Method_GUIDColumn.ColumnName, MethodGUID) & ")" & " AND " & _
                "(" & My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.MM_PrimaryColumn.ColumnName & "= True)"
                ' If several link rows are marked primary, only the first row in the view's
                ' unsorted order is used.
                If myDataView.Count > 0 Then
                    'get the reference guid
                    Dim PrimaryRefGuid As Guid = myDataView(0)(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.MM_Reference_GUIDColumn.ColumnName)
                    'look for the reference guid in the book table
                    If Not My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.FindByBook_GUID(PrimaryRefGuid) Is Nothing Then
                        ' The reference GUID is looked up in the book, journal and web-site tables
                        ' in that order, and the first table that holds it decides the result.
                        Dim bkRow As PMDataSet.Reference_BookRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.FindByBook_GUID(PrimaryRefGuid)
                        If bkRow.IsBook_ShortNameNull Then
                            Return ""
                        Else
                            ' For example, a book short name of "ABC" yields " (ABC)", ready to
                            ' append to a method name.
                            Return " (" & bkRow.Book_ShortName & ")"
                        End If
                    ElseIf Not My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.FindByJournal_GUID(PrimaryRefGuid) Is Nothing Then
                        ' A null short name gives an empty string, the same result as when no
                        ' primary link or matching reference row exists.
                        Dim jnlRow As PMDataSet.Reference_JournalRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.FindByJournal_GUID(PrimaryRefGuid)
                        If jnlRow.IsJournal_ShortNameNull Then
                            Return ""
                        Else
                            Return " (" & jnlRow.Journal_ShortName & ")"
                        End If
                    ElseIf Not My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.FindByWebSite_GUID(PrimaryRefGuid) Is Nothing Then
                        ' Web sites are checked last, so a GUID that also appears in the book or
                        ' journal table never reaches this branch.
                        Dim WebSiteRow As PMDataSet.Reference_WebSiteRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.FindByWebSite_GUID(PrimaryRefGuid)
                        If WebSiteRow.IsWebSite_ShortNameNull Then
                            Return ""
                        Else
                            Return " (" & WebSiteRow.WebSite_ShortName & ")"
                        End If
                    End If
                End If
            End Using
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        ' Reached when no primary link exists, the GUID is in none of the three reference tables,
        ' or an exception was logged, so callers can always append the result.
        Return ""
    End Function
#End Region
End Class
End Namespace
