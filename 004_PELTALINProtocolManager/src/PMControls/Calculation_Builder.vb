' Lets the user build a calculation text for one method or sample attribute by typing, or by
' clicking operator buttons and double-clicking other attributes. SetAttributeGUID must run first:
' it finds the attribute row, binds txtEquation to that row's calculation column, records the
' owning method, and then calls SetBindingSources to fill the two attribute grids. Each button and
' grid double-click sends its token through InsertEqationText, which replaces the current
' selection in txtEquation. EndEdit pushes the text into the bound row; Save_Records only reports
' whether that row has errors, and BindingComplete shows binding error text in txtValidation.
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities
Imports PELTALIN.ProtocolManager.PMUtils

Namespace PMControls
Public Class Calculation_Builder
    ''' <summary>
    ''' The attribute row being edited, from either MethodAttribute or SampleAttribute; it stays
    ''' Nothing until SetAttributeGUID finds it, and Save_Records reads its HasErrors.
    ''' </summary>
    Dim _AttributeRow As DataRow
    ''' <summary>
    ''' GUID of the edited attribute, used in SetBindingSources to leave that attribute out of both
    ''' grids so it cannot be inserted into its own calculation.
    ''' </summary>
    Dim _AttributeGUID As Guid
    ''' <summary>
    ''' Name of the table the edited row came from; SetAttributeGUID's Select Case uses it to choose
    ''' which columns to bind.
    ''' </summary>
    Dim _AttributeTableName As String
    ''' <summary>
    ''' GUID of the method that owns the edited attribute, taken from the row; both grid filters
    ''' keep only attributes of this method.
    ''' </summary>
    Dim _Method_GUID As Guid
#Region " Declarations "
#End Region

#Region " Add/Insert to Equation Regions "

#Region " Add/Insert Attributes Into Equation"
    ''' <summary>
    ''' Drills down from the method attributes to the current equation based on what's currently
    ''' selected in the Method Attributes dataview control
    ''' </summary>
    Private Sub dtgMethodAttributes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgMethodAttributes.DoubleClick
        Try
            ' A Position of -1 means the grid's source has no current item, so nothing is
            ' inserted. SelectedRows(0) then reads the first selected grid row.
            If MethodAttributeBindingSource.Position >= 0 Then
                ' The selected grid row is bound to a DataRowView, so the field name is read from
                ' it by column name.
                Dim AttributeName As String = CType(CType(dtgMethodAttributes.SelectedRows(0).DataBoundItem, DataRowView)(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_FieldNameColumn.ColumnName), String)
                ' The reference is the table name and field name joined by a dot and wrapped in
                ' brackets, in the form [TableName.FieldName], which keeps method and sample
                ' fields apart in the text.
                InsertEqationText("[" & My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.TableName & "." & AttributeName & "]")

            End If

        Catch ex As Exception
            ' The exception goes to LogExceptionInHandler and is not rethrown, so a failed insert
            ' does not escape the event handler.
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Drills down from the sample attributes to the current equation based on what's currently
    ''' selected in the Sample Attributes dataview control
    ''' </summary>
    Private Sub dtgSampleAttributes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgSampleAttributes.DoubleClick
        Try
            If SampleAttributeBindingSource.Position >= 0 Then
                ' Same lookup as the method grid, but using the SampleAttribute field-name column.
                Dim AttributeName As String = CType(CType(dtgSampleAttributes.SelectedRows(0).DataBoundItem, DataRowView)(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_FieldNameColumn.ColumnName), String)
                ' Inserts a bracketed sample reference in the same [TableName.FieldName] form as
                ' method attributes.
                InsertEqationText("[" & My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.TableName & "." & AttributeName & "]")
            End If

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
#End Region

#Region " Mathematical Functions"
    ''' <summary>
    ''' Each operator button inserts its token with no spaces around it, so tokens sit directly
    ''' against the text next to them.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            InsertEqationText("+")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub btnSubtract_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubtract.Click
        Try
            InsertEqationText("-")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub Multiply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Multiply.Click
        Try
            InsertEqationText("*")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub btnDivide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDivide.Click
        Try
            InsertEqationText("/")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
#End Region

#Region " Comparison Functions"
    ''' <summary>
    ''' Comparison buttons work the same way; the text box does not check where the tokens are
    ''' placed.
    ''' </summary>
    Private Sub btnGT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGT.Click
        Try
            InsertEqationText(">")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub btnLT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLT.Click
        Try
            InsertEqationText("<")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub btnEqual_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEqual.Click
        Try
            InsertEqationText("=")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Two-character operators are inserted as one string, so the caret ends up after both
    ''' characters.
    ''' </summary>
    Private Sub btnGTorEqual_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGTorEqual.Click
        Try
            InsertEqationText(">=")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub btnLTorEqual_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLTorEqual.Click
        Try
            InsertEqationText("<=")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub btnNotEqual_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNotEqual.Click
        Try
            InsertEqationText("<>")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region " Parentheses"
    ''' <summary>
    ''' Parentheses are inserted one at a time; balance is not checked here.
    ''' </summary>
    Private Sub btnOpenParen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenParen.Click
        Try
            InsertEqationText("(")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub btnCloseParen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseParen.Click
        Try
            InsertEqationText(")")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub
#End Region

#End Region

#Region " Helpful Timesaving Functions"

    ''' <summary>
    ''' Validates the equation and any complex formatting associated with it.
    ''' </summary>
    Private Sub btnValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidate.Click
        Try
            ' Validation only commits the text box into the bound row through EndEdit; any error
            ' text from that binding step appears in txtValidation through BindingComplete.
            EndEdit()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts InsertString at the current cursor position in the Equation text box.
    ''' </summary>
    Private Sub InsertEqationText(ByVal InsertString As String)
        Try
            ' Assigning Text moves the caret, so the caret position is read before the text is
            ' changed.
            Dim CachePosition As Integer = txtEquation.SelectionStart
            If txtEquation.Text.Length > 0 Then
                ' Removes the selected text first. For example, with Text "A+B", SelectionStart 2
                ' and SelectionLength 1, the text becomes "A+", then inserting "*" at 2 gives
                ' "A+*".
                txtEquation.Text = txtEquation.Text.Remove(CachePosition, txtEquation.SelectionLength)
                txtEquation.Text = txtEquation.Text.Insert(CachePosition, InsertString)
                ' Focus is set before the caret is placed, so the next insert or keystroke
                ' continues from the new position.
                txtEquation.Focus()
                ' In the example the caret goes to 2 + 1 = 3, right after the inserted token, with
                ' nothing selected.
                txtEquation.SelectionStart = CachePosition + InsertString.Length
                txtEquation.SelectionLength = 0
            Else
                ' An empty box simply takes the token, and the caret goes to its end.
                txtEquation.Text = InsertString
                txtEquation.Focus()
                txtEquation.SelectionStart = InsertString.Length
                txtEquation.SelectionLength = 0
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Set Datasources and filter criteria for the attributes datagrids
    ''' </summary>
    Private Sub SetBindingSources()
        ' GUIDs of the data types named Long or Float; only attributes of these types are offered
        ' for use in calculations.
        Dim NumericDataTypes As New List(Of Guid)
        Try
            ' A temporary view over LU_DataType filtered by name with an IN list; the Using block
            ' disposes it once the GUIDs have been copied out.
            Using NumericDataTypesView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType, _
                                      My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_NameColumn.ColumnName & " IN ('Long', 'Float')", _
                                      "", _
                                      DataViewRowState.CurrentRows)
                For Each NumericDataType As DataRowView In NumericDataTypesView
                    NumericDataTypes.Add(CType(NumericDataType.Item(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_GUIDColumn.ColumnName), Guid))
                Next
            End Using
            'Bind the the data sources
            MethodAttributeBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.TableName
            ' Binds to the MethodAttribute table through the whole DataSet, using the DataMember
            ' set on the line above.
            MethodAttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
            ' Joins three conditions with AND: same method as the edited attribute, one of the
            ' numeric data types, and not the edited attribute itself.
            MethodAttributeBindingSource.Filter = "(" & DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Method_GUIDColumn.ColumnName, _Method_GUID) & ") AND " & _
                "(" & DataViewTools.GetFilterStringByGuids(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_DataType_GUIDColumn.ColumnName, NumericDataTypes, False) & ") AND " & _
                "( NOT (" & DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_GUIDColumn.ColumnName, _AttributeGUID) & "))"
            ' Sorted by field name so the list reads alphabetically.
            MethodAttributeBindingSource.Sort = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_FieldNameColumn.ColumnName
            dtgMethodAttributes.DataSource = MethodAttributeBindingSource
            DataGridView_Helpers.FormatGrid(dtgMethodAttributes, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.TableName)

            ' The sample grid repeats the same setup against the SampleAttribute table and
            ' columns.
            SampleAttributeBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.TableName
            SampleAttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
            ' Same three conditions as the method grid, applied to the SampleAttribute columns.
            SampleAttributeBindingSource.Filter = "(" & DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Method_GUIDColumn.ColumnName, _Method_GUID) & ") AND " & _
                "(" & DataViewTools.GetFilterStringByGuids(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_DataType_GUIDColumn.ColumnName, NumericDataTypes, False) & ") AND " & _
                "( NOT (" & DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_GUIDColumn.ColumnName, _AttributeGUID) & "))"
            SampleAttributeBindingSource.Sort = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_FieldNameColumn.ColumnName
            dtgSampleAttributes.DataSource = SampleAttributeBindingSource
            DataGridView_Helpers.FormatGrid(dtgSampleAttributes, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.TableName)

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#Region " Base Control Methods "
    ''' <summary>
    ''' Returns a string indicating that changes have been made to the calculation.
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetChangesString() As String
        Try
            ' A fixed message; the text does not depend on what was changed.
            Return "You have made changes to this Calculation."
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Forces the attribute binding source to end the current edit
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub EndEdit()
        Try
            ' AttributeBindingSource is filtered to the single edited row, so ending the edit
            ' writes txtEquation's bound text into that row's calculation column.
            AttributeBindingSource.EndEdit()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the attribute record for errors before it is committed.
    ''' Does not execute database updates.
    ''' </summary>
    ''' <remarks></remarks>
    Public Function Save_Records() As Boolean
        Try
            ' Relies on SetAttributeGUID having set _AttributeRow. Row errors block the commit,
            ' and the user is shown a message box.
            If _AttributeRow.HasErrors Then
                MessageBox.Show("The form has errors." & Environment.NewLine & "Calculation cannot be committed until all the errors on the form have been resolved.", "Calculation has Errors", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            ' After a logged exception the function ends without a Return, so it yields False, the
            ' default for Boolean.
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Setup the control with the guid of the attribute whose calculation is edited.
    ''' </summary>
    ''' <param name="Attribute_GUID">The passed in attribute_GUID</param>
    ''' <remarks></remarks>
    Public Sub SetAttributeGUID(ByVal Attribute_GUID As Guid)
        Try
            _AttributeGUID = Attribute_GUID
            ' MethodAttribute is searched first; SampleAttribute is tried only when no method
            ' attribute has this GUID.
            _AttributeRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(Attribute_GUID)
            If _AttributeRow Is Nothing Then
                _AttributeRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.FindBySampleAtt_GUID(Attribute_GUID)
                ' The table name is set to SampleAttribute even when that search also fails; the
                ' check below catches that case.
                _AttributeTableName = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.TableName
            Else
                _AttributeTableName = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.TableName
            End If
            If _AttributeRow Is Nothing Then
                ' The thrown exception is caught below and logged, so no bindings or grids are set
                ' up for an unknown GUID.
                Throw New Exception("The Attribute you are trying to build a calculation for does not exist.")
            End If

            ' Chooses which table's method-GUID, GUID and calculation columns to use, based on
            ' where the row was found.
            Select Case _AttributeTableName
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.TableName
                    _Method_GUID = CType(_AttributeRow(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Method_GUIDColumn.ColumnName), Guid)
                    AttributeBindingSource.DataMember = _AttributeTableName
                    AttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
                    ' Filters the binding source down to the one edited row, so the text box
                    ' binding follows that row.
                    AttributeBindingSource.Filter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_GUIDColumn.ColumnName, Attribute_GUID)
                    ' Adds a new Text binding on each call, so this setup is meant to run once per
                    ' control instance. The last argument turns on formatting for the binding.
                    txtEquation.DataBindings.Add(New Binding("Text", AttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_CalculationColumn.ColumnName, True))
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.TableName
                    ' For a sample attribute only the sample grid stays visible, although the
                    ' method grid is still filled by SetBindingSources.
                    spltVerticalFields.Panel2Collapsed = True 'Hide the method Attributes
                    _Method_GUID = CType(_AttributeRow(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Method_GUIDColumn.ColumnName), Guid)
                    AttributeBindingSource.DataMember = _AttributeTableName
                    AttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
                    AttributeBindingSource.Filter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_GUIDColumn.ColumnName, Attribute_GUID)
                    txtEquation.DataBindings.Add(New Binding("Text", AttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_CalculationColumn.ColumnName, True))
            End Select

            ' Runs last because its filters need _Method_GUID and _AttributeGUID, which are set
            ' above.
            SetBindingSources()

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Private Sub AttributeBindingSource_BindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles AttributeBindingSource.BindingComplete
        Try
            ' Copies the error text of each completed binding operation, so a binding with no
            ' error replaces any earlier message.
            txtValidation.Text = e.ErrorText
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

End Class
End Namespace
