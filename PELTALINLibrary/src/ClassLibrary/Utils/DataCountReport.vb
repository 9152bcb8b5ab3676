Imports System.Data.SqlClient
Imports System.IO
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess

Namespace ClassLibrary.Utils

    ''' <summary>
    ''' The data count report of a PELTALIN (Data Capture) database: one CSV line per method data
    ''' table ([&lt;Method_GUID&gt;_Sample] and [&lt;Method_GUID&gt;_Attribute]) with its number of
    ''' records. A table the database does not have is listed with an empty count.
    ''' </summary>
    Public NotInheritable Class DataCountReport

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Writes the report to FileName, counting through Command (open connection, timeout set
        ''' by the caller). The methods come from the protocol tables of the database.
        ''' </summary>
        Public Shared Sub WriteDataCountReport(ByVal FileName As String, ByVal Command As SqlCommand, ByVal ProtocolDataInstance As PMDataInstance)
            Dim methodView As New DataView(ProtocolDataInstance.DataSet.Method, "", "Method_Name ASC", DataViewRowState.CurrentRows)
            Using writer As New StreamWriter(FileName, False)
                writer.WriteLine("Method_Name,Method_GUID,Table_Name,Record_Count")
                For Each drv As DataRowView In methodView
                    Dim methodRow As PMDataSet.MethodRow = CType(drv.Row, PMDataSet.MethodRow)
                    For Each suffix As String In New String() {"_Sample", "_Attribute"}
                        Dim tableName As String = methodRow.Method_GUID.ToString() & suffix
                        Dim count As String = ""
                        If TableExists(Command, tableName) Then
                            Command.Parameters.Clear()
                            Command.CommandText = "SELECT COUNT(*) FROM [dbo].[" & tableName.Replace("]", "]]") & "]"
                            count = Convert.ToInt64(Command.ExecuteScalar()).ToString()
                        End If
                        writer.WriteLine(CsvField(methodRow.Method_Name) & "," & methodRow.Method_GUID.ToString() & "," & _
                                         CsvField(tableName) & "," & count)
                    Next
                Next
            End Using
        End Sub

        Private Shared Function TableExists(ByVal Command As SqlCommand, ByVal TableName As String) As Boolean
            Command.Parameters.Clear()
            Command.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_SCHEMA = 'dbo' AND TABLE_NAME = @TableName"
            Command.Parameters.Add("@TableName", SqlDbType.NVarChar, 128).Value = TableName
            Dim found As Boolean = Convert.ToInt32(Command.ExecuteScalar()) > 0
            Command.Parameters.Clear()
            Return found
        End Function

        Private Shared Function CsvField(ByVal value As String) As String
            If value Is Nothing Then Return ""
            If value.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                Return """" & value.Replace("""", """""") & """"
            End If
            Return value
        End Function

    End Class

End Namespace
