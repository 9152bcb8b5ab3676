' Shows one kind of reference (book, journal or website) in a grid, and lets the user create,
' edit, delete or view the properties of the selected row. Two menus start these actions: a main
' menu and a context menu shown on right-click. Both call the same handlers, which pass the
' selected row's GUID to the ReferenceBook, ReferenceJournal or ReferenceWebsite routines, chosen
' by ReferenceType. The host must set ReferenceType before calling SetBindingSource. The type
' picks the GUID column name used later and the table name used to format the grid. Grid mouse
' events and the context menu itself are raised to the host.
#Region " Option Statements "

Option Explicit On
Option Strict On
Option Infer Off

#End Region

#Region " Imports "

Imports PELTALIN.ProtocolManager.PMElements
Imports PELTALIN.ProtocolManager.PMUtils
Imports PELTALIN.ErrorModule

#End Region

Namespace PMControls.ReferenceControls
Partial Public Class ReferenceControl

#Region " Private Members "

    ''' <summary>
    ''' Name of the GUID column for the current reference type, filled in only by the ReferenceType
    ''' setter. The New, Delete and Properties handlers use it to read or find a row by its GUID. It
    ''' stays Nothing if the setter ran while no data instance was loaded.
    ''' </summary>
    Private _Reference_GUID_Column As String
    ''' <summary>
    ''' The list the grid is bound to, given by SetBindingSource. The right-click and create/edit
    ''' handlers move its Position to select a row, so SetBindingSource must run before those
    ''' handlers. Otherwise the access fails and is only logged.
    ''' </summary>
    Private _ReferenceBindingSource As BindingSource
    ''' <summary>
    ''' Until ReferenceType is assigned, this holds the enum's zero value, book.
    ''' </summary>
    Private _ReferenceType As ReferenceTypes

#End Region

#Region " Public Enumerations "

    ''' <summary> Identifies the type of reference. </summary>
    Public Enum ReferenceTypes
        ''' <summary>
        ''' With no explicit value, book is 0. website is set to 2, and journal follows as 3, so no
        ''' member has the value 1.
        ''' </summary>
        book
        website = 2
        journal
    End Enum

#End Region

#Region " Events "


    ''' <summary>
    ''' Raised on every mouse-down in the grid after any right-click handling, whatever the button.
    ''' </summary>
    Public Event dtgReferences_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Event dtgReferences_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs)
    ''' <summary>
    ''' Raised once on Load, with the context menu as sender, so the host can get the menu instance.
    ''' </summary>
    Public Event dtgReferences_RightClickMenu(ByVal sender As Object)

#End Region

#Region " Private Methods "

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Book reference grid double clicked.
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub dtgReference_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dtgReference.MouseDoubleClick

        ' Only passes the double-click on; this control opens nothing itself.
        RaiseEvent dtgReferences_MouseDoubleClick(sender, e)

    End Sub


    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Book reference grid mouse down
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub dtgReferencesBooks_MouseDown(ByVal sender As Object, _
                                             ByVal e As System.Windows.Forms.MouseEventArgs) _
                                             Handles dtgReference.MouseDown
        Try
            ' Only the right button selects a row and opens the menu; other buttons go straight to
            ' the event raised below.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Dim hti As System.Windows.Forms.DataGridView.HitTestInfo
                hti = dtgReference.HitTest(e.X, e.Y)
                ' HitTest returns -1 as the row index for column headers and empty grid space, so
                ' no row is selected and no menu appears there.
                If hti.RowIndex >= 0 Then
                    ' Moves the bound list's current item to the clicked row. The Edit, Delete and
                    ' Properties handlers then act on that row through SelectedRows.
                    _ReferenceBindingSource.Position = hti.RowIndex
                    dtgReference.Refresh()
                    ' Refresh and DoEvents run before Show so the new selection is painted before
                    ' the menu opens on top of the grid.
                    Application.DoEvents()
                    ' The point is in grid coordinates, because Show is given dtgReference as the
                    ' control those coordinates belong to.
                    ctmReferences.Show(dtgReference, New Drawing.Point(e.X, e.Y))
                End If
            End If
            RaiseEvent dtgReferences_MouseDown(sender, e)

        Catch ex As Exception

            ExceptionHandling.LogExceptionInHandler(ex, False)

        End Try
    End Sub


    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Book reference Add New button CLicked
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub mnbBookReferenceNew_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbReferenceNew.Activate
        ' Starts as Guid.Empty and stays that way if the type matches no case.
        Dim ID As System.Guid

        Try
            ' Each creator returns the new record's GUID. The check below treats Guid.Empty as
            ' "nothing created".
            Select Case _ReferenceType
                Case ReferenceTypes.book
                    ID = ReferenceBook.NewReferenceBook
                Case ReferenceTypes.journal
                    ID = ReferenceJournal.NewReferenceJournal
                Case ReferenceTypes.website
                    ID = ReferenceWebsite.NewReferenceWebsite
            End Select
            If Not ID.Equals(Guid.Empty) Then
                ' Finds the new row by GUID in the bound list and makes it current, so the grid
                ' shows the record just created.
                _ReferenceBindingSource.Position = _ReferenceBindingSource.Find(_Reference_GUID_Column, ID)
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Book reference EDIT CLicked
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub mnbBookReferenceEdit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbReferenceEdit.Activate
        Dim drvSelected As DataRowView
        Dim ID As Guid
        Dim EditSuccess As Boolean

        Try
            ' Does nothing when no row is selected. Only the first selected row is used.
            If dtgReference.SelectedRows.Count > 0 Then
                drvSelected = DirectCast(dtgReference.SelectedRows(0).DataBoundItem, DataRowView)
                Select Case _ReferenceType
                    Case ReferenceTypes.book
                        ' This handler builds the GUID column name from the typed dataset for each
                        ' case. It does not use _Reference_GUID_Column, so it still works if that
                        ' field was never set.
                        ID = DirectCast(drvSelected(My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_GUIDColumn.ColumnName), Guid)
                        EditSuccess = ReferenceBook.EditReferenceBook(ID)
                    Case ReferenceTypes.journal
                        ID = DirectCast(drvSelected(My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_GUIDColumn.ColumnName), Guid)
                        EditSuccess = ReferenceJournal.EditReferenceJournal(ID)
                    Case ReferenceTypes.website
                        ID = DirectCast(drvSelected(My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_GUIDColumn.ColumnName), Guid)
                        EditSuccess = ReferenceWebsite.EditReferenceWebsite(ID)
                End Select
                ' The position is restored only when the edit routine reports success. The row is
                ' found again by GUID, not by index, so it is reselected even if the list order
                ' changed.
                If EditSuccess Then
                    _ReferenceBindingSource.Position = _ReferenceBindingSource.Find(_Reference_GUID_Column, ID)
                End If
            End If

        Catch ex As Exception

            ExceptionHandling.LogExceptionInHandler(ex, False)

        End Try

    End Sub

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Book reference DELETE CLicked
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub mnbBookReferenceDelete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbReferenceDelete.Activate
        Dim drvSelected As DataRowView
        Dim ID As Guid

        Try
            If dtgReference.SelectedRows.Count > 0 Then
                drvSelected = DirectCast(dtgReference.SelectedRows(0).DataBoundItem, DataRowView)
                ' Reads the GUID through _Reference_GUID_Column, so ReferenceType must have been
                ' set while a data instance existed.
                ID = DirectCast(drvSelected(_Reference_GUID_Column), Guid)
                ' Nothing is reselected after a delete. The bound list decides which row becomes
                ' current.
                Select Case _ReferenceType
                    Case ReferenceTypes.book
                        ReferenceBook.DeleteReferenceBook(ID)
                    Case ReferenceTypes.journal
                        ReferenceJournal.DeleteReferenceJournal(ID)
                    Case ReferenceTypes.website
                        ReferenceWebsite.DeleteReferenceWebsite(ID)
                End Select
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Book reference PROPERTIES CLicked
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub mnbBookReferenceProperties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbReferenceProperties.Activate
        Dim drvSelected As DataRowView
        Dim ID As Guid

        Try
            If dtgReference.SelectedRows.Count > 0 Then
                drvSelected = DirectCast(dtgReference.SelectedRows(0).DataBoundItem, DataRowView)
                ' Same GUID lookup as Delete. Only a properties view is opened, and the grid
                ' position is not changed.
                ID = DirectCast(drvSelected(_Reference_GUID_Column), Guid)
                Select Case _ReferenceType
                    Case ReferenceTypes.book
                        ReferenceBook.ShowReferenceBookProperties(ID)
                    Case ReferenceTypes.journal
                        ReferenceJournal.ShowReferenceJournalProperties(ID)
                    Case ReferenceTypes.website
                        ReferenceWebsite.ShowReferenceWebsiteProperties(ID)
                End Select
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Book Reference context menu NEW item clicked.
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub cmbBookReferenceNew_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbReferenceNew.Activate

        Try
            ' The context-menu items call the main-menu handlers, so both menus behave the same.
            ' Each main handler logs its own exceptions, so this outer Try only catches what
            ' escapes them.
            mnbBookReferenceNew_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Book Reference context menu EDIT item clicked.
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub cmbBookReferenceEdit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbReferenceEdit.Activate

        Try
            mnbBookReferenceEdit_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Book Reference context menu DELETE item clicked.
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub cmbBookReferenceDelete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbReferenceDelete.Activate

        Try
            mnbBookReferenceDelete_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Book Reference context menu Properties item clicked.
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub cmbBookReferenceProperties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbReferenceProperties.Activate

        Try
            mnbBookReferenceProperties_Activate(sender, e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

#End Region

#Region " Public Sub "

    ''' <summary>
    ''' The list is stored and bound, then the grid is formatted for the table of the current
    ''' ReferenceType. ByRef is not needed here, because the argument is never reassigned.
    ''' </summary>
    Public Sub SetBindingSource(ByRef BindingSource As BindingSource)

        Try

            _ReferenceBindingSource = BindingSource
            dtgReference.DataSource = BindingSource

            ' If ReferenceType is set after this call, the grid keeps the format of the earlier
            ' type. It is not formatted again.
            Select Case _ReferenceType
                Case ReferenceTypes.book
                    DataGridView_Helpers.FormatGrid(dtgReference, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.TableName)
                Case ReferenceTypes.journal
                    DataGridView_Helpers.FormatGrid(dtgReference, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.TableName)
                Case ReferenceTypes.website
                    DataGridView_Helpers.FormatGrid(dtgReference, My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.TableName)
            End Select

        Catch ex As Exception

            ' Errors here are logged through the function-level logger, not the handler logger the
            ' event handlers use.
            ExceptionHandling.LogExceptionInFunction(ex, False)

        End Try
    End Sub

#End Region

#Region " Public Properties "

    ''' <summary> Indicates the type of reference this control represents. </summary>
    ''' <remarks> Set when a reference type (book, website, journal) is added to a reference type source tab page. </remarks>
    Public Property ReferenceType() As ReferenceTypes
        Get
            Return _ReferenceType
        End Get
        Set(ByVal value As ReferenceTypes)

            ' The type is stored before the data-instance check, so the getter returns the new
            ' value even when no data instance exists.
            _ReferenceType = value
            ' With no data instance loaded, _Reference_GUID_Column keeps its previous value. That
            ' may be Nothing, or the column of an earlier type.
            If Not My.Application.CurrentProtocolManagerDataInstance Is Nothing Then

                ' Example: setting journal stores Journal_GUIDColumn's name. The Delete and
                ' Properties handlers then read that column from the selected row.
                Select Case _ReferenceType
                    Case ReferenceTypes.book
                        _Reference_GUID_Column = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_GUIDColumn.ColumnName
                    Case ReferenceTypes.journal
                        _Reference_GUID_Column = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_GUIDColumn.ColumnName
                    Case ReferenceTypes.website
                        _Reference_GUID_Column = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_GUIDColumn.ColumnName
                End Select
            End If
        End Set
    End Property

#End Region

#Region " Event handlers "


    ''' -------------------------------------------------------------------------------
    ''' <summary>
    '''   Control Load event
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Sub ReferenceControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
                                      Handles Me.Load

        Try
            ' Runs on Load, so a handler must be attached before the control loads. A handler
            ' attached later never receives the menu.
            RaiseEvent dtgReferences_RightClickMenu(ctmReferences)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormLoad(ex, False)
        End Try

    End Sub

#End Region

End Class
End Namespace
