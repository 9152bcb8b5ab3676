Option Explicit On
Imports PELTALIN.DataAccessModule
Imports System.Text.RegularExpressions
Imports PELTALIN.Utilities.DataViewTools
Namespace PMForms.Protocol
''' <summary>
''' Dialog for creating or editing one development Protocol row in the shared dataset, with its
''' contact; the bound controls always show the single row held in _ProtocolDataRow.
''' </summary>
Public Class Protocol_Builder

    ''' <summary>
    ''' Set by either constructor: the new row from ProtocolBindingSource_AddingNew, or the found
    ''' row when editing. Save_Records reads its errors and Protocol_GUID reads its key.
    ''' </summary>
    Private _ProtocolDataRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProtocolRow

    ''' <summary>
    ''' Creates a new protocol. The row is built in ProtocolBindingSource_AddingNew.
    ''' </summary>
    Public Sub New()
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, _
                   My.Application.gbl_CurrentSolutionName)
        InitializeComponent()
        Try
            SetProtocolBindingSources()
            ' Called directly rather than raised by the BindingSource. The handler builds the row,
            ' fills its required fields and adds it to the Protocol table, so the form starts on a
            ' row that already exists in the dataset; the event args passed here are discarded.
            ProtocolBindingSource_AddingNew(ProtocolBindingSource, New System.ComponentModel.AddingNewEventArgs)
            ' Narrows the binding source to this one row so the bound text boxes show it alone.
            ' The DataSource set by SetProtocolBindingSources must be in place first.
            ProtocolBindingSource.Filter = GetFilterStringByGuid("Protocol_GUID", Me._ProtocolDataRow.Protocol_GUID)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens an existing protocol for editing; no row is added.
    ''' </summary>
    Public Sub New(ByVal Protocol_GUID As Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, _
                   My.Application.gbl_CurrentSolutionName)
        InitializeComponent()
        Try
            ' Looked up in the shared dataset, not loaded from the database, so edits change this
            ' row in place.
            Me._ProtocolDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(Protocol_GUID)
            If Me._ProtocolDataRow Is Nothing Then
                Throw New Exception("The Protocol you are attempting to edit does not exist in the database you are connected to.")
            ElseIf Me._ProtocolDataRow.IsProtocol_Contact_GUIDNull Then
                ' A Protocol without a contact gets a new one from the contact control. Setting
                ' the column marks the row as modified before any user edit.
                Me._ProtocolDataRow.Protocol_Contact_GUID = Me.pmcContactControl.AddNewLU_Contact
            Else
                Me.pmcContactControl.SetLU_Contact_GUID(Me._ProtocolDataRow.Protocol_Contact_GUID)
            End If
            ' Binding follows the contact setup, and the filter comes last so the controls see
            ' only this row.
            SetProtocolBindingSources()
            ProtocolBindingSource.Filter = GetFilterStringByGuid("Protocol_GUID", Me._ProtocolDataRow.Protocol_GUID)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

#Region " Protected and Private Methods "

    ''' <summary>
    ''' Defaults are a fresh GUID, an empty name and both flags False. A new contact is created
    ''' through the contact control.
    ''' </summary>
    Private Sub ProtocolBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles ProtocolBindingSource.AddingNew
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                Me._ProtocolDataRow = .Protocol.NewProtocolRow()
                Me._ProtocolDataRow.Protocol_GUID = System.Guid.NewGuid
                Me._ProtocolDataRow.Protocol_Name = ""
                Me._ProtocolDataRow.Protocol_Production = False
                Me._ProtocolDataRow.Protocol_Retired = False
                Me._ProtocolDataRow.Protocol_Contact_GUID = Me.pmcContactControl.AddNewLU_Contact
                ' Adding the row before it is returned makes it visible to the filtered
                ' BindingSource and counted by HasChanges in Save_Records.
                .Protocol.AddProtocolRow(Me._ProtocolDataRow)
            End With
            e.NewObject = Me._ProtocolDataRow
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub ProtocolBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles ProtocolBindingSource.BindingComplete
        Try
            ' ErrorText is empty after a successful binding, so the same call both shows and
            ' clears the mark on the control.
            Me.ProtocolErrorProvider.SetError(e.Binding.Control, e.ErrorText)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the name and description controls; call once per form.
    ''' </summary>
    Private Sub SetProtocolBindingSources()
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                Me.ProtocolBindingSource.DataMember = .Protocol.TableName
                Me.ProtocolBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
                ' The final True turns on formatting. Adding a second binding for the same Text
                ' property would raise an exception, which is why this runs once.
                txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProtocolBindingSource, .Protocol.Protocol_NameColumn.ColumnName, True))
                txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProtocolBindingSource, .Protocol.Protocol_DescriptionColumn.ColumnName, True))
            End With
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Protected Overrides Sub EndEdit()
        Try
            ' The contact control is committed first, then the Protocol row, so both rows hold the
            ' typed values before they are checked or saved.
            Me.pmcContactControl.EndEdit()
            Me.ProtocolBindingSource.EndEdit()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the name and writes the protocol through UpdateProtocol.
    ''' </summary>
    Protected Overrides Function Save_Records() As Boolean
        Try
            ' The name must start with a letter or digit, then may hold letters, digits, spaces,
            ' parentheses, underscores and hyphens. "Assay-2 (v1)" passes, while "_Assay" and an
            ' empty name fail.
            Dim reg As New Regex("^[a-zA-Z0-9][a-zA-Z0-9()_\- ]*$")
            If Not reg.IsMatch(Me.txtName.Text) Then
                MsgBox("Names must only contain alphanumeric, space, -, or _ characters." & _
                        ControlChars.NewLine & "Also, names must begin with an alphanumeric character.", _
                        MsgBoxStyle.Information, "Protocol Builder")
                Return False
            End If
            ' With no pending change anywhere in the dataset, nothing is written and the save
            ' counts as successful.
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.HasChanges Then
                ' Or and OrElse share one precedence level and run left to right. UpdateProtocol
                ' is therefore reached only when neither the row nor the contact control reports
                ' errors, and a failed write shows the same message.
                If Me._ProtocolDataRow.HasErrors Or Me.pmcContactControl.HasErrors _
                   OrElse Not My.Application.CurrentProtocolManagerDataInstance.UpdateProtocol Then
                    MessageBox.Show("The form has errors." + Environment.NewLine + _
                                    "Save cannot be committed until all the errors on the form " + _
                                    "have been resolved.", "Protocol has Errors", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            End If
            Return True
        Catch ex As Exception
            ' After a logged exception the function returns its default value, False.
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    Protected Overrides Function GetChangesString() As String
        Try
            ' The name comes from the text box, so an uncommitted edit already appears in the
            ' message.
            If Me.txtName.Text.Length > 0 Then
                Return "You have made changes to the Protocol '" + Me.txtName.Text + "'."
            End If
            Return "You have made changes to this Protocol."
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

#End Region

#Region " Public Properties "

    Public ReadOnly Property Protocol_GUID() As System.Guid
        Get
            Try
                ' Guid.Empty stands for no row, as when a constructor failed before the row was
                ' set.
                If Me._ProtocolDataRow Is Nothing Then
                    Return System.Guid.Empty
                Else
                    Return Me._ProtocolDataRow.Protocol_GUID
                End If
            Catch ex As Exception
                ' A logged exception leaves the getter returning Guid.Empty, the default value.
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
    End Property

#End Region

End Class
End Namespace
