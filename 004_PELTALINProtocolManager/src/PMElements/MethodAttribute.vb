Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports ER = PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities.DataSetTools
Imports PELTALIN.ProtocolManager.PMForms.MethodAttribute

Namespace PMElements
    ''' <summary>
    ''' Only Shared members, so callers go through the class name and never need an instance. Each
    ''' method catches and logs its own errors, so callers see only the return value.
    ''' </summary>
    Public MustInherit Class MethodAttribute
        Inherits AbstractElement
#Region " Public Shared Methods "
			''' <summary>
			''' Creates a new Method_Attrtibute.
			''' </summary>
			''' <param name="UseWizard"></param>
			''' <param name="Method_GUID">The Method GUID to link the Method_Attrtibute toward.</param>
			''' <returns>The GUID of the newly create Method_Attrtibute.</returns>
			''' <remarks></remarks>
        Public Shared Function NewMethodAttribute(ByVal UseWizard As Boolean, ByVal Method_GUID As System.Guid) As System.Guid
            ' Only OK yields the builder's new GUID. Cancel, any other dialog result, or a logged
            ' exception leave the function at its default return value, Guid.Empty.
            Try
                Using theForm As New MethodAttribute_Builder(Method_GUID)
                Select Case theForm.ShowDialog()
                    Case DialogResult.OK
                        Return theForm.MethodAttribute_GUID
                    Case DialogResult.Cancel
                        Return Guid.Empty
                End Select
                End Using
            Catch ex As System.Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Function

			''' <summary>
			''' Edits an existing Method_Attrtibute bearing the given  GUID.
			''' </summary>
			''' <param name="Method_GUID">The owner for the Method_Attrtibute.</param>
			''' <param name="MethodAttribute_GUID">The Method_Attrtibute to be edited.</param>
			''' <returns>True if OK is pressed, False if Cancel is presses.</returns>
			''' <remarks></remarks>
        Public Overloads Shared Function EditMethodAttribute(ByVal Method_GUID As System.Guid, ByVal MethodAttribute_GUID As System.Guid) As Boolean
            ' Any result other than OK, or a logged exception, leaves the function at its default
            ' return value, False.
            Try
                ' The builder takes the owning method as well as the attribute to edit.
                Using theForm As New MethodAttribute_Builder(Method_GUID, MethodAttribute_GUID)
        Select Case theForm.ShowDialog()
                    Case DialogResult.OK
                        Return True
                    Case DialogResult.Cancel
                        Return False
                End Select
                End Using
            Catch ex As Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Function
        Public Shared Function DeleteMethodAttribute(ByVal MethodAttribute_GUID As System.Guid) As Boolean
            Try
                Dim x As PMDataSet.MethodAttributeRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(MethodAttribute_GUID)
                ' An unknown GUID returns False at once, before any prompt is shown.
                If x Is Nothing Then
                    Return False
                End If
                Dim theMsg As String
                ' The typed row's FieldName getter throws on a DBNull value, so the null test must
                ' come first. Without a name, the prompt falls back to a generic wording.
                If x.IsMethodAtt_FieldNameNull Then
                    theMsg = "Are you sure you would like to delete this method attribute?"
                Else
                    theMsg = "Are you sure you would like to delete the method attribute '" & x.MethodAtt_FieldName & "'?"
                End If
                Select Case MessageBox.Show(theMsg, "Delete Method Attribute", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                    Case DialogResult.Yes
                        MethodAttributeMarkDeleted(MethodAttribute_GUID)
                        Return True
                    Case DialogResult.No
                        Return False
                End Select
            Catch ex As Exception
                Call ER.LogExceptionInFunction(ex, False)
            End Try
        End Function

		''' <summary>
		''' Shows the Method_Attrtibute properties form.
		''' </summary>
		''' <param name="MethodAttribute_GUID">The Method_Attrtibute to show.</param>
		''' <remarks></remarks>
		Public Shared Sub ShowMethodAttributeProperties(ByVal MethodAttribute_GUID As System.Guid)
			Try
				' Shown modeless, so the call returns at once and several property forms can be
				' open together.
				Dim PF As New MethodAttribute_Properties(MethodAttribute_GUID)
				PF.Show()
			Catch ex As Exception
				Call ER.LogExceptionFromFormLaunch(ex, False)
			End Try
		End Sub
#End Region
		
#Region " Element_MethodAttribute: Calculation Specific Methods "
			''' <summary>
			''' Edits a existing Method_Attrtibute's Calculation.
			''' </summary>
			''' <param name="MethodAttribute_GUID">The Method_Attrtibute Calculation to be edited.</param>
			''' <returns>True if OK is pressed, False if the form is canceled.</returns>
			''' <remarks></remarks>
        Public Shared Function EditMethodAttributeCalculation(ByVal MethodAttribute_GUID As System.Guid) As Boolean
            Try
                Using theForm As New MethodAttributeCalculation_Builder(MethodAttribute_GUID)
        Select Case theForm.ShowDialog()
                    Case DialogResult.OK
                        Return True
                    Case DialogResult.Cancel
                        Return False
                End Select
                End Using
            Catch ex As Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Function
#End Region
		
    End Class
End Namespace
