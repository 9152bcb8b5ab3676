Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities.ExtendedTreeNodes
Namespace PMForms.Reports
''' <summary>
''' Tree and file helpers shared by the report forms, and the Formatting class that writes
''' formatted runs into a report's RichTextBox.
''' </summary>
Public NotInheritable Class SharedReports

    ''' <summary>
    ''' Removes the unchecked nodes that hold no checked node below them, so a refill of the
    ''' tree keeps only what the user selected.
    ''' </summary>
    Public Shared Sub ClearNonSelectedNodes(ByVal Nodes As TreeNodeCollection)
        Try
            For i As Integer = Nodes.Count - 1 To 0 Step -1
                ClearNonSelectedNodes(Nodes(i).Nodes)
                If Not Nodes(i).Checked AndAlso Nodes(i).Nodes.Count = 0 Then Nodes.RemoveAt(i)
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary> Checks the node and every node below it. </summary>
    Public Shared Sub SelectNodes(ByVal Node As TreeNode)
        Node.Checked = True
        For Each Child As TreeNode In Node.Nodes
            SelectNodes(Child)
        Next
    End Sub

    ''' <summary> Unchecks the node and every node below it. </summary>
    Public Shared Sub DeSelectNodes(ByVal Node As TreeNode)
        Node.Checked = False
        For Each Child As TreeNode In Node.Nodes
            DeSelectNodes(Child)
        Next
    End Sub

    ''' <summary> Escapes the characters RTF reserves, so a name can stand in report control text. </summary>
    Public Shared Function RtfEscape(ByVal text As String) As String
        Return text.Replace("\", "\\").Replace("{", "\{").Replace("}", "\}")
    End Function

    ''' <summary> Writes the report text; an empty file name (dialog cancelled) writes nothing. </summary>
    Public Shared Sub SaveTextToFile(ByVal Text As String, ByVal FileName As String)
        If String.IsNullOrEmpty(FileName) Then Return
        System.IO.File.WriteAllText(FileName, Text)
    End Sub

    Private Shared Function SelectedGUID(ByVal tv As TreeView) As Guid
        If tv.SelectedNode Is Nothing OrElse Not TypeOf tv.SelectedNode Is DatabaseRowTreeNode Then Return Guid.Empty
        Return CType(tv.SelectedNode, DatabaseRowTreeNode).PrimaryKeyGUID
    End Function

    Public Shared Sub showProgramProperties(ByVal tv As TreeView)
        If SelectedGUID(tv) <> Guid.Empty Then PMElements.Program.ShowProgramProperties(SelectedGUID(tv))
    End Sub

    Public Shared Sub showProjectProperties(ByVal tv As TreeView)
        If SelectedGUID(tv) <> Guid.Empty Then PMElements.Project.ShowProjectProperties(SelectedGUID(tv))
    End Sub

    Public Shared Sub showProtocolProperties(ByVal tv As TreeView)
        If SelectedGUID(tv) <> Guid.Empty Then PMElements.Protocol.ShowProtocolProperties(SelectedGUID(tv))
    End Sub

    Public Shared Sub showMethodProperties(ByVal tv As TreeView)
        If SelectedGUID(tv) <> Guid.Empty Then PMElements.Method.ShowMethodProperties(SelectedGUID(tv))
    End Sub

    Public Shared Sub showMethodAttributeProperties(ByVal tv As TreeView)
        If SelectedGUID(tv) <> Guid.Empty Then PMElements.MethodAttribute.ShowMethodAttributeProperties(SelectedGUID(tv))
    End Sub

    ''' <summary>
    ''' Appends formatted runs at the end of a RichTextBox, in the family of the font it is made
    ''' with: 16/14/12 point titles, 12 point bold headers, labelled values and indented text.
    ''' </summary>
    Public Class Formatting

        Public Enum LengthVar
            None
            Brief
            Complete
        End Enum

        ' Characters kept by a brief description.
        Private Const BriefLength As Integer = 250
        Private Const Indent As Integer = 20
        Private _Font As Font

        Public Sub New(ByVal BaseFont As Font)
            _Font = BaseFont
        End Sub

        Private Sub Append(ByVal Text As String, ByVal Size As Single, ByVal Style As FontStyle, ByVal IndentBy As Integer, ByVal rtb As RichTextBox)
            If String.IsNullOrEmpty(Text) Then Return
            rtb.SelectionStart = rtb.TextLength
            rtb.SelectionLength = 0
            rtb.SelectionFont = New Font(_Font.FontFamily, Size, Style)
            rtb.SelectionIndent = IndentBy
            rtb.SelectedText = Text
        End Sub

        ''' <summary> The value, with a line break added when it does not end in one. </summary>
        Private Shared Function Line(ByVal Value As String) As String
            If Value Is Nothing Then Value = ""
            If Value.EndsWith(vbLf) Then Return Value
            Return Value & vbCrLf
        End Function

        Private Sub PrintTitle(ByVal Label As String, ByVal Value As String, ByVal Size As Single, ByVal Style As FontStyle, ByVal rtb As RichTextBox)
            Append(Label, Size, Style, 0, rtb)
            If Not String.IsNullOrEmpty(Value) Then Append(" " & Value, Size, FontStyle.Regular, 0, rtb)
        End Sub

        Public Sub Print16(ByVal Label As String, ByVal Value As String, ByVal rtb As RichTextBox)
            PrintTitle(Label, Value, 16, FontStyle.Bold, rtb)
        End Sub

        Public Sub Print14(ByVal Label As String, ByVal Value As String, ByVal rtb As RichTextBox)
            PrintTitle(Label, Value, 14, FontStyle.Bold, rtb)
        End Sub

        Public Sub Print12Underlined(ByVal Label As String, ByVal Value As String, ByVal rtb As RichTextBox)
            PrintTitle(Label, Value, 12, FontStyle.Bold Or FontStyle.Underline, rtb)
        End Sub

        Public Sub PrintHeader(ByVal Text As String, ByVal rtb As RichTextBox)
            Append(Text, 12, FontStyle.Bold, 0, rtb)
        End Sub

        Public Sub PrintUnderline(ByVal rtb As RichTextBox)
            Append(New String("_"c, 80) & vbCrLf, _Font.Size, FontStyle.Regular, 0, rtb)
        End Sub

        Public Sub printIndentedText(ByVal Text As String, ByVal rtb As RichTextBox)
            Append(Text, _Font.Size, FontStyle.Regular, Indent, rtb)
        End Sub

        ''' <summary> "Label: value" on its own indented line. </summary>
        Public Sub PrintMethodAttribute(ByVal Label As String, ByVal Value As String, ByVal rtb As RichTextBox)
            Append(Label & ": ", _Font.Size, FontStyle.Bold, Indent, rtb)
            Append(Line(Value), _Font.Size, FontStyle.Regular, Indent, rtb)
        End Sub

        Public Sub PrintContact(ByVal Label As String, ByVal Value As String, ByVal rtb As RichTextBox)
            PrintMethodAttribute(Label, Value, rtb)
        End Sub

        ''' <summary> The contact's filled-in fields under a Contact header; nothing for no contact. </summary>
        Public Sub PrintContact(ByVal LU_Contact_GUID As Guid, ByVal rtb As RichTextBox)
            Dim Contact As PMDataSet.LU_ContactRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.FindByLU_Contact_GUID(LU_Contact_GUID)
            If Contact Is Nothing Then Return
            PrintHeader(vbCrLf & "Contact" & vbCrLf, rtb)
            For Each Field As String() In New String()() {New String() {"Name", "LU_Contact_Name"}, New String() {"Title", "LU_Contact_Title"}, _
                    New String() {"Email", "LU_Contact_Email"}, New String() {"Phone", "LU_Contact_Phone"}, _
                    New String() {"Address", "LU_Contact_Address"}, New String() {"URL", "LU_Contact_URL"}}
                If Not Contact.IsNull(Field(1)) Then PrintMethodAttribute(Field(0), Contact(Field(1)).ToString, rtb)
            Next
        End Sub

        ''' <summary>
        ''' None prints nothing, Brief the first 250 characters, Complete the whole text.
        ''' </summary>
        Public Sub PrintDescriptiveText(ByVal Label As String, ByVal Value As String, ByVal Length As LengthVar, ByVal rtb As RichTextBox)
            If Length = LengthVar.None Then Return
            Append(Label & ":" & vbCrLf, _Font.Size + 1, FontStyle.Bold, 0, rtb)
            If Value Is Nothing Then Value = ""
            If Length = LengthVar.Brief AndAlso Value.Length > BriefLength Then Value = Value.Substring(0, BriefLength) & "..."
            Append(Line(Value), _Font.Size, FontStyle.Regular, Indent, rtb)
        End Sub

    End Class

End Class
End Namespace
