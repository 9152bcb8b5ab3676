' Provides a form for creating or editing one method attribute row in the shared protocol manager
' data set, with its value definition, its codes and its description on separate tabs. A
' constructor records the owning method, binds every control to a filtered binding source, and
' then either creates a new row or finds an existing one. The row's GUID is then passed to the
' codes and calculation manager controls. Column errors on the row are shown on the matching
' controls and summarized as icons on the tabs. The base builder calls EndEdit, Save_Records and
' GetChangesString to commit the edit or to warn about unsaved changes.
Imports PELTALIN.ClassLibrary.WinForms
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.Utilities
Imports System.Text.RegularExpressions

Namespace PMForms.MethodAttribute
    ''' <summary>
    ''' The constructors set _MethodAttributeDataRow, and every other member reads it, so the row
    ''' must exist before the load and save paths run.
    ''' </summary>
    Public Class MethodAttribute_Builder
        Inherits Abstract_Builder

        ''' <summary>
        ''' These values are used directly as tab ImageIndex values, so their order must match the
        ''' images in the tab control's image list.
        ''' </summary>
        Private Enum TabIcons
            tabEmpty = 0
            tabContent = 1
            tabContentError = 2
            tabError = 3
        End Enum


#Region " Class Level Variables "

        ''' <summary>
        ''' Holds the GUID of the method that owns the attribute; a new row takes it as its foreign
        ''' key, and it also scopes the count that sets the new row's order.
        ''' </summary>
        Private _Method_GUID As Guid

        ''' <summary>
        ''' Holds the single row being edited; the binding source filter, the codes manager and the
        ''' error display all work against it.
        ''' </summary>
        Private _MethodAttributeDataRow As PMDataSet.MethodAttributeRow
        ''' <summary>
        ''' Holds a sorted view of the unit lookup table for the unit combo box; it is kept as a
        ''' field so it stays referenced for as long as the combo box uses it.
        ''' </summary>
        Private _DV_LU_Unit As DataView

#End Region

#Region " Constructors "

        ''' <summary>
        ''' Builds the form for a new attribute of the given method.
        ''' </summary>
        Public Sub New(ByVal Method_GUID As Guid)
            MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            Try
                _Method_GUID = Method_GUID
                ' Bindings must be in place before the row is created and the filter is set, so
                ' that the controls pick up the new row.
                SetMethodAttributeBindingSources()
                ' Calls the AddingNew handler directly with throwaway event args, so the handler's
                ' side effect matters here: it creates the row, fills in its defaults, and adds it
                ' to the table.
                Me.MethodAttributeBindingSource_AddingNew(Me.MethodAttributeBindingSource, New System.ComponentModel.AddingNewEventArgs)
                ' Filters the binding source down to the one row just created, so the bound
                ' controls show only that attribute.
                MethodAttributeBindingSource.Filter = DataViewTools.GetFilterStringByGuid("MethodAtt_GUID", _MethodAttributeDataRow.MethodAtt_GUID)
                ' The codes manager needs the new attribute's GUID before the form loads, because
                ' ShowTabErrors reads its HasErrors and CodeCount.
                pmcMethodAttributeCodesManager.SetMethodAttribute_GUID(_MethodAttributeDataRow.MethodAtt_GUID)
                ' The Calculation tab's Edit Calculation works on this attribute.
                pmcCalculationManager.SetAttributeGUID(_MethodAttributeDataRow.MethodAtt_GUID)
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Builds the form for an existing attribute, found by its GUID in the current data set.
        ''' </summary>
        Public Sub New(ByVal Method_GUID As Guid, ByVal MethodAtt_GUID As Guid)
            MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            Try
                _Method_GUID = Method_GUID
                SetMethodAttributeBindingSources()
                ' FindByMethodAtt_GUID returns Nothing when no row has that key in the loaded data
                ' set.
                _MethodAttributeDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(MethodAtt_GUID)
                ' When no row matches, the user is told, and the constructor calls Close and exits
                ' before the filter is set or any child control gets a GUID, which leaves
                ' _MethodAttributeDataRow as Nothing.
                If _MethodAttributeDataRow Is Nothing Then
                    MessageBox.Show("The Method Attribute you are attempting to edit does not exist in the database you are connected to.", "No Method Attribute", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                    Exit Sub
                End If
                ' The same filter and GUID hand-off as in the first constructor, applied to the
                ' found row.
                MethodAttributeBindingSource.Filter = DataViewTools.GetFilterStringByGuid("MethodAtt_GUID", _MethodAttributeDataRow.MethodAtt_GUID)
                pmcMethodAttributeCodesManager.SetMethodAttribute_GUID(_MethodAttributeDataRow.MethodAtt_GUID)
                pmcCalculationManager.SetAttributeGUID(_MethodAttributeDataRow.MethodAtt_GUID)
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
            End Try
        End Sub

#End Region

#Region " Form Events "

        ''' <summary>
        ''' Sets the tab icons from the row's state as soon as the form opens.
        ''' </summary>
        Private Sub MethodAttribute_Builder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
            Try
                ShowTabErrors()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFormLoad(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Creates the row for a new attribute and fills in its defaults; the first constructor
        ''' also calls this handler directly.
        ''' </summary>
        Private Sub MethodAttributeBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MethodAttributeBindingSource.AddingNew
            Try
                ' The new row is created from the table first, and it is added only at the end,
                ' once its required values are set.
                _MethodAttributeDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.NewMethodAttributeRow
                _MethodAttributeDataRow.MethodAtt_GUID = Guid.NewGuid
                _MethodAttributeDataRow.MethodAtt_Method_GUID = _Method_GUID
                ' Counts the method's current, non-deleted attribute rows before the new row is
                ' added, so the new row is not counted in its own order.
                Using dv As New DataView(DirectCast(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute, DataTable), DataViewTools.GetFilterStringByGuid("MethodAtt_Method_GUID", _Method_GUID), "", DataViewRowState.CurrentRows)
                    ' Puts the new attribute at the end of the list; if the method already has 3
                    ' attributes, the new one gets an order of 4, and the first attribute of a
                    ' method gets 1.
                    _MethodAttributeDataRow.MethodAtt_Order = dv.Count + 1
                End Using
                ' Unit, data type and data level start at application-wide default GUIDs;
                ' limit-to-list, allow-null and visible start as True, and roll-down starts as
                ' False.
                _MethodAttributeDataRow.MethodAtt_Unit_GUID = My.Application.gbl_Default_NotDefined_Unit_Guid
                _MethodAttributeDataRow.MethodAtt_DataType_GUID = My.Application.gbl_Default_Text_DataType_GUID
                _MethodAttributeDataRow.MethodAtt_DataLevel_GUID = My.Application.gbl_Default_NotDefined_DataLevel_Guid
                _MethodAttributeDataRow.MethodAtt_DecimalPlaces = 0
                _MethodAttributeDataRow.MethodAtt_LimitToList = True
                _MethodAttributeDataRow.MethodAtt_Rolldown = False
                _MethodAttributeDataRow.MethodAtt_Value_Length = 0
                _MethodAttributeDataRow.MethodAtt_AllowNull = True
                _MethodAttributeDataRow.MethodAtt_Visible = True
                ' Adding the row to the table makes it visible to the binding source, and the
                ' constructor's filter then selects it by GUID.
                My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.AddMethodAttributeRow(_MethodAttributeDataRow)
                ' Returning the row as the new object lets the binding source treat it as its
                ' added item when the event is raised by the binding source itself.
                e.NewObject = _MethodAttributeDataRow
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Sub


        ''' <summary>
        ''' Shows or clears a binding's error on its control after each push or pull; an empty
        ''' ErrorText clears the icon.
        ''' </summary>
        Private Sub MethodAttributeBindingSource_BindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles MethodAttributeBindingSource.BindingComplete
            Try
                MethodAttributeErrorProvider.SetError(e.Binding.Control, e.ErrorText)
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Sub

        Private Sub tabcMethodAttribute_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabcMethodAttribute.SelectedIndexChanged
            Try
                ShowTabErrors()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' This handler and the three below it make each check box's caption show its bound state
        ''' as the text "True" or "False".
        ''' </summary>
        Private Sub chkRollDown_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRollDown.CheckedChanged
            Try
                chkRollDown.Text = chkRollDown.Checked.ToString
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

        Private Sub chkAllowNull_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAllowNull.CheckedChanged
            Try
                chkAllowNull.Text = chkAllowNull.Checked.ToString
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Sub

        Private Sub chkLimitToList_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLimitToList.CheckedChanged
            Try
                chkLimitToList.Text = chkLimitToList.Checked.ToString
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Sub

#End Region

#Region " Functions "

        ''' <summary>
        ''' Points the binding source at the MethodAttribute table of the shared data set and binds
        ''' each control to one of its columns, with formatting enabled.
        ''' </summary>
        Private Sub SetMethodAttributeBindingSources()
            Try
                'Me.MethodAttributeBindingSource
                MethodAttributeBindingSource.DataMember = CType(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute, DataTable).TableName
                ' The DataMember is set before the DataSource, so the binding source resolves the
                ' table as soon as the source is assigned.
                MethodAttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

                'txtName
                txtName.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_FieldNameColumn.ColumnName, True))
                'txtCaption
                txtCaption.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_CaptionColumn.ColumnName, True))

                '_DV_LU_Unit
                _DV_LU_Unit = New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit, "", My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_NameColumn.ColumnName & " ASC", DataViewRowState.CurrentRows)
                ' The unit list is sorted by unit name in ascending order; SelectedValue is bound
                ' to the row's unit GUID, so picking an item writes that unit's GUID into the row.
                With cboUnit
                    .DataSource = _DV_LU_Unit
                    .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_NameColumn.ColumnName
                    .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_GUIDColumn.ColumnName
                    'cboUnit
                    .DataBindings.Add(New Binding("SelectedValue", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Unit_GUIDColumn.ColumnName, True))
                End With


                'cboDataType
                With cboDataType
                    ' The data type list leaves out one data type, chosen by a fixed GUID, by
                    ' putting "NOT " in front of the GUID filter; it is not sorted.
                    .DataSource = New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType, "NOT " & DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_GUIDColumn.ColumnName, New Guid("6d218207-f099-4061-b051-6e30108f0e70")), "", DataViewRowState.CurrentRows)
                    .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_DescriptionColumn.ColumnName
                    .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_GUIDColumn.ColumnName
                    .DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_DataType_GUIDColumn.ColumnName, True))
                End With


                'nudPrecision
                nudPrecision.DataBindings.Add(New Binding("Value", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_DecimalPlacesColumn.ColumnName, True))

                'chkRollDown
                chkRollDown.DataBindings.Add(New Binding("Checked", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_RolldownColumn.ColumnName, True))

                'chkLimitToList
                chkLimitToList.DataBindings.Add(New Binding("Checked", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_LimitToListColumn.ColumnName, True))

                'mtbValueDefault
                mtbValueDefault.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Value_DefaultColumn.ColumnName, True))

                'mtbValueMinimum
                mtbValueMinimum.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Value_MinimumColumn.ColumnName, True))

                'mtbValueMaximum
                mtbValueMaximum.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Value_MaximumColumn.ColumnName, True))

                'nudValueLength
                nudValueLength.DataBindings.Add(New Binding("Value", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Value_LengthColumn.ColumnName, True))

                'chkAllowNull
                chkAllowNull.DataBindings.Add(New Binding("Checked", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_AllowNullColumn.ColumnName, True))

                'chkVisible
                chkVisible.DataBindings.Add(New Binding("Checked", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_VisibleColumn.ColumnName, True))

                'cboDataLevel
                With cboDataLevel
                    ' The data level combo box uses the lookup table directly, in table order,
                    ' rather than through a sorted view.
                    .DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel
                    .DisplayMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_NameColumn.ColumnName
                    .ValueMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_GUIDColumn.ColumnName
                    .DataBindings.Add(New Binding("SelectedValue", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_DataLevel_GUIDColumn.ColumnName, True))
                End With

                'txtDescription
                txtDescription.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_DescriptionColumn.ColumnName, True))

            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Moves each column error on the row onto the control bound to that column, then refreshes
        ''' the tab icons.
        ''' </summary>
        Private Sub ShowErrors()
            Try
                For Each dc As DataColumn In _MethodAttributeDataRow.GetColumnsInError()
                    With My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute
                        Select Case dc.ColumnName
                            Case .MethodAtt_AllowNullColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(chkAllowNull, _MethodAttributeDataRow.GetColumnError(dc))
                            ' The calculation, attribute GUID, method GUID and order columns have
                            ' no control here, so errors in them set no icon.
                            Case .MethodAtt_CalculationColumn.ColumnName
                                'Not used.
                            Case .MethodAtt_CaptionColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(txtCaption, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_DataLevel_GUIDColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(cboDataLevel, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_DataType_GUIDColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(cboDataType, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_DecimalPlacesColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(nudPrecision, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_DescriptionColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(txtDescription, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_FieldNameColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(txtName, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_GUIDColumn.ColumnName
                                'Not used.
                            Case .MethodAtt_LimitToListColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(chkLimitToList, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_Method_GUIDColumn.ColumnName
                                ' <-- no errors.
                            Case .MethodAtt_OrderColumn.ColumnName
                                ' <-- no errors.
                            Case .MethodAtt_RolldownColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(chkRollDown, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_Unit_GUIDColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(cboUnit, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_Value_DefaultColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(mtbValueDefault, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_Value_LengthColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(nudValueLength, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_Value_MaximumColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(mtbValueMaximum, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_Value_MinimumColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(mtbValueMinimum, _MethodAttributeDataRow.GetColumnError(dc))
                            Case .MethodAtt_VisibleColumn.ColumnName
                                MethodAttributeErrorProvider.SetError(chkVisible, _MethodAttributeDataRow.GetColumnError(dc))
                        End Select
                    End With
                Next
                ' The tab icons are refreshed after the controls are updated, so the tabs and the
                ' controls show the same errors.
                ShowTabErrors()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Picks an icon for each tab from the row's column errors, the codes manager's state and
        ''' the description text.
        ''' </summary>
        Private Sub ShowTabErrors()
            Dim ColumnErrors As New List(Of String)
            Try
                ' Get value definition errors.
                For Each dc As DataColumn In _MethodAttributeDataRow.GetColumnsInError
                    ColumnErrors.Add(dc.ColumnName)
                Next
                With My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute
                    ' If any of the 12 value-definition columns is in error, that tab shows
                    ' content-with-error; otherwise it shows content, and it never shows empty.
                    ' Name and caption errors do not affect any tab icon.
                    If (ColumnErrors.Contains(.MethodAtt_AllowNullColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_DataLevel_GUIDColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_DataType_GUIDColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_DecimalPlacesColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_RolldownColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_LimitToListColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_Unit_GUIDColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_Value_DefaultColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_Value_LengthColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_Value_MaximumColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_Value_MinimumColumn.ColumnName) Or _
                        ColumnErrors.Contains(.MethodAtt_VisibleColumn.ColumnName)) Then
                        tabValueDefinition.ImageIndex = TabIcons.tabContentError
                    Else
                        tabValueDefinition.ImageIndex = TabIcons.tabContent
                    End If
                    ' Get Codes Errors.
                    If pmcMethodAttributeCodesManager.HasErrors And pmcMethodAttributeCodesManager.CodeCount > 0 Then
                        tabCodes.ImageIndex = TabIcons.tabContentError
                    ElseIf Not pmcMethodAttributeCodesManager.HasErrors And pmcMethodAttributeCodesManager.CodeCount > 0 Then
                        tabCodes.ImageIndex = TabIcons.tabContent
                    ElseIf pmcMethodAttributeCodesManager.HasErrors And pmcMethodAttributeCodesManager.CodeCount = 0 Then
                        tabCodes.ImageIndex = TabIcons.tabError
                    ElseIf Not pmcMethodAttributeCodesManager.HasErrors And pmcMethodAttributeCodesManager.CodeCount = 0 Then
                        tabCodes.ImageIndex = TabIcons.tabEmpty
                    End If
                    ' Get Description errors.
                    If ColumnErrors.Contains(.MethodAtt_DescriptionColumn.ColumnName) And txtDescription.Text.Length > 0 Then
                        tabDescription.ImageIndex = TabIcons.tabContentError
                    ElseIf Not ColumnErrors.Contains(.MethodAtt_DescriptionColumn.ColumnName) And txtDescription.Text.Length > 0 Then
                        tabDescription.ImageIndex = TabIcons.tabContent
                    ElseIf ColumnErrors.Contains(.MethodAtt_DescriptionColumn.ColumnName) And txtDescription.Text.Length = 0 Then
                        tabDescription.ImageIndex = TabIcons.tabError
                    ElseIf Not ColumnErrors.Contains(.MethodAtt_DescriptionColumn.ColumnName) And txtDescription.Text.Length = 0 Then
                        tabDescription.ImageIndex = TabIcons.tabEmpty
                    End If
                End With
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

#End Region

#Region " Save Methods "

        ''' <summary>
        ''' Commits pending edits in the codes manager and then in the bound controls, so values
        ''' still being typed reach the row before it is checked.
        ''' </summary>
        Protected Overrides Sub EndEdit()
            Try
                pmcMethodAttributeCodesManager.EndEdit()
                MethodAttributeBindingSource.EndEdit()
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Returns True only when the name matches the allowed pattern and neither the row nor the
        ''' codes manager has errors. If an exception is logged, the function ends without a Return
        ''' and yields the Boolean default, False.
        ''' </summary>
        Protected Overrides Function Save_Records() As Boolean
            Try
                ' Error icons are refreshed before validating, so the user sees which fields
                ' caused a refusal.
                ShowErrors()
                ' The name must start with a letter or digit; after that it may contain letters,
                ' digits, parentheses, underscores, hyphens and spaces. "2 Temp (C)" passes, while
                ' "_x" and an empty name fail.
                Dim r As New Regex("^[a-zA-Z0-9][a-zA-Z0-9()_\- ]*$")

                ' The name check runs first, so a bad name is reported even when the row also has
                ' errors.
                If Not r.IsMatch(Me.txtName.Text) Then
                    MsgBox("Names must only contain alphanumeric, space, -, or _ characters." & vbCrLf & "Also, names must begin with an alphanumeric character.", MsgBoxStyle.Information, "Method Attribute Builder")
                    Return False

                ElseIf _MethodAttributeDataRow.HasErrors Or pmcMethodAttributeCodesManager.HasErrors Then
                    MessageBox.Show("The form has errors." & Environment.NewLine & _
                                    "Method Attribute cannot be committed until all the errors on the form have been resolved.", _
                                    "Method Attribute has Errors", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If
                ' Reaching this line means both checks passed.
                Return True
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Function

        ''' <summary>
        ''' Builds the unsaved-changes message, quoting the current name when one is entered; a name
        ''' of "pH" gives "You have made changes to the method attribute 'pH'."
        ''' </summary>
        Protected Overrides Function GetChangesString() As String
            Try
                If Me.txtName.Text.Length > 0 Then
                    Return "You have made changes to the method attribute '" & Me.txtName.Text & "'."
                Else
                    Return "You have made changes to this method attribute."
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Function

#End Region

#Region " Properties "

        ''' <summary>
        ''' Gives the edited attribute's GUID to callers, or Guid.Empty when no row was created or
        ''' found.
        ''' </summary>
        Public ReadOnly Property MethodAttribute_GUID() As Guid
            Get
                If _MethodAttributeDataRow Is Nothing Then
                    Return Guid.Empty
                Else
                    Return _MethodAttributeDataRow.MethodAtt_GUID
                End If
            End Get
        End Property

#End Region

    End Class
End Namespace
