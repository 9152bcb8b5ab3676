' Shows one website reference row from the application's shared data set for editing. The
' constructor finds the row by GUID, then calls SetReference_WebSiteBindingSources to point the
' binding source at the website table and bind eight text boxes to its columns. It then filters
' the source down to that GUID. Load only adds the solution name to the title. Each step logs its
' own exceptions instead of rethrowing them, so later steps still run after an earlier one fails.
Imports System
Imports System.Windows.Forms
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ErrorModule
Imports PELTALIN.Utilities

Namespace PMForms.Reference
Public Partial Class ReferenceWebsite_Properties
  ''' <summary>
  ''' Set only in the constructor, where it serves as the existence check and supplies the GUID for
  ''' the filter.
  ''' </summary>
  Private _Reference_WebSiteDataRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.Reference_WebSiteRow

  ''' <summary>
  ''' Any failure here, including an unknown GUID, is logged and not rethrown, so the caller still
  ''' gets a form.
  ''' </summary>
  Public Sub New(ByVal WebSite_GUID As System.Guid)
    InitializeComponent()

    Try
      ' A typed table's FindBy lookup returns Nothing when no row has this key, which the next
      ' check turns into a logged error.
      _Reference_WebSiteDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.FindByWebSite_GUID(WebSite_GUID)

      ' Thrown before any binding is added, so no other website is shown.
      If _Reference_WebSiteDataRow Is Nothing Then
        Throw New Exception("The website reference you are attempting to edit does not exist in the database you are connected to.")
      End If

      ' Bindings are added first; the filter set after them is what picks the row they show.
      SetReference_WebSiteBindingSources()

      ' Without this filter the source would show the table's first row. The GUID comes from the
      ' found row, so it equals the argument.
      ReferenceWebSiteBindingSource.Filter = DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_GUIDColumn.ColumnName, _Reference_WebSiteDataRow.WebSite_GUID)
    Catch ex As Exception
      ExceptionHandling.LogExceptionInFormNew(ex, False)
    End Try
  End Sub

  Private Sub ReferenceWebsite_Builder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      ' For a solution named "Alpha" and a designer title "Website", the caption becomes "Alpha |
      ' Website".
      Text = My.Application.gbl_CurrentSolutionName & " | " & Text
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFormLoad(ex, False)
    End Try
  End Sub

  Private Sub SetReference_WebSiteBindingSources()
    Try
      ' DataMember names the table inside the data set that is assigned as DataSource on the next
      ' line.
      ReferenceWebSiteBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.TableName
      ReferenceWebSiteBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

      ' The last argument enables formatting, so null and date values convert to and from text in
      ' the boxes.
      txtAuthors.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_AuthorsColumn.ColumnName, True))
      txtSiteName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_NameColumn.ColumnName, True))
      txtOrganization.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_OrganizationColumn.ColumnName, True))
      txtShortName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_ShortNameColumn.ColumnName, True))
      txtURL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_URLColumn.ColumnName, True))
      txtDateViewed.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_DateViewedColumn.ColumnName, True))
      txtDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_DateColumn.ColumnName, True))
      txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReferenceWebSiteBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_NotesColumn.ColumnName, True))
    Catch ex As Exception
      ' If one Add throws, the boxes after it stay unbound, yet the constructor still goes on to
      ' set the filter.
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try
  End Sub
End Class
End Namespace
