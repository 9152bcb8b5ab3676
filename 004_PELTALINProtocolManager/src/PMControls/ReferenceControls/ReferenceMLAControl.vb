' Shows one bibliographic reference (a book, journal article or web site row from the shared
' protocol data set) as MLA-style formatted rich text, and lets the user toggle it as selected by
' clicking. The constructor looks up the GUID in the book, journal and then web site tables, keeps
' the row it finds, and renders it through FormatReference. FormatReference checks the row's table
' name and calls the matching overload, which writes pieces of text through a RichTextboxHelper.
' Mouse events on the inner rich text box and label are passed on to the control itself, so a
' parent sees one surface. Selection is not stored in a field: it is read from ForeColor, and the
' Selected setter changes the colors and raises SelectedChanged.
Imports PELTALIN.ErrorModule
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.Utilities

Namespace PMControls.ReferenceControls
Public Class ReferenceMLAControl
    ''' <summary>
    ''' Raised only from the Selected setter, and only when the colors actually switch in either
    ''' direction, so assigning the current state again raises nothing.
    ''' </summary>
    Public Event SelectedChanged(ByVal sender As Object, ByVal e As EventArgs)

    Private _RichTextboxHelper As RichTextboxHelper
    Private _ReferenceDataRow As DataRow
    ''' <summary>
    ''' Backing value for PrimaryReference, whose setter also shows or hides lblPrimary.
    ''' </summary>
    Private _PrimaryReference As Boolean = False
    ''' <summary>
    ''' When False, neither clicks nor Selected = True can highlight the control, but Selected =
    ''' False can still clear a highlight.
    ''' </summary>
    Private _Selectable As Boolean = True

    Public Sub New(ByVal Reference_GUID As Guid, ByVal Selectable As Boolean)

        InitializeComponent()
        ' Any failure, including a missing reference, is logged here instead of escaping, so the
        ' control is still created. Because _Selectable is assigned after FormatReference, a
        ' failure leaves it at its default True whatever Selectable was passed.
        Try
            _RichTextboxHelper = New RichTextboxHelper(rtbMLADisplay)
            ' The tables are searched in a fixed order (book, journal, web site) and the first
            ' match wins, so a GUID found in more than one table resolves to the book.
            _ReferenceDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.FindByBook_GUID(Reference_GUID)
            If _ReferenceDataRow Is Nothing Then
                _ReferenceDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.FindByJournal_GUID(Reference_GUID)
                If _ReferenceDataRow Is Nothing Then
                    _ReferenceDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.FindByWebSite_GUID(Reference_GUID)
                    If _ReferenceDataRow Is Nothing Then
                        ' Caught by the handler below, which logs it, leaving _ReferenceDataRow as
                        ' Nothing.
                        Throw New Exception("The Reference requested does not exist.")
                    End If
                End If
            End If
            ' Must run after _RichTextboxHelper is created, because every FormatReference overload
            ' writes through it.
            FormatReference()
            _Selectable = Selectable
            ' Replaces the rich text box's I-beam cursor with an arrow.
            rtbMLADisplay.Cursor = Cursors.Arrow

        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub


    ''' <summary>
    ''' Moves focus to the parent, away from the inner text box, and then raises this control's own
    ''' Click. That Click is handled by ReferenceMLAControl_Click, so a click on the text or on the
    ''' label toggles selection. If Parent is Nothing, the exception is logged.
    ''' </summary>
    Private Sub rtbMLADisplay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtbMLADisplay.Click, lblPrimary.Click
        Try
            Me.Parent.Select()
            Me.OnClick(e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Toggles selection. Selectable and selected becomes deselected, selectable and not selected
    ''' becomes selected, and a control that is not selectable stays as it is. And is not
    ''' short-circuiting, so the Selected getter is evaluated even when _Selectable is False.
    ''' </summary>
    Private Sub ReferenceMLAControl_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Click
        Try
            If _Selectable And Selected Then
                Selected = False
            Else
                If _Selectable Then
                    Selected = True
                End If
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Collapses any selection back to position 0 so no text can be highlighted. Setting
    ''' SelectionStart fires this event again, but by then both values are 0, so the check fails and
    ''' the handler does not loop.
    ''' </summary>
    Private Sub rtbMLADisplay_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rtbMLADisplay.SelectionChanged
        Try
            If rtbMLADisplay.SelectionStart <> 0 Or rtbMLADisplay.SelectionLength <> 0 Then
                rtbMLADisplay.SelectionStart = 0
                rtbMLADisplay.SelectionLength = 0
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Like the mouse handlers below, this re-raises the event from the control so subscribers to
    ''' the control's own events get it, whichever child was clicked.
    ''' </summary>
    Private Sub rtbMLADisplay_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPrimary.DoubleClick, rtbMLADisplay.DoubleClick
        Try
            Me.OnDoubleClick(e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub rtbMLADisplay_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPrimary.MouseClick, rtbMLADisplay.MouseClick
        Try
            Me.OnMouseClick(e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub rtbMLADisplay_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPrimary.MouseUp, rtbMLADisplay.MouseUp
        Try
            Me.OnMouseUp(e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
    Private Sub rtbMLADisplay_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPrimary.MouseDown, rtbMLADisplay.MouseDown
        Try
            OnMouseDown(e)
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the text from the row's current values, so edits to the row show up. MyBase.Refresh
    ''' is not called.
    ''' </summary>
    Public Overrides Sub Refresh()
        Try
            FormatReference()
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the GUID column that belongs to the row's table. If the table name matches none of the
    ''' three cases, or an error is logged, the empty Guid from the declaration is returned.
    ''' </summary>
    Public Function Reference_GUID() As Guid
        Dim returnGUID As New Guid
        Try
            Select Case _ReferenceDataRow.Table.TableName
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.TableName
                    returnGUID = CType(_ReferenceDataRow, PMDataSet.Reference_BookRow).Book_GUID
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.TableName
                    returnGUID = CType(_ReferenceDataRow, PMDataSet.Reference_JournalRow).Journal_GUID
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.TableName
                    returnGUID = CType(_ReferenceDataRow, PMDataSet.Reference_WebSiteRow).WebSite_GUID
            End Select
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        Return returnGUID
    End Function
    ''' <summary>
    ''' Clears the box first so repeated calls from Refresh replace the text instead of appending to
    ''' it.
    ''' </summary>
    Private Sub FormatReference()
        Try
            rtbMLADisplay.Clear()
            Select Case _ReferenceDataRow.Table.TableName
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.TableName
                    FormatReference(CType(_ReferenceDataRow, PMDataSet.Reference_BookRow))
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.TableName
                    FormatReference(CType(_ReferenceDataRow, PMDataSet.Reference_JournalRow))
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.TableName
                    FormatReference(CType(_ReferenceDataRow, PMDataSet.Reference_WebSiteRow))
            End Select
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Builds "Authors. Title. Edition. Location: Publisher, Year." and skips each null part along
    ''' with its punctuation. For example, authors "Smith, J", title "Cells", location "Boston",
    ''' publisher "Pub" and year 2001 give "Smith, J. Cells. Boston: Pub, 2001." The short name
    ''' comes first and is the only part passed True as the first flag and 1 as the last argument.
    ''' The title is the only part passed True as the second flag.
    ''' </summary>
    Private Sub FormatReference(ByVal ReferenceRow As PMDataSet.Reference_BookRow)
        Try
            With _RichTextboxHelper
                If Not ReferenceRow.IsBook_ShortNameNull Then
                    .Append(ReferenceRow.Book_ShortName, "Courier New", 8, True, False, False, False, 1)
                End If
                If Not ReferenceRow.IsBook_AuthorsNull Then
                    .Append(ReferenceRow.Book_Authors & ". ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsBook_TitleNull Then
                    .Append(ReferenceRow.Book_Title, "Courier New", 8, False, True, False, False, 0)
                    .Append(". ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsBook_EditionNull Then
                    .Append(ReferenceRow.Book_Edition & ". ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsBook_PublisherLocationNull Then
                    .Append(ReferenceRow.Book_PublisherLocation & ": ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsBook_PublisherNameNull Then
                    .Append(ReferenceRow.Book_PublisherName, "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsBook_PublicationYearNull Then
                    .Append(", " & ReferenceRow.Book_PublicationYear.ToString, "Courier New", 8, False, False, False, False, 0)
                End If
                ' The closing period is always written, so a row whose optional fields are all
                ' null shows only ".".
                .Append(".", "Courier New", 8, False, False, False, False, 0)
                ' Notes go on a new line after the citation's closing period.
                If Not ReferenceRow.IsBook_NotesNull Then
                    .Append(vbCrLf & "Notes: " & ReferenceRow.Book_Notes, "Courier New", 8, False, False, False, False, 0)
                End If
            End With
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Builds Authors. "Article." Journal Volume (Date): Pages. and skips each null part. For
    ''' example, "Doe, A", "X", "J", "4", "2001" and "10-12" give Doe, A. "X." J 4  (2001): 10-12.
    ''' The volume's trailing space and the date's leading space together leave two spaces before
    ''' the parenthesis.
    ''' </summary>
    Public Sub FormatReference(ByVal ReferenceRow As PMDataSet.Reference_JournalRow)
        Try
            With _RichTextboxHelper
                If Not ReferenceRow.IsJournal_ShortNameNull Then
                    .Append(ReferenceRow.Journal_ShortName, "Courier New", 8, True, False, False, False, 1)
                End If
                If Not ReferenceRow.IsJournal_AuthorsNull Then
                    .Append(ReferenceRow.Journal_Authors & ". ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsJournal_ArticleTitleNull Then
                    ' Chr(34) opens the quote, and the literal "."" " produces a period, a closing
                    ' double quote and a space, so the period sits inside the quotes.
                    .Append(Chr(34) & ReferenceRow.Journal_ArticleTitle & "."" ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsJournal_TitleNull Then
                    ' The journal title is the part passed True as the second flag, in the same
                    ' position that the book and web site overloads use for their title and
                    ' organization.
                    .Append(ReferenceRow.Journal_Title, "Courier New", 8, False, True, False, False, 0)
                    .Append(" ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsJournal_VolumeNumberNull Then
                    .Append(ReferenceRow.Journal_VolumeNumber & " ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsJournal_PublicationDateNull Then
                    .Append(" (" & ReferenceRow.Journal_PublicationDate & "): ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsJournal_PagesNull Then
                    .Append(ReferenceRow.Journal_Pages, "Courier New", 8, False, False, False, False, 0)
                End If
                .Append(".", "Courier New", 8, False, False, False, False, 0)
                If Not ReferenceRow.IsJournal_NotesNull Then
                    .Append(vbCrLf & "Notes: " & ReferenceRow.Journal_Notes, "Courier New", 8, False, False, False, False, 0)
                End If
            End With
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Builds Authors. "Name." Organization. Date.  DateViewed &lt;URL&gt;. with the same skipping
    ''' of null parts. The date's trailing space and the viewed date's leading space give two spaces
    ''' between them, and the URL is wrapped in angle brackets.
    ''' </summary>
    Public Sub FormatReference(ByVal ReferenceRow As PMDataSet.Reference_WebSiteRow)
        Try
            With _RichTextboxHelper
                If Not ReferenceRow.IsWebSite_ShortNameNull Then
                    .Append(ReferenceRow.WebSite_ShortName, "Courier New", 8, True, False, False, False, 1)
                End If
                If Not ReferenceRow.IsWebSite_AuthorsNull Then
                    .Append(ReferenceRow.WebSite_Authors & ". ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsWebSite_NameNull Then
                    .Append(Chr(34) & ReferenceRow.WebSite_Name & "."" ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsWebSite_OrganizationNull Then
                    .Append(ReferenceRow.WebSite_Organization, "Courier New", 8, False, True, False, False, 0)
                    .Append(". ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsWebSite_DateNull Then
                    .Append(ReferenceRow.WebSite_Date & ". ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsWebSite_DateViewedNull Then
                    .Append(" " & ReferenceRow.WebSite_DateViewed & " ", "Courier New", 8, False, False, False, False, 0)
                End If
                If Not ReferenceRow.IsWebSite_URLNull Then
                    .Append("<" & ReferenceRow.WebSite_URL & ">", "Courier New", 8, False, False, False, False, 0)
                End If
                .Append(".", "Courier New", 8, False, False, False, False, 0)
                ' As in the other overloads, notes follow the closing period on their own line.
                If Not ReferenceRow.IsWebSite_NotesNull Then
                    .Append(vbCrLf & "Notes: " & ReferenceRow.WebSite_Notes, "Courier New", 8, False, False, False, False, 0)
                End If
            End With
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only the setter has a visible effect: it shows or hides lblPrimary to match the value.
    ''' </summary>
    Public Property PrimaryReference() As Boolean
        Get
            Try
                Return _PrimaryReference
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Try
                _PrimaryReference = value
                lblPrimary.Visible = value
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Reads the state from ForeColor: the control counts as selected exactly when its ForeColor
    ''' equals SystemColors.HighlightText, so any other code setting that color also makes it read
    ''' as selected.
    ''' </summary>
    Public Property Selected() As Boolean
        Get
            Try
                If Me.ForeColor = SystemColors.HighlightText Then
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Try
                ' Highlights only when the control is selectable and not already highlighted. Both
                ' the control and the text box get the highlight colors, including the text box's
                ' selection colors.
                If value And Me.ForeColor <> SystemColors.HighlightText And _Selectable Then
                    Me.ForeColor = SystemColors.HighlightText
                    rtbMLADisplay.ForeColor = Me.ForeColor
                    rtbMLADisplay.SelectionColor = Me.ForeColor
                    Me.BackColor = SystemColors.Highlight
                    rtbMLADisplay.BackColor = Me.BackColor
                    rtbMLADisplay.SelectionBackColor = Me.BackColor
                    RaiseEvent SelectedChanged(Me, New EventArgs)
                ElseIf Not value And Me.ForeColor <> SystemColors.WindowText Then
                    Me.ForeColor = SystemColors.WindowText
                    rtbMLADisplay.ForeColor = Me.ForeColor
                    rtbMLADisplay.SelectionColor = Me.ForeColor
                    Me.BackColor = SystemColors.Window
                    rtbMLADisplay.BackColor = Me.BackColor
                    rtbMLADisplay.SelectionBackColor = Me.BackColor
                    RaiseEvent SelectedChanged(Me, New EventArgs)
                End If
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Has no Try block, so unlike the other members it does not log errors; it reads
    ''' _ReferenceDataRow directly, and callers can use the name to tell which kind of reference is
    ''' shown.
    ''' </summary>
    Public ReadOnly Property Reference_TableName() As String
        Get
            Return _ReferenceDataRow.Table.TableName
        End Get
    End Property
End Class
End Namespace
