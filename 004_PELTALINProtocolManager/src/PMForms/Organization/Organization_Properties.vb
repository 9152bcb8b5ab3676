' A form that shows one organization's name and description, plus the name of the group it belongs
' to, all from the shared application data set. The constructor finds the organization row by GUID
' and throws if it is missing; its own catch hands that error to the logger. It then sets up two
' binding sources, each filtered to a single row. One source reads the organization itself and the
' other reads its group, found through the row's Organization_OrganizationGroup_GUID value. On
' load, the solution name is added to the front of the window title.
Imports PELTALIN.DataAccessModule
Imports PELTALIN.ErrorModule
Imports PELTALIN.Utilities

Namespace PMForms.Organization
Public Class Organization_Properties
    Private _OrganizationRow As ProtocolManagerDataAccess.PMDataSet.OrganizationRow

    Public Sub New(ByVal Organization_GUID As Guid)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            _OrganizationRow =
                My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.FindByOrganization_GUID _
                (Organization_GUID)

            ' Throwing here jumps to the catch, so SetOrganizationBindingSources is never reached
            ' and _OrganizationRow stays Nothing.
            If _OrganizationRow Is Nothing Then _
                Throw New Exception(
                                    "The Organization you are attempting to edit does not exist in the database you are connected to.")

            SetOrganizationBindingSources()
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    Private Sub Organization_Builder_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        Try
            Text = My.Application.gbl_CurrentSolutionName & " | " & Text
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

    Private Sub SetOrganizationBindingSources()
        Try
            OrganizationBindingSource.DataMember = "Organization"
            OrganizationBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
            ' This filter uses _OrganizationRow, so the method relies on the constructor having
            ' already found a row.
            OrganizationBindingSource.Filter = _
                DataViewTools.GetFilterStringByGuid("Organization_GUID", _OrganizationRow.Organization_GUID)

            ' The group source reads the OrganizationGroup table, and the table and column names
            ' come from the typed data set's metadata rather than literal strings.
            OrganizationGroupBindingSource.DataMember =
                My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.TableName
            OrganizationGroupBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
            ' The filter matches the group's primary key against this organization's group key.
            ' That leaves the group source with only the organization's own group row, or with no
            ' rows if no group matches.
            OrganizationGroupBindingSource.Filter = _
                DataViewTools.GetFilterStringByGuid(
                        My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.OrganizationGroup_GUIDColumn _
                        .ColumnName, _OrganizationRow.Organization_OrganizationGroup_GUID)

            txtOrganizationName.DataBindings.Add(
                    New Binding("Text", OrganizationBindingSource, "Organization_Name", True))
            ' This box shows the group's name column, which comes from the second binding source
            ' and not from the organization row.
            txtOrganizationGroup.DataBindings.Add(
                    New Binding("Text", OrganizationGroupBindingSource,
                                My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.OrganizationGroup_NameColumn _
                                .ColumnName, True))
            txtDescription.DataBindings.Add(
                    New Binding("Text", OrganizationBindingSource, "Organization_Description", True))
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub
End Class
End Namespace
