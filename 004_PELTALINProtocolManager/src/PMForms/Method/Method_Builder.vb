Option Explicit On
Imports PELTALIN.DataAccessModule
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports System.Text.RegularExpressions
Imports PELTALIN.Utilities.DataViewTools
Namespace PMForms.Method
''' <summary>
''' Dialog for creating or editing one development Method with its method attributes, sample
''' attributes, organizations and references; everything is written by one UpdateMethod.
''' </summary>
Public Class Method_Builder

    ''' <summary>
    ''' The one Method row this form edits. MethodBindingSource_AddingNew builds it for a new
    ''' method, or the GUID lookup finds it for an existing one. SetMethod, Save_Records and
    ''' Method_GUID then read it, and it stays Nothing when the lookup fails.
    ''' </summary>
    Private _MethodDataRow As PMDataSet.MethodRow

    ' Data type of the Visited sample attribute every new method gets (Yes/No).
    Private Shared ReadOnly YesNo_DataType_GUID As New Guid("429a3dd5-ffc9-48a9-9598-0a6abbc37e1c")

    ''' <summary>
    ''' Creates a new method. The rows are built in MethodBindingSource_AddingNew.
    ''' </summary>
    Public Sub New()
        ' Both constructors give the base form the shared protocol manager dataset, the same one
        ' that the bindings and the AddingNew handler below work on.
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, _
                   My.Application.gbl_CurrentSolutionName)
        InitializeComponent()
        Try
            ' The order matters. The bindings are set up first, then the AddingNew handler builds
            ' and adds the row, and only then does SetMethod filter on that row's GUID. Run before
            ' the handler, SetMethod would meet a Nothing row.
            SetMethodBindingSources()
            ' The handler is called directly with a fresh AddingNewEventArgs that is dropped
            ' afterwards, so the row reaches the dataset only through the handler's own
            ' AddMethodRow call.
            MethodBindingSource_AddingNew(MethodBindingSource, New System.ComponentModel.AddingNewEventArgs)
            SetMethod()
        Catch ex As Exception
            ' A failure anywhere above, SetMethod included, is logged and the form is still
            ' created, possibly only partly bound.
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens an existing method for editing; no row is added.
    ''' </summary>
    Public Sub New(ByVal Method_GUID As Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, _
                   My.Application.gbl_CurrentSolutionName)
        InitializeComponent()
        Try
            Me._MethodDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(Method_GUID)
            ' Nothing means the GUID is not in the loaded dataset. The throw skips all binding, so
            ' the form opens empty and Method_GUID returns Guid.Empty.
            If Me._MethodDataRow Is Nothing Then
                Throw New Exception("The Method you are attempting to edit does not exist in the database you are connected to.")
            End If
            ' An existing method gets no AddingNew call, so no second Visited attribute is added
            ' to it.
            SetMethodBindingSources()
            SetMethod()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

#Region " Protected and Private Methods "

    ''' <summary>
    ''' A new method starts with its Visited sample attribute.
    ''' </summary>
    Private Sub MethodBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MethodBindingSource.AddingNew
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                Me._MethodDataRow = .Method.NewMethodRow()
                Me._MethodDataRow.Method_GUID = System.Guid.NewGuid
                Me._MethodDataRow.Method_Name = ""
                ' The default shape is the first LU_Shape row in table order, not the first by
                ' name as the combo lists them. With an empty lookup table, Method_Shape_GUID is
                ' left unset.
                If .LU_Shape.Rows.Count > 0 Then Me._MethodDataRow.Method_Shape_GUID = CType(.LU_Shape.Rows(0)(.LU_Shape.LU_Shape_GUIDColumn), Guid)
                Me._MethodDataRow.Method_SingleRecord = False
                Me._MethodDataRow.Method_RecordCount = 0
                Me._MethodDataRow.Method_Production = False
                Me._MethodDataRow.Method_Retired = False
                .Method.AddMethodRow(Me._MethodDataRow)

                ' Visited comes with fixed rules: field order 1, the Yes/No data type, limited to
                ' its list, nulls refused, visible and editable, with the not-defined unit and
                ' data level taken from application settings.
                Dim Visited As PMDataSet.SampleAttributeRow = .SampleAttribute.NewSampleAttributeRow
                Visited.SampleAtt_GUID = Guid.NewGuid
                Visited.SampleAtt_Method_GUID = Me._MethodDataRow.Method_GUID
                Visited.SampleAtt_FieldName = "Visited"
                Visited.SampleAtt_Caption = "Visited"
                Visited.SampleAtt_Order = 1
                Visited.SampleAtt_Unit_GUID = My.Application.gbl_Default_NotDefined_Unit_Guid
                Visited.SampleAtt_DataType_GUID = YesNo_DataType_GUID
                Visited.SampleAtt_DataLevel_GUID = My.Application.gbl_Default_NotDefined_DataLevel_Guid
                Visited.SampleAtt_ReadOnly = False
                Visited.SampleAtt_LimitToList = True
                Visited.SampleAtt_DecimalPlaces = 0
                Visited.SampleAtt_Value_Length = 0
                Visited.SampleAtt_AllowNull = False
                Visited.SampleAtt_Visible = True
                .SampleAttribute.AddSampleAttributeRow(Visited)
            End With
            ' When the binding source raises this event itself, the row already added to the table
            ' is handed back as the new item.
            e.NewObject = Me._MethodDataRow
        Catch ex As Exception
            ' An error after AddMethodRow leaves the method row in the dataset without its Visited
            ' attribute.
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub MethodBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles MethodBindingSource.BindingComplete
        Try
            Me.MethodErrorProvider.SetError(e.Binding.Control, e.ErrorText)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the method columns; call once per form.
    ''' </summary>
    Private Sub SetMethodBindingSources()
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                ' The combo's list is a name-sorted view of the current LU_Shape rows. Its GUID
                ' value member lets the SelectedValue binding below write Method_Shape_GUID.
                Me.cboShape.DataSource = New DataView(.LU_Shape, "", .LU_Shape.LU_Shape_NameColumn.ColumnName, DataViewRowState.CurrentRows)
                Me.cboShape.DisplayMember = .LU_Shape.LU_Shape_NameColumn.ColumnName
                Me.cboShape.ValueMember = .LU_Shape.LU_Shape_GUIDColumn.ColumnName
                ' DataMember is given before DataSource, so once the source is set the binding
                ' source resolves directly to the Method table.
                Me.MethodBindingSource.DataMember = .Method.TableName
                Me.MethodBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
                ' The True argument turns formatting on, so a DBNull column shows as empty text. A
                ' second call of this method would bind the same properties again, which Windows
                ' Forms rejects with an exception that lands in the Catch below.
                txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MethodBindingSource, .Method.Method_NameColumn.ColumnName, True))
                cboShape.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MethodBindingSource, .Method.Method_Shape_GUIDColumn.ColumnName, True))
                txtUnitSystem.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MethodBindingSource, .Method.Method_UnitSystemColumn.ColumnName, True))
                chkSingleRecord.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MethodBindingSource, .Method.Method_SingleRecordColumn.ColumnName, True))
                txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MethodBindingSource, .Method.Method_DescriptionColumn.ColumnName, True))
            End With
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Narrows the binding source to the method and points the hosted managers at it.
    ''' </summary>
    Private Sub SetMethod()
        ' SetMethod has no Try of its own, so with a Nothing row this line throws into the
        ' constructor's Catch. The filter leaves the method's row as the only one in the binding
        ' source, so the bound controls show it.
        MethodBindingSource.Filter = GetFilterStringByGuid("Method_GUID", Me._MethodDataRow.Method_GUID)
        ' Every hosted manager is keyed by the same method GUID. The organization selector is
        ' given the dataset before its GUID.
        Me.pmcMethodAttributeManager.setMethod_GUID(Me._MethodDataRow.Method_GUID)
        Me.pmcSampleAttributeManager.setMethod_GUID(Me._MethodDataRow.Method_GUID)
        Me.pmcMethodReferenceManager.SetMethod_GUID(Me._MethodDataRow.Method_GUID)
        Me.pmcOrganizationSelector.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
        Me.pmcOrganizationSelector.SetMethod_GUID = Me._MethodDataRow.Method_GUID
    End Sub

    Protected Overrides Sub EndEdit()
        Try
            ' The organization selector commits first. The binding source then pushes pending
            ' control values into the method row, so edits not yet committed still count in
            ' HasChanges.
            Me.pmcOrganizationSelector.EndEdit()
            Me.MethodBindingSource.EndEdit()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the name and writes the method and its children through UpdateMethod.
    ''' </summary>
    Protected Overrides Function Save_Records() As Boolean
        Try
            ' A name must start with a letter or digit, followed by any mix of letters, digits,
            ' parentheses, underscores, hyphens and spaces. "Assay-1 (b)" passes, while "_x", " x"
            ' and an empty name fail.
            Dim reg As New Regex("^[a-zA-Z0-9][a-zA-Z0-9()_\- ]*$")
            If Not reg.IsMatch(Me.txtName.Text) Then
                MsgBox("Names must only contain alphanumeric, space, -, or _ characters." & _
                        ControlChars.NewLine & "Also, names must begin with an alphanumeric character.", _
                        MsgBoxStyle.Information, "Method Builder")
                Return False
            End If
            ' With no pending changes, the save succeeds without calling UpdateMethod. Or
            ' evaluates all four HasErrors checks, and OrElse runs UpdateMethod only when every
            ' one is False. A failed UpdateMethod shows the same errors message.
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.HasChanges Then
                If Me._MethodDataRow.HasErrors Or Me.pmcMethodAttributeManager.HasErrors Or Me.pmcSampleAttributeManager.HasErrors _
                   Or Me.pmcOrganizationSelector.HasErrors OrElse Not My.Application.CurrentProtocolManagerDataInstance.UpdateMethod Then
                    MessageBox.Show("The form has errors." + Environment.NewLine + _
                                    "Save cannot be committed until all the errors on the form " + _
                                    "have been resolved.", "Method has Errors", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            End If
            Return True
        Catch ex As Exception
            ' After logging, the function ends with its default False.
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    Protected Overrides Function GetChangesString() As String
        Try
            If Me.txtName.Text.Length > 0 Then
                Return "You have made changes to the Method '" + Me.txtName.Text + "'."
            End If
            Return "You have made changes to this Method."
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

#End Region

#Region " Public Properties "

    Public ReadOnly Property Method_GUID() As System.Guid
        Get
            Try
                ' Guid.Empty is returned when no row was found or built, for example after the
                ' edit constructor's lookup failed.
                If Me._MethodDataRow Is Nothing Then
                    Return System.Guid.Empty
                Else
                    Return Me._MethodDataRow.Method_GUID
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
    End Property

#End Region

End Class
End Namespace
