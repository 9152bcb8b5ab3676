Imports PELTALIN.ProtocolManager.PMForms.Reference

Namespace PMElements
''' <summary>
''' Shared dialog entry points for journal references.
''' </summary>
Public Class ReferenceJournal
  Inherits AbstractElement

#Region " Shared methods "
  ''' <summary>
  ''' Create a new journal reference.
  ''' </summary>
  ''' <returns><see cref="System.Guid"/> containing the journal reference GUID 
  ''' or <see cref="System.Guid.Empty"/> if user clicked "Cancel".</returns>
  ''' <remarks>
  ''' This function creates a new instance of ReferenceJournal_Builder
  ''' and then displays this form window with ShowDialog().  Once the user 
  ''' clicks "Cancel" or "OK", ShowDialog() will return, and based on whether
  ''' user clicked "OK", "Cancel", or "X" (close window), a value will be returned.
  ''' If user clicks "OK", the <see cref="System.Guid"/> containing the JournalGuid
  ''' would be returned.  If user clicks "Cancel", 
  ''' return <see cref="System.Guid.Empty"/>.
  ''' For all errors, log the error.
  ''' </remarks>
  Public Shared Function NewReferenceJournal() As Guid
    ' The builder is created outside the Try, so an exception from its constructor reaches the
    ' caller instead of the logger below.
    Dim RefJournal As ReferenceJournal_Builder = New ReferenceJournal_Builder()
    Try
      Select Case RefJournal.ShowDialog()
        Case DialogResult.OK
          ' Any other dialog result, or an exception logged below, falls through and returns
          ' Guid.Empty.
          Return RefJournal.Reference_Journal_GUID()
        Case DialogResult.Cancel
          Return Guid.Empty
      End Select
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    Finally
      RefJournal.Dispose()
    End Try
  End Function

  ''' <summary>
  ''' Edit an already existing journal reference.
  ''' </summary>
  ''' <param name="Journal_Guid">GUID of journal reference to edit</param>
  ''' <returns>True if journal reference information was changed, false if cancelled.</returns>
  ''' <remarks>
  ''' This function creates a new instance of ReferenceJournal_Builder
  ''' and then displays this form window with ShowDialog().  Once the user 
  ''' clicks "Cancel" or "OK", ShowDialog() will return, and based on whether
  ''' user clicked "OK", "Cancel", or "X" (close window), a value will be returned.
  ''' If user clicked "OK", return true.  If user clicks "Cancel", 
  ''' return false.  For all errors, log the error.
  ''' </remarks>
  Public Shared Function EditReferenceJournal(ByVal Journal_Guid As Guid) As Boolean

    ' Make a component object
    Try
      ' Any other dialog result or a logged exception gives False.
      Using referenceJournalBuilder As ReferenceJournal_Builder = New ReferenceJournal_Builder(Journal_Guid)

      ' Display form
      Select Case referenceJournalBuilder.ShowDialog()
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
  ''' Deletes a journal reference and its related records.
  ''' </summary>
  ''' <param name="Journal_Guid">Unique identifier of journal reference item to be deleted.</param>
  ''' <returns>True if journal reference was deleted, false if canceled or error
  ''' </returns>
  ''' <remarks>This method is merely a safety feature to make sure the
  ''' user wants to continue with the delete and to notify about any related
  ''' matching records that might also be deleted.</remarks>
  Public Shared Function DeleteReferenceJournal(ByVal Journal_Guid As Guid) As Boolean

    ' Add safety feature
    Dim sb As New System.Text.StringBuilder()

    ' Set up a try...catch to get any errors.
    Try
      ' An unknown GUID finds no row; return False without showing a prompt.
      Dim RefJournalDataRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.Reference_JournalRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.FindByJournal_GUID(Journal_Guid)

      If RefJournalDataRow Is Nothing Then
        Return False
      End If

      ' The prompt names the journal by its short name followed by the article title; null or
      ' empty parts are skipped.
      If sb.Length = 0 And Not RefJournalDataRow.IsJournal_ShortNameNull Then
        If RefJournalDataRow.Journal_ShortName.Length > 0 Then
          sb.Append(RefJournalDataRow.Journal_ShortName)
        End If
      End If

      If Not RefJournalDataRow.IsJournal_ArticleTitleNull Then
        If RefJournalDataRow.Journal_ArticleTitle.Length > 0 Then
          If sb.Length > 0 Then
            sb.Append(" - ")
          End If
          sb.Append(RefJournalDataRow.Journal_ArticleTitle)
        End If
      End If

      ' When a name was found it is quoted inside the question; otherwise a generic question is
      ' used.
      If sb.Length > 0 Then
        sb.Insert(0, "Are you sure you would like to delete the Journal reference '")
        sb.Append("'?")
      Else
        sb.Append("Are you sure you would like to delete this Journal reference?")
      End If

      ' Check for related methods
      Using referenceJournalsView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference, _
                                           Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.MM_Reference_GUIDColumn.ColumnName, Journal_Guid), _
                                           "", _
                                           DataViewRowState.CurrentRows)

        ' Only current rows of MM_Method_Reference matching this GUID are counted, so links
        ' already deleted in the dataset do not appear in the warning.
        If referenceJournalsView.Count > 0 Then
          sb.AppendLine()
          sb.Append("This Journal reference is related to ")
          sb.Append(referenceJournalsView.Count.ToString)

          ' Singular or plural wording depends on whether exactly one method is linked.
          If referenceJournalsView.Count = 1 Then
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
                              "Delete Journal Reference", _
                                  MessageBoxButtons.YesNo, _
                                  MessageBoxIcon.Question, _
                                  MessageBoxDefaultButton.Button2)
        ' Button2 is the default, so Enter answers No. The journal is marked deleted before the
        ' update call, and that call's result is returned.
        Case DialogResult.Yes
          ReferenceJournalMarkDeleted(Journal_Guid)
          Return My.Application.CurrentProtocolManagerDataInstance.UpdateReference_Journal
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
  Public Shared Sub ShowReferenceJournalProperties(ByVal Journal_Guid As Guid)
    Dim referenceJournalProperties As ReferenceJournal_Properties

    Try
      ' Create a new instance of the ReferenceJournal_Properties class
      referenceJournalProperties = New ReferenceJournal_Properties(Journal_Guid)

      ' Show a read-only interface
      referenceJournalProperties.Show()
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    End Try
  End Sub

End Class
End Namespace
