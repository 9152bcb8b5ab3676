' Edits one contact row from the shared application data set through six bound text boxes. A
' caller first selects the row, either with SetLU_Contact_GUID for an existing contact or with
' AddNewLU_Contact to create one. Both store the row in _LU_ContactRow and then call
' SetBindingSources, which filters the binding source down to that row's GUID. The edit-interface
' members (CancelEdit, EndEdit, RejectChanges and the error queries) all act on that stored row,
' so one of the two selection methods must run first. Exceptions are logged and not rethrown.
Imports PELTALIN.DataAccessModule
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities
Imports System.Text
Namespace PMControls
Public Class ContactControl
    Inherits System.Windows.Forms.UserControl
    Implements EditingControlInterface

#Region " Private Declarations "

#End Region


#Region " Rows "

#Region "Current Rows"
    ''' <summary>
    ''' Row currently being edited. It is set only by the AddingNew handler or by
    ''' SetLU_Contact_GUID, and every other member reads it.
    ''' </summary>
    Protected _LU_ContactRow As ProtocolManagerDataAccess.PMDataSet.LU_ContactRow
#End Region

#End Region

#Region "Events"


    ''' <summary>
    ''' Creates the row with a fresh GUID key and adds it to the LU_Contact table before handing it
    ''' to the binding source. AddNewLU_Contact also calls this handler directly with its own event
    ''' args.
    ''' </summary>
    Private Sub LU_ContactBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles LU_ContactBindingSource.AddingNew
        Try
            _LU_ContactRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.NewLU_ContactRow()
            ' The GUID is assigned before the row is added because it is the key that
            ' FindByLU_Contact_GUID and the binding filter rely on.
            _LU_ContactRow.LU_Contact_GUID = Guid.NewGuid()
            My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.AddLU_ContactRow(_LU_ContactRow)

            e.NewObject = _LU_ContactRow
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region


#Region "Variables"
    Private _ReadOnly As Boolean

#End Region


#Region "Methods"
    ''' <summary>
    ''' Points the binding source at the LU_Contact table and binds each text box to one column.
    ''' </summary>
    Private Sub SetBindingSources()
        Try

            LU_ContactBindingSource.DataMember = "LU_Contact"
            LU_ContactBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            ' Passing True enables formatting, so DBNull column values are converted for display
            ' in the text box.
            txtContactName.DataBindings.Add(New Binding("Text", LU_ContactBindingSource, "LU_Contact_Name", True))
            txtContactTitle.DataBindings.Add(New Binding("Text", LU_ContactBindingSource, "LU_Contact_Title", True))
            txtContactEmail.DataBindings.Add(New Binding("Text", LU_ContactBindingSource, "LU_Contact_Email", True))
            txtContactPhone.DataBindings.Add(New Binding("Text", LU_ContactBindingSource, "LU_Contact_Phone", True))
            txtContactAddress.DataBindings.Add(New Binding("Text", LU_ContactBindingSource, "LU_Contact_Address", True))
            txtContactURL.DataBindings.Add(New Binding("Text", LU_ContactBindingSource, "LU_Contact_URL", True))

            ' The filter leaves only the selected row visible, so the bound text boxes show and
            ' edit exactly that contact.
            LU_ContactBindingSource.Filter = DataViewTools.GetFilterStringByGuid("LU_Contact_GUID", _LU_ContactRow.LU_Contact_GUID)
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region
#Region "Methods"
    Public Sub CancelEdit() Implements EditingControlInterface.CancelEdit
        Try
            ' Discards values proposed since the row entered edit mode. The row's last accepted
            ' values remain.
            _LU_ContactRow.CancelEdit()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Public Sub RejectChanges() Implements EditingControlInterface.RejectChanges
        Try
            ' Reverts the row to its values as of the last AcceptChanges. For a row added by
            ' AddNewLU_Contact, this detaches the row from the table.
            _LU_ContactRow.RejectChanges()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Public Function HasProposedChanges() As Boolean Implements EditingControlInterface.HasProposedChanges
        Try
            ' A Proposed version exists only while the row is in edit mode with pending values,
            ' that is, between BeginEdit and EndEdit or CancelEdit.
            Return _LU_ContactRow.HasVersion(DataRowVersion.Proposed)
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    Public Sub EndEdit() Implements EditingControlInterface.EndEdit
        Try
            ' Commits proposed values into the current version. Constraint violations raised here
            ' are logged.
            _LU_ContactRow.EndEdit()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

#Region "Properties"

    Public Sub SetLU_Contact_GUID(ByVal LU_Contact_GUID As System.Guid)
        Try
            ' Looks up the row by its primary key. If the key is not found, the row field becomes
            ' Nothing and the exception below skips the binding setup.
            _LU_ContactRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.FindByLU_Contact_GUID(LU_Contact_GUID)

            If _LU_ContactRow Is Nothing Then
                Throw New Exception("The contact doesn't exist.")
            End If

            SetBindingSources()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Public Function AddNewLU_Contact() As System.Guid
        Try
            ' Reuses the AddingNew handler so that new rows are created the same way whether the
            ' grid or the caller adds them.
            LU_ContactBindingSource_AddingNew(LU_ContactBindingSource, New System.ComponentModel.AddingNewEventArgs)
            SetBindingSources()

            Return _LU_ContactRow.LU_Contact_GUID
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    Public Function GetLU_Contact_GUID() As System.Guid
        Try
            If _LU_ContactRow Is Nothing Then
                ' Returns Guid.Empty when no row has been selected yet.
                Return Guid.Empty
            End If

            Return _LU_ContactRow.LU_Contact_GUID
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    Public Function HasErrors() As Boolean Implements EditingControlInterface.HasErrors
        Try
            Return _LU_ContactRow.HasErrors
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    Public Function GetErrorString() As String Implements EditingControlInterface.GetErrorString
        Dim strError As New StringBuilder
        Try
            ' The messages are joined with line breaks. For example, two columns in error produce
            ' "errA", a newline, then "errB". No columns in error produce an empty string.
            Dim columnArray As DataColumn() = _LU_ContactRow.GetColumnsInError()

            Dim Column As DataColumn
            For Each Column In columnArray
                If strError.Length > 0 Then
                    strError.Append(Environment.NewLine)
                End If
                strError.Append(_LU_ContactRow.GetColumnError(Column))
            Next

            Return strError.ToString
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    Public Property ReadOnlyControl() As Boolean
        Get
            Return _ReadOnly
        End Get
        Set(ByVal value As Boolean)
            ' Disables all six text boxes when the value is True and re-enables them when it is
            ' False.
            _ReadOnly = value

            txtContactAddress.Enabled = Not value
            txtContactEmail.Enabled = Not value
            txtContactName.Enabled = Not value
            txtContactPhone.Enabled = Not value
            txtContactTitle.Enabled = Not value
            txtContactURL.Enabled = Not value
        End Set
    End Property

#End Region

End Class
End Namespace
