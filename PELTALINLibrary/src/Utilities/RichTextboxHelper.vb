Namespace Utilities

    ''' <summary>
    ''' Appends runs of formatted text to a RichTextBox.
    ''' </summary>
    Public Class RichTextboxHelper

        ''' <summary>
        ''' The box that every run is appended to; the helper only writes into it and never creates
        ''' or disposes it.
        ''' </summary>
        Private _RichTextBox As RichTextBox

        Public Sub New(ByVal rtb As RichTextBox)
            _RichTextBox = rtb
        End Sub

        ''' <summary>
        ''' Appends Text in the given font, size and styles, followed by NewLines line breaks.
        ''' </summary>
        Public Sub Append(ByVal Text As String, ByVal FontName As String, ByVal FontSize As Single, _
                          ByVal Bold As Boolean, ByVal Italic As Boolean, ByVal Underline As Boolean, ByVal Strikeout As Boolean, _
                          ByVal NewLines As Integer)
            Dim style As FontStyle = FontStyle.Regular
            If Bold Then style = style Or FontStyle.Bold
            If Italic Then style = style Or FontStyle.Italic
            If Underline Then style = style Or FontStyle.Underline
            If Strikeout Then style = style Or FontStyle.Strikeout
            Dim runText As String = Text
            ' A NewLines of zero or less adds nothing, while NewLines = 2 turns "Title" into
            ' "Title" followed by two line feeds, written in the same font as the text.
            For i As Integer = 1 To NewLines
                runText &= vbLf
            Next
            With _RichTextBox
                ' An empty selection at the very end makes SelectionFont and SelectedText apply
                ' only to this run, so earlier runs keep their own formatting.
                .SelectionStart = .TextLength
                .SelectionLength = 0
                .SelectionFont = New Font(FontName, FontSize, style)
                .SelectedText = runText
                .SelectionStart = .TextLength
            End With
        End Sub

    End Class

End Namespace
