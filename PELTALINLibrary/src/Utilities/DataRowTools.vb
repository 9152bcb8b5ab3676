Namespace Utilities

    Public NotInheritable Class DataRowTools

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Adds a copy of the row to its own table, with a new GUID in the (single) primary key
        ''' column and the given column values put in place of the copied ones. Returns the new
        ''' GUID.
        ''' </summary>
        Public Shared Function DuplicateRow(ByVal Row As DataRow, ByVal ParamArray ColumnValues() As KeyValuePair(Of String, Object)) As Guid
            Dim table As DataTable = Row.Table
            Dim newRow As DataRow = table.NewRow()
            newRow.ItemArray = Row.ItemArray
            Dim newGuid As Guid = Guid.NewGuid()
            newRow(table.PrimaryKey(0)) = newGuid
            If ColumnValues IsNot Nothing Then
                For Each pair As KeyValuePair(Of String, Object) In ColumnValues
                    If pair.Value Is Nothing Then
                        newRow(pair.Key) = DBNull.Value
                    Else
                        newRow(pair.Key) = pair.Value
                    End If
                Next
            End If
            table.Rows.Add(newRow)
            Return newGuid
        End Function

        ''' <summary>
        ''' Copies rows into other tables of the same shape.
        ''' </summary>
        Public Class RowDuplication(Of T As DataRow)

            ''' <summary>
            ''' A new, detached row of TargetTable holding the values of the source row's columns
            ''' that the target table also has (matched by name). The caller adds it.
            ''' </summary>
            Public Function CloneRow(ByVal Row As DataRow, ByVal TargetTable As DataTable) As T
                Dim newRow As DataRow = TargetTable.NewRow()
                For Each column As DataColumn In Row.Table.Columns
                    If TargetTable.Columns.Contains(column.ColumnName) Then
                        newRow(column.ColumnName) = Row(column)
                    End If
                Next
                Return CType(newRow, T)
            End Function

        End Class

    End Class

End Namespace
