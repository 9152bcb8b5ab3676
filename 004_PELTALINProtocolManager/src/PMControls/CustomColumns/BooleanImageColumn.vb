' A DataGridView image cell whose editing control is a CheckBox: editing starts with the box
' checked according to the cell's value, and new rows begin with False. The constructor keeps the
' two images the caller passes in.
Namespace PMControls.CustomColumns
Public Class BooleanImageColumn
    Inherits DataGridViewImageCell

    Private _TrueImg As Image
    Private _FalseImg As Image

    ''' <summary>
    ''' Any exception while storing the images is logged rather than thrown, so construction still
    ''' completes.
    ''' </summary>
    Public Sub New(ByVal TrueImg As Image, ByVal FalseImg As Image)
        Try
            _TrueImg = TrueImg
            _FalseImg = FalseImg
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Public Overrides ReadOnly Property EditType() As Type
        Get
            Return GetType(CheckBox)
        End Get
    End Property

    Public Overrides Property ValueType() As Type
        Get
            Return MyBase.ValueType
        End Get
        Set(ByVal value As Type)
            MyBase.ValueType = value
        End Set
    End Property

    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
        MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)

        ' DirectCast only succeeds because EditType above names CheckBox as the editing control
        ' type.
        Dim CB As CheckBox = DirectCast(DataGridView.EditingControl, CheckBox)
        ' The cell value goes through CBool, so a Nothing value leaves the box unchecked.
        CB.Checked = CBool(Value)
    End Sub

    Public Overrides ReadOnly Property DefaultNewRowValue() As Object
        Get
            Return (False)
        End Get
    End Property

End Class
End Namespace
