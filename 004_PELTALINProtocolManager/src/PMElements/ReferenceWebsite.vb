Imports PELTALIN.ProtocolManager.PMForms.Reference

Namespace PMElements
''' <summary>
''' Shared dialog entry points for website references.
''' </summary>
Public Class ReferenceWebsite
  Inherits AbstractElement

#Region " Shared methods "
  ''' <summary>
  ''' Create a new website reference.
  ''' </summary>
  ''' <returns><see cref="System.Guid"/> containing the website reference GUID 
  ''' or <see cref="System.Guid.Empty"/> if user clicked "Cancel".</returns>
  ''' <remarks>
  ''' This function creates a new instance of ReferenceWebsite_Builder
  ''' and then displays this form window with ShowDialog().  Once the user 
  ''' clicks "Cancel" or "OK", ShowDialog() will return, and based on whether
  ''' user clicked "OK", "Cancel", or "X" (close window), a value will be returned.
  ''' If user clicks "OK", the <see cref="System.Guid"/> containing the WebsiteGuid
  ''' would be returned.  If user clicks "Cancel", 
  ''' return <see cref="System.Guid.Empty"/>.
  ''' For all errors, log the error.
  ''' </remarks>
  Public Shared Function NewReferenceWebsite() As Guid
    ' The builder is created outside the Try, so an exception from its constructor reaches the
    ' caller instead of the logger below.
    Dim RefWebsite As ReferenceWebsite_Builder = New ReferenceWebsite_Builder()
    Try
      Select Case RefWebsite.ShowDialog()
        Case DialogResult.OK
          ' Any other dialog result, or an exception logged below, falls through and returns
          ' Guid.Empty.
          Return RefWebsite.Reference_WebSite_GUID()
        Case DialogResult.Cancel
          Return Guid.Empty
      End Select
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    Finally
      RefWebsite.Dispose()
    End Try
  End Function

  ''' <summary>
  ''' Edit an already existing website reference.
  ''' </summary>
  ''' <param name="Website_Guid">GUID of website reference to edit</param>
  ''' <returns>True if website reference information was changed, false if cancelled.</returns>
  ''' <remarks>
  ''' This function creates a new instance of ReferenceWebsite_Builder
  ''' and then displays this form window with ShowDialog().  Once the user 
  ''' clicks "Cancel" or "OK", ShowDialog() will return, and based on whether
  ''' user clicked "OK", "Cancel", or "X" (close window), a value will be returned.
  ''' If user clicked "OK", return true.  If user clicks "Cancel", 
  ''' return false.  For all errors, log the error.
  ''' </remarks>
  Public Shared Function EditReferenceWebsite(ByVal Website_Guid As Guid) As Boolean

    ' Make a component object
    Try
      ' Any other dialog result or a logged exception gives False.
      Using referenceWebsiteBuilder As ReferenceWebsite_Builder = New ReferenceWebsite_Builder(Website_Guid)

      ' Display form
      Select Case referenceWebsiteBuilder.ShowDialog()
        Case DialogResult.OK
          Return True
        Case DialogResult.Cancel
          Return False
      End Select
      End Using
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    End Try

  End Function

  ''' <summary>
  ''' Deletes a website reference and its related records.
  ''' </summary>
  ''' <param name="Website_Guid">Unique identifier of website reference item to be deleted.</param>
  ''' <returns>True if website reference was deleted, false if canceled or error
  ''' </returns>
  ''' <remarks>This method is merely a safety feature to make sure the
  ''' user wants to continue with the delete and to notify about any related
  ''' matching records that might also be deleted.</remarks>
  Public Shared Function DeleteReferenceWebsite(ByVal Website_Guid As Guid) As Boolean

    ' Add safety feature
    Dim sb As New System.Text.StringBuilder()

    ' Set up a try...catch to get any errors.
    Try
      ' An unknown GUID finds no row; return False without showing a prompt.
      Dim RefWebsiteDataRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.Reference_WebSiteRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.FindByWebSite_GUID(Website_Guid)

      If RefWebsiteDataRow Is Nothing Then
        Return False
      End If

      ' The prompt names the website by its short name followed by its name; null or empty parts
      ' are skipped.
      If sb.Length = 0 And Not RefWebsiteDataRow.IsWebSite_ShortNameNull Then
        If RefWebsiteDataRow.WebSite_ShortName.Length > 0 Then
          sb.Append(RefWebsiteDataRow.WebSite_ShortName)
        End If
      End If

      If Not RefWebsiteDataRow.IsWebSite_NameNull Then
        If RefWebsiteDataRow.WebSite_Name.Length > 0 Then
          If sb.Length > 0 Then
            sb.Append(" - ")
          End If
          sb.Append(RefWebsiteDataRow.WebSite_Name)
        End If
      End If

      ' When a name was found it is quoted inside the question; otherwise a generic question is
      ' used.
      If sb.Length > 0 Then
        sb.Insert(0, "Are you sure you would like to delete the Website reference '")
        sb.Append("'?")
      Else
        sb.Append("Are you sure you would like to delete this Website reference?")
      End If

      ' Check for related methods
      Using referenceWebsitesView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference, _
                                           Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.MM_Reference_GUIDColumn.ColumnName, Website_Guid), _
                                           "", _
                                           DataViewRowState.CurrentRows)

        ' Only current rows of MM_Method_Reference matching this GUID are counted, so links
        ' already deleted in the dataset are left out of the warning.
        If referenceWebsitesView.Count > 0 Then
          sb.AppendLine()
          sb.Append("This Website reference is related to ")
          sb.Append(referenceWebsitesView.Count.ToString)

          ' Singular or plural wording depends on whether exactly one method is linked.
          If referenceWebsitesView.Count = 1 Then
            sb.AppendLine(" method in the database.")
            sb.Append("This relationship will be deleted as well.")
          Else
            sb.AppendLine(" methods in the database.")
            sb.Append("These relationships will be deleted as well.")
          End If
        End If
      End Using

      ' Give the user a chance to cancel the deletion
      Select Case MessageBox.Show(sb.ToString(), _
                              "Delete Website Reference", _
                                  MessageBoxButtons.YesNo, _
                                  MessageBoxIcon.Question, _
                                  MessageBoxDefaultButton.Button2)
        ' Button2 is the default, so Enter answers No. The website is marked deleted before the
        ' update call, and that call's result is returned.
        Case DialogResult.Yes
          ReferenceWebsiteMarkDeleted(Website_Guid)
          Return My.Application.CurrentProtocolManagerDataInstance.UpdateReference_WebSite
        Case DialogResult.No
          Return False
      End Select
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
    End Try

  End Function

#End Region

  ''' <summary>
  ''' Modeless: returns at once while the read-only window stays open.
  ''' </summary>
  Public Shared Sub ShowReferenceWebsiteProperties(ByVal Website_Guid As Guid)
    Dim referenceWebsiteProperties As ReferenceWebsite_Properties

    Try
      ' Create a new instance of the ReferenceWebsite_Properties class
      referenceWebsiteProperties = New ReferenceWebsite_Properties(Website_Guid)

      ' Show a read-only interface
      referenceWebsiteProperties.Show()
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    End Try
  End Sub

End Class
End Namespace
