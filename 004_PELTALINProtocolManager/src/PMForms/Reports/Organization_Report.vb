Imports PELTALIN.ProtocolManager.PMUtils
Imports System.ComponentModel
Imports PELTALIN.Utilities.ExtendedTreeNodes
Imports System.Text
Imports System.IO


Namespace PMForms.Reports
Public Class Organization_Report

    Private Sub ProgramProjectProtocol_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            FillReport()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormLoad(ex, False)
        End Try
    End Sub


    'this procedure is called by the load function.
    Public Function FillReport() As Boolean
        Try
            ' The tree is hidden while nodes are added, and the Finally block shows it again even
            ' if loading fails.
            Me.trvReport.Visible = False

            LoadTreeView()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        Finally
            Me.trvReport.Visible = True
        End Try
    End Function

    'Populate the Programs/Projects/Protocols/Methods treeview
    Private Sub LoadTreeView()
        Try
            'return if the current database instance does not exist (e.g. protocol manager is started without a database)
            If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then Return

            'Clear all of the non-selected nodes. this will free up resources.
            SharedReports.ClearNonSelectedNodes(trvReport.Nodes)

            'create the list of organizations
            Dim OrganizationList As New List(Of Guid)
            ' Every organization in the data set is listed, not only those linked to methods.
            For Each OrgRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.OrganizationRow In My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.Rows
                OrganizationList.Add(OrgRow.Organization_GUID)
            Next

            'Get the list of Organizations 
            For Each Node As DatabaseRowTreeNode In PMUtils.TreeView.TreeViewNode_Helpers.GetOrganizationNodes(OrganizationList, My.Application.CurrentProtocolManagerDataInstance.DataSet, False)
                trvReport.Nodes.Add(Node)
            Next

            ' Selecting the first node gives the recursive select and deselect items a target
            ' before the user clicks.
            If trvReport.Nodes.Count > 0 Then trvReport.SelectedNode = trvReport.Nodes.Item(0)

        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Private Sub trvProgramsProjects_BeforeExpand(ByVal sender As Object, ByVal e As TreeViewCancelEventArgs) Handles trvReport.BeforeExpand
        Try
            FillNodes(e.Node, False)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub FillNodes(ByVal Node As TreeNode, Optional ByVal recursive As Boolean = False)
        Try
            'A list of nodes to be added at the current level
            Dim NodeList As List(Of DatabaseRowTreeNode)

            'clear all of the non-selected nodes underneath.
            SharedReports.ClearNonSelectedNodes(Node.Nodes)

            Select Case CType(Node, DatabaseRowTreeNode).TableName
                Case "Program"
                Case "Project"
                Case "Protocol"
                Case "Method"
                Case "Organization"
            End Select

            If NodeList Is Nothing Then Exit Sub

            'compare each node already in the treeview to the list of nodes to be added.
            'if the item is already in the treeview, remove it from the list of those to be added
            For Each PresentNode As DatabaseRowTreeNode In Node.Nodes
                'only if it exists, remove the node at the level from the current nodes.
                Dim Counter As Integer = NodeList.Count
                While Counter > 0
                    Counter -= 1
                    ' Walks the list from the end so RemoveAt never shifts entries not yet
                    ' compared.
                    If PresentNode.PrimaryKeyGUID = NodeList.Item(Counter).PrimaryKeyGUID Then NodeList.RemoveAt(Counter)
                End While

            Next

            'Check the status of the newly added nodes and add children if the form is supposed to be recursive
            For Each NewNodes As DatabaseRowTreeNode In NodeList
                Node.Nodes.Add(NewNodes)
                If recursive = True Then
                    FillNodes(NewNodes, True)
                End If
            Next
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub SetVisibleContextMenuItems(ByVal TableName As String)
        Try
            cmiProgram_Properties.Visible = False
            cmiProject_Properties.Visible = False
            cmiProtocol_Properties.Visible = False
            cmiMethod_Properties.Visible = False
            cmiMethodAttribute_Properties.Visible = False
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub


    Private Sub trvReport_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trvReport.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                If trvReport.GetNodeAt(e.X, e.Y) Is Nothing Then
                Else
                    trvReport.SelectedNode = trvReport.GetNodeAt(e.X, e.Y)
                    ' Lets the tree repaint the new selection before the context menu opens over
                    ' it.
                    Application.DoEvents()

                    ' Every node in this tree is expected to be a DatabaseRowTreeNode; any other
                    ' node type makes the cast fail.
                    SetVisibleContextMenuItems(CType(trvReport.SelectedNode, DatabaseRowTreeNode).TableName)
                    ctmProgramProject_Manager.Show(Me.trvReport, New Drawing.Point(e.X, e.Y))
                End If
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub RecursiveSelect_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecursiveSelect.Activate
        Try
            If trvReport.SelectedNode IsNot Nothing Then
                FillNodes(trvReport.SelectedNode, True)
                SharedReports.SelectNodes(trvReport.SelectedNode)
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mbiRecursiveDeselect_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiRecursiveDeselect.Activate
        Try
            If trvReport.SelectedNode IsNot Nothing Then
                SharedReports.DeSelectNodes(trvReport.SelectedNode)
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mbiGenerate_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mbiGenerate.Activate
        Try
            Dim footerLengthOffset As Integer = 30

            'get the current form state
            Dim TmpFormatting As New SharedReports.Formatting(RichTextBox1.Font)
            Dim SB As New StringBuilder

            Using PB As New Utilities.ProgressBar
                PB.Show()

                'set the initial text to nothing
                RichTextBox1.Text = ""
                ' Layout is suspended while many appends are made to the hidden box, then resumed
                ' before its RTF is read.
                RichTextBox1.SuspendLayout()

                'take the text and output it to the screen
                For Each RootNode As TreeNode In trvReport.Nodes
                    writenodes(RootNode, TmpFormatting)
                Next
                RichTextBox1.ResumeLayout()

                'set the string builder to be the code
                SB.Append(RichTextBox1.Rtf)

                'insert code to make the margins on the report smaller than the rich text box
                SB.Insert(SB.ToString.IndexOf("}}") + 3, "\margl1440\margr1440\margt1440\margb720")

                'add a footer to the code indicating the current organizations
                Dim currentPosition As Integer = 0
                Dim tmpTotalPrograms As Integer = 0

                'count the checked organizations
                For Each RootNode As TreeNode In trvReport.Nodes
                    If RootNode.Checked Then
                        tmpTotalPrograms += 1
                    End If
                Next
                ' Footers number only checked root nodes, e.g. the second of three checked
                ' organizations shows "(2 of 3)".
                Dim tmpCurrentPrograms As Integer = 0
                currentPosition = 0

                For Each RootNode As TreeNode In trvReport.Nodes
                    If RootNode.Checked Then
                        tmpCurrentPrograms += 1
                        Dim InsertText As String
                        ' Relies on PrintHeader writing each organization title as "\fs24\b
                        ' Organization". Each checked root node must yield exactly one such
                        ' header, in tree order, or footers attach to the wrong section. If none
                        ' is found, the index is -1 and Insert throws.
                        Dim CurrentPos As Integer = SB.ToString.IndexOf("\fs24\b Organization", currentPosition)

                        'insert the title text before the node information
                        InsertText = "{\footerr\pard\tx7500\b0\fs16 Organization (" & tmpCurrentPrograms & " of " & tmpTotalPrograms & "):   " & SharedReports.RtfEscape(RootNode.Text) & "\tab PAGE: {\field{\*\fldinst { PAGE }}{\fldrslt {1}}}\sectd  { of } {\field{\*\fldinst { SECTIONPAGES }}{\fldrslt {1}}} \par}"
                        ' The footer goes in front of the organization header so it opens that
                        ' organization's section.
                        SB.Insert(CurrentPos, InsertText, 1)

                        'Add the section and page information if needed
                        If Not tmpCurrentPrograms = 1 Then
                            ' Inserted at the same position after the footer, so the section break
                            ' ends up before the footer. The footer then belongs to the new
                            ' section, and PAGE and SECTIONPAGES count pages per organization.
                            SB.Insert(CurrentPos, "\pgnrestart\sect", 1)
                        End If

                        ' Move the search start past this organization's header so the next
                        ' IndexOf finds the next one. Without a section break, CurrentPos plus
                        ' InsertText.Length lands on the start of "\fs24\b Organization", and adding
                        ' 30 skips into it. With the 16-character "\pgnrestart\sect" also
                        ' inserted, it still lands 14 characters into the 21-character header.
                        currentPosition = CurrentPos + footerLengthOffset + InsertText.Length
                    End If
                Next
            End Using

            ' Text stays empty only when no node was checked, so nothing is saved.
            If RichTextBox1.Text.Length = 0 Then
                MsgBox("You must select at least one organization to continue", MsgBoxStyle.OkOnly, "Nothing Selected")
                Exit Sub
            End If


            'save the code to a file
            Dim SaveFile As New SaveFileDialog
            SaveFile.AddExtension = True
            SaveFile.DefaultExt = ".rtf"
            SaveFile.ShowDialog()
            SharedReports.SaveTextToFile(SB.ToString, SaveFile.FileName)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub writenodes(ByVal CurrentNode As TreeNode, ByRef currentFormatting As SharedReports.Formatting)
        Try
            If CurrentNode.Checked Then
                WriteNode(Me.RichTextBox1, currentFormatting, CurrentNode)
            End If

            'go through the checked nodes and recurse down if the child nodes are checked
            For Each SubNode As TreeNode In CurrentNode.Nodes
                ' Recurses into children even when the parent is unchecked, so a checked child
                ' under an unchecked parent is still written.
                writenodes(SubNode, currentFormatting)
            Next
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Private Function DescriptionLengthVar() As SharedReports.Formatting.LengthVar
        Try
            If radDescriptionBrief.Checked Then
                Return SharedReports.Formatting.LengthVar.Brief
            ElseIf radDescriptionComplete.Checked Then
                Return SharedReports.Formatting.LengthVar.Complete
            Else
                ' Falls back to None when neither Brief nor Complete is checked.
                Return SharedReports.Formatting.LengthVar.None
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Only Organization rows produce report text, and any other table name falls through to the
    ''' blank line. The organization must have a group row, because its fields are read without a
    ''' check.
    ''' </summary>
    Private Sub WriteNode(ByVal RTB As RichTextBox, ByRef currentFormatting As SharedReports.Formatting, ByVal currentNode As DatabaseRowTreeNode)
        Try

            'Add the print out for the parameter based upon the class type. 
            Select Case currentNode.TableName
                Case "Organization"
                    'print out the organization table
                    Dim O As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.OrganizationRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.FindByOrganization_GUID(currentNode.PrimaryKeyGUID)

                    currentFormatting.PrintHeader("Organization" & ControlChars.NewLine, RTB)

                    'Output the Organization Information
                    If Not O.IsOrganization_NameNull Then
                        currentFormatting.PrintMethodAttribute("Name", O.Organization_Name, RTB)
                    Else
                        ' A null field is still printed with its label so every organization shows
                        ' the same set of rows.
                        currentFormatting.PrintMethodAttribute("Name", Nothing, RTB)
                    End If
                    If Not O.IsOrganization_DescriptionNull Then
                        currentFormatting.PrintMethodAttribute("Description", O.Organization_Description, RTB)
                    Else
                        currentFormatting.PrintMethodAttribute("Description", Nothing, RTB)
                    End If

                    'Output the Group Information
                    currentFormatting.PrintHeader("Group" & ControlChars.NewLine, RTB)
                    If Not O.OrganizationGroupRow.IsOrganizationGroup_NameNull Then
                        currentFormatting.PrintMethodAttribute("Name", O.OrganizationGroupRow.OrganizationGroup_Name, RTB)
                    Else
                        currentFormatting.PrintMethodAttribute("Name", Nothing, RTB)
                    End If
                    If Not O.OrganizationGroupRow.IsOrganizationGroup_DescriptionNull Then
                        currentFormatting.PrintMethodAttribute("Description", O.OrganizationGroupRow.OrganizationGroup_Description, RTB)
                    Else
                        currentFormatting.PrintMethodAttribute("Description", Nothing, RTB)
                    End If
                    currentFormatting.printIndentedText(ControlChars.NewLine, RichTextBox1)

                    'Output the methods using this Organization
                    If radOrganizationsShow.Checked Then
                        currentFormatting.printIndentedText("Methods using this Organization" & ControlChars.NewLine, RTB)

                        For Each MMRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MM_Organization_MethodRow In O.GetMM_Organization_MethodRows
                            currentFormatting.printIndentedText(ControlChars.Tab & MMRow.MethodRow.Method_Name & ControlChars.NewLine, RTB)
                        Next
                    End If

                Case Else

            End Select

            ' Every checked node gets a trailing blank line, including tables that print nothing.
            RTB.AppendText(ControlChars.NewLine)

        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Private Sub btnGenerateReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGenerateReport.Click
        ' The button and the menu item share one generation path.
        Me.mbiGenerate_Activate(sender, e)
    End Sub
End Class
End Namespace
