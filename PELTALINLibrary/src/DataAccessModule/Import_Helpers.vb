Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess

Namespace DataAccessModule

    ''' <summary>
    ''' Import of a Protocol Manager export file (*.pmd production, *.pm development), as written by
    ''' the Protocol Manager's export (a PMDataSet written with its XML schema).
    ''' </summary>
    Public Module Import_Helpers

        ''' <summary>
        ''' Asks for a file, reads it and merges its rows into the dataset: a row whose key is already
        ''' there takes the file's values, any other row is added. Nothing is written to the database
        ''' (the caller commits). Returns "" when the user cancels, Nothing when the file's schema
        ''' version cannot be read, "VersionMismatch" when it differs from the dataset's, otherwise a
        ''' message that says what was imported.
        ''' </summary>
        ''' <param name="flag">Passed False by the caller; kept as given.</param>
        Public Function ImportPMDFile(ByVal ds As PMDataSet, ByVal schemaRow As PMDataSet.Schema_VersionRow, ByVal flag As Boolean) As String
            Using dlg As New OpenFileDialog()
                dlg.Title = "Import Protocol Manager File"
                dlg.Filter = "Protocol Manager files (*.pmd;*.pm)|*.pmd;*.pm|All files (*.*)|*.*"
                If dlg.ShowDialog() <> DialogResult.OK Then Return ""
                Return ImportPMDFile(ds, schemaRow, dlg.FileName)
            End Using
        End Function

        ''' <summary>
        ''' The work of ImportPMDFile for a named file.
        ''' </summary>
        Public Function ImportPMDFile(ByVal ds As PMDataSet, ByVal schemaRow As PMDataSet.Schema_VersionRow, ByVal fileName As String) As String
            Dim fileDataSet As New PMDataSet()
            fileDataSet.ReadXml(fileName)

            If fileDataSet.Schema_Version.Rows.Count = 0 OrElse fileDataSet.Schema_Version(0).IsSchema_VersionNull Then Return Nothing
            If fileDataSet.Schema_Version(0).Schema_Version <> schemaRow.Schema_Version Then Return "VersionMismatch"

            Dim added As Integer = 0
            Dim updated As Integer = 0
            For Each tableName As String In PMDataSet.ProtocolManagerTableNames
                If tableName = "Schema_Version" Then Continue For
                Dim target As DataTable = ds.Tables(tableName)
                For Each fileRow As DataRow In fileDataSet.Tables(tableName).Rows
                    Dim keyValues As New List(Of Object)
                    For Each keyCol As DataColumn In target.PrimaryKey
                        keyValues.Add(fileRow(keyCol.ColumnName))
                    Next
                    Dim targetRow As DataRow = target.Rows.Find(keyValues.ToArray())
                    If targetRow Is Nothing Then
                        targetRow = target.NewRow()
                        CopyValues(fileRow, targetRow)
                        target.Rows.Add(targetRow)
                        added += 1
                    ElseIf targetRow.RowState <> DataRowState.Deleted AndAlso CopyValues(fileRow, targetRow) Then
                        updated += 1
                    End If
                Next
            Next
            Return "Imported " & IO.Path.GetFileName(fileName) & ": " & added.ToString() & " rows added, " & updated.ToString() & " rows updated."
        End Function

        ''' <summary>
        ''' Copies the values that differ; True when any did.
        ''' </summary>
        Private Function CopyValues(ByVal source As DataRow, ByVal target As DataRow) As Boolean
            Dim changed As Boolean = False
            For Each col As DataColumn In target.Table.Columns
                If Not source.Table.Columns.Contains(col.ColumnName) Then Continue For
                Dim value As Object = source(col.ColumnName)
                If Not target(col).Equals(value) Then
                    target(col) = value
                    changed = True
                End If
            Next
            Return changed
        End Function

    End Module

End Namespace
