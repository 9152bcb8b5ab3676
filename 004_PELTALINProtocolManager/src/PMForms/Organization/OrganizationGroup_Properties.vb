' A form that shows one organization group's name and description from the shared application data
' set. The constructor finds the row by GUID and throws if it is missing; its own catch hands that
' error to the logger instead of passing it up. It then binds the two text boxes through
' OrganizationGroupBindingSource and filters that source to this GUID. On load, the solution name
' is added to the front of the window title.
Imports PELTALIN.DataAccessModule
Imports PELTALIN.ErrorModule
Imports PELTALIN.Utilities

Namespace PMForms.Organization
Public Class OrganizationGroup_Properties
    Private _OrganizationGroupRow As ProtocolManagerDataAccess.PMDataSet.OrganizationGroupRow

    Public Sub New(ByVal OrganizationGroup_GUID As Guid)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' FindByOrganizationGroup_GUID returns Nothing when no row has this key, and the next
            ' check turns that into an exception.
            _OrganizationGroupRow =
                My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.FindByOrganizationGroup_GUID _
                (OrganizationGroup_GUID)

            ' Throwing here jumps straight to the catch, so a missing row skips both the binding
            ' and the filter steps.
            If _OrganizationGroupRow Is Nothing Then _
                Throw New Exception(
                                    "The Organization Group you are attempting to view does not exist in the database you are connected to.")

            SetOrganizationGroupBindingSources()

            ' The filter is applied after the data source is set, and it narrows the table view to
            ' the one matching row. Without it the text boxes would show whichever group comes
            ' first in the table.
            OrganizationGroupBindingSource.Filter = DataViewTools.GetFilterStringByGuid(
                    "OrganizationGroup_GUID",
                    _OrganizationGroupRow.OrganizationGroup_GUID)

        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    Private Sub OrganizationGroup_Builder_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        Try
            Text = My.Application.gbl_CurrentSolutionName & " | " & Text
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

    Private Sub SetOrganizationGroupBindingSources()
        Try
            OrganizationGroupBindingSource.DataMember = "OrganizationGroup"
            OrganizationGroupBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            ' The bindings are two-way, so text typed into these boxes is written back to the
            ' shared data set row.
            txtName.DataBindings.Add(
                    New Binding("Text", OrganizationGroupBindingSource, "OrganizationGroup_Name", True))
            txtDescription.DataBindings.Add(
                    New Binding("Text", OrganizationGroupBindingSource, "OrganizationGroup_Description",
                                True))
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub
End Class
End Namespace
