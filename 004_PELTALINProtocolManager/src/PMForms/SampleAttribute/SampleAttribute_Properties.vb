' Shows the properties of one sample attribute taken from the application's current protocol
' manager dataset. The constructor first points four binding sources at that shared dataset and
' binds the text boxes to their columns. It then looks up the attribute row by GUID and filters
' each source down to that row and to its matching data level, data type and unit lookup rows. If
' no row is found, the constructor shows an error and returns before any filter is set, and the
' Load handler later closes the form because the row field is still Nothing.
Imports PELTALIN.ErrorModule.ExceptionHandling

Namespace PMForms.SampleAttribute
Public Class SampleAttribute_Properties

    ''' <summary>
    ''' Holds the row found by the constructor's GUID lookup. It stays Nothing when the lookup
    ''' fails, and the Load handler relies on that to decide whether to close the form.
    ''' </summary>
    Private _SampleAttributeDataRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.SampleAttributeRow

    ''' <summary>
    ''' If this form is opened with a sample attribute guid, use this dialog to view
    ''' that sample attribute. If there is no sample attribute with that guid in the database,
    ''' show an error message.
    ''' </summary>
    ''' <param name="SampleAtt_GUID"></param>
    ''' <remarks></remarks>
    Sub New(ByVal SampleAtt_GUID As Guid)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            ' Must run before the filters below, because each Filter applies to the table that
            ' this call attaches to its binding source.
            SetSampleAttributeBindingSources()
            ' Add any initialization after the InitializeComponent() call.
            _SampleAttributeDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.FindBySampleAtt_GUID(SampleAtt_GUID)

            ' If this exits early, no filter is set, so the bound controls still point at whole
            ' unfiltered tables until the Load handler closes the form.
            If _SampleAttributeDataRow Is Nothing Then
                MessageBox.Show("The Sample Attribute you are attempting to view does not exist in the database you are connected to.", "No Sample Attribute", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Narrows the attribute source to the one row whose key equals the found GUID. The
            ' bound text boxes then show that row as the current item.
            SampleAttributeBindingSource.Filter = PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid("SampleAtt_GUID", _SampleAttributeDataRow.SampleAtt_GUID)

            ' The lookup filters use the foreign-key GUIDs stored on the attribute row. For
            ' example, SampleAtt_DataLevel_GUID leaves only the one LU_DataLevel row with that
            ' key, so txtDataLevel shows its name instead of the GUID.
            LU_DataLevelBindingSource.Filter = PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_GUIDColumn.ColumnName, _SampleAttributeDataRow.SampleAtt_DataLevel_GUID)

            LU_DataTypeBindingSource.Filter = PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_GUIDColumn.ColumnName, _SampleAttributeDataRow.SampleAtt_DataType_GUID)

            LU_UnitBindingSource.Filter = PELTALIN.Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_GUIDColumn.ColumnName, _SampleAttributeDataRow.SampleAtt_Unit_GUID)

        Catch ex As Exception
            ' The exception is logged and not rethrown, so the form is still constructed and can
            ' still be shown.
            LogExceptionInFormNew(ex, False)
        End Try

    End Sub

    Private Sub SampleAttribute_Builder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Puts the solution name in front of the designer title. For example, with solution
            ' "A" and title "B", the caption becomes "A | B".
            Me.Text = My.Application.gbl_CurrentSolutionName & " | " & Me.Text
            If _SampleAttributeDataRow Is Nothing Then
                ' BeginInvoke posts Close to the message queue, so it runs only after Load has
                ' returned, rather than closing the form in the middle of its own Load event.
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
            End If
        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' This is done programatically because choose data sources does not set
    ''' the bindings to certain objects in the property grid.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSampleAttributeBindingSources()
        Try
            ' Every source uses the same application DataSet instance, with DataMember choosing
            ' the table, so the form reads the live shared data and not a copy.
            SampleAttributeBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.TableName
            SampleAttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            LU_DataLevelBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.TableName
            LU_DataLevelBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            LU_DataTypeBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.TableName
            LU_DataTypeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            LU_UnitBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.TableName
            LU_UnitBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            ' Each Binding ties a control's Text to a column of its source's current item, with
            ' formatting enabled. Because of the GUID filters, that current item is the selected
            ' attribute or its lookup row.
            txtName.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_FieldNameColumn.ColumnName, True))
            txtCaption.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_CaptionColumn.ColumnName, True))
            txtReadOnly.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_ReadOnlyColumn.ColumnName, True))
            ' Unit, data type and data level are bound to the lookup sources, so these boxes show
            ' the lookup names instead of the GUIDs stored on the attribute.
            txtUnit.DataBindings.Add(New Binding("Text", LU_UnitBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_NameColumn.ColumnName, True))
            txtDataType.DataBindings.Add(New Binding("Text", LU_DataTypeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_NameColumn.ColumnName, True))
            txtPrecision.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_DecimalPlacesColumn.ColumnName, True))
            mtbValueDefault.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Value_DefaultColumn.ColumnName, True))
            mtbValueMinimum.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Value_MinimumColumn.ColumnName, True))
            mtbValueMaximum.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Value_MaximumColumn.ColumnName, True))
            txtValueLength.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Value_LengthColumn.ColumnName, True))
            txtAllowNull.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_AllowNullColumn.ColumnName, True))
            txtVisible.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_VisibleColumn.ColumnName, True))
            txtDescription.DataBindings.Add(New Binding("Text", SampleAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_DescriptionColumn.ColumnName, True))
            txtDataLevel.DataBindings.Add(New Binding("Text", LU_DataLevelBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_NameColumn.ColumnName, True))


        Catch ex As Exception
            ' The failure is logged and not rethrown, so the constructor goes on to the lookup
            ' even if some bindings were not added.
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

End Class
End Namespace
