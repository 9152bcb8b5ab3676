' Wraps the sample attribute dialogs in shared functions. Create and edit open
' SampleAttribute_Builder modally with the owning method's GUID. Calculation editing opens
' SampleAttributeCalculation_Builder for a single attribute. Each function maps the DialogResult
' to a Guid or Boolean. Delete looks up the attribute row, asks the user to confirm, and marks it
' deleted. Exceptions are logged rather than rethrown, so callers receive the return type's
' default value instead.
Imports PELTALIN.ProtocolManager.PMForms.SampleAttribute

Namespace PMElements
Public MustInherit Class SampleAttribute
  Inherits AbstractElement

  Public Shared Function NewSampleAttribute(ByVal UseWizard As Boolean, ByVal Method_GUID As Guid) As Guid
    Dim sampleAttributeBuilder As SampleAttribute_Builder

    Try
      ' Create a new instance of the SampleAttribute_Builder class
      sampleAttributeBuilder = New SampleAttribute_Builder(Method_GUID)

      ' Using on the already assigned variable disposes the modal form once the Select returns.
      ' Because construction sits inside the Try, a builder constructor failure is logged as well.
      Using sampleAttributeBuilder
      ' Show the user interface
      Select Case sampleAttributeBuilder.ShowDialog()
        ' OK yields the builder's attribute GUID and Cancel yields Guid.Empty. Any other result or
        ' a logged exception returns the default Guid.
        Case DialogResult.OK
          Return sampleAttributeBuilder.SampleAttribute_GUID
        Case DialogResult.Cancel
          Return Guid.Empty
      End Select
      End Using

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    End Try

  End Function

  ''' <summary>
  ''' Returns True only on OK. Cancel, any other result and logged exceptions give False.
  ''' </summary>
  Public Shared Function EditSampleAttribute(ByVal Method_GUID As Guid, ByVal SampleAttribute_GUID As Guid) As Boolean
    Dim sampleAttributeBuilder As SampleAttribute_Builder

    Try
      ' Create a new instance of the SampleAttribute_Builder class, default to editting
      sampleAttributeBuilder = New SampleAttribute_Builder(Method_GUID, SampleAttribute_GUID)

      Using sampleAttributeBuilder
      ' Show the editing interface
      Select Case sampleAttributeBuilder.ShowDialog
        Case DialogResult.OK
          Return True
        Case DialogResult.Cancel
          Return False
      End Select
      End Using
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    End Try
  End Function

	Public Shared Function DeleteSampleAttribute(ByVal SampleAttribute_GUID As Guid) As Boolean
		Dim Message As String
    Try
      Dim sampleAttributeRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.SampleAttributeRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.FindBySampleAtt_GUID(SampleAttribute_GUID)

      ' An unknown GUID returns False without showing any prompt.
      If sampleAttributeRow Is Nothing Then
        Return False
      End If

      ' If the field name is empty, set the message accordingly
      If sampleAttributeRow.IsSampleAtt_FieldNameNull Then
        ' A null field name falls back to a prompt that does not name the attribute.
        Message = "Are you sure you would like to delete this sample attribute?"
      Else
        ' Set the first part of the message accordingly
        Message = "Are you sure you would like to delete the sample attribute '" & sampleAttributeRow.SampleAtt_FieldName & "'?"
      End If

      ' Give the user a chance to cancel the deletion
      Select Case MessageBox.Show(Message, _
                                  "Delete Sample Attribute", _
                                  MessageBoxButtons.YesNo, _
                                  MessageBoxIcon.Warning)
        ' No default button is passed, so Yes (Button1) is the default, unlike the organization
        ' group delete.
        Case DialogResult.Yes
          SampleAttributeMarkDeleted(SampleAttribute_GUID)
          ' True is returned directly after marking; this function makes no update call on the
          ' data instance.
          Return True
        Case DialogResult.No
          Return False
      End Select

    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try

  End Function

  ''' <summary>
  ''' Show is modeless, so this returns immediately and does not dispose the properties form.
  ''' </summary>
  Public Shared Sub ShowSampleAttributeProperties(ByVal SampleAttribute_GUID As Guid)
    Dim sampleAttributeProperties As SampleAttribute_Properties

    Try
      ' Create a new instance of the SampleAttribute_Properties class
      sampleAttributeProperties = New SampleAttribute_Properties(SampleAttribute_GUID)

      ' Show a read-only interface
      sampleAttributeProperties.Show()
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    End Try
  End Sub

  ''' <summary>
  ''' Returns True only on OK from the calculation builder opened for this attribute. Other results
  ''' and logged exceptions give False.
  ''' </summary>
  Public Shared Function EditSampleAttributeCalculation(ByVal SampleAttribute_GUID As Guid) As Boolean
    Dim calculationBuilder As SampleAttributeCalculation_Builder

    Try
      ' Create a new instance of the SampleAttributeCalculation_Builder class
      calculationBuilder = New SampleAttributeCalculation_Builder(SampleAttribute_GUID)

      Using calculationBuilder
      ' Show the editing interface
      Select Case calculationBuilder.ShowDialog
        Case DialogResult.OK
          Return True
        Case DialogResult.Cancel
          Return False
      End Select
      End Using
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    End Try
  End Function

End Class
End Namespace
