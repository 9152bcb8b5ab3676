''' <summary>
''' An entry table of one method, named "<method guid>_Sample" or "<method guid>_Attribute". It
''' keeps the method row it was built for.
''' </summary>
Public Class AttributeDataTable
    Inherits DataTable
    Private _MethodRow As PELTALINDataSet.MethodRow

    Public Sub New(ByVal TableName As String, ByVal MethodRow As PELTALINDataSet.MethodRow)
        MyBase.New(TableName)
        _MethodRow = MethodRow
    End Sub
End Class
