Namespace DataAccessModule.WinForms

    ''' <summary>
    ''' Asks for one name (a new database, a duplicated protocol or method). OK is only possible
    ''' with a name that is not blank.
    ''' </summary>
    Public Class NewNameDialog

        Private _Flag As Boolean

        ''' <param name="flag">Passed False by every caller; kept as given.</param>
        Public Sub New(ByVal title As String, ByVal caption As String, ByVal defaultName As String, ByVal flag As Boolean)
            InitializeComponent()
            Me.Text = title
            lblCaption.Text = caption
            txtNewName.Text = defaultName
            _Flag = flag
        End Sub

        ''' <summary>
        ''' The name as typed, without leading or trailing blanks.
        ''' </summary>
        Public ReadOnly Property NewName() As String
            Get
                Return txtNewName.Text.Trim()
            End Get
        End Property

        Private Sub txtNewName_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtNewName.TextChanged
            btnOK.Enabled = txtNewName.Text.Trim().Length > 0
        End Sub

        Private Sub NewNameDialog_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
            txtNewName.SelectAll()
            txtNewName.Focus()
        End Sub

    End Class

End Namespace
