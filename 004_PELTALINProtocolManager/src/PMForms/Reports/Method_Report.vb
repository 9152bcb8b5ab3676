Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities.ExtendedTreeNodes
Namespace PMForms.Reports
''' <summary>
''' Report of the checked methods: name, state, description, method and sample attributes,
''' organizations and references, written into the RichTextBox and saved as an RTF file.
''' </summary>
Public Class Method_Report

    ''' <summary>
    ''' Fills the tree once, when the form loads, with a node for each method row not marked
    ''' deleted. With no current data instance the tree stays empty, and any failure goes to
    ''' LogExceptionInFormLoad.
    ''' </summary>
    Private Sub Method_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then Return
            Dim MethodGUIDs As New List(Of Guid)
            For Each MethodRow As PMDataSet.MethodRow In My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.Rows
                ' Deleted rows are skipped because reading Method_GUID from a deleted row's
                ' current version throws.
                If MethodRow.RowState <> DataRowState.Deleted Then MethodGUIDs.Add(MethodRow.Method_GUID)
            Next
            ' WriteReport later reads PrimaryKeyGUID from these top-level nodes as method keys, so
            ' each returned node must be a DatabaseRowTreeNode or the loop's cast fails.
            For Each Node As DatabaseRowTreeNode In PMUtils.TreeView.TreeViewNode_Helpers.GetMethodNodes(MethodGUIDs, PMUtils.TreeView.TreeViewNode_Helpers.ProtocolMethodType.Both, My.Application.CurrentProtocolManagerDataInstance.DataSet, False)
                trvReport.Nodes.Add(Node)
            Next
        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        ' Each root and its whole subtree are checked, so child nodes follow their roots, although
        ' only root check states decide the report.
        For Each Node As TreeNode In trvReport.Nodes
            SharedReports.SelectNodes(Node)
        Next
    End Sub

    Private Sub btnDeselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeselectAll.Click
        For Each Node As TreeNode In trvReport.Nodes
            SharedReports.DeSelectNodes(Node)
        Next
    End Sub

    ''' <summary>
    ''' When neither Brief nor Complete is checked, the result is None and PrintDescriptiveText
    ''' writes neither the label nor the text.
    ''' </summary>
    Private Function DescriptionLengthVar() As SharedReports.Formatting.LengthVar
        If radDescriptionBrief.Checked Then Return SharedReports.Formatting.LengthVar.Brief
        If radDescriptionComplete.Checked Then Return SharedReports.Formatting.LengthVar.Complete
        Return SharedReports.Formatting.LengthVar.None
    End Function

    ''' <summary>
    ''' Writes the report text of the checked methods; False when none is checked.
    ''' </summary>
    Public Function WriteReport() As Boolean
        ' Runs take their font family and base size from the box's current font.
        Dim Fmt As New SharedReports.Formatting(RichTextBox1.Font)
        ' Clearing first makes each generation replace the previous report instead of appending to
        ' it.
        RichTextBox1.Text = ""
        For Each Node As DatabaseRowTreeNode In trvReport.Nodes
            If Node.Checked Then WriteMethod(Fmt, Node.PrimaryKeyGUID)
        Next
        ' The result depends on the written text, so a selection of only methods whose rows have
        ' since vanished returns False, just like an empty selection.
        Return RichTextBox1.TextLength > 0
    End Function

    Private Sub WriteMethod(ByVal Fmt As SharedReports.Formatting, ByVal Method_GUID As Guid)
        Dim DS As PMDataSet = My.Application.CurrentProtocolManagerDataInstance.DataSet
        Dim M As PMDataSet.MethodRow = DS.Method.FindByMethod_GUID(Method_GUID)
        ' A method whose row is no longer in the table is skipped without any output.
        If M Is Nothing Then Return
        ' The separator rule goes only between methods, once an earlier method has already written
        ' text.
        If RichTextBox1.TextLength > 0 Then Fmt.PrintUnderline(RichTextBox1)
        Fmt.Print14("PELTALIN METHOD:" & vbCrLf, "", RichTextBox1)
        Fmt.Print14(vbCrLf & "Method Name:", M.Method_Name & vbCrLf, RichTextBox1)
        ' A row flagged both production and retired prints "State: Production, Retired". A row
        ' with neither flag prints "Development".
        Fmt.PrintMethodAttribute("State", If(M.Method_Production, "Production", "Development") & If(M.Method_Retired, ", Retired", ""), RichTextBox1)
        If Not M.IsMethod_UnitSystemNull Then Fmt.PrintMethodAttribute("Unit System", M.Method_UnitSystem, RichTextBox1)
        ' A null description is passed as Nothing, which PrintDescriptiveText prints as empty text
        ' under the label.
        Fmt.PrintDescriptiveText(vbCrLf & "Description", If(M.IsMethod_DescriptionNull, Nothing, M.Method_Description), DescriptionLengthVar, RichTextBox1)

        Fmt.PrintHeader(vbCrLf & "Method Attributes" & vbCrLf, RichTextBox1)
        ' The view holds only this method's current attribute rows, ordered by MethodAtt_Order, so
        ' deleted rows never print. Using disposes the view after the loop.
        Using View As New DataView(DS.MethodAttribute, PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid("MethodAtt_Method_GUID", Method_GUID), "MethodAtt_Order ASC", DataViewRowState.CurrentRows)
            For Each RowView As DataRowView In View
                Dim A As PMDataSet.MethodAttributeRow = CType(RowView.Row, PMDataSet.MethodAttributeRow)
                ' Caption "Color" with codes 1=Red and 2=Blue gives "Color [1=Red, 2=Blue]". No
                ' caption and no codes still prints the field name with an empty value.
                Fmt.PrintMethodAttribute(A.MethodAtt_FieldName, If(A.IsMethodAtt_CaptionNull, "", A.MethodAtt_Caption) & CodeList(A.GetMethodAttributeCodeRows, "MethodAttributeCode"), RichTextBox1)
            Next
        End Using
        Fmt.PrintHeader(vbCrLf & "Sample Attributes" & vbCrLf, RichTextBox1)
        Using View As New DataView(DS.SampleAttribute, PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid("SampleAtt_Method_GUID", Method_GUID), "SampleAtt_Order ASC", DataViewRowState.CurrentRows)
            For Each RowView As DataRowView In View
                Dim A As PMDataSet.SampleAttributeRow = CType(RowView.Row, PMDataSet.SampleAttributeRow)
                Fmt.PrintMethodAttribute(A.SampleAtt_FieldName, If(A.IsSampleAtt_CaptionNull, "", A.SampleAtt_Caption) & CodeList(A.GetSampleAttributeCodeRows, "SampleAttributeCode"), RichTextBox1)
            Next
        End Using
        Fmt.PrintHeader(vbCrLf & "Organizations" & vbCrLf, RichTextBox1)
        ' Link rows whose organization GUID has no matching organization are skipped. The label
        ' shown is the organization's group name.
        For Each Link As PMDataSet.MM_Organization_MethodRow In M.GetMM_Organization_MethodRows
            Dim O As PMDataSet.OrganizationRow = DS.Organization.FindByOrganization_GUID(Link.MM_Organization_GUID)
            If O IsNot Nothing Then Fmt.PrintMethodAttribute(O.OrganizationGroupRow.OrganizationGroup_Name, O.Organization_Name, RichTextBox1)
        Next
        Fmt.PrintHeader(vbCrLf & "References" & vbCrLf, RichTextBox1)
        For Each Link As PMDataSet.MM_Method_ReferenceRow In M.GetMM_Method_ReferenceRows
            ' Each reference prints on its own indented line, e.g. "ShortName (primary)" when the
            ' link is marked primary.
            Fmt.printIndentedText(ReferenceName(DS, Link.MM_Reference_GUID) & If(Link.MM_Primary, " (primary)", "") & vbCrLf, RichTextBox1)
        Next
    End Sub

    ''' <summary> " [code=text, ...]" for the codes of an attribute, or "". </summary>
    Private Shared Function CodeList(ByVal Codes As DataRow(), ByVal Prefix As String) As String
        ' Columns are read by name from the prefix, so Prefix "MethodAttributeCode" reads
        ' MethodAttributeCode_Code and MethodAttributeCode_Text. This lets both code tables share
        ' the function, and a null value prints as empty.
        Dim Items As New List(Of String)
        For Each Code As DataRow In Codes
            Items.Add(Code(Prefix & "_Code").ToString & "=" & Code(Prefix & "_Text").ToString)
        Next
        ' With no codes nothing is appended, not even brackets.
        If Items.Count = 0 Then Return ""
        Return " [" & String.Join(", ", Items.ToArray) & "]"
    End Function

    ''' <summary>
    ''' Books are searched first, then journals, then websites, and the first match wins. A GUID
    ''' found in none of them prints as its string form.
    ''' </summary>
    Private Shared Function ReferenceName(ByVal DS As PMDataSet, ByVal Reference_GUID As Guid) As String
        If DS.Reference_Book.FindByBook_GUID(Reference_GUID) IsNot Nothing Then Return DS.Reference_Book.FindByBook_GUID(Reference_GUID).Book_ShortName
        If DS.Reference_Journal.FindByJournal_GUID(Reference_GUID) IsNot Nothing Then Return DS.Reference_Journal.FindByJournal_GUID(Reference_GUID).Journal_ShortName
        If DS.Reference_WebSite.FindByWebSite_GUID(Reference_GUID) IsNot Nothing Then Return DS.Reference_WebSite.FindByWebSite_GUID(Reference_GUID).WebSite_ShortName
        Return Reference_GUID.ToString
    End Function

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        Try
            ' The report is written before the dialog opens, so the box shows it even if the user
            ' cancels the save.
            If Not WriteReport() Then
                MsgBox("You must select at least one method to continue", MsgBoxStyle.OkOnly, "Nothing Selected")
                Exit Sub
            End If
            Using SaveReportDialog As New SaveFileDialog
                ' With AddExtension and DefaultExt set, a name typed without an extension is saved
                ' with .rtf.
                SaveReportDialog.AddExtension = True
                SaveReportDialog.DefaultExt = ".rtf"
                If SaveReportDialog.ShowDialog() = DialogResult.OK Then
                    ' The Rtf markup is saved, not the plain text, so fonts, bold runs and indents
                    ' survive in the file.
                    SharedReports.SaveTextToFile(RichTextBox1.Rtf, SaveReportDialog.FileName)
                End If
            End Using
        Catch ex As Exception
            ' Failures while writing or saving go to LogExceptionInHandler instead of escaping the
            ' click handler.
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

End Class
End Namespace
