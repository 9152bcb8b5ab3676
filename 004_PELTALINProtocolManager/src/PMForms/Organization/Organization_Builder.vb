' A WinForms editor that creates or edits one Organization row in the application's shared data
' set and binds the name, group and description controls to it. Each constructor sets
' _OrganizationRow first and only then calls SetOrganizationBindingSources, because that method
' filters the binding source by the row's GUID. The parameterless constructor creates the row
' through the AddingNew handler, and the GUID constructor looks the row up. The overridden
' EndEdit, Save_Records and GetChangesString commit pending edits, validate and persist the row,
' and describe unsaved changes. Every member catches exceptions and hands them to ErrorModule
' logging routines.
Option Explicit On
Option Strict On

Imports DAM = PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet

Namespace PMForms.Organization
Public Class Organization_Builder
    Inherits PELTALIN.ClassLibrary.WinForms.Abstract_Builder

    ''' <summary>
    ''' The single row this form edits; Save_Records, Organization_GUID and SuggestOrganizationGroup
    ''' all read or write it directly.
    ''' </summary>
    Private _OrganizationRow As DAM.OrganizationRow

#Region "Constructors"

    Public Sub New()
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try

            ' The handler is called by hand with a fresh event args so the new row exists, and
            ' _OrganizationRow is set, before the binding filter reads its GUID; the NewObject
            ' placed in those args goes unused.
            OrganizationBindingSource_AddingNew(OrganizationBindingSource, New System.ComponentModel.AddingNewEventArgs)

            SetOrganizationBindingSources()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try

    End Sub

    Public Sub New(ByVal Organization_GUID As Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            _OrganizationRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.FindByOrganization_GUID(Organization_GUID)

            ' An unknown GUID throws here, so the catch logs it and SetOrganizationBindingSources
            ' is never reached.
            If _OrganizationRow Is Nothing Then
                Throw New Exception("The Organization you are attempting to edit " &
                                    "does not exist in the database you are connected to.")
            End If

            SetOrganizationBindingSources()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try

    End Sub

#End Region

#Region " Private Helper Routines "

    ''' <summary>
    ''' The GUID is assigned before AddOrganizationRow because it is the key that
    ''' FindByOrganization_GUID and the binding filter use. Once added, the row's RowState is Added,
    ''' which Save_Records counts as a change.
    ''' </summary>
    Private Sub OrganizationBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles OrganizationBindingSource.AddingNew

        Try
            _OrganizationRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.NewOrganizationRow
            _OrganizationRow.Organization_GUID = Guid.NewGuid

            My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.AddOrganizationRow(_OrganizationRow)
            e.NewObject = _OrganizationRow
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

    Private Sub OrganizationBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles OrganizationBindingSource.BindingComplete

        Try
            ' An empty ErrorText clears any earlier error icon on that control.
            OrganizationErrorProvider.SetError(e.Binding.Control, e.ErrorText)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

    Private Sub SetOrganizationBindingSources()

        Try
            OrganizationBindingSource.DataMember = "Organization"
            OrganizationBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
            ' The filter narrows the view to the one row being edited, so the bound controls show
            ' and change only _OrganizationRow.
            OrganizationBindingSource.Filter = Utilities.DataViewTools.GetFilterStringByGuid("Organization_GUID", _
                                                                                         _OrganizationRow.Organization_GUID)

            txtName.DataBindings.Add(New Binding("Text", OrganizationBindingSource, "Organization_Name", True))
            ' The combo lists every OrganizationGroup by name but stores its GUID, and that GUID
            ' goes into the row's group foreign key through the SelectedValue binding.
            cboOrganizationGroup.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup
            cboOrganizationGroup.DisplayMember = "OrganizationGroup_Name"
            cboOrganizationGroup.ValueMember = "OrganizationGroup_GUID"
            cboOrganizationGroup.DataBindings.Add(New Binding("SelectedValue", OrganizationBindingSource, "Organization_OrganizationGroup_GUID", True))
            txtDescription.DataBindings.Add(New Binding("Text", OrganizationBindingSource, "Organization_Description", True))

        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Sub

    Protected Overrides Sub EndEdit()

        Try
            ' This commits values still pending in the bound controls into the row, which updates
            ' the RowState that Save_Records checks.
            OrganizationBindingSource.EndEdit()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Sub

    Protected Overrides Function Save_Records() As Boolean

        Try

            ' Check to make sure the Organization name is within standards
            Dim rex As New System.Text.RegularExpressions.Regex("^[a-zA-Z0-9][a-zA-Z0-9()_\- ]*$")

            ' For example, "Acme Labs (West)" matches, while "-Acme" and an empty name fail
            ' because the first character must be a letter or digit; the pattern also accepts
            ' parentheses.
            If Not rex.IsMatch(txtName.Text) Then
                MsgBox("Names must only contain alphanumeric, space, -, or _ characters." & vbCrLf & "Also, names must begin with an alphanumeric character.",
                       MsgBoxStyle.Information,
                       "Organization Builder")
                Return False
            End If

            ' Action record
            If Not _OrganizationRow.RowState = DataRowState.Unchanged Then

                ' Ensure Valid Data
                If _OrganizationRow.HasErrors Then
                    MessageBox.Show("The form has errors." & Environment.NewLine() &
                                    "Save cannot be committed until all the errors on the form have been resolved.",
                                    "Organization has Errors",
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If

                ' UpdateOrganization is reached only for rows that are Added or Modified and have
                ' no column errors; its Boolean result decides whether the save counts as
                ' successful.
                If My.Application.CurrentProtocolManagerDataInstance.UpdateOrganization() Then
                    Return True
                Else
                    MessageBox.Show("The form has errors." & Environment.NewLine() &
                                    "Save cannot be committed until all the errors on the form have been resolved.",
                                    "Organization has Errors",
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If
            End If

            ' An Unchanged row needs no write, so the save reports success without touching the
            ' data layer.
            Return True

        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Function

    Protected Overrides Function GetChangesString() As String

        Try
            ' The name is read from the text box rather than the row, so unbound edits are
            ' reflected too.
            If txtName.Text.Length > 0 Then
                Return "You have made changes to the Organization '" & txtName.Text & "'."
            Else
                Return "You have made changes to this Organization."
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Function

#End Region

#Region " Public Routines "

    Public ReadOnly Property Organization_GUID() As Guid
        Get
            Try
                ' Callers can use this after a save to find the organization, including a new one
                ' whose GUID was generated in AddingNew.
                Return _OrganizationRow.Organization_GUID
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
    End Property

    Public Sub SuggestOrganizationGroup(ByVal OrganizationGroup_GUID As Guid)

        Try
            ' Only a GUID found in the OrganizationGroup table is applied; an unknown GUID is
            ' ignored and leaves the current group in place. The value is written to the row
            ' itself, and the bound combo reflects it through the binding source.
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.FindByOrganizationGroup_GUID(OrganizationGroup_GUID) IsNot Nothing Then
                _OrganizationRow.Organization_OrganizationGroup_GUID = OrganizationGroup_GUID
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Sub

#End Region

End Class
End Namespace
