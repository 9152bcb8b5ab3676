Namespace Utilities

    ''' <summary>
    ''' Names one row of the dataset: its table and its primary key GUID.
    ''' </summary>
    Public Class DataRowElement

        Private _TableName As String
        Private _PrimaryKeyGUID As Guid

        Public Sub New(ByVal TableName As String, ByVal PrimaryKeyGUID As Guid)
            _TableName = TableName
            _PrimaryKeyGUID = PrimaryKeyGUID
        End Sub

        Public ReadOnly Property TableName() As String
            Get
                Return _TableName
            End Get
        End Property

        Public ReadOnly Property PrimaryKeyGUID() As Guid
            Get
                Return _PrimaryKeyGUID
            End Get
        End Property

    End Class

End Namespace
