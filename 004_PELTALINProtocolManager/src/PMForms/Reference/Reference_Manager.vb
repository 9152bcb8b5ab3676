' Binds three reference editors, for books, journals and websites, to their tables in the current
' protocol manager data set, and prefixes the window title with the current solution name. Binding
' runs in the constructor, so it is finished before the form loads. Errors in either step are
' logged instead of being raised.
Imports PELTALIN.ProtocolManager.PMModule.UserMessages
Imports PELTALIN.ErrorModule
Imports PELTALIN.DataAccessModule
Imports PELTALIN.SharedStrings
Imports PELTALIN.ProtocolManager.PMModule

Namespace PMForms.Reference
Public Class Reference_Manager

#Region "Construction/Destruction"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Try
            ' Must follow InitializeComponent, which creates the binding sources and controls that
            ' this method wires together.
            SetupBindingSources()
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try

    End Sub

#End Region


#Region "Form Load/Close"

    ''' <summary>
    ''' For example, solution "Alpha" and designer title "References" give the title "Alpha |
    ''' References".
    ''' </summary>
    Private Sub Reference_Manager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Set the form's name to include the current Solution
            Me.Text = My.Application.gbl_CurrentSolutionName & " | " & Me.Text
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

#End Region


#Region "Setup"

    Private Sub SetupBindingSources()
        Try
            ' Each source selects its table by that table's own TableName, so the member name
            ' always matches the shared data set.
            ReferenceBookBindingSource.DataMember = _
                My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.TableName

            ReferenceBookBindingSource.DataSource = _
                My.Application.CurrentProtocolManagerDataInstance.DataSet


            ' The control gets the source only after both DataMember and DataSource are set.
            pmcReferenceBookControl.SetBindingSource(ReferenceBookBindingSource)

            ReferenceJournalBindingSource.DataMember = _
                My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.TableName

            ReferenceJournalBindingSource.DataSource = _
                My.Application.CurrentProtocolManagerDataInstance.DataSet

            pmcReferenceJournalControl.SetBindingSource(ReferenceJournalBindingSource)

            ReferenceWebsiteBindingSource.DataMember = _
                My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.TableName

            ReferenceWebsiteBindingSource.DataSource = _
                My.Application.CurrentProtocolManagerDataInstance.DataSet

            pmcReferenceWebsiteControl.SetBindingSource(ReferenceWebsiteBindingSource)

        Catch ex As Exception
            ' A failure skips the bindings that remain, while those already set stay in place.
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Sub

#End Region

End Class
End Namespace
