Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule.ExceptionHandling
Namespace PMForms.Project
''' <summary>
''' Picks one Project (used by the single project export); OK needs a selection.
''' </summary>
Public Class Project_Selector

    ' Project rows in the order of the list items.
    Private _ProjectRows As New List(Of PMDataSet.ProjectRow)

    Public Sub New()
        InitializeComponent()
        Try
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                Using ProjectView As New DataView(.Project, "", .Project.Project_NameColumn.ColumnName, DataViewRowState.CurrentRows)
                    For Each ProjectRowView As DataRowView In ProjectView
                        Dim ProjectRow As PMDataSet.ProjectRow = CType(ProjectRowView.Row, PMDataSet.ProjectRow)
                        _ProjectRows.Add(ProjectRow)
                        lstProjects.Items.Add(ProjectRow.ProgramRow.Program_Name & " | " & ProjectRow.Project_Name)
                    Next
                End Using
            End With
        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, lstProjects.DoubleClick
        Try
            If lstProjects.SelectedIndex >= 0 Then Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' The chosen project, or Nothing when none is selected.
    ''' </summary>
    Public ReadOnly Property SelectedProject() As PMDataSet.ProjectRow
        Get
            If lstProjects.SelectedIndex < 0 Then Return Nothing
            Return _ProjectRows(lstProjects.SelectedIndex)
        End Get
    End Property

End Class
End Namespace
