' Duplicates a protocol or a method inside the current in-memory PMDataSet, saves the result, and
' takes the unsaved copies out again when saving fails or an exception occurs. Each duplicate
' routine refuses to start while the dataset has errors, so its later HasErrors check can only be
' tripped by rows it added. Copies are made top-down with DataRowTools.DuplicateRow, and each
' child is given its new parent's GUID. Link rows are re-added against the new parent. The private
' reject routines walk the same relations from the bottom up.
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule
Imports PELTALIN.Utilities


Namespace PMUtils
Public Class Duplicate_Helpers

    ''' <summary>
    ''' Copies the protocol under NewProtocol_Name with its production flag set to False, plus a
    ''' copy of its contact and new links to the same methods, which are not copied. The new GUID is
    ''' returned only after UpdateProtocol reports True. Every other path ends without a Return, so
    ''' the caller gets the default Guid.
    ''' </summary>
    Public Shared Function DuplicateProtocol(ByVal Protocol_GUID As System.Guid, ByVal NewProtocol_Name As String) As System.Guid

        Dim NewProtocol_Contact_GUID As System.Guid
        Dim NewProtocol_GUID As System.Guid

        Try
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.HasErrors Then
                Throw New Exception("The dataset has errors:" + vbCrLf + vbCrLf + _
                      "please fix them using 'tools'->'Check for Errors' before duplicating a protocol.")
            End If

            Dim ProtocolRow As PMDataSet.ProtocolRow = _
                My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(Protocol_GUID)
            If ProtocolRow Is Nothing Then
                Throw New Exception("The protocol requested to be duplicated does not exist in the database you are connected to.")
            End If

            'copy Protocol Contact
            Dim ProtocolContactRow As PMDataSet.LU_ContactRow

            ' Without a contact, NewProtocol_Contact_GUID keeps its default value, and the test
            ' below uses that to pick the branch that leaves the contact column alone.
            If Not ProtocolRow.IsProtocol_Contact_GUIDNull Then

                ProtocolContactRow = _
                My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.FindByLU_Contact_GUID(ProtocolRow.Protocol_Contact_GUID)

                ' The contact is copied first so that its new GUID is available to write into the
                ' protocol copy's Protocol_Contact_GUID column.
                NewProtocol_Contact_GUID = Utilities.DataRowTools.DuplicateRow(ProtocolContactRow)
            End If

            If NewProtocol_Contact_GUID.Equals(System.Guid.Empty) Then

                NewProtocol_GUID = _
                Utilities.DataRowTools.DuplicateRow(ProtocolRow, _
                New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.Protocol_NameColumn.ColumnName, NewProtocol_Name), _
                New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.Protocol_ProductionColumn.ColumnName, False))

            Else

                NewProtocol_GUID = _
                Utilities.DataRowTools.DuplicateRow(ProtocolRow, _
                New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.Protocol_Contact_GUIDColumn.ColumnName, NewProtocol_Contact_GUID), _
                New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.Protocol_NameColumn.ColumnName, NewProtocol_Name), _
                New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.Protocol_ProductionColumn.ColumnName, False))

            End If

            'duplicate the method references
            Dim FirstMethodRefRow As PMDataSet.MM_Protocol_MethodRow
            ' Each new link pairs the protocol copy, found by the GUID that DuplicateRow returned,
            ' with the same Method row the original link names, so both protocols end up sharing
            ' those methods.
            For Each FirstMethodRefRow In ProtocolRow.GetMM_Protocol_MethodRows
                My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method.AddMM_Protocol_MethodRow( _
                My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(NewProtocol_GUID), _
                My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(FirstMethodRefRow.MM_Method_GUID), 0)
            Next

            'check that the protocol can be updated (there are no errors)
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.HasErrors Then
                ' The dataset was clean on entry, so errors here come from the copied rows.
                ' Throwing sends control to the handler, which logs the error and rolls the copies
                ' back.
                Throw New Exception("The method requested could not be duplicated because either the method has errors or the method name is not unique.")
            End If

            ' A False result skips the Return and rolls back the same way an exception does, but
            ' nothing is logged.
            If My.Application.CurrentProtocolManagerDataInstance.UpdateProtocol Then
                Return NewProtocol_GUID
            End If
            Call RejectNewProtocolRows(NewProtocol_GUID, NewProtocol_Contact_GUID)
        Catch ex As Exception
            ' Logging comes before the rollback so the original exception is recorded even if
            ' rejecting the rows throws.
            Call LogExceptionInFunction(ex)
            Call RejectNewProtocolRows(NewProtocol_GUID, NewProtocol_Contact_GUID)
        End Try


    End Function


    ''' <summary>
    ''' Copies a method as new rows together with its method attributes and their codes and its
    ''' sample attributes and their codes, and re-creates its organization and reference links
    ''' pointing at the copy. The copy gets NewMethod_Name and a False production flag. The new GUID
    ''' is returned only after UpdateMethod reports True; otherwise the caller gets the default
    ''' Guid.
    ''' </summary>
    Public Shared Function DuplicateMethod(ByVal Method_GUID As System.Guid, ByVal NewMethod_Name As String) As System.Guid

        Dim NewMethod_GUID As System.Guid

        Try

            If My.Application.CurrentProtocolManagerDataInstance.DataSet.HasErrors Then
                Throw New Exception("The dataset has errors:" + vbCrLf + _
                      "please fix them using 'tools'->'Check for Errors' before duplicating a method.")
            End If

            Dim MethodRow As PMDataSet.MethodRow = _
                My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(Method_GUID)
            If MethodRow Is Nothing Then
                Throw New Exception("The method requested to be duplicated does not exist in the database you are connected to.")
            End If

            NewMethod_GUID = _
              Utilities.DataRowTools.DuplicateRow(MethodRow, New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.Method_NameColumn.ColumnName, NewMethod_Name), New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.Method_ProductionColumn.ColumnName, False))
            Dim MethodAttributeRow As PMDataSet.MethodAttributeRow
            Dim NewMethodAttributeGUID As System.Guid
            ' Each attribute copy has MethodAtt_Method_GUID set to the new method. Its returned
            ' GUID is kept so that its codes attach to the copy rather than to the original
            ' attribute. The loops read only the original method's children, so the copies, which
            ' hang off the new method, are never revisited.
            For Each MethodAttributeRow In MethodRow.GetMethodAttributeRows
                NewMethodAttributeGUID = _
                  Utilities.DataRowTools.DuplicateRow(MethodAttributeRow, New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Method_GUIDColumn.ColumnName, NewMethod_GUID))
                Dim MethodAttributeCodeRow As PMDataSet.MethodAttributeCodeRow
                For Each MethodAttributeCodeRow In MethodAttributeRow.GetMethodAttributeCodeRows
                    Utilities.DataRowTools.DuplicateRow(MethodAttributeCodeRow, New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_MethodAttribute_GUIDColumn.ColumnName, NewMethodAttributeGUID))
                Next
            Next
            Dim SampleAttributeRow As PMDataSet.SampleAttributeRow
            Dim NewSampleAttributeGUID As System.Guid
            ' The same two-level copy applies here: a method with two sample attributes holding
            ' three codes each yields two new attribute rows and six new code rows, each pointing
            ' at its new parent.
            For Each SampleAttributeRow In MethodRow.GetSampleAttributeRows
                NewSampleAttributeGUID = _
                  Utilities.DataRowTools.DuplicateRow(SampleAttributeRow, New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Method_GUIDColumn.ColumnName, NewMethod_GUID))
                Dim SampleAttributeCodeRow As PMDataSet.SampleAttributeCodeRow
                For Each SampleAttributeCodeRow In SampleAttributeRow.GetSampleAttributeCodeRows
                    Utilities.DataRowTools.DuplicateRow(SampleAttributeCodeRow, New Generic.KeyValuePair(Of String, Object)(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_SampleAttribute_GUIDColumn.ColumnName, NewSampleAttributeGUID))
                Next
            Next
            Dim OrganizationMethodRow As PMDataSet.MM_Organization_MethodRow
            ' Link rows reuse the original organization and point at the new method row, so the
            ' copy is linked to the same organizations as the original.
            For Each OrganizationMethodRow In MethodRow.GetMM_Organization_MethodRows
                My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method.AddMM_Organization_MethodRow( _
                      My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.FindByOrganization_GUID(OrganizationMethodRow.MM_Organization_GUID), _
                      My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(NewMethod_GUID), 0)
            Next
            Dim MMMethodReferenceRow As PMDataSet.MM_Method_ReferenceRow
            Dim NewMMMethodReferenceRow As PMDataSet.MM_Method_ReferenceRow
            For Each MMMethodReferenceRow In MethodRow.GetMM_Method_ReferenceRows
                ' Reference links are built field by field rather than through DuplicateRow. They
                ' keep the reference GUID and the MM_Primary flag, while the method side points at
                ' the copy.
                NewMMMethodReferenceRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.NewMM_Method_ReferenceRow
                NewMMMethodReferenceRow.MM_Method_GUID = NewMethod_GUID
                NewMMMethodReferenceRow.MM_Reference_GUID = MMMethodReferenceRow.MM_Reference_GUID
                NewMMMethodReferenceRow.MM_Primary = MMMethodReferenceRow.MM_Primary
                My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.AddMM_Method_ReferenceRow(NewMMMethodReferenceRow)
            Next



            'check that the method can be updated (there are no errors)
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.HasErrors Then
                Throw New Exception("The method requested could not be duplicated because either the method has errors or the method name is not unique.")
            End If

            ' As in DuplicateProtocol, a False result rolls back without logging, and the function
            ' ends with the default Guid.
            If My.Application.CurrentProtocolManagerDataInstance.UpdateMethod Then
                Return NewMethod_GUID
            End If
            Call RejectNewMethodRows(NewMethod_GUID)

        Catch ex As Exception
            Call LogExceptionInFunction(ex)
            Call RejectNewMethodRows(NewMethod_GUID)
        End Try
    End Function

    ' Removes the unsaved rows added for a protocol copy, links first, then the protocol and its contact.
    Private Shared Sub RejectNewProtocolRows(ByVal NewProtocol_GUID As System.Guid, ByVal NewProtocol_Contact_GUID As System.Guid)
        With My.Application.CurrentProtocolManagerDataInstance.DataSet
            Dim NewProtocolRow As PMDataSet.ProtocolRow = .Protocol.FindByProtocol_GUID(NewProtocol_GUID)
            If NewProtocolRow IsNot Nothing Then
                ' Links are reached through the new protocol row, so they are rejected before that
                ' row is.
                For Each LinkRow As PMDataSet.MM_Protocol_MethodRow In NewProtocolRow.GetMM_Protocol_MethodRows
                    LinkRow.RejectChanges()
                Next
                NewProtocolRow.RejectChanges()
            End If
            ' The contact is found by its own GUID rather than through the protocol, so it is
            ' rejected even when the protocol copy is absent.
            Dim NewContactRow As PMDataSet.LU_ContactRow = .LU_Contact.FindByLU_Contact_GUID(NewProtocol_Contact_GUID)
            If NewContactRow IsNot Nothing Then
                NewContactRow.RejectChanges()
            End If
        End With
    End Sub

    ' Removes the unsaved rows added for a method copy, children first, then the method itself.
    Private Shared Sub RejectNewMethodRows(ByVal NewMethod_GUID As System.Guid)
        Dim NewMethodRow As PMDataSet.MethodRow = _
            My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(NewMethod_GUID)
        ' Every child copy is reached through the new method row, so without that row there is
        ' nothing this routine can find.
        If NewMethodRow Is Nothing Then Return
        ' Codes are rejected before their attribute, and attributes before the method, so each
        ' child list is read while its parent is still unrejected.
        For Each AttRow As PMDataSet.MethodAttributeRow In NewMethodRow.GetMethodAttributeRows
            For Each CodeRow As PMDataSet.MethodAttributeCodeRow In AttRow.GetMethodAttributeCodeRows
                CodeRow.RejectChanges()
            Next
            AttRow.RejectChanges()
        Next
        For Each SampleRow As PMDataSet.SampleAttributeRow In NewMethodRow.GetSampleAttributeRows
            For Each SampleCodeRow As PMDataSet.SampleAttributeCodeRow In SampleRow.GetSampleAttributeCodeRows
                SampleCodeRow.RejectChanges()
            Next
            SampleRow.RejectChanges()
        Next
        For Each OrgRow As PMDataSet.MM_Organization_MethodRow In NewMethodRow.GetMM_Organization_MethodRows
            OrgRow.RejectChanges()
        Next
        For Each RefRow As PMDataSet.MM_Method_ReferenceRow In NewMethodRow.GetMM_Method_ReferenceRows
            RefRow.RejectChanges()
        Next
        NewMethodRow.RejectChanges()
    End Sub

End Class
End Namespace
