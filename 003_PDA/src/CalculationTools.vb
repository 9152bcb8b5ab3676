' Evaluates formula text made of numbers, [Table.Field] references, parentheses, arithmetic
' operators and comparisons to a Decimal, which is returned as text. Calculations is the public
' entry: it hands the formula and a fresh StringBuilder to CheckEverything. CheckEverything
' recurses over sub-expressions and calls GetCalculatedColumnValue for each reference, reading the
' data row or the tables reached through the MethodEntryDetails adapter. Every recursive call
' shares the builder, which holds error messages; a non-empty builder makes Calculations return an
' empty string, and most steps stop early with 0. CheckParentheses, CheckFields, CheckNumbers and
' CheckOperators split a formula by one kind of token each, and CheckFields validates references
' through CheckField.
Option Explicit On
Option Strict On

Imports System.Text.RegularExpressions
Imports System.Globalization
Imports System.Text
Imports System.Data

Public Module CalculationTools

    ''' <summary>
    ''' Selects which attribute table CheckField filters by method GUID and field name; Other gets
    ''' an "Invalid Call" message and no filter. Calculations never sets its Tables variable, so
    ''' evaluation runs with MethodAttribute, the zero member.
    ''' </summary>
    Private Enum Tables
        MethodAttribute = 0
        SampleAttribute = 2
        Other = 3
    End Enum

    ''' <summary>
    ''' An unsigned number: one or more digits with an optional fraction, so "12", "12." and "12.5"
    ''' match but ".5" does not. A leading minus is accepted only where CheckEverything adds it to
    ''' this pattern.
    ''' </summary>
    Private _Calculation As String = "(?:[0-9]+(?:\.[0-9]*)?)"
    ''' <summary>
    ''' A table or field name: a letter or digit first, then letters, digits, spaces or underscores.
    ''' Dots and hyphens are excluded, which keeps the dot inside a field reference unambiguous.
    ''' </summary>
    Private _TableName As String = "(?:[a-zA-Z0-9][a-z A-Z_0-9]*)"
    ''' <summary>
    ''' A minus counts as an operator only after a digit, a dot or "]", so in "2*-5" or "-5" it
    ''' stays the sign of the number. Because "&gt;" and "&lt;" come before "&gt;=" and "&lt;=" in
    ''' the alternation, "&gt;=" would split as two operators, so CheckEverything splits on the
    ''' two-character forms first.
    ''' </summary>
    Private _Operator As String = "(?:\*|\/|\+|(?<=[0-9.\]])\-|\>|\<|\>\=|\<\=|\=|\<\>)"
    Private _TwoDigitOperator As String = "(?:\>\=|\<\=|\<\>)"
    ''' <summary>
    ''' A field reference such as "[Name.Field]", with its two parts captured in the TableName and
    ''' FieldName groups that GetCalculatedColumnValue and CheckFields read.
    ''' </summary>
    Private _TableField As String = "(?:\[(?<TableName>" & _TableName & ")\.(?<FieldName>" & _TableName & ")\])"
    Private _NonOperator As String = "(?:" & _TableField & "|" & _Calculation & "|\(.*\))"


    ''' <summary>
    ''' Evaluates one expression recursively: a signed number is parsed, a lone field reference is
    ''' looked up, and parenthesised groups are replaced by their values. The rest is split at an
    ''' operator, with each side evaluated by a recursive call. On error it appends to
    ''' f_stringbuilder and returns 0, so callers must test the builder's length, not the returned
    ''' value.
    ''' </summary>
    Private Function CheckEverything(ByVal Text As String, ByVal f_stringbuilder As StringBuilder, ByVal table As Tables, ByVal Method_Row As DataRow, ByVal Data_Row As DataRow, ByVal Method_GUID As Guid, ByVal myTableAdapter As MethodEntryDetails) As Decimal
        ' Open counts unclosed ")" while scanning right to left; OpenPlace holds the index of the
        ' outermost ")" of the group being collected.
        Dim Open As Integer = 0
        Dim OpenPlace As Integer = 0
        Dim mysplit(0) As String
        mysplit(0) = ""
        Try
            Dim mycalc As Regex = New Regex("^\-?" & _Calculation & "$")
            ' A number too large for Decimal makes Parse throw; the exception is swallowed and the
            ' text falls through, and having no operator it ends at the "error in calculation"
            ' message.
            If mycalc.IsMatch(Text) Then
                Try
                    Return Decimal.Parse(Text, CultureInfo.InvariantCulture)
                Catch ex As Exception

                End Try

            End If

            mycalc = New Regex("^" & _TableField & "$")
            ' Only a whole-text reference is caught here; a reference inside a larger expression
            ' arrives here after the text has been split down to it.
            If mycalc.IsMatch(Text) Then
                Dim matchfield As Match = mycalc.Match(Text)
                Return GetCalculatedColumnValue(Text, f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter)
            End If

            ' An empty operand comes from two adjacent operators, as in "3+*4".
            If Text.Length = 0 Then
                If f_stringbuilder.Length > 0 Then f_stringbuilder.Append(vbCrLf)
                f_stringbuilder.Append("Multiple Simultaneous Operators")
                Return 0
            End If

            If Text.IndexOf("("c) >= 0 Then

                ' Scanning from the end leaves inner groups to the outer group's recursive call:
                ' for "2*(3+(1+1))" the text "3+(1+1)" is evaluated as a whole to 5, leaving
                ' "2*5".
                Dim i As Integer = Text.Length
                While i > 0
                    i -= 1
                    If Text.Chars(i) = ")"c Then
                        If Open = 0 Then OpenPlace = i
                        Open += 1
                    ElseIf Text.Chars(i) = "("c Then
                        Open -= 1
                        If Open = 0 Then
                            ' The value is inserted just after the ")" in invariant form, then the
                            ' whole "(...)" is removed; characters left of i do not move, so the
                            ' scan can continue leftwards. A negative result such as "-5" stays a
                            ' signed operand, because a minus after an operator is not split.
                            Text = Text.Insert(OpenPlace + 1, (CheckEverything(Text.Substring(i + 1, OpenPlace - i - 1), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter).ToString(CultureInfo.InvariantCulture)))
                            Text = Text.Remove(i, OpenPlace - i + 1)
                        End If
                    End If
                End While
            End If

            ' The two-character comparisons are split first, so they bind more loosely than every
            ' other operator: "1+1<>2" compares 2 with 2 and gives 0.
            mycalc = New Regex(_TwoDigitOperator)
            mysplit = mycalc.Split(Text)
            Dim mymatches As MatchCollection = mycalc.Matches(Text)
            If mysplit.Length = 1 And mymatches.Count = 0 Then
                mycalc = New Regex(_Operator)
                mysplit = mycalc.Split(Text)
                mymatches = mycalc.Matches(Text)
                If mysplit.Length = 1 And mymatches.Count = 0 Then
                    f_stringbuilder.Append("error in calculation: " & Text & " Table: " & table.ToString() & " Method:" & myTableAdapter.MethodRow.Method_Name & vbCrLf)
                    Return 0
                End If
                ' Operators bind in levels, loosest first: >, < and =, then + and -, then * and /.
                ' The text is cut in two at the last operator of its loosest level and each side is
                ' evaluated on its own, so "8-3-2" gives (8-3)-2 = 3 and "2*3+4" gives (2*3)+4 = 10.
                For Each level As String In New String() {"[><=]", "\+|(?<=[0-9.\]])\-", "[*/]"}
                    ' RightToLeft makes Split(Text, 2) cut only at the rightmost match and makes
                    ' Matches list matches from the right. That puts the operator used for the cut
                    ' at mymatches(0).
                    mycalc = New Regex(level, RegexOptions.RightToLeft)
                    If mycalc.IsMatch(Text) Then Exit For
                Next
                mysplit = mycalc.Split(Text, 2)
                mymatches = mycalc.Matches(Text)
                ' The right side is evaluated first and becomes the running value that the left
                ' side is combined with.
                Dim retval As Decimal = CheckEverything(mysplit(mysplit.Length - 1), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter)
                ' Any message in the builder, from this call or an earlier one, stops evaluation
                ' here with 0.
                If f_stringbuilder.Length > 0 Then Return 0

                ' With two parts the loop runs once, where i = 0 names both the left part and the
                ' operator between the parts.
                Dim i As Integer = mysplit.Length - 1
                While i > 0
                    i -= 1
                    Dim checkstring As String = mysplit(i)
                    ' A part identical to the whole text would recurse on the same input without
                    ' end, so it is reported instead.
                    If checkstring = Text Then
                        If f_stringbuilder.Length > 0 Then f_stringbuilder.Append(vbCrLf)
                        f_stringbuilder.Append("Unknown Sequence: " + checkstring)
                        Return 0
                    End If
                    ' Each case evaluates the left part and applies it in left-operator-right
                    ' order: for "8/2", retval is 2 and the result is 8/2 = 4.
                    Select Case mymatches(i).Value
                        Case "*"
                            retval = CheckEverything(mysplit(i), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter) * retval
                        Case "/"
                            ' A zero divisor ends the calculation with a message, so the caller
                            ' gets an empty string.
                            If retval = 0 Then
                                If f_stringbuilder.Length > 0 Then f_stringbuilder.Append(vbCrLf)
                                f_stringbuilder.Append("Division by zero: " & Text)
                                Return 0
                            End If
                            retval = CheckEverything(mysplit(i), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter) / retval
                        Case "+"
                            retval = CheckEverything(mysplit(i), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter) + retval
                        Case "-"
                            retval = CheckEverything(mysplit(i), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter) - retval
                        Case ">"
                            ' >, < and = give 1 when true and 0 when false, as >=, <= and <>
                            ' below do.
                            If CheckEverything(mysplit(i), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter) > retval Then retval = 1 Else retval = 0
                        Case "<"
                            If CheckEverything(mysplit(i), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter) < retval Then retval = 1 Else retval = 0
                        Case "="
                            If CheckEverything(mysplit(i), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter) = retval Then retval = 1 Else retval = 0
                        Case Else
                            f_stringbuilder.Append("Unhandled Operator in calculation")
                            Return 0
                    End Select
                    If f_stringbuilder.Length > 0 Then Return 0
                End While
                Return retval
            Else
                ' Here every two-character comparison is a split point: Split yields n+1 parts,
                ' and Matches yields n operators in left-to-right order, and the loop folds from
                ' the right. For "5>=3<=1", retval starts at 1, then 3<=1 gives 0, then 5>=0 gives
                ' 1.
                Dim retval As Decimal = CheckEverything(mysplit(mysplit.Length - 1), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter)

                Dim i As Integer = mysplit.Length - 1
                While i > 0
                    i -= 1
                    Dim checkstring As String = mysplit(i)

                    ' Same guard as in the single-operator branch against recursing on unchanged
                    ' text.
                    If checkstring = Text Then
                        If f_stringbuilder.Length > 0 Then f_stringbuilder.Append(vbCrLf)
                        f_stringbuilder.Append("Unknown Sequence: " + checkstring)
                        Return 0
                    End If

                    Select Case mymatches(i).Value
                        Case ">=" : If CheckEverything(mysplit(i), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter) >= retval Then retval = 1 Else retval = 0
                        Case "<=" : If CheckEverything(mysplit(i), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter) <= retval Then retval = 1 Else retval = 0
                        Case "<>" : If CheckEverything(mysplit(i), f_stringbuilder, table, Method_Row, Data_Row, Method_GUID, myTableAdapter) <> retval Then retval = 1 Else retval = 0
                        Case Else
                            f_stringbuilder.Append("Unhandled Operator in calculation")
                            Return 0
                    End Select
                    If f_stringbuilder.Length > 0 Then Return 0
                End While
                Return retval
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Resolves a "[Table.Field]" reference to a number. The table part becomes a Guid that selects
    ''' a related adapter. The value comes first from the data row's own column when present and not
    ''' null. Failing that, it comes from the related method attribute table when it has that column
    ''' and one row. After that it tries the sample attribute table when it has one row, the column
    ''' and a non-null value; otherwise "No Source Row" is reported.
    ''' </summary>
    Private Function GetCalculatedColumnValue(ByVal Text As String, ByVal f_stringbuilder As StringBuilder, ByVal table As Tables, ByVal Method_Row As DataRow, ByVal Data_Row As DataRow, ByVal Method_GUID As Guid, ByVal myTableAdapter As MethodEntryDetails) As Decimal
        Try

            Dim mycalc As Regex = New Regex("^" & _TableField & "$")
            Dim matchfield As Match = mycalc.Match(Text)

            If Not matchfield.Groups("TableName").Value Is Nothing And Not matchfield.Groups("FieldName").Value Is Nothing Then
                ' New Guid accepts only GUID text, and because the name pattern allows no hyphens
                ' this means the 32-hex-digit form; anything else throws out of the method.
                Dim table_adapter As MethodEntryDetails = myTableAdapter.GetRelatedDataTableTableAdapters(New Guid(matchfield.Groups("TableName").Value.ToString))
                If Not table_adapter Is Nothing Then
                    ' The Columns indexer returns Nothing for an unknown name, so a field that the
                    ' data row lacks falls through to the related tables.
                    If Not Data_Row.Table.Columns(matchfield.Groups("FieldName").Value) Is Nothing Then
                        If Not Data_Row.IsNull(matchfield.Groups("FieldName").Value) Then
                            Try
                                ' Unlike the literal parse in CheckEverything, this parse uses the
                                ' current culture, so stored text must use its decimal separator.
                                Return Decimal.Parse(Data_Row(matchfield.Groups("FieldName").Value.ToString).ToString())
                            Catch ex As Exception
                                'This wasn't a parsable number
                                f_stringbuilder.Append("This is not a legal number: " & Text.ToString)
                                Return 0
                            End Try
                        End If
                    End If

                    ' This path needs exactly one method attribute row; a null value there
                    ' converts to an empty string and is reported as not a legal number.
                    If Not table_adapter.GetRelatedDataTableTableAdapters(New Guid(matchfield.Groups("TableName").Value)).MethodAttributeDataTable.Columns(matchfield.Groups("FieldName").Value) Is Nothing _
                    And table_adapter.GetRelatedDataTableTableAdapters(New Guid(matchfield.Groups("TableName").Value)).MethodAttributeDataTable.Rows.Count = 1 Then
                        Try
                            Return Decimal.Parse(table_adapter.GetRelatedDataTableTableAdapters(New Guid(matchfield.Groups("TableName").Value)).MethodAttributeDataTable.Rows(0).Item(matchfield.Groups("FieldName").Value).ToString())
                        Catch ex As Exception
                            'This wasn't a parsable number
                            f_stringbuilder.Append("This is not a legal number: " & Text.ToString)
                            Return 0
                        End Try

                    ElseIf table_adapter.GetRelatedDataTableTableAdapters(New Guid(matchfield.Groups("TableName").Value)).SampleAttributeDataTable.Rows.Count = 1 Then
                        If Not table_adapter.GetRelatedDataTableTableAdapters(New Guid(matchfield.Groups("TableName").Value)).SampleAttributeDataTable.Columns(matchfield.Groups("FieldName").Value) Is Nothing Then
                            If Not table_adapter.GetRelatedDataTableTableAdapters(New Guid(matchfield.Groups("TableName").Value)).SampleAttributeDataTable.Rows(0).IsNull(matchfield.Groups("FieldName").Value) Then
                                Try
                                    Return Decimal.Parse(table_adapter.GetRelatedDataTableTableAdapters(New Guid(matchfield.Groups("TableName").Value)).SampleAttributeDataTable.Rows(0).Item(matchfield.Groups("FieldName").Value.ToString).ToString())
                                Catch ex As Exception
                                    'This wasn't a parsable number
                                    f_stringbuilder.Append("This is not a legal number: " & Text.ToString)
                                    Return 0
                                End Try
                            End If
                        End If
                    End If
                    'Treat this as a failed query
                    f_stringbuilder.Append("No Source Row: " & Text.ToString)
                    Return 0
                Else
                    f_stringbuilder.Append("No Source Table Defined: " & Text.ToString)
                    Return 0
                End If
            Else
                f_stringbuilder.Append("This isn't a legal Calculated Column: " & Text.ToString)
                Return 0
            End If
        Catch ex As Exception
            Throw
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Splits the text around parenthesised groups that contain no nested parentheses; the
    ''' pattern's captured groups are kept in the result. Any piece that still holds "(" or ")" is
    ''' recorded as unmatched, and an empty text returns a single empty piece.
    ''' </summary>
    Private Function CheckParentheses(ByVal Text As String, ByVal f_stringbuilder As StringBuilder) As String()
        Try
            Dim myresults(0) As String
            myresults(0) = ""
            If Text.Length = 0 Then Return myresults
            Dim mycalc As Regex = New Regex("(?:\(([^\(\)]*)\))*([^\(\)]*)")
            myresults = mycalc.Split(Text)
            For Each result As String In myresults
                If result.IndexOf("(") >= 0 Or result.IndexOf(")") >= 0 Then
                    If f_stringbuilder.Length > 0 Then f_stringbuilder.Append(vbCrLf)
                    If result.Length <> 0 Then
                        f_stringbuilder.Append("Unmatched Parentheses: " + result)
                    End If
                End If
            Next
            Return myresults
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Returns the text split on the reference pattern, and passes each match's table and field
    ''' names to CheckField, which collects messages in the builder. Because "(.*)" takes the rest
    ''' of the text, a match runs from its first reference to the end.
    ''' </summary>
    Private Function CheckFields(ByVal Text As String, _
                                 ByVal f_stringbuilder As StringBuilder, _
                                 ByVal table As Tables, _
                                 ByVal DataRow As DataRow, _
                                 ByVal Method_GUID As Guid) As String()
        Try
            Dim myresults(0) As String
            myresults(0) = ""
            If Text.Length = 0 Then Return myresults
            Dim mycalc As Regex = New Regex("(?:(?:\[(?<TableName>" & _TableName & ")\.(?<FieldName>" & _TableName & ")\])(.*))+")
            myresults = mycalc.Split(Text)
            Dim matchcollection As MatchCollection = mycalc.Matches(Text)
            For Each matchfield As Match In matchcollection
                CheckField(matchfield.Groups("TableName").ToString, matchfield.Groups("FieldName").ToString, f_stringbuilder, table, DataRow, Method_GUID)
            Next
            Return myresults
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Validates one reference against the data row's table: the table name must equal that
    ''' DataTable's name. A DataView filtered by method GUID and field name must find exactly one
    ''' row. Messages accumulate without stopping, so one reference can add several.
    ''' </summary>
    Private Sub CheckField(ByVal TableName As String, _
                           ByVal FieldName As String, _
                           ByVal f_stringbuilder As StringBuilder, _
                           ByVal table As Tables, _
                           ByVal DataRow As DataRow, _
                           ByVal Method_GUID As Guid)
        Try
            If table = Tables.Other Then
                f_stringbuilder.Append("Invalid Call")
            End If
            If DataRow.Table.TableName <> TableName Then
                f_stringbuilder.Append("Invalid Table: " + TableName)
            End If
            Dim foundrows As New DataView(DataRow.Table)
            If table = Tables.MethodAttribute Then
                ' The field name is placed between single quotes; a filter expression that cannot
                ' be parsed throws and is reported by the Catch as failed to validate.
                foundrows.RowFilter = DataViewTools.GetFilterStringByGUIDs("MethodAtt_Method_GUID", Method_GUID) & " AND MethodAtt_FieldName = '" & FieldName & "'"
            ElseIf table = Tables.SampleAttribute Then
                foundrows.RowFilter = DataViewTools.GetFilterStringByGUIDs("SampleAtt_Method_GUID", Method_GUID) & " AND SampleAtt_FieldName = '" & FieldName & "'"
            End If
            ' With Tables.Other no filter is set, so these counts cover every row in the table.
            If foundrows.Count = 0 Then
                If f_stringbuilder.Length > 0 Then f_stringbuilder.Append(vbCrLf)
                f_stringbuilder.Append("No Table and FieldName Matching: " & TableName & " " & FieldName & " found.")
            End If
            If foundrows.Count > 1 Then
                If f_stringbuilder.Length > 0 Then f_stringbuilder.Append(vbCrLf)
                f_stringbuilder.Append("Duplicate Table and FieldName Matching: " & TableName & " " & FieldName & " found.")
            End If
        Catch ex As Exception
            If f_stringbuilder.Length > 0 Then f_stringbuilder.Append(vbCrLf)
            f_stringbuilder.Append(TableName & " " & FieldName & " failed to validate.")
        End Try
    End Sub

    ''' <summary>
    ''' Splits the text on unsigned numbers, returning the text between them; an empty text returns
    ''' one empty piece.
    ''' </summary>
    Private Function CheckNumbers(ByVal Text As String, ByVal f_stringbuilder As StringBuilder) As String()
        Try
            Dim myresults(0) As String
            myresults(0) = ""
            If Text.Length = 0 Then Return myresults
            Dim mycalc As Regex = New Regex(_Calculation)
            myresults = mycalc.Split(Text)
            Return myresults
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Splits the text on operators, returning the operand texts, with the same leading-minus rule
    ''' as _Operator.
    ''' </summary>
    Private Function CheckOperators(ByVal Text As String, ByVal f_stringbuilder As StringBuilder) As String()
        Try
            Dim myresults(0) As String
            myresults(0) = ""
            If Text.Length = 0 Then Return myresults
            Dim mycalc As Regex = New Regex(_Operator)
            myresults = mycalc.Split(Text)
            Return myresults
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Evaluates Calculation and returns its value as text in the current culture. It returns ""
    ''' when the calculation is empty, reports an error or throws, and the messages themselves are
    ''' discarded. The method GUID and table selector passed down stay at their default values.
    ''' </summary>
    Public Function Calculations(ByVal DataTable As DataTable, ByVal Calculation As String, ByVal Method_Row As DataRow, ByVal Data_Row As DataRow, ByRef myTableAdapter As MethodEntryDetails) As String
        Dim f_stringbuilder As New StringBuilder
        Dim f_Method_GUID As Guid
        Dim f_Tables As Tables
        Try

            If IsDBNull(Calculation) Then Return ""
            ' A Nothing calculation throws at Length and is caught below, which also gives "".
            If Calculation.Length = 0 Then Return ""
            Dim myevalstring As String = CheckEverything(Calculation, f_stringbuilder, f_Tables, Method_Row, Data_Row, f_Method_GUID, myTableAdapter).ToString()
            If f_stringbuilder.Length > 0 Then
                Return ""
            End If
            Return myevalstring

        Catch ex As Exception
            Return ""
        End Try
        Return ""
    End Function

End Module
