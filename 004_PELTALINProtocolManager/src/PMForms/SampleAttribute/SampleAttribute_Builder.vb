' Windows Forms builder that creates or edits one SampleAttribute row in the shared protocol
' manager dataset. Each constructor first binds every control to SampleAttributeBindingSource,
' then obtains the row, filters the source down to that row's GUID, and passes the GUID to the
' code manager and the calculation manager. The new-record path gets its row from the AddingNew
' handler, which fills in defaults and adds the row to the table. Error icons come from the row's
' column errors: ShowErrors marks each control and ends by calling ShowTabErrors, which also runs
' on load and whenever the user switches tabs. The EndEdit, Save_Records and GetChangesString
' overrides flush pending edits, refuse a save on a bad name or any error, and describe the
' pending change.
Option Strict On
Option Explicit On
Option Infer Off

Imports PELTALIN

Namespace PMForms.SampleAttribute

''' <summary>
''' The base builder receives the application's current dataset and solution name from both
''' constructors.
''' </summary>
Public Class SampleAttribute_Builder
    Inherits PELTALIN.ClassLibrary.WinForms.Abstract_Builder

#Region " Class-level Declarations "

#Region " TabIcons Enumeration "

    ''' <summary>
    ''' Enumerates the SampleAttributeManager GroupBox tab icons.
    ''' </summary>
    Private Enum TabIcons As Integer
        ''' <summary>
        ''' Values start at 0 and rise by one, and ShowTabErrors casts them straight to a tab's
        ''' ImageIndex, so their order must match the order of images in the tab control's image
        ''' list.
        ''' </summary>
        tabEmpty        'This tab does not contain data, save this record with no data.
        tabContent      'This tab contains data, save to create a record with this data.
        tabContentError 'This tab contains data, but has errors.
        tabError        'This tab does not contain required information. 
    End Enum

#End Region

    ''' <summary>
    ''' Parent method of the attribute, set by both constructors; the AddingNew handler copies it
    ''' into a new row and counts that method's existing attributes with it.
    ''' </summary>
    Private _Method_GUID As Guid
    ''' <summary>
    ''' The single row this form edits, and the key for every filter, error lookup and child
    ''' manager. It stays Nothing until the AddingNew handler creates it or the edit constructor's
    ''' lookup finds it.
    ''' </summary>
    Private _SampleAttributeDataRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.SampleAttributeRow
    ''' <summary>
    ''' Unit lookup rows sorted by name for cboUnit, created in SetSampleAttributeBindingSources.
    ''' Data types and data levels are bound directly to their tables without a sorted view.
    ''' </summary>
    Private _DV_LU_Unit As DataView

#End Region

#Region " Custom Constructors "
    ''' <summary>
    ''' Initiates a SampeAttribute_Builder as a new record.
    ''' </summary>
    Public Sub New(ByVal Method_GUID As Guid)
        ' The base constructor must run before InitializeComponent, so the dataset and solution
        ' name are in place before any control exists.
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)
        InitializeComponent()

        Try
            _Method_GUID = Method_GUID
            ' Bindings are created before the row exists; the binding source stays unfiltered
            ' until the filter below is applied.
            SetSampleAttributeBindingSources()
            ' The AddingNew handler is called directly with throwaway event args rather than
            ' through AddNew. It creates the row and adds it straight to the table, and the
            ' binding source only reaches the row through that table.
            SampleAttributeBindingSource_AddingNew(SampleAttributeBindingSource, New System.ComponentModel.AddingNewEventArgs)
            ' Without this filter the bound controls would show whichever row of the whole
            ' SampleAttribute table came first; the filter leaves only the new row's GUID.
            SampleAttributeBindingSource.Filter = Utilities.DataViewTools.GetFilterStringByGuid("SampleAtt_GUID", _SampleAttributeDataRow.SampleAtt_GUID)
            ' Must run after the row exists, because the code manager is keyed on the row's GUID.
            pmcSampleAttributeCodeManager.SetSampleAttribute_GUID(_SampleAttributeDataRow.SampleAtt_GUID)
            ' The Calculation tab's Edit Calculation works on this attribute.
            pmcCalculationManager.SetAttributeGUID(_SampleAttributeDataRow.SampleAtt_GUID)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try

    End Sub

    ''' <summary>
    ''' Initiates a SampleAttribute_Builder for editing an existing record.
    ''' </summary>
    ''' <param name="Method_GUID">The GUID of the method to which this item belongs.</param>
    ''' <param name="SampleAtt_GUID">The GUID of this record in the database.</param>
    Public Sub New(ByVal Method_GUID As Guid, ByVal SampleAtt_GUID As Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)
        InitializeComponent()

        Try
            _Method_GUID = Method_GUID
            SetSampleAttributeBindingSources()
            ' Lookup by primary key in the in-memory table, which returns Nothing when no row has
            ' that GUID.
            _SampleAttributeDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.FindBySampleAtt_GUID(SampleAtt_GUID)
            ' When the GUID is missing, the user is told, the form is closed and the constructor
            ' returns early, so the filter and the child managers are never set up.
            If _SampleAttributeDataRow Is Nothing Then
                MessageBox.Show("The Sample Attribute you are attempting to edit does not exist in the database you are connected to.", "No Sample Attribute", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
                Exit Sub
            End If
            ' Same order as the new-record path: filter to this row, then key the code and
            ' calculation managers on its GUID.
            SampleAttributeBindingSource.Filter = Utilities.DataViewTools.GetFilterStringByGuid("SampleAtt_GUID", _SampleAttributeDataRow.SampleAtt_GUID)
            pmcSampleAttributeCodeManager.SetSampleAttribute_GUID(_SampleAttributeDataRow.SampleAtt_GUID)
            pmcCalculationManager.SetAttributeGUID(_SampleAttributeDataRow.SampleAtt_GUID)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try

    End Sub
#End Region

#Region " Form Handles "
    Private Sub SampleAttribute_Builder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Draws the tab icons once the form loads, so they reflect any column errors the row
            ' already carries.
            ShowTabErrors()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormLoad(ex, False)
        End Try
    End Sub
#End Region

#Region " Binding Handles "
    Private Sub SampleAttributeBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles SampleAttributeBindingSource.AddingNew
        Try
            ' Builds a detached row from the dataset's table; it only joins the table at the Add
            ' call below.
            _SampleAttributeDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.NewSampleAttributeRow
            _SampleAttributeDataRow.SampleAtt_GUID = Guid.NewGuid
            _SampleAttributeDataRow.SampleAtt_Method_GUID = _Method_GUID
            Using LastOrderDV As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute, _
                        Utilities.DataViewTools.GetFilterStringByGuid("SampleAtt_Method_GUID", _Method_GUID), _
                        "SampleAtt_Order ASC", DataViewRowState.CurrentRows)
                ' Order is one past the number of current (non-deleted) rows for the same method;
                ' the new row is not yet in the table, so it is not counted. For example, a method
                ' with 3 attributes gives the new one order 4. The sort order does not affect the
                ' count.
                _SampleAttributeDataRow.SampleAtt_Order = LastOrderDV.Count + 1
            End Using
            ' Unit, data type and data level start at the application-wide default GUIDs, so the
            ' bound combo boxes have a value to select.
            _SampleAttributeDataRow.SampleAtt_Unit_GUID = My.Application.gbl_Default_NotDefined_Unit_Guid
            _SampleAttributeDataRow.SampleAtt_DataType_GUID = My.Application.gbl_Default_Text_DataType_GUID
            _SampleAttributeDataRow.SampleAtt_DataLevel_GUID = My.Application.gbl_Default_NotDefined_DataLevel_Guid
            _SampleAttributeDataRow.SampleAtt_ReadOnly = False
            ' New attributes start limited to list, nullable, visible and editable, with 0 decimal
            ' places and length 0, and the checkbox captions and spinners show these values.
            _SampleAttributeDataRow.SampleAtt_LimitToList = True
            _SampleAttributeDataRow.SampleAtt_DecimalPlaces = 0
            _SampleAttributeDataRow.SampleAtt_Value_Length = 0
            _SampleAttributeDataRow.SampleAtt_AllowNull = True
            _SampleAttributeDataRow.SampleAtt_Visible = True
            ' Adding the row to the table puts it in the Added state, making it visible to the
            ' binding source and to the FindBy lookup.
            My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.AddSampleAttributeRow(_SampleAttributeDataRow)
            ' Handing the row back as NewObject is what a real AddNew call would use; the direct
            ' call from the constructor discards these args.
            e.NewObject = _SampleAttributeDataRow
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

    Private Sub SampleAttributeBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles SampleAttributeBindingSource.BindingComplete
        Try
            ' Each binding reports its own conversion or validation text here; an empty ErrorText
            ' clears that control's icon.
            SampleAttributeErrorProvider.SetError(e.Binding.Control, e.ErrorText)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub tabcSampleAttribute_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabcSampleAttribute.SelectedIndexChanged
        Try
            ' Recomputes the tab icons every time the user changes tabs, picking up errors from
            ' the code manager and the description text.
            ShowTabErrors()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub chkAllowNull_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAllowNull.CheckedChanged
        Try
            ' The caption mirrors the state as "True" or "False"; the other three checkbox
            ' handlers below do the same for their own boxes.
            chkAllowNull.Text = chkAllowNull.Checked.ToString
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub chkReadOnly_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkReadOnly.CheckedChanged
        Try
            chkReadOnly.Text = chkReadOnly.Checked.ToString
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub chkVisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkVisible.CheckedChanged
        Try
            chkVisible.Text = chkVisible.Checked.ToString
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub chkLimitToList_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLimitToList.CheckedChanged
        Try
            chkLimitToList.Text = chkLimitToList.Checked.ToString
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
#End Region

#Region " Subs and Functions "
    ''' <summary>
    ''' Sets the binding for the SampleAttributeBindingSource.
    ''' </summary>
    Private Sub SetSampleAttributeBindingSources()
        Try
            ' The table name is used as DataMember and the dataset as DataSource, so the source
            ' lists SampleAttribute rows until the constructor applies its filter.
            SampleAttributeBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.TableName
            SampleAttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            ' Each binding passes True for formattingEnabled, so values are converted between the
            ' column type and the control property, such as a numeric column to a NumericUpDown's
            ' Decimal Value.
            txtName.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_FieldNameColumn.ColumnName, True))
            txtCaption.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_CaptionColumn.ColumnName, True))

            chkReadOnly.DataBindings.Add(New Binding("Checked", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_ReadOnlyColumn.ColumnName, True))

            ' An empty row filter keeps every current unit, sorted by name for display.
            _DV_LU_Unit = New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit, "", My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_NameColumn.ColumnName & " ASC", DataViewRowState.CurrentRows)
            With cboUnit
                .DataSource = _DV_LU_Unit
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_NameColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_GUIDColumn.ColumnName

                ' DisplayMember and ValueMember are set first, so SelectedValue carries the unit
                ' GUID and writes it into the attribute's unit column.
                .DataBindings.Add(New Binding("SelectedValue", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Unit_GUIDColumn.ColumnName, True))
            End With

            With cboDataType
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_DescriptionColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_GUIDColumn.ColumnName

                ' Same pattern as cboUnit, but bound to the LU_DataType table itself, so its items
                ' follow table order.
                .DataBindings.Add(New Binding("SelectedValue", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_DataType_GUIDColumn.ColumnName, True))
            End With

            nudPrecision.DataBindings.Add(New Binding("Value", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_DecimalPlacesColumn.ColumnName, True))

            chkLimitToList.DataBindings.Add(New Binding("Checked", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_LimitToListColumn.ColumnName, True))

            ' The default, minimum and maximum values are bound as text through masked text boxes.
            mtbValueDefault.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Value_DefaultColumn.ColumnName, True))
            mtbValueMinimum.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Value_MinimumColumn.ColumnName, True))
            mtbValueMaximum.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Value_MaximumColumn.ColumnName, True))
            nudValueLength.DataBindings.Add(New Binding("Value", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Value_LengthColumn.ColumnName, True))

            chkAllowNull.DataBindings.Add(New Binding("Checked", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_AllowNullColumn.ColumnName, True))
            chkVisible.DataBindings.Add(New Binding("Checked", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_VisibleColumn.ColumnName, True))

            txtDescription.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_DescriptionColumn.ColumnName, True))

            With cboDataLevel
                .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel
                .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_NameColumn.ColumnName
                .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_GUIDColumn.ColumnName

                ' Data level uses the same GUID-valued SelectedValue pattern as unit and data
                ' type.
                .DataBindings.Add(New Binding("SelectedValue", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_DataLevel_GUIDColumn.ColumnName, True))
            End With
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the correct error icons for all the SampleAttribute fields on the form.
    ''' </summary>
    Private Sub ShowErrors()
        Try
            ' Only columns that currently carry error text are returned; with no errors the loop
            ' is skipped and only the tab icons are refreshed.
            Dim ErrorColumns() As DataColumn = _SampleAttributeDataRow.GetColumnsInError()

            For Each CurrentColumn As DataColumn In ErrorColumns
                With My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute
                    Select Case CurrentColumn.ColumnName
                        Case .SampleAtt_AllowNullColumn.ColumnName
                            ' Each case copies the column's error text onto the control bound to
                            ' that column, so the icon tooltip shows the row's own message.
                            SampleAttributeErrorProvider.SetError(chkAllowNull, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        ' Method GUID and order have no control on this form, and the calculation is
                        ' edited in its own builder from the Calculation tab, so they get no icon.
                        Case .SampleAtt_CalculationColumn.ColumnName

                        ' Caption errors go to txtCaption even though the caption column is not
                        ' part of any tab test in ShowTabErrors.
                        Case .SampleAtt_CaptionColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(txtCaption, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_DataLevel_GUIDColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(cboDataLevel, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_DataType_GUIDColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(cboDataType, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_DecimalPlacesColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(nudPrecision, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_DescriptionColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(txtDescription, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_FieldNameColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(txtName, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_GUIDColumn.ColumnName
                            'GUID should never be updated by the user.

                        Case .SampleAtt_LimitToListColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(chkLimitToList, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        ' Method GUID and order are set in code, not by the user, so these cases
                        ' are intentionally empty.
                        Case .SampleAtt_Method_GUIDColumn.ColumnName

                        Case .SampleAtt_OrderColumn.ColumnName

                        Case .SampleAtt_ReadOnlyColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(chkReadOnly, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_Unit_GUIDColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(cboUnit, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_Value_DefaultColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(mtbValueDefault, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_Value_LengthColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(nudValueLength, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_Value_MaximumColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(mtbValueMaximum, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_Value_MinimumColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(mtbValueMinimum, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                        Case .SampleAtt_VisibleColumn.ColumnName
                            SampleAttributeErrorProvider.SetError(chkVisible, _SampleAttributeDataRow.GetColumnError(CurrentColumn))

                    End Select
                End With
            Next

            ' Tab icons are refreshed after the control icons so both views come from the same set
            ' of column errors.
            ShowTabErrors()

        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Private Sub ShowTabErrors()
        ' Column names are collected once into a list, so the tab tests below are simple Contains
        ' checks.
        Dim ErrorColumns As New List(Of String)
        Try
            For Each CurrentColumn As DataColumn In _SampleAttributeDataRow.GetColumnsInError
                ErrorColumns.Add(CurrentColumn.ColumnName)
            Next

            With My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute
                ' Any of these twelve column errors marks the value definition tab with the
                ' content-error icon. Otherwise it shows plain content, never the empty or error
                ' icon. FieldName, Caption and Description are not part of this test.
                If ErrorColumns.Contains(.SampleAtt_AllowNullColumn.ColumnName) Or ErrorColumns.Contains(.SampleAtt_DataLevel_GUIDColumn.ColumnName) _
                Or ErrorColumns.Contains(.SampleAtt_DataType_GUIDColumn.ColumnName) Or ErrorColumns.Contains(.SampleAtt_DecimalPlacesColumn.ColumnName) _
                Or ErrorColumns.Contains(.SampleAtt_ReadOnlyColumn.ColumnName) Or ErrorColumns.Contains(.SampleAtt_LimitToListColumn.ColumnName) _
                Or ErrorColumns.Contains(.SampleAtt_Unit_GUIDColumn.ColumnName) Or ErrorColumns.Contains(.SampleAtt_Value_DefaultColumn.ColumnName) _
                Or ErrorColumns.Contains(.SampleAtt_Value_LengthColumn.ColumnName) Or ErrorColumns.Contains(.SampleAtt_Value_MaximumColumn.ColumnName) _
                Or ErrorColumns.Contains(.SampleAtt_Value_MinimumColumn.ColumnName) Or ErrorColumns.Contains(.SampleAtt_VisibleColumn.ColumnName) Then
                    tabValueDefinition.ImageIndex = CType(TabIcons.tabContentError, Integer)
                Else ' No fields on this tab are in error.
                    tabValueDefinition.ImageIndex = CType(TabIcons.tabContent, Integer)
                End If

                ' Still need to check the Codes Tab
                If pmcSampleAttributeCodeManager.HasErrors And pmcSampleAttributeCodeManager.CodeCount > 0 Then
                    tabCodes.ImageIndex = CType(TabIcons.tabContentError, Integer)
                ElseIf Not pmcSampleAttributeCodeManager.HasErrors And pmcSampleAttributeCodeManager.CodeCount > 0 Then
                    tabCodes.ImageIndex = CType(TabIcons.tabContent, Integer)
                ElseIf pmcSampleAttributeCodeManager.HasErrors And pmcSampleAttributeCodeManager.CodeCount = 0 Then
                    tabCodes.ImageIndex = CType(TabIcons.tabError, Integer)
                ElseIf Not pmcSampleAttributeCodeManager.HasErrors And pmcSampleAttributeCodeManager.CodeCount = 0 Then
                    tabCodes.ImageIndex = CType(TabIcons.tabEmpty, Integer)
                End If


                'Check the Description Tab.
                If ErrorColumns.Contains(.SampleAtt_DescriptionColumn.ColumnName) And txtDescription.Text.Length > 0 Then
                    tabDescription.ImageIndex = CType(TabIcons.tabContentError, Integer)
                ElseIf Not ErrorColumns.Contains(.SampleAtt_DescriptionColumn.ColumnName) And txtDescription.Text.Length > 0 Then
                    tabDescription.ImageIndex = CType(TabIcons.tabContent, Integer)
                ElseIf ErrorColumns.Contains(.SampleAtt_DescriptionColumn.ColumnName) And txtDescription.Text.Length = 0 Then
                    tabDescription.ImageIndex = CType(TabIcons.tabError, Integer)
                ElseIf Not ErrorColumns.Contains(.SampleAtt_DescriptionColumn.ColumnName) And txtDescription.Text.Length = 0 Then
                    tabDescription.ImageIndex = CType(TabIcons.tabEmpty, Integer)
                End If

            End With
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Attempts to commit any changes pending on the form.
    ''' </summary>
    Protected Overrides Sub EndEdit()
        Try
            ' The code manager's edits are committed first, then the pending control values are
            ' pushed into the row, so later error checks see what is on screen.
            pmcSampleAttributeCodeManager.EndEdit()
            SampleAttributeBindingSource.EndEdit()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Verifies that the details of the record should be saved, before committing the changes to the database.
    ''' </summary>
    ''' <returns>True if the record is to be saved, false otherwise.</returns>
    Protected Overrides Function Save_Records() As Boolean
        Try
            ' Icons are refreshed before any check, so a rejected save leaves the current errors
            ' visible.
            ShowErrors()
            ' The first character must be a letter or digit; the rest may also be parentheses,
            ' underscore, hyphen or space. "Temp (C)" matches, while "_temp" and an empty name do
            ' not.
            Dim reg As New System.Text.RegularExpressions.Regex("^[a-zA-Z0-9][a-zA-Z0-9()_\- ]*$")
            If Not reg.IsMatch(txtName.Text) Then
                MsgBox("Names must only contain alphanumeric, space, -, or _ characters." & ControlChars.NewLine & "Also, names must begin with an alphanumeric character.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "Sample Attribute Builder")
                Return False
            End If
            ' A save is refused if either the row or the code manager has errors; the
            ' non-short-circuit Or reads both.
            If _SampleAttributeDataRow.HasErrors Or pmcSampleAttributeCodeManager.HasErrors Then
                MessageBox.Show("The form has errors." & Environment.NewLine & "Sample Attribute cannot be committed until all the errors on the form have been resolved.", "Sample Attribute has Errors", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
            Return True
        Catch ex As Exception
            ' After a logged exception the function falls out without a Return, so it yields False
            ' and the save does not go ahead.
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Gets a String customized as to the information that will be saved.
    ''' </summary>
    ''' <remarks>This is to be used before attempting to save a record so that users know what is being saved.</remarks>
    Protected Overrides Function GetChangesString() As String
        Try
            ' Uses the name in the message only when one has been typed; an empty name gets the
            ' generic wording.
            If txtName.Text.Length > 0 Then
                Return "You have made changes to the sample attribute '" & txtName.Text & "'."
            Else
                Return "You have made changes to this sample attribute."
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function
#End Region

#Region " Properties "
    ''' <summary>
    ''' Gets the GUID of the SampleAttribute this Builder represents.
    ''' </summary>
    Public ReadOnly Property SampleAttribute_GUID() As Guid
        Get
            ' Returns Guid.Empty before any row exists, for example when the edit lookup found
            ' nothing.
            If _SampleAttributeDataRow Is Nothing Then
                Return Guid.Empty
            Else
                Return _SampleAttributeDataRow.SampleAtt_GUID
            End If
        End Get
    End Property

#End Region

End Class
End Namespace
