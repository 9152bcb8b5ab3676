Namespace Utilities

    Public NotInheritable Class XMLTools

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Writes the dataset with its schema, so reading the file back restores the tables,
        ''' columns and types.
        ''' </summary>
        Public Shared Sub WriteDatasetXMLFile(ByVal ds As DataSet, ByVal FileName As String)
            ds.WriteXml(FileName, XmlWriteMode.WriteSchema)
        End Sub

    End Class

End Namespace
