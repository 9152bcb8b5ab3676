Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess

Namespace PMForms.Method
''' <summary>
''' Read-only view of one Method with its attributes, sample attributes, references and
''' organizations; the managers are shown without their toolbars.
''' </summary>
Public Class Method_Properties

    ''' <summary>
    ''' This row is held only for its organization link rows; the bound controls reach the method
    ''' through MethodBindingSource.
    ''' </summary>
    Private _MethodDataRow As PMDataSet.MethodRow

    Public Sub New(ByVal Method_GUID As Guid)
        InitializeComponent()
        Try
            ' A GUID missing from the loaded dataset throws before any binding, so the form opens
            ' empty and the error is logged by LogExceptionInFormNew.
            _MethodDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(Method_GUID)
            If _MethodDataRow Is Nothing Then
                Throw New Exception("The Method you are attempting to view does not exist in the database you are connected to.")
            End If
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                ' Shapes are listed by name from the current LU_Shape rows. The GUID value member
                ' lets the SelectedValue binding show the method's shape.
                Me.cboShape.DataSource = New DataView(.LU_Shape, "", .LU_Shape.LU_Shape_NameColumn.ColumnName, DataViewRowState.CurrentRows)
                Me.cboShape.DisplayMember = .LU_Shape.LU_Shape_NameColumn.ColumnName
                Me.cboShape.ValueMember = .LU_Shape.LU_Shape_GUIDColumn.ColumnName
                ' DataMember comes before DataSource, so the source resolves straight to the
                ' Method table. The filter then leaves just this method's row for the bound
                ' controls.
                Me.MethodBindingSource.DataMember = .Method.TableName
                Me.MethodBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
                Me.MethodBindingSource.Filter = DataViewTools.GetFilterStringByGuid(.Method.Method_GUIDColumn.ColumnName, Method_GUID)
                txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MethodBindingSource, .Method.Method_NameColumn.ColumnName, True))
                cboShape.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MethodBindingSource, .Method.Method_Shape_GUIDColumn.ColumnName, True))
                txtUnitSystem.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MethodBindingSource, .Method.Method_UnitSystemColumn.ColumnName, True))
                chkSingleRecord.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MethodBindingSource, .Method.Method_SingleRecordColumn.ColumnName, True))
                ' Production and Retired are bound here in addition to the fields that
                ' Method_Builder edits.
                chkProduction.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MethodBindingSource, .Method.Method_ProductionColumn.ColumnName, True))
                chkRetired.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MethodBindingSource, .Method.Method_RetiredColumn.ColumnName, True))
                txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MethodBindingSource, .Method.Method_DescriptionColumn.ColumnName, True))
            End With
            ' Each link row names one organization, listed as "Group: Organization". A link whose
            ' organization is absent from the dataset is skipped rather than failing.
            For Each LinkRow As PMDataSet.MM_Organization_MethodRow In _MethodDataRow.GetMM_Organization_MethodRows
                Dim OrganizationRow As PMDataSet.OrganizationRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.FindByOrganization_GUID(LinkRow.MM_Organization_GUID)
                If OrganizationRow IsNot Nothing Then
                    lstOrganizations.Items.Add(OrganizationRow.OrganizationGroupRow.OrganizationGroup_Name & ": " & OrganizationRow.Organization_Name)
                End If
            Next
            ' Each manager is switched to read-only before it receives the method GUID.
            Me.pmcMethodAttributeManager.ControlReadOnly = True
            Me.pmcMethodAttributeManager.setMethod_GUID(Method_GUID)
            Me.pmcSampleAttributeManager.ControlReadOnly = True
            Me.pmcSampleAttributeManager.setMethod_GUID(Method_GUID)
            Me.pmcMethodReferenceManager.ControlReadOnly = True
            Me.pmcMethodReferenceManager.SetMethod_GUID(Method_GUID)
        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    Private Sub Method_Properties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The solution name is put in front of the designer title, as "<solution> | <title>",
            ' each time the form loads.
            Me.Text = My.Application.gbl_CurrentSolutionName & " | " & Me.Text
        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

End Class
End Namespace
