' Builds an RTF report from a checkable tree of programs, their projects and each project's
' protocols, all taken from the application's current protocol-manager data set. The tree starts
' with program nodes only, and FillNodes adds child nodes when a node is expanded, or two levels
' at once before a recursive select, skipping children already present. Generating the report
' walks the tree depth-first and writes every checked node into RichTextBox1 through one shared
' Formatting instance. It then edits the raw RTF string to add page margins and a right-page
' footer at each program heading, project heading and protocol group. The footer pass searches for
' headings in the same order writenodes wrote them, so the two traversals must stay aligned before
' the result is saved to a file the user picks.
Imports PELTALIN.ProtocolManager.PMUtils.TreeView
Imports PELTALIN.DataAccessModule
Imports PELTALIN.Utilities
Imports PELTALIN.ErrorModule.ExceptionHandling


Namespace PMForms.Reports
Public Class ProgramProjectProtocol_Report
    Inherits Form

    ''' <summary>
    ''' Type of the last node WriteNode handled ("Program", "Project", "Protocol" or "Method"). It
    ''' decides whether a separator goes between two protocols, and it is cleared at the start of
    ''' each report generation.
    ''' </summary>
    Dim _lastcase As String = ""


    ''' <summary>
    ''' Failures while filling the tree are logged through the form-load handler rather than raised,
    ''' so the form still opens.
    ''' </summary>
    Private Sub ProgramProjectProtocol_Report_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FillReport()

        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

    Public Function FillReport() As Boolean
        Try
            ' The tree is hidden while nodes are added one at a time, and the Finally block shows
            ' it again even when loading fails.
            trvReport.Visible = False
            LoadTreeView()

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        Finally
            trvReport.Visible = True
        End Try
    End Function

   
#Region "Tree View Functions"
    Private Sub LoadTreeView()
        Try
            ' With no current data instance the method returns before touching the tree.
            If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then Return
            ' Existing root nodes go through SharedReports.ClearNonSelectedNodes first. Whatever
            ' it keeps stays in place, and the program nodes are appended after them.
            SharedReports.ClearNonSelectedNodes(trvReport.Nodes)
            'Get the ProgramRows from the DataAccess Instance
            Dim ProgramList As New List(Of Guid)
        
            ' Every row of the Program table contributes its GUID, and
            ' TreeViewNode_Helpers.GetProgramNodes then builds one node per GUID.
            For Each CurrentProgramRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProgramRow In My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Rows
                ProgramList.Add(CurrentProgramRow.Program_GUID)
            Next

            Dim ProgramNodeCollection = TreeViewNode_Helpers.GetProgramNodes(ProgramList, My.Application.CurrentProtocolManagerDataInstance.DataSet, True)
            For Each CurrentProgramNode In ProgramNodeCollection
                trvReport.Nodes.Add(CurrentProgramNode)

            Next
            ' Selecting the first node gives the context-menu commands a SelectedNode to act on.
            ' On an empty data set nothing is selected.
            If trvReport.Nodes.Count > 0 Then trvReport.SelectedNode = trvReport.Nodes(0)
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub


#End Region


#Region "Tree View Event Handlers"
    ''' <summary>
    ''' Children are loaded just before a node opens, so the tree only holds rows the user has
    ''' actually reached.
    ''' </summary>
    Private Sub trvProgramsProjects_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles trvReport.BeforeExpand
        Try
            FillNodes(e.Node)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the child nodes of Node from the data set. A Program node gets the Project rows whose
    ''' Project_Program_GUID matches, and a Project node gets its protocols through the
    ''' MM_Project_Protocol link table. When recursive is True each newly added child is filled too,
    ''' but that nested call uses the default False, so the fill reaches at most two levels below
    ''' Node.
    ''' </summary>
    Private Sub FillNodes(ByVal Node As TreeNode, Optional ByVal recursive As Boolean = False)
        Dim ChildNodeCollection As List(Of ExtendedTreeNodes.DatabaseRowTreeNode)
        Dim ChildGUIDList As New List(Of Guid)
        Try
            'first clear all unset nodes under the expanded node
            SharedReports.ClearNonSelectedNodes(Node.Nodes)
            ' The cast throws if Node is not a DatabaseRowTreeNode. The exception is logged and no
            ' children are added.
            Select Case CType(Node, ExtendedTreeNodes.DatabaseRowTreeNode).TableName
                Case "Program"

                    ChildGUIDList = RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.Project, "Project_Program_GUID", CType(Node, ExtendedTreeNodes.DatabaseRowTreeNode).PrimaryKeyGUID, "Project_GUID")

                    ChildNodeCollection = TreeViewNode_Helpers.GetProjectNodes(ChildGUIDList, My.Application.CurrentProtocolManagerDataInstance.DataSet, True)

                Case "Project"
                    ChildGUIDList = RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Project_Protocol, "MM_Project_GUID", CType(Node, ExtendedTreeNodes.DatabaseRowTreeNode).PrimaryKeyGUID, "MM_Protocol_GUID")

                    ChildNodeCollection = TreeViewNode_Helpers.GetProtocolNodes(ChildGUIDList, TreeViewNode_Helpers.ProtocolMethodType.Both, My.Application.CurrentProtocolManagerDataInstance.DataSet, True)

                Case "Protocol"
                    Exit Select
            End Select
            ' Protocol nodes, and any table name not listed above, leave the collection Nothing,
            ' so they never get child nodes here.
            If ChildNodeCollection Is Nothing Then Exit Sub
            ' Drops every candidate whose GUID matches a child already under Node, so expanding
            ' again does not duplicate nodes that ClearNonSelectedNodes kept. The inner loop runs
            ' backwards so RemoveAt does not shift entries not yet checked. For candidates [A, B,
            ' C] with B present, i runs 2, 1, 0, removes index 1 and leaves [A, C].
            For Each CurrentChildNode As ExtendedTreeNodes.DatabaseRowTreeNode In Node.Nodes
                Dim i As Integer = ChildNodeCollection.Count
                While i > 0
                    i -= 1
                    If CurrentChildNode.PrimaryKeyGUID = ChildNodeCollection(i).PrimaryKeyGUID Then ChildNodeCollection.RemoveAt(i)
                End While
            Next
            'For each of the remaining nodes, add them to the treenode 
            For Each newnode In ChildNodeCollection
                Node.Nodes.Add(newnode)
                ' Only nodes added by this call are filled further. Children that were already
                ' present are not revisited.
                If recursive Then FillNodes(newnode)
            Next
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' A right-click first makes the clicked node the selected one. The properties and
    ''' recursive-select commands read trvReport.SelectedNode, so they then act on the node under
    ''' the pointer. Other buttons, and clicks on empty space, do nothing.
    ''' </summary>
    Private Sub trvReport_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trvReport.MouseDown
        Try
            If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub
            'check whether the user clicked on a treeview node
            If trvReport.GetNodeAt(e.X, e.Y) Is Nothing Then Exit Sub

            'Click on the Treeview node - otherwise return
            trvReport.SelectedNode = trvReport.GetNodeAt(e.X, e.Y)
            ' Lets the pending selection change be processed before the menu is configured and
            ' shown.
            Application.DoEvents()
            'Get the node the user selected and set the context menu to display 
            'only those choices that make sense based on the node type
            SetVisibleContextMenuItems(CType(trvReport.SelectedNode, ExtendedTreeNodes.DatabaseRowTreeNode).TableName)

            ' The menu opens at the click position, given in tree coordinates.
            ctmProgramProject_Manager.Show(trvReport, New Point(e.X, e.Y))

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows exactly one properties command, the one matching the node's table. "SampleAttribute"
    ''' hides all five. A table name not listed leaves the items as the previous right-click set
    ''' them.
    ''' </summary>
    Private Sub SetVisibleContextMenuItems(ByVal TableName As String)
        Try


            Select Case TableName
                Case "Program"
                    cmiProgram_Properties.Visible = True
                    cmiProject_Properties.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False
                Case "Project"
                    cmiProgram_Properties.Visible = False
                    cmiProject_Properties.Visible = True
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False
                Case "Protocol"
                    cmiProgram_Properties.Visible = False
                    cmiProject_Properties.Visible = False
                    cmiProtocol_Properties.Visible = True
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False
                Case "Method"
                    cmiProgram_Properties.Visible = False
                    cmiProject_Properties.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = True
                    cmiMethodAttribute_Properties.Visible = False
                Case "MethodAttribute"
                    cmiProgram_Properties.Visible = False
                    cmiProject_Properties.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = True
                Case "SampleAttribute"
                    cmiProgram_Properties.Visible = False
                    cmiProject_Properties.Visible = False
                    cmiProtocol_Properties.Visible = False
                    cmiMethod_Properties.Visible = False
                    cmiMethodAttribute_Properties.Visible = False
            End Select
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    'Report functions 

    Private Sub mnbProgram_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProgram_Properties.Activate
        ' Each properties command hands the tree to SharedReports, whose SelectedNode was set by
        ' the right-click. Exceptions are logged, so a menu click never propagates an error.
        Try
            SharedReports.showProgramProperties(trvReport)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbProject_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProject_Properties.Activate
        Try
            SharedReports.showProjectProperties(trvReport)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub mnbProtocol_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiProtocol_Properties.Activate
        Try
            SharedReports.showProtocolProperties(trvReport)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
   

    Private Sub mnbMethod_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethod_Properties.Activate
        Try
            SharedReports.showMethodProperties(trvReport)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbMethodAttribute_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmiMethodAttribute_Properties.Activate
        Try
            SharedReports.showMethodAttributeProperties(trvReport)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub


    ''' <summary>
    ''' Does nothing when no node is selected. Because FillNodes with recursive True reaches two
    ''' levels down, selecting a program loads its projects and their protocols before
    ''' SharedReports.SelectNodes runs.
    ''' </summary>
    Private Sub RecursiveSelect_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecursiveSelect.Activate
        Try
            If trvReport.SelectedNode Is Nothing Then Exit Sub
            'First fill the Treenode so that all grandchildren are loaded and the recursive select doesn't crash
            FillNodes(trvReport.SelectedNode, True)
            'Then call the standard Recursive select node 
            SharedReports.SelectNodes(trvReport.SelectedNode)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)

        End Try
    End Sub

    Private Sub mbiRecursiveDeselect_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiRecursiveDeselect.Activate
        Try
            ' Unlike the recursive select, no children are loaded first, so only nodes already in
            ' the tree can be affected.
            If trvReport.SelectedNode Is Nothing Then Exit Sub
            SharedReports.DeSelectNodes(trvReport.SelectedNode)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try


    End Sub

#End Region

#Region "Report Generation Functions"

    ''' <summary>
    ''' Builds the report in two passes. First writenodes fills RichTextBox1 from the checked nodes.
    ''' Then the RTF is copied into a StringBuilder and edited as text to add margins and footers.
    ''' Exceptions here are shown to the user in a message box instead of being logged.
    ''' </summary>
    Private Sub mbiGenerate_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiGenerate.Activate
        Try
            'This report prints a full or brief description, full or brief objective
            's, and provides a list of methods followed in the given protocol, and any descriptive information about the methods

            Dim totalchars As Integer
            Dim index As Integer
            Dim currentformatting As SharedReports.Formatting
            ' Resetting _lastcase stops the previous report's last node from putting a separator
            ' before the first protocol.
            _lastcase = ""
            ' totalchars is a fixed extra distance added to each search start point after a footer
            ' is inserted.
            totalchars = 10

            ' One Formatting instance, built from the box's font, is passed ByRef through
            ' writenodes and WriteNode, so every node shares it.
            currentformatting = New SharedReports.Formatting(RichTextBox1.Font)
            ' The emptiness check further down relies on the box starting empty here.
            RichTextBox1.Text = ""
            For Each CurrentNode As TreeNode In trvReport.Nodes
                writenodes(CurrentNode, currentformatting)
            Next
            Dim TextAndFooter = New System.Text.StringBuilder

            TextAndFooter.Append(RichTextBox1.Rtf)
            ' The margin control words are in twips (1440 per inch). They give 1-inch left, right
            ' and top margins and a half-inch bottom margin. They are inserted one character past
            ' the first "}}" in the RTF, which places them after the first closed nested header
            ' group and ahead of the body text.
            TextAndFooter.Insert(TextAndFooter.ToString.IndexOf("}}") + 3, "\margl1440\margr1440\margt1440\margb720")
            Dim totalprograms As Integer = 0

            ' totalprograms is the "m" in "Program (n of m)". With three programs where only the
            ' first and third are checked, it is 2, and the third program is labelled "Program (2
            ' of 2)".
            For Each Progr As TreeNode In trvReport.Nodes
                If Progr.Checked Then
                    totalprograms += 1
                End If
            Next
            Dim currentprogram As Integer = 0

            Dim endofcurrentline As Integer = 0
            ' Walks the tree in the same parent-before-children order that writenodes used. Each
            ' forward search from endofcurrentline therefore finds the heading of the node being
            ' handled, not an earlier one.
            For Each Progr As TreeNode In trvReport.Nodes
                Dim totalprojects As Integer = 0
                Dim currentproject As Integer = 0
                ' totalprojects counts checked projects under this program only, and
                ' currentproject restarts at 0 for every program.
                For Each Proj As TreeNode In Progr.Nodes

                    If Proj.Checked Then
                        totalprojects += 1
                    End If
                Next
                If Progr.Checked Then
                    currentprogram += 1
                    'if the program is checked, then write the program stuff
                    index = TextAndFooter.ToString.IndexOf("PELTALIN PROGRAM:" & vbCrLf & "\par", endofcurrentline)
                    ' The footer group goes immediately before the heading. \footerr defines the
                    ' right-page footer, \tx7500 sets the tab stop for the page text, and the PAGE
                    ' and SECTIONPAGES fields show the page number and the page count of the
                    ' current section. The count argument of 1 inserts a single copy.
                    TextAndFooter.Insert(index, "{\footerr\pard\tx7500\b0\fs16 Program (" _
                             & currentprogram _
                             & " of " _
                             & totalprograms _
                             & "):   " _
                             & SharedReports.RtfEscape(Progr.Text) _
                             & "\tab PAGE: " _
                             & "{\field{\*\fldinst { PAGE }}{\fldrslt {1}}}\sectd " _
                             & " { of } " _
                             & "{\field{\*\fldinst { SECTIONPAGES }}{\fldrslt {1}}}" _
                             & " \par" _
                             & "}", 1)
                    ' From the second program on, "\pgnrestart\sect" is inserted at the same index
                    ' and so lands before the footer. \sect ends the previous section, so this
                    ' footer begins a new one, and \pgnrestart is the RTF control word for
                    ' restarting page numbers. Advancing index keeps it at the footer's start.
                    If currentprogram <> 1 Then
                        TextAndFooter.Insert(index, "\pgnrestart\sect", 1)
                        index += "\pgnrestart\sect".Length
                    End If
                    ' This is the lower bound for the next marker search: the footer length plus
                    ' totalchars past the insert point. For example, index 500 with a
                    ' 180-character footer gives 690. When "\pgnrestart\sect" was also inserted,
                    ' index has already been moved past its 16 characters.
                    endofcurrentline = index + totalchars + ("{\footerr\pard\tx7500\b0\fs16 Program (" _
                                               & currentprogram _
                                               & " of " _
                                               & totalprograms _
                                               & "):   " _
                                               & SharedReports.RtfEscape(Progr.Text) _
                                               & "\tab PAGE: " _
                                               & "{\field{\*\fldinst { PAGE }}{\fldrslt {1}}}\sectd " _
                                               & " { of } " _
                                               & "{\field{\*\fldinst { SECTIONPAGES }}{\fldrslt {1}}}" _
                                               & " \par" _
                                               & "}").Length
                End If
                'Whether the program is checked or not the projects under the program might be. 
                'Write all of the projects anyway

                For Each Proj As TreeNode In Progr.Nodes

                    ' The project footer repeats the program line with its page shown as "N/A".
                    ' The live page fields go on the project line instead.
                    If Proj.Checked Then
                        currentproject += 1
                        'if the project is checked, then write the project stuff
                        index = TextAndFooter.ToString.IndexOf("PELTALIN PROJECT:" & vbCrLf & "\par", endofcurrentline)
                        TextAndFooter.Insert(index, "{\footerr\pard\tx7500\b0\fs16 Program (" _
                                                 & currentprogram _
                                                 & " of " _
                                                 & totalprograms _
                                                 & "):   " _
                                                 & SharedReports.RtfEscape(Progr.Text) _
                                                 & "\tab PAGE: " _
                                                 & "N/A" _
                                                 & " \par Project (" _
                                                 & currentproject _
                                                 & " of " _
                                                 & totalprojects _
                                                 & "):  " _
                                                 & SharedReports.RtfEscape(Proj.Text) _
                                                 & "\tab PAGE: " _
                                                 & "{\field{\*\fldinst { PAGE }}{\fldrslt {1}}}\sectd " _
                                                 & " { of } " _
                                                 & "{\field{\*\fldinst { SECTIONPAGES }}{\fldrslt {1}}}" _
                                                 & " \par" _
                                                 & "}", 1)
                        ' The section break is skipped only for the first checked project while no
                        ' program has been counted. Once any program is checked, currentprogram is
                        ' at least 1, so every project footer after that gets its own section.
                        If currentproject <> 1 Or currentprogram <> 0 Then
                            TextAndFooter.Insert(index, "\pgnrestart\sect", 1)
                            index += "\pgnrestart\sect".Length
                        End If
                        ' Moves the search start past the project footer, in the same way as for
                        ' programs.
                        endofcurrentline = index + totalchars + ("{\footerr\pard\tx7500\b0\fs16 Program (" _
                                                   & currentprogram _
                                                   & " of " _
                                                   & totalprograms _
                                                   & "):   " _
                                                   & SharedReports.RtfEscape(Progr.Text) _
                                                   & "\tab PAGE: " _
                                                   & "N/A" _
                                                   & " \par Project (" _
                                                   & currentproject _
                                                   & " of " _
                                                   & totalprojects _
                                                   & "):  " _
                                                   & SharedReports.RtfEscape(Proj.Text) _
                                                   & "\tab PAGE: " _
                                                   & "{\field{\*\fldinst { PAGE }}{\fldrslt {1}}}\sectd " _
                                                   & " { of } " _
                                                   & "{\field{\*\fldinst { SECTIONPAGES }}{\fldrslt {1}}}" _
                                                   & " \par" _
                                                   & "}").Length
                    End If

                    ' protocolnum counts the checked protocols under this project. One footer
                    ' labelled "Protocols (n)" covers all of them and is placed at the first
                    ' protocol heading after the search point. Protocols under an unchecked
                    ' project still get this footer.
                    Dim protocolnum As Integer = 0
                    For Each Protocol As TreeNode In Proj.Nodes
                        If Protocol.Checked Then
                            protocolnum += 1
                        End If
                    Next
                    If protocolnum > 0 Then
                        ' "\fs24\b\ul" must match the size and style the RichTextBox emits for the
                        ' protocol heading written in WriteNode.
                        index = TextAndFooter.ToString.IndexOf("\fs24\b\ul PELTALIN PROTOCOL", endofcurrentline)
                        TextAndFooter.Insert(index, "{\footerr\pard\tx7500\b0\fs16 Program (" _
                                             & currentprogram _
                                             & " of " _
                                             & totalprograms _
                                             & "):   " _
                                             & SharedReports.RtfEscape(Progr.Text) _
                                             & "\tab PAGE: " _
                                             & "N/A" _
                                             & " \par Project (" _
                                             & currentproject _
                                             & " of " _
                                             & totalprojects _
                                             & "):  " _
                                             & SharedReports.RtfEscape(Proj.Text) _
                                             & "\tab PAGE: " _
                                             & "N/A" _
                                             & " \par Protocols (" _
                                             & protocolnum _
                                             & ")" _
                                             & "\tab PAGE: " _
                                             & "{\field{\*\fldinst { PAGE }}{\fldrslt {1}}}\sectd " _
                                             & " { of } " _
                                             & "{\field{\*\fldinst { SECTIONPAGES }}{\fldrslt {1}}}" _
                                             & " \par" _
                                             & "}", 1)
                        ' The break is skipped only while no program has been counted and this
                        ' program has no checked project counted yet. Otherwise the protocol group
                        ' starts its own section.
                        If currentproject <> 0 Or currentprogram <> 0 Then
                            TextAndFooter.Insert(index, "\pgnrestart\sect", 1)
                            index += "\pgnrestart\sect".Length
                        End If
                        endofcurrentline = index + totalchars + ("{\footerr\pard\tx7500\b0\fs16 Program (" _
                                                   & currentprogram _
                                                   & " of " _
                                                   & totalprograms _
                                                   & "):   " _
                                                   & SharedReports.RtfEscape(Progr.Text) _
                                                   & "\tab PAGE: " _
                                                   & "N/A" _
                                                   & " \par Project (" _
                                                   & currentproject _
                                                   & " of " _
                                                   & totalprojects _
                                                   & "):  " _
                                                   & SharedReports.RtfEscape(Proj.Text) _
                                                   & "\tab PAGE: " _
                                                   & "N/A" _
                                                   & " \par Protocols (" _
                                                   & protocolnum _
                                                   & ")" _
                                                   & "\tab PAGE: " _
                                                   & "{\field{\*\fldinst { PAGE }}{\fldrslt {1}}}\sectd " _
                                                   & " { of } " _
                                                   & "{\field{\*\fldinst { SECTIONPAGES }}{\fldrslt {1}}}" _
                                                   & " \par" _
                                                   & "}").Length
                    End If

                Next
               
            Next
            ' This check runs after the RTF edits. When nothing is checked, nothing was written
            ' and no footer search ran, so the message is shown and no file is written.
            If RichTextBox1.Text.Length = 0 Then
                MsgBox("You must select at least one program, project, or protocol to continue", MsgBoxStyle.OkOnly, "Nothing Selected")
                Exit Sub
            End If

            Dim SaveReportDialog As New SaveFileDialog
            ' AddExtension with DefaultExt appends .rtf when the user types a name without an
            ' extension. Cancelling the dialog saves nothing.
            SaveReportDialog.AddExtension = True
            SaveReportDialog.DefaultExt = ".rtf"

            If SaveReportDialog.ShowDialog() = DialogResult.OK Then
                ' The edited string, with its margins and footers, is what gets saved, not
                ' RichTextBox1's own RTF.
                SharedReports.SaveTextToFile(TextAndFooter.ToString, SaveReportDialog.FileName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Visits nodes depth-first, parent before children. It writes each checked node and descends
    ''' into every child whether or not the parent is checked, so a checked project under an
    ''' unchecked program is still written. Only nodes already loaded into the tree are visited, and
    ''' the footer pass relies on this order.
    ''' </summary>
    Private Sub writenodes(ByVal CurrentNode As TreeNode, ByRef currentFormatting As SharedReports.Formatting)
        Try
            If CurrentNode.Checked Then
                ' A node that is not a DatabaseRowTreeNode makes the cast throw. The exception is
                ' logged, and the rest of that node's subtree is skipped.
                WriteNode(RichTextBox1, currentFormatting, CType(CurrentNode, ExtendedTreeNodes.DatabaseRowTreeNode))
            End If

            For Each childnode As TreeNode In CurrentNode.Nodes
                writenodes(childnode, currentFormatting)
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub
    
    ''' <summary>
    ''' Maps the objective radio buttons to a length setting. With neither Brief nor Complete
    ''' checked it returns None.
    ''' </summary>
    Private Function ObjectiveLengthVar() As SharedReports.Formatting.LengthVar
        Try
            If radObjectiveBrief.Checked Then
                Return SharedReports.Formatting.LengthVar.Brief

            ElseIf radObjectiveComplete.Checked Then
                Return SharedReports.Formatting.LengthVar.Complete

            Else
                Return SharedReports.Formatting.LengthVar.None
            End If


        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try

    End Function
    ''' <summary>
    ''' Same mapping as the objective setting, but read from the description radio buttons.
    ''' </summary>
    Private Function DescriptionLengthVar() As SharedReports.Formatting.LengthVar
        Try
            If radDescriptionBrief.Checked Then
                Return SharedReports.Formatting.LengthVar.Brief

            ElseIf radDescriptionComplete.Checked Then
                Return SharedReports.Formatting.LengthVar.Complete

            Else
                Return SharedReports.Formatting.LengthVar.None
            End If


        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try

    End Function

    ''' <summary>
    ''' Appends one node's section to RTB: a heading, the name and contact, then the description and
    ''' objective, the version history and the method list, depending on the radio buttons. Rows are
    ''' looked up by the node's PrimaryKeyGUID. A missing row gives Nothing, and the exception that
    ''' follows is logged, leaving that node's output partly written.
    ''' </summary>
    Private Sub WriteNode(ByVal RTB As RichTextBox, ByRef currentFormatting As SharedReports.Formatting, ByVal currentNode As ExtendedTreeNodes.DatabaseRowTreeNode)
        Try
            Select Case currentNode.TableName
                Case "Program"
                    _lastcase = "Program"
                    Dim currentProgramRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProgramRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.FindByProgram_GUID(currentNode.PrimaryKeyGUID)

                    ' The footer pass searches the RTF for this heading text and line break, so
                    ' changing the wording or its formatting breaks footer placement.
                    currentFormatting.Print16("PELTALIN PROGRAM:" & vbCrLf, "", RTB)
                    currentFormatting.Print16(vbCrLf & "Program Name:", currentProgramRow.Program_Name & vbCrLf, RTB)
                    currentFormatting.PrintContact(currentProgramRow.Program_Contact_GUID, RTB)
                    ' A null column is passed as Nothing rather than read, because reading a null
                    ' column of a typed DataSet row throws.
                    If Not currentProgramRow.IsProgram_DescriptionNull Then
                        currentFormatting.PrintDescriptiveText(vbCrLf & "Description", currentProgramRow.Program_Description & vbCrLf, Me.DescriptionLengthVar, RTB)
                    Else
                        currentFormatting.PrintDescriptiveText(vbCrLf & "Description", Nothing, Me.DescriptionLengthVar, RTB)
                    End If
                    If Not currentProgramRow.IsProgram_ObjectiveNull Then
                        currentFormatting.PrintDescriptiveText(vbCrLf & "Objective", currentProgramRow.Program_Objective & vbCrLf, Me.ObjectiveLengthVar, RTB)
                    Else
                        currentFormatting.PrintDescriptiveText(vbCrLf & "Objective", Nothing, Me.ObjectiveLengthVar, RTB)
                    End If
                Case "Project"
                    _lastcase = "Project"
                    'The current node is a project, so write the project level information
                    Dim currentProjectRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProjectRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Project.FindByProject_GUID(currentNode.PrimaryKeyGUID)

                    ' The footer pass also searches for this heading, so it must keep this exact
                    ' wording.
                    currentFormatting.Print14("PELTALIN PROJECT:" & vbCrLf, "", RTB)
                    currentFormatting.Print14(vbCrLf & "Project Name", currentProjectRow.Project_Name & vbCrLf, RTB)
                    currentFormatting.PrintContact(currentProjectRow.Project_Contact_GUID, RTB)
                    If Not currentProjectRow.IsProject_DescriptionNull Then
                        currentFormatting.PrintDescriptiveText(vbCrLf & "Description", currentProjectRow.Project_Description & vbCrLf, Me.DescriptionLengthVar, RTB)
                    Else
                        currentFormatting.PrintDescriptiveText(vbCrLf & "Description", Nothing, Me.DescriptionLengthVar, RTB)
                    End If
                    If Not currentProjectRow.IsProject_ObjectiveNull Then
                        currentFormatting.PrintDescriptiveText(vbCrLf & "Objective", currentProjectRow.Project_Objective & vbCrLf, Me.ObjectiveLengthVar, RTB)
                    Else
                        currentFormatting.PrintDescriptiveText(vbCrLf & "Objective", Nothing, Me.ObjectiveLengthVar, RTB)
                    End If

                Case "Protocol"

                    ' A separator goes only between two protocols written one after another. A
                    ' program or project heading in between changes _lastcase, so the first
                    ' protocol under a project gets no separator.
                    If _lastcase = "Protocol" Then currentFormatting.PrintUnderline(RTB)
                    _lastcase = "Protocol"

                    'The current node is a protocol, so write the protocol level information
                    Dim currentProtocolRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProtocolRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(currentNode.PrimaryKeyGUID)
                    currentFormatting.Print12Underlined("PELTALIN PROTOCOL:" & vbCrLf, "", RTB)
                    currentFormatting.Print12Underlined(vbCrLf & "Protocol Name", currentProtocolRow.Protocol_Name & vbCrLf, RTB)
                    currentFormatting.PrintContact(currentProtocolRow.Protocol_Contact_GUID, RTB)
                    If Not currentProtocolRow.IsProtocol_DescriptionNull Then
                        currentFormatting.PrintDescriptiveText(vbCrLf & "Description", currentProtocolRow.Protocol_Description & vbCrLf & vbCrLf, Me.DescriptionLengthVar, RTB)
                    Else
                        currentFormatting.PrintDescriptiveText(vbCrLf & "Description", Nothing, Me.DescriptionLengthVar, RTB)
                    End If

                    'Need to write all of the version history
                    If radVersionHistoryYes.Checked Then
                        ' Holds only the version rows of this protocol, oldest first by timestamp.
                        ' DataViewRowState.CurrentRows leaves out deleted rows.
                        Dim currentHistory As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion, Utilities.DataViewTools.GetFilterStringByGuid("ProtocolVersion_Protocol_GUID", currentProtocolRow.Protocol_GUID), "ProtocolVersion_Timestamp ASC", DataViewRowState.CurrentRows)
                        currentFormatting.PrintHeader("Version History" & vbCrLf, RichTextBox1)

                        For Each CurrentVersion As DataRowView In currentHistory
                            Dim currentVersionRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProtocolVersionRow = CurrentVersion.Row
                            If Not currentVersionRow.IsProtocolVersion_TimeStampNull Then
                                ' The timestamp is printed as the long date followed by the long
                                ' time, both in the current culture's format.
                                currentFormatting.PrintContact("Time Stamp", currentVersionRow.ProtocolVersion_TimeStamp.ToLongDateString & " " & currentVersionRow.ProtocolVersion_TimeStamp.ToLongTimeString & vbCrLf, RichTextBox1)
                            Else
                                currentFormatting.PrintContact("Time Stamp", Nothing, RichTextBox1)
                            End If
                            If Not currentVersionRow.IsProtocolVersion_DescriptionNull Then
                                currentFormatting.PrintContact("Description", currentVersionRow.ProtocolVersion_Description & vbCrLf, RichTextBox1)
                            Else
                                currentFormatting.PrintContact("Description", Nothing, RichTextBox1)
                            End If
                        Next
                        ' A blank indented line closes the version-history block before the method
                        ' list.
                        currentFormatting.printIndentedText(vbCrLf, RichTextBox1)
                    End If

                    currentFormatting.PrintHeader("Methods" & vbCrLf, RichTextBox1)
                    ' Method names are reached through the protocol's MM_Protocol_Method child
                    ' rows, each linked to its MethodRow. They are listed in the order of those
                    ' child rows.
                    For Each CurrentMM As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MM_Protocol_MethodRow In currentProtocolRow.GetMM_Protocol_MethodRows
                        Dim currentMethod As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodRow = CurrentMM.MethodRow

                        currentFormatting.printIndentedText(currentMethod.Method_Name & vbCrLf, RichTextBox1)
                    Next

                   
                ' Method and MethodAttribute nodes write nothing except the trailing line break. A
                ' Method node still updates _lastcase, so a protocol right after it gets no
                ' separator.
                Case "Method"
                    _lastcase = "Method"
                Case "MethodAttribute"

            End Select
          
            ' Every node, whatever its type, ends with a blank line.
            RTB.AppendText(vbCrLf)

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

   
#End Region

    Private Sub btnGenerateReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGenerateReport.Click
        ' The button runs exactly the same generation as the Generate menu command.
        mbiGenerate_Activate(sender, e)
    End Sub
End Class
End Namespace
