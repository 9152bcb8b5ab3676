Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess

Namespace PMForms.Protocol
''' <summary>
''' Read-only view of one Protocol with its contact and its methods.
''' </summary>
Public Class Protocol_Properties

    ''' <summary>
    ''' Held only inside the constructor, to reach the contact GUID and the linked methods.
    ''' </summary>
    Private _ProtocolDataRow As PMDataSet.ProtocolRow

    ''' <summary>
    ''' Binds the controls to one Protocol row and fills the method list. Nothing on the form writes
    ''' back to the dataset.
    ''' </summary>
    Public Sub New(ByVal Protocol_GUID As Guid)
        InitializeComponent()
        Try
            _ProtocolDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(Protocol_GUID)
            If _ProtocolDataRow Is Nothing Then
                Throw New Exception("The Protocol you are attempting to view does not exist in the database you are connected to.")
            End If
            With My.Application.CurrentProtocolManagerDataInstance.DataSet
                Me.ProtocolBindingSource.DataMember = .Protocol.TableName
                Me.ProtocolBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet
                ' Filtering by GUID leaves a single row in the binding source, so every bound
                ' control shows this Protocol.
                Me.ProtocolBindingSource.Filter = DataViewTools.GetFilterStringByGuid(.Protocol.Protocol_GUIDColumn.ColumnName, Protocol_GUID)
                txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProtocolBindingSource, .Protocol.Protocol_NameColumn.ColumnName, True))
                ' The check boxes bind their Checked property directly to the Boolean flag
                ' columns.
                chkProduction.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProtocolBindingSource, .Protocol.Protocol_ProductionColumn.ColumnName, True))
                chkRetired.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProtocolBindingSource, .Protocol.Protocol_RetiredColumn.ColumnName, True))
                txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProtocolBindingSource, .Protocol.Protocol_DescriptionColumn.ColumnName, True))
            End With
            ' Set before the contact is loaded so the control opens in read-only mode.
            Me.pmcContactControl.ReadOnlyControl = True
            ' A null contact GUID leaves the contact control empty instead of looking up a
            ' contact.
            If Not _ProtocolDataRow.IsProtocol_Contact_GUIDNull Then Me.pmcContactControl.SetLU_Contact_GUID(_ProtocolDataRow.Protocol_Contact_GUID)
            ' Method names appear in the order of the link rows, not sorted, each reached through
            ' the link's parent Method row.
            For Each LinkRow As PMDataSet.MM_Protocol_MethodRow In _ProtocolDataRow.GetMM_Protocol_MethodRows
                lstMethods.Items.Add(LinkRow.MethodRow.Method_Name)
            Next
        Catch ex As Exception
            LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    Private Sub Protocol_Properties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Prefixes the title with the solution name, giving "Solution | Title".
            Me.Text = My.Application.gbl_CurrentSolutionName & " | " & Me.Text
        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

End Class
End Namespace
