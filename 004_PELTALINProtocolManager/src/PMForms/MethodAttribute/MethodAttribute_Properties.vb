' Shows a single method attribute record from the dataset held by
' My.Application.CurrentProtocolManagerDataInstance, with its fields bound to text boxes. The
' constructor first points five BindingSources at tables of that dataset and binds the controls.
' It then looks up the attribute row by GUID and filters each source down to that row, its codes,
' and the unit, data level and data type rows the attribute references. If no row matches, the
' constructor warns and returns early, and the Load handler closes the form. Exceptions in each
' step are logged, not rethrown.
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.Utilities
Imports PELTALIN.ErrorModule


Namespace PMForms.MethodAttribute
    Public Class MethodAttribute_Properties

#Region "Fields"
        ''' <summary>
        ''' Set in the constructor. It stays Nothing when the GUID has no match, and the Load
        ''' handler treats that as the signal to close the form.
        ''' </summary>
        Private _MethodAttributeDataRow As PMDataSet.MethodAttributeRow
#End Region

#Region "Constructor"
        ''' <summary>
        ''' Bindings are made before the lookup. If the lookup fails or throws, the filters below
        ''' are never applied, so the binding sources stay unfiltered.
        ''' </summary>
        Sub New(ByVal MethodAtt_GUID As Guid)

            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            Try
                ' Bind the BindingSources
                SetMethodAttributeBindingSources()

                ' This is the typed dataset's primary-key lookup. It returns Nothing when no row
                ' carries this GUID.
                _MethodAttributeDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(MethodAtt_GUID)
                If _MethodAttributeDataRow Is Nothing Then
                    MessageBox.Show("The Method Attribute you are attempting to view does not exist in the database you are connected to.", "No Method Attribute", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Exit Sub only leaves the constructor, so the form object is still created
                    ' and shown. Closing it is left to the Load handler.
                    Exit Sub
                End If

                ' Both filters use the same attribute GUID. The first matches the attribute's own
                ' key, and the second matches the code table's link column, so the code source
                ' holds only this attribute's codes.
                MethodAttributeBindingSource.Filter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_GUIDColumn.ColumnName, _MethodAttributeDataRow.MethodAtt_GUID)
                MethodAttributeCodeBindingSource.Filter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_MethodAttribute_GUIDColumn.ColumnName, _MethodAttributeDataRow.MethodAtt_GUID)

                ' Each lookup source is cut down to the one row whose key equals the GUID stored
                ' on the attribute. That is why txtUnit, txtDataLevel and txtDataType show names
                ' rather than raw GUIDs.
                LU_UnitBindingSource.Filter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_GUIDColumn.ColumnName, _MethodAttributeDataRow.MethodAtt_Unit_GUID)
                LU_DataLevelBindingSource.Filter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_GUIDColumn.ColumnName, _MethodAttributeDataRow.MethodAtt_DataLevel_GUID)
                LU_DataTypeBindingSource.Filter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_GUIDColumn.ColumnName, _MethodAttributeDataRow.MethodAtt_DataType_GUID)

            Catch ex As Exception
                ' Any failure above ends the constructor at that point. Bindings or filters
                ' applied before it remain in place.
                ExceptionHandling.LogExceptionInFormNew(ex, False)
            End Try

        End Sub
#End Region

        ''' <summary>
        ''' Despite its name, this handler belongs to this properties form and runs on its Load
        ''' event.
        ''' </summary>
        Private Sub MethodAttribute_Builder_Load(sender As System.Object, _
                                                 e As System.EventArgs) _
                                             Handles Me.Load
            Try
                ' Prefixes the caption with the solution name. For example, with solution "A" and
                ' designer caption "B", the title becomes "A | B".
                Me.Text = My.Application.gbl_CurrentSolutionName & " | " & Me.Text
                If _MethodAttributeDataRow Is Nothing Then
                    ' Close is queued with BeginInvoke instead of being called directly, so it
                    ' runs after the Load handler has returned rather than in the middle of
                    ' loading the form.
                    Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                End If

            Catch ex As Exception

                ExceptionHandling.LogExceptionInFormLoad(ex, False)

            End Try

        End Sub


#Region "Private Methods"

        ''' <summary>
        ''' Gives every BindingSource the whole dataset as DataSource and a table name as
        ''' DataMember, then adds Text bindings from controls to columns. The final True turns on
        ''' formatting, so numeric and boolean columns are converted to text. Call this once only: a
        ''' second call would bind the same Text property twice, which Windows Forms rejects with an
        ''' exception.
        ''' </summary>
        Private Sub SetMethodAttributeBindingSources()
            Try
                Me.MethodAttributeBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.TableName
                Me.MethodAttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

                Me.MethodAttributeCodeBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.TableName
                Me.MethodAttributeCodeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

                Me.LU_UnitBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.TableName
                Me.LU_UnitBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

                Me.LU_DataLevelBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.TableName
                Me.LU_DataLevelBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

                Me.LU_DataTypeBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.TableName
                Me.LU_DataTypeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

                Me.txtName.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_FieldNameColumn.ColumnName, True))
                Me.txtCaption.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_CaptionColumn.ColumnName, True))

                ' Unit and data type text come from the lookup sources, not the attribute row.
                ' They depend on the filters the constructor sets afterwards to pick the right
                ' lookup row.
                Me.txtUnit.DataBindings.Add(New Binding("Text", LU_UnitBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Unit.LU_Unit_NameColumn.ColumnName, True))
                Me.txtDataType.DataBindings.Add(New Binding("Text", LU_DataTypeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataType.LU_DataType_NameColumn.ColumnName, True))

                Me.txtPrecision.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_DecimalPlacesColumn.ColumnName, True))
                Me.txtRollDown.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_RolldownColumn.ColumnName, True))

                Me.mtbValueDefault.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Value_DefaultColumn.ColumnName, True))
                Me.mtbValueMinimum.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Value_MinimumColumn.ColumnName, True))
                Me.mtbValueMaximum.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Value_MaximumColumn.ColumnName, True))
                Me.txtValueLength.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Value_LengthColumn.ColumnName, True))

                Me.txtAllowNull.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_AllowNullColumn.ColumnName, True))
                Me.txtVisible.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_VisibleColumn.ColumnName, True))

                ' The data level name likewise comes from its filtered lookup source.
                Me.txtDataLevel.DataBindings.Add(New Binding("Text", LU_DataLevelBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_DataLevel.LU_DataLevel_NameColumn.ColumnName, True))
                Me.txtDescription.DataBindings.Add(New Binding("Text", MethodAttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_DescriptionColumn.ColumnName, True))


            Catch ex As Exception
                ' A failure stops binding partway, so controls after the failing line stay unbound
                ' while the form still opens.
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try

        End Sub
#End Region
    End Class
End Namespace
