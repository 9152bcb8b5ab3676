''' <summary>
''' A column of an entry table that stands for one sample or method attribute. AttributeRow holds
''' the SampleAttributeRow or MethodAttributeRow whose rules the entry forms and checks read.
''' </summary>
Public Class AttributeDataColumn
    Inherits DataColumn
    Private _AttributeRow As DataRow
    Private _DataTypeRow As PELTALINDataSet.LU_DataTypeRow

    Public Sub New(ByVal ColumnName As String, ByVal DataType As System.Type, ByVal DataTypeRow As PELTALINDataSet.LU_DataTypeRow)
        MyBase.New(ColumnName, DataType)
        _DataTypeRow = DataTypeRow
    End Sub

    Public Property AttributeRow() As DataRow
        Get
            Return _AttributeRow
        End Get
        Set(ByVal value As DataRow)
            _AttributeRow = value
        End Set
    End Property
End Class
