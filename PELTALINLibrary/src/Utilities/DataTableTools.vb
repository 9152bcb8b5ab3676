Imports System.Text

Namespace Utilities

    Public NotInheritable Class DataTableTools

        Private Sub New()
        End Sub

        ''' <summary>
        ''' A text list of every row error and column error in the dataset, table by table, with
        ''' each row named by its primary key. A dataset without errors gives a line saying so.
        ''' </summary>
        Public Shared Function GetDataSetErrors(ByVal ds As DataSet) As String
            Dim sb As New StringBuilder
            For Each table As DataTable In ds.Tables
                If Not table.HasErrors Then Continue For
                sb.AppendLine("Table " & table.TableName & ":")
                For Each row As DataRow In table.GetErrors()
                    sb.AppendLine("  Row " & RowKey(row) & " (" & row.RowState.ToString() & ")")
                    If row.RowError.Length > 0 Then sb.AppendLine("    " & row.RowError)
                    For Each column As DataColumn In row.GetColumnsInError()
                        sb.AppendLine("    " & column.ColumnName & ": " & row.GetColumnError(column))
                    Next
                Next
                sb.AppendLine()
            Next
            If sb.Length = 0 Then Return "The dataset has no errors."
            Return sb.ToString()
        End Function

        Private Shared Function RowKey(ByVal row As DataRow) As String
            Dim version As DataRowVersion = DataRowVersion.Default
            If row.RowState = DataRowState.Deleted Then version = DataRowVersion.Original
            Dim parts As New List(Of String)
            For Each column As DataColumn In row.Table.PrimaryKey
                parts.Add(column.ColumnName & "=" & row(column, version).ToString())
            Next
            If parts.Count = 0 Then Return row.Table.Rows.IndexOf(row).ToString()
            Return String.Join(", ", parts.ToArray())
        End Function

        ''' <summary>
        ''' Keeps an order column numbered 1, 2, 3... over the rows a filter selects (the rows one
        ''' grid shows).
        ''' </summary>
        Public Class OrderTable(Of T As DataTable)

            ''' <summary>
            ''' Renumbers OrderColumn of the filtered rows in the order of SortColumn (ascending).
            ''' </summary>
            Public Sub OrderBy(ByVal Table As T, ByVal Filter As String, ByVal SortColumn As String, ByVal OrderColumn As String)
                Dim view As New DataView(Table, Filter, SortColumn & " ASC", DataViewRowState.CurrentRows)
                Renumber(view, OrderColumn)
            End Sub

            ''' <summary>
            ''' Moves the row whose GuidColumn holds RowGuid one place up (Direction 0) or down
            ''' (Direction 1) among the filtered rows in OrderColumn order, and renumbers them.
            ''' The first row cannot move up nor the last down.
            ''' </summary>
            Public Sub Move(ByVal Table As T, ByVal Filter As String, ByVal RowGuid As Guid, ByVal GuidColumn As String, ByVal OrderColumn As String, ByVal Direction As Integer)
                Dim view As New DataView(Table, Filter, OrderColumn & " ASC", DataViewRowState.CurrentRows)
                Dim rows As New List(Of DataRow)
                For Each drv As DataRowView In view
                    rows.Add(drv.Row)
                Next
                Dim index As Integer = rows.FindIndex(Function(r As DataRow) Not IsDBNull(r(GuidColumn)) AndAlso CType(r(GuidColumn), Guid).Equals(RowGuid))
                If index < 0 Then Return
                Dim target As Integer = index
                If Direction = 0 Then target = index - 1 Else target = index + 1
                If target >= 0 AndAlso target < rows.Count Then
                    Dim moving As DataRow = rows(index)
                    rows(index) = rows(target)
                    rows(target) = moving
                End If
                SetOrder(rows, OrderColumn)
            End Sub

            Private Shared Sub Renumber(ByVal view As DataView, ByVal OrderColumn As String)
                Dim rows As New List(Of DataRow)
                For Each drv As DataRowView In view
                    rows.Add(drv.Row)
                Next
                SetOrder(rows, OrderColumn)
            End Sub

            Private Shared Sub SetOrder(ByVal rows As List(Of DataRow), ByVal OrderColumn As String)
                For i As Integer = 0 To rows.Count - 1
                    Dim column As DataColumn = rows(i).Table.Columns(OrderColumn)
                    Dim newValue As Object = Convert.ChangeType(i + 1, column.DataType)
                    ' Rows already in place are left alone, so they do not show as changed.
                    If IsDBNull(rows(i)(column)) OrElse Not rows(i)(column).Equals(newValue) Then
                        rows(i)(column) = newValue
                    End If
                Next
            End Sub

        End Class

    End Class

End Namespace
