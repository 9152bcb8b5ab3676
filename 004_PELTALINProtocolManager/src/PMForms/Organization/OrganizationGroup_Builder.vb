' Edits a single OrganizationGroup row in the application's shared data set. The row is either
' created on the spot or looked up by its GUID. Each constructor records the row in
' _OrganizationGroupRow, binds the name and description text boxes through
' OrganizationGroupBindingSource, and filters that source to the row's GUID, so only that row is
' shown. EndEdit, Save_Records and GetChangesString override the base form. Save_Records checks
' the name pattern and row errors before handing the changes to UpdateOrganizationGroup.
#Region "Imports Statements"
Option Explicit On
Option Strict On
Option Infer Off

Imports PELTALIN.ProtocolManager.ProtocolManagerBusiness
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet
Imports PELTALIN.Utilities.DataViewTools
Imports PELTALIN.Utilities.StringTools
Imports PELTALIN.Utilities.WinForms.FormTools
Imports PELTALIN.Utilities.WinForms.RegExTools
Imports PELTALIN.ClassLibrary
Imports PELTALIN.ErrorModule

#End Region

Namespace PMForms.Organization
Public Class OrganizationGroup_Builder


#Region "Constructors and Class variables"

    ''' <summary>
    ''' The row being edited. It is set by the AddingNew handler or by the GUID lookup, and read by
    ''' the filter, the HasErrors check and the OrganizationGroup_GUID property.
    ''' </summary>
    Private _OrganizationGroupRow As OrganizationGroupRow

    ' The following overload is for this form's use only.
    Public Sub New()
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

        InitializeComponent()

        ' The AddingNew handler is called directly with a fresh args object, so a new row exists
        ' in the table and in _OrganizationGroupRow before the filter below reads its GUID.
        Try
            ' Because this is being called by me, I need to also add a OrganizationGroup in order for me to have a record to edit.
            OrganizationGroupBindingSource_AddingNew(OrganizationGroupBindingSource, New System.ComponentModel.AddingNewEventArgs)

            SetOrganizationGroupBindingSources()

            ' Filtering on the row's own GUID narrows the binding source to exactly that row, even
            ' though the table may hold many.
            OrganizationGroupBindingSource.Filter = GetFilterStringByGuid("OrganizationGroup_GUID", _OrganizationGroupRow.OrganizationGroup_GUID)

        Catch ex As Exception
            ' A failure is only logged, so the form still opens, possibly with no row or no
            ' bindings.
            ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    Public Sub New(ByVal OrganizationGroup_GUID As Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

        InitializeComponent()

        Try
            ' Because this is being called by someone else, I need to make sure there's a record to edit.

            _OrganizationGroupRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.FindByOrganizationGroup_GUID(OrganizationGroup_GUID)
            ' An unknown GUID is turned into an exception. The catch below logs it, which skips
            ' the bindings and the filter.
            If _OrganizationGroupRow Is Nothing Then
                Throw New Exception("The Organization Group you are attempting to edit does not exist in the database you are connected to.")
            End If

            SetOrganizationGroupBindingSources()

            OrganizationGroupBindingSource.Filter = GetFilterStringByGuid("OrganizationGroup_GUID", _OrganizationGroupRow.OrganizationGroup_GUID)

        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' Also called by hand from the parameterless constructor. The row is added to the table at
    ''' once, so the data set reports changes even before the user types anything. Setting
    ''' e.NewObject hands the same row back to the binding source.
    ''' </summary>
    Private Sub OrganizationGroupBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles OrganizationGroupBindingSource.AddingNew
        Try
            _OrganizationGroupRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.NewOrganizationGroupRow
            _OrganizationGroupRow.OrganizationGroup_GUID = Guid.NewGuid
            _OrganizationGroupRow.OrganizationGroup_Name = ""
            My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.AddOrganizationGroupRow(_OrganizationGroupRow)
            e.NewObject = _OrganizationGroupRow

        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub OrganizationGroupBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles OrganizationGroupBindingSource.BindingComplete
        Try
            ' Shows the binding's error text beside its control. An empty ErrorText clears the
            ' icon again.
            OrganizationGroupErrorProvider.SetError(e.Binding.Control, e.ErrorText)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Each constructor calls this once. A second call would try to add another binding for the
    ''' same Text property.
    ''' </summary>
    Private Sub SetOrganizationGroupBindingSources()
        Try
            OrganizationGroupBindingSource.DataMember = "OrganizationGroup"
            OrganizationGroupBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            txtName.DataBindings.Add(New Binding("Text", OrganizationGroupBindingSource, "OrganizationGroup_Name", True))
            txtDescription.DataBindings.Add(New Binding("Text", OrganizationGroupBindingSource, "OrganizationGroup_Description", True))

        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub


#Region "Overrides"

    Protected Overrides Sub EndEdit()
        Try
            ' Commits pending text box edits into the row, so the HasChanges and HasErrors checks
            ' in Save_Records see them.
            OrganizationGroupBindingSource.EndEdit()
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Protected Overrides Function Save_Records() As Boolean
        Try
            ' HasChanges covers the whole data set, not only this row. With nothing changed, it
            ' returns True without any validation.
            If CType(My.Application.CurrentProtocolManagerDataInstance.DataSet, Data.DataSet).HasChanges Then
                Const NameFormattingErrorMsg As String = "Names must only contain alphanumeric, space, -, or _ characters." & vbNewLine & _
                                                         "Also, names must begin with an alphanumeric character."
                Dim FormHasErrorsMsg As String = "The form has errors." & Environment.NewLine & _
                                                    "Save cannot be committed until all the errors on the form have been resolved."
                ' The first character must be a letter or digit, and the rest may also contain
                ' parentheses, underscore, hyphen and space. For example, "Lab-1 (A)" matches,
                ' while "_Lab" and an empty name fail.
                Dim Regex As New Text.RegularExpressions.Regex("^[a-zA-Z0-9][a-zA-Z0-9()_\- ]*$")
                If Not Regex.IsMatch(txtName.Text) Then
                    MsgBox(NameFormattingErrorMsg, MsgBoxStyle.Information, "Organization Group Builder")
                    Return False
                Else
                    If _OrganizationGroupRow.HasErrors Then
                        MessageBox.Show(FormHasErrorsMsg, "Organization Group has Errors", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Return False
                    Else
                        ' A False result from the update is reported with the same form-errors
                        ' message.
                        If My.Application.CurrentProtocolManagerDataInstance.UpdateOrganizationGroup Then
                            Return True
                        Else
                            MessageBox.Show(FormHasErrorsMsg, "Organization Group has Errors", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Return False
                        End If
                    End If
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            ' After a logged exception, the function falls through and returns False.
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    Protected Overrides Function GetChangesString() As String
        Try
            ' The name is quoted only when the text box holds something. After an exception,
            ' Nothing is returned.
            If txtName.Text.Length > 0 Then
                Return ("You have made changes to the OrganizationGroup '" & txtName.Text & "'.")
            Else
                Return ("You have made changes to this OrganizationGroup.")
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

#End Region


#End Region

#Region "Properties"

    ''' <summary>
    ''' If the row was never set, the access throws and the exception is logged, and the property
    ''' returns the default Guid.
    ''' </summary>
    Public ReadOnly Property OrganizationGroup_GUID() As Guid
        Get
            Try
                Return _OrganizationGroupRow.OrganizationGroup_GUID
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
    End Property

#End Region

End Class
End Namespace
