' Lets the user pick a target file in a save dialog and writes a dataset to it as XML through
' WriteDatasetXMLFile. The dataset is the partial one passed in or, when none is given, the whole
' current Protocol Manager dataset. The two routines differ only in suggested file name, extension
' filter and whether they report the outcome.
Imports PELTALIN.Utilities.XMLTools
Imports PELTALIN.ErrorModule

Namespace PMUtils
Public Module Export_Helpers

    Function ExportDatasetToFile(Optional ByVal PartialDataSet As System.Data.DataSet = Nothing) As Boolean
        Dim SaveFileDialogBox As New SaveFileDialog
        Try

            SaveFileDialogBox.FileName = "PELTALIN_PM_Export.pmd"
            SaveFileDialogBox.Filter = "Protocol Manager Data (*.pmd)|*.pmd"
            SaveFileDialogBox.InitialDirectory = ""
            ' Returns True only when the user confirmed and the write finished without throwing.
            ' Cancelling gives False, and so does any exception, which is logged first.
            If SaveFileDialogBox.ShowDialog = DialogResult.OK Then
                If Not PartialDataSet Is Nothing Then
                    WriteDatasetXMLFile(PartialDataSet, SaveFileDialogBox.FileName)
                Else
                    WriteDatasetXMLFile(My.Application.CurrentProtocolManagerDataInstance.DataSet, SaveFileDialogBox.FileName)
                End If
                Return True
            End If
        Catch ex As Exception
            Call LogExceptionInFunction(ex)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Follows the same flow with the .pm filter, but the caller is not told whether anything was
    ''' written.
    ''' </summary>
    Sub ExportDevelopmentDatasetToFile(Optional ByVal PartialDataSet As System.Data.DataSet = Nothing)
        Dim SaveFileDialogBox As New SaveFileDialog
        Try

            SaveFileDialogBox.FileName = "PELTALIN_PM_Development_Export.pm"
            SaveFileDialogBox.Filter = "Protocol Manager Development Data (*.pm)|*.pm"
            SaveFileDialogBox.InitialDirectory = ""
            If SaveFileDialogBox.ShowDialog = DialogResult.OK Then
                If Not PartialDataSet Is Nothing Then
                    WriteDatasetXMLFile(PartialDataSet, SaveFileDialogBox.FileName)
                Else
                    WriteDatasetXMLFile(My.Application.CurrentProtocolManagerDataInstance.DataSet, SaveFileDialogBox.FileName)
                End If
            End If
        Catch ex As Exception
            Call LogExceptionInFunction(ex)
        End Try
    End Sub

End Module
End Namespace
