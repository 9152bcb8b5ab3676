Imports System.IO

Namespace DataAccessModule

    ''' <summary>
    ''' The export/import set of a PELTALIN database: every table of the Data Capture schema (the
    ''' handheld's PELTALINDataSet, with Schema_Version) plus the method data tables, which are
    ''' added as plain tables. Its file carries its schema, so the method tables and the column
    ''' types come back on reading.
    ''' </summary>
    Public Class PELTALINExportImport
        Inherits Global.PDA.PELTALINDataSet

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Writes the data with its schema.
        ''' </summary>
        Public Shadows Sub WriteXml(ByVal FileName As String)
            MyBase.WriteXml(FileName, XmlWriteMode.WriteSchema)
        End Sub

        ''' <summary>
        ''' Reads an export file: rows of the known tables go into them, other tables (the method
        ''' data tables) are added.
        ''' </summary>
        Public Shadows Sub ReadXml(ByVal FileName As String)
            Dim fileData As New DataSet
            fileData.ReadXml(FileName)
            Me.EnforceConstraints = False
            Me.Merge(fileData, False, MissingSchemaAction.Add)
        End Sub

    End Class

End Namespace
