Imports PELTALIN.ProtocolManager.PMForms.Reference

Namespace PMElements
''' <summary>
''' Shared dialog entry points for book references.
''' </summary>
Public Class ReferenceBook
  Inherits AbstractElement

#Region " Shared methods "

  ''' <summary>
  ''' Create a new reference book.
  ''' </summary>
  ''' <returns><see cref="System.Guid"/> containing the reference book GUID 
  ''' or <see cref="System.Guid.Empty"/> if user clicked "Cancel".</returns>
  ''' <remarks>
  ''' This function creates a new instance of ReferenceBook_Builder
  ''' and then displays this form window with ShowDialog().  Once the user 
  ''' clicks "Cancel" or "OK", ShowDialog() will return, and based on whether
  ''' user clicked "OK", "Cancel", or "X" (close window), a value will be returned.
  ''' If user clicks "OK", the <see cref="System.Guid"/> containing the BookGuid
  ''' would be returned.  If user clicks "Cancel", 
  ''' return <see cref="System.Guid.Empty"/>.
  ''' For all errors, log the error.
  ''' </remarks>
  Public Shared Function NewReferenceBook() As Guid
    ' The builder is created outside the Try, so an exception from its constructor reaches the
    ' caller instead of the logger below.
    Dim RefBook As ReferenceBook_Builder = New ReferenceBook_Builder()
    Try
      Select Case RefBook.ShowDialog()
        Case DialogResult.OK
          ' Any other dialog result, or an exception logged below, falls through and returns
          ' Guid.Empty.
          Return RefBook.Reference_Book_GUID()
        Case DialogResult.Cancel
          Return Guid.Empty
      End Select
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    Finally
      RefBook.Dispose()
    End Try
  End Function

  ''' <summary>
  ''' Edit an already existing reference book.
  ''' </summary>
  ''' <param name="Book_Guid">GUID of reference book to edit</param>
  ''' <returns>True if reference book information was changed, false if cancelled.</returns>
  ''' <remarks>
  ''' This function creates a new instance of ReferenceBook_Builder
  ''' and then displays this form window with ShowDialog().  Once the user 
  ''' clicks "Cancel" or "OK", ShowDialog() will return, and based on whether
  ''' user clicked "OK", "Cancel", or "X" (close window), a value will be returned.
  ''' If user clicked "OK", return true.  If user clicks "Cancel", 
  ''' return false.  For all errors, log the error.
  ''' </remarks>
  Public Shared Function EditReferenceBook(ByVal Book_Guid As Guid) As Boolean

    ' Make a component object
    Try
      ' Any other dialog result or a logged exception gives False.
      Using referenceBookBuilder As ReferenceBook_Builder = New ReferenceBook_Builder(Book_Guid)

      ' Display form
      Select Case referenceBookBuilder.ShowDialog()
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
  ''' Deletes a reference book and its related records.
  ''' </summary>
  ''' <param name="Book_Guid">Unique identifier of reference book item to be deleted.</param>
  ''' <returns>True if reference book was deleted, false if canceled or error
  ''' </returns>
  ''' <remarks>This method is merely a safety feature to make sure the
  ''' user wants to continue with the delete and to notify about any related
  ''' matching records that might also be deleted.</remarks>
  Public Shared Function DeleteReferenceBook(ByVal Book_Guid As Guid) As Boolean

    ' Add safety feature
    Dim sb As New System.Text.StringBuilder()

    ' Set up a try...catch to get any errors.
    Try
      ' An unknown GUID finds no row; return False without showing a prompt.
      Dim RefBookDataRow As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.Reference_BookRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.FindByBook_GUID(Book_Guid)

      If RefBookDataRow Is Nothing Then
        Return False
      End If

      ' The prompt names the book by its short name followed by its title; null or empty parts are
      ' skipped.
      If sb.Length = 0 And Not RefBookDataRow.IsBook_ShortNameNull Then
        If RefBookDataRow.Book_ShortName.Length > 0 Then
          sb.Append(RefBookDataRow.Book_ShortName)
        End If
      End If

      If Not RefBookDataRow.IsBook_TitleNull Then
        If RefBookDataRow.Book_Title.Length > 0 Then
          If sb.Length > 0 Then
            sb.Append(" - ")
          End If
          sb.Append(RefBookDataRow.Book_Title)
        End If
      End If

      ' When a name was found it is wrapped in quotes inside the question; with neither part
      ' present a generic question is used.
      If sb.Length > 0 Then
        sb.Insert(0, "Are you sure you would like to delete the book reference '")
        sb.Append("'?")
      Else
        sb.Append("Are you sure you would like to delete this book reference?")
      End If

      ' Check for related methods
      Using referenceBooksView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference, _
                                           Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.MM_Reference_GUIDColumn.ColumnName, Book_Guid), _
                                           "", _
                                           DataViewRowState.CurrentRows)

        ' The view filters MM_Method_Reference on this GUID with CurrentRows, so links already
        ' deleted in the dataset are not counted. Using disposes the view once it has been
        ' counted.
        If referenceBooksView.Count > 0 Then
          sb.AppendLine()
          sb.Append("This book reference is related to ")
          sb.Append(referenceBooksView.Count.ToString)

          If referenceBooksView.Count = 1 Then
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
                              "Delete Book Reference", _
                                  MessageBoxButtons.YesNo, _
                                  MessageBoxIcon.Question, _
                                  MessageBoxDefaultButton.Button2)
        ' Button2 is the default, so Enter answers No. The row is marked deleted before the data
        ' call, whose result is returned.
        Case DialogResult.Yes
          ReferenceBookMarkDeleted(Book_Guid)
          Return My.Application.CurrentProtocolManagerDataInstance.DeleteReference_Book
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
  Public Shared Sub ShowReferenceBookProperties(ByVal Book_Guid As Guid)
    Dim referenceBookProperties As ReferenceBook_Properties

    Try
      ' Create a new instance of the ReferenceBook_Properties class
      referenceBookProperties = New ReferenceBook_Properties(Book_Guid)

      ' Show a read-only interface
      referenceBookProperties.Show()
    Catch ex As Exception
      ErrorModule.ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
    End Try
  End Sub

End Class
End Namespace
