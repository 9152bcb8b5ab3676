' Shows a text report of the errors in the current data instance's DataSet in a rich text box. The
' report is built on load and rebuilt by the refresh button, and the close button dismisses the
' form.
Namespace PMForms
Public Class DatasetErrors

    Private Sub DatasetErrors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The text is a snapshot taken at load and does not follow later DataSet changes until
            ' refresh is pressed.
            rtbErrors.Text = Utilities.DataTableTools.GetDataSetErrors(My.Application.CurrentProtocolManagerDataInstance.DataSet)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormLoad(ex)
        End Try
    End Sub

    Private Sub btnRefreshList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshList.Click
        Try
            ' Each refresh rebuilds the text from the DataSet as it is now, so errors cleared
            ' since the last read drop out of the list.
            rtbErrors.Clear()
            rtbErrors.Text = Utilities.DataTableTools.GetDataSetErrors(My.Application.CurrentProtocolManagerDataInstance.DataSet)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex)
        End Try
    End Sub

End Class
End Namespace
