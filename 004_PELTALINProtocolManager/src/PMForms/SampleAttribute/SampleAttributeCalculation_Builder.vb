' Hosts a calculation builder control for one sample attribute, and passes the base form's save,
' change-summary and end-edit hooks on to that control.
Imports PELTALIN.ErrorModule
Namespace PMForms.SampleAttribute
Public Class SampleAttributeCalculation_Builder


#Region " Constructors "
    Public Sub New(ByVal SampleAttribute_GUID As Guid)
        MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)
        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        ' InitializeComponent has to run first, because it creates pmcCalculation_Builder.
        Me.pmcCalculation_Builder.SetAttributeGUID(SampleAttribute_GUID)
    End Sub
#End Region


    Protected Overrides Function Save_Records() As Boolean
        Try
            Return Me.pmcCalculation_Builder.Save_Records()
        Catch ex As Exception
            ' After the exception is logged, the function falls through and returns False.
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    Protected Overrides Function GetChangesString() As String
        Try
            Return Me.pmcCalculation_Builder.GetChangesString()
        Catch ex As Exception
            ' On failure the function returns Nothing.
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    Protected Overrides Sub EndEdit()
        Try
            ' Exceptions are logged without being rethrown.
            Me.pmcCalculation_Builder.EndEdit()
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub


End Class
End Namespace
