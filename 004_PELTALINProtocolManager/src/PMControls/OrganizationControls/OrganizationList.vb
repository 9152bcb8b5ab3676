' Shows the organizations of one organization group in a list box, optionally narrowed to
' organizations that share methods with a given set of organizations, and passes selection changes
' and drag-and-drop of the whole control on to its host. FillOrganizations builds a DataView
' filter over the Organization table of the shared PMDataSet, fills the list with
' OrganizationObject items, puts an All entry first and restores the earlier selection through
' SelectedOrganization_GUID. While it refills, the _FireEvents flag is cleared so that
' SelectedOrganizationChanged is not raised. Item counts come from GetPostFilterCount, and both
' need the control's Parent to be a FilterBar. Dragging the group label carries the control
' itself, and a drop on a list's group label raises Dropped with the source list and the target
' list.
Imports PELTALIN.DataAccessModule

Namespace PMControls.OrganizationControls
Public Class OrganizationList
    ''' <summary>
    ''' Gate for SelectedOrganizationChanged; FillOrganizations sets it to False while it clears and
    ''' refills the list, and its Finally block sets it back to True even when the fill fails.
    ''' </summary>
    Private _FireEvents As Boolean = True
    Private _DataSource As ProtocolManagerDataAccess.PMDataSet
    ''' <summary>
    ''' Group whose organizations are listed; set once by the constructor and used in every filter
    ''' that FillOrganizations builds.
    ''' </summary>
    Private _OrganizationGroup_GUID As Guid = Guid.Empty
    ''' <summary>
    ''' List box item: the list shows its ToString text and the code reads OrganizationGUID back
    ''' from the selected item.
    ''' </summary>
    Private Class OrganizationObject
        Private c_OrganizationName As String
        Private c_OrganizationGUID As Guid
        Private c_ChildCount As Integer

        Public Sub New(ByVal OrganizationName As String, ByVal OrganizationGUID As Guid)
            Try
                Me.c_OrganizationName = OrganizationName
                Me.c_OrganizationGUID = OrganizationGUID
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
            End Try
        End Sub

        Public Sub New(ByVal OrganizationName As String, ByVal OrganizationGUID As Guid, ByVal ChildCount As Integer)
            Try
                Me.c_OrganizationName = OrganizationName
                Me.c_OrganizationGUID = OrganizationGUID
                Me.c_ChildCount = ChildCount
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
            End Try
        End Sub

        Public Property OrganizationName() As String
            Get
                Try
                    Return Me.c_OrganizationName
                Catch ex As Exception
                    ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    Me.c_OrganizationName = value
                Catch ex As Exception
                    ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                End Try
            End Set
        End Property

        Public ReadOnly Property OrganizationGUID() As Guid
            Get
                Try
                    Return Me.c_OrganizationGUID
                Catch ex As Exception
                    ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                End Try
            End Get
        End Property

        Public Property ChildCount() As Integer
            Get
                Try
                    Return Me.c_ChildCount
                Catch ex As Exception
                    ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                End Try
            End Get
            Set(ByVal value As Integer)
                Try
                    Me.c_ChildCount = value
                Catch ex As Exception
                    ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' The count is shown only when it is positive or the name matches the pattern "All"; for
        ''' example "Acme" with ChildCount 3 shows "Acme [3]", and with ChildCount 0 it shows just
        ''' "Acme".
        ''' </summary>
        Public Overrides Function ToString() As String
            Try
                If Me.c_ChildCount > 0 _
                        Or Me.c_OrganizationName Like "All" Then
                    Return Me.c_OrganizationName + " [" + Me.c_ChildCount.ToString + "]"
                Else
                    Return Me.c_OrganizationName
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Function
    End Class


    Public ReadOnly Property DataSource() As ProtocolManagerDataAccess.PMDataSet
        Get
            Try
                Return Me._DataSource
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Get
    End Property

    Public ReadOnly Property OrganizationGroup_GUID() As Guid
        Get
            Try
                Return Me._OrganizationGroup_GUID
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Maps the list selection to an organization GUID; both "nothing selected" and the All entry,
    ''' which carries Guid.Empty, read as Guid.Empty.
    ''' </summary>
    Public Property SelectedOrganization_GUID() As Guid
        Get
            Try
                If Me.lstOrganizations.SelectedIndex < 0 Then
                    Return Guid.Empty
                Else
                    Return CType(Me.lstOrganizations.SelectedItem, OrganizationList.OrganizationObject).OrganizationGUID
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
        Set(ByVal value As Guid)
            ' A GUID that is not in the list, Guid.Empty included, leaves the selection unchanged;
            ' if nothing is selected at that point, index 0 is chosen, which after a fill is the
            ' All entry. On an empty list, setting index 0 throws, and the exception is logged.
            Try
                For Each oLI As OrganizationObject In Me.lstOrganizations.Items
                    If oLI.OrganizationGUID.Equals(value) Then
                        Me.lstOrganizations.SelectedItem = oLI
                        Exit For
                    End If
                Next
                If Me.lstOrganizations.SelectedIndex = -1 Then
                    Me.lstOrganizations.SelectedIndex = 0
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Set
    End Property

    Public Delegate Sub SelectedOrganizationChangedDelegate(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event SelectedOrganizationChanged As SelectedOrganizationChangedDelegate
    Public Delegate Sub DroppedDelegate(ByVal sender As Object, ByVal e As eDropArgs)
    Public Event Dropped As DroppedDelegate
    ''' <summary>
    ''' Payload of Dropped: the list that was dragged and the list it was dropped on.
    ''' </summary>
    Public Class eDropArgs
        Inherits EventArgs
        Private c_OrgListDropped As OrganizationList
        Private c_OrgListDroppedOn As OrganizationList

        Public Sub New(ByVal DroppedOrganization As OrganizationList, ByVal OnOrganization As OrganizationList)
            Try
                Me.c_OrgListDropped = DroppedOrganization
                Me.c_OrgListDroppedOn = OnOrganization
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
            End Try
        End Sub

        Public ReadOnly Property DroppedOrganization() As OrganizationList
            Get
                Try
                    Return Me.c_OrgListDropped
                Catch ex As Exception
                    ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                End Try
            End Get
        End Property

        Public ReadOnly Property OnOrganization() As OrganizationList
            Get
                Try
                    Return Me.c_OrgListDroppedOn
                Catch ex As Exception
                    ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
                End Try
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The group name is looked up in the OrganizationGroup table; if the GUID has no row, the
    ''' lookup yields Nothing, the exception is logged and the label keeps its designer text.
    ''' </summary>
    Public Sub New(ByRef DataSource As ProtocolManagerDataAccess.PMDataSet, ByVal OrganizationGroup_GUID As Guid)
        Try
            Me.InitializeComponent()
            Me._DataSource = DataSource
            Me._OrganizationGroup_GUID = OrganizationGroup_GUID
            Me.lblOrganizationGroup_Name.Text = Me._DataSource.OrganizationGroup.FindByOrganizationGroup_GUID(Me._OrganizationGroup_GUID).OrganizationGroup_Name
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' OrganizationGuids is ByRef, so a list created here for a Nothing argument is handed back to
    ''' the caller, and the selected organization is added to it at the end, which lets callers pass
    ''' one list through several fills.
    ''' </summary>
    Public Sub FillOrganizations(Optional ByRef OrganizationGuids As List(Of Guid) = Nothing)
        Try
            '1. Get Selection Guid
            Dim osGuid As Guid = Me.SelectedOrganization_GUID
            Dim oFilter As New Text.StringBuilder
            Dim oMethodGUIDs As New List(Of Guid)
            Dim oProtocolGuids As New List(Of Guid)

            '2. Get Organization Filter String
            Me._FireEvents = False
            If OrganizationGuids Is Nothing Then OrganizationGuids = New List(Of Guid)

            ' Every fill is limited to the control's organization group; the optional restriction
            ' below is joined to it with AND.
            oFilter.Append(Utilities.DataViewTools.GetFilterStringByGuid("Organization_OrganizationGroup_GUID", Me._OrganizationGroup_GUID))
            If OrganizationGuids.Count > 0 Then
                ' With input organizations, first collect the methods they are linked to in
                ' MM_Organization_Method, then the organizations linked to any of those methods;
                ' only those organizations stay in the filter.
                oMethodGUIDs = Utilities.RelationshipTools.GetRelatedGUIDs(Me._DataSource.MM_Organization_Method, "MM_Organization_GUID", OrganizationGuids, "MM_Method_GUID", 0)
                oProtocolGuids = Utilities.RelationshipTools.GetRelatedGUIDs(Me._DataSource.MM_Organization_Method, "MM_Method_GUID", oMethodGUIDs, "MM_Organization_GUID", 1)
                ' Wraps the group clause in parentheses so the final string has the form "(group
                ' clause) AND (organization GUID clause)".
                oFilter.Insert(0, "(")
                oFilter.Append(") AND (")
                oFilter.Append(Utilities.DataViewTools.GetFilterStringByGuids("Organization_GUID", oProtocolGuids, False))
                oFilter.Append(")")
            End If
            '3. Fill Organizations
            Me.lstOrganizations.Items.Clear()
            ' Only current rows are read, sorted by name, so the list is alphabetical below the
            ' All entry.
            For Each oDRV As DataRowView In New DataView(Me._DataSource.Organization, oFilter.ToString, "Organization_Name ASC", DataViewRowState.CurrentRows)
                Dim oRow As ProtocolManagerDataAccess.PMDataSet.OrganizationRow = CType(oDRV.Row, ProtocolManagerDataAccess.PMDataSet.OrganizationRow)
                ' The cast needs the control to sit directly in a FilterBar; its DisplayCount
                ' setting decides whether each item gets a count.
                If CType(Me.Parent, FilterBar).DisplayCount Then
                    ' With no method restriction, an organization is counted over all its links;
                    ' otherwise only links to the collected methods count.
                    If oMethodGUIDs.Count = 0 Then
                        Me.lstOrganizations.Items.Add(New OrganizationObject(oRow.Organization_Name, oRow.Organization_GUID, Me.GetPostFilterCount(oRow.Organization_GUID)))
                    Else
                        Me.lstOrganizations.Items.Add(New OrganizationObject(oRow.Organization_Name, oRow.Organization_GUID, Me.GetPostFilterCount(oRow.Organization_GUID, oMethodGUIDs)))
                    End If
                Else
                    If oMethodGUIDs Is Nothing Then
                        Me.lstOrganizations.Items.Add(New OrganizationObject(oRow.Organization_Name, oRow.Organization_GUID))
                    Else
                        Me.lstOrganizations.Items.Add(New OrganizationObject(oRow.Organization_Name, oRow.Organization_GUID))
                    End If
                End If
            Next
            ' Inserted after the loop so the number reflects the organizations just added; five
            ' rows give "All (5 Organizations)".
            Me.lstOrganizations.Items.Insert(0, New OrganizationObject("All (" + Me.lstOrganizations.Items.Count.ToString + " Organizations)", Guid.Empty))
            ' Runs while _FireEvents is still False, so restoring the selection raises no
            ' SelectedOrganizationChanged event.
            Me.SelectedOrganization_GUID = osGuid
            'If you are returning the guids to the organization list, then add the selected one into the list for the fill.
            If Not Me.SelectedOrganization_GUID.Equals(Guid.Empty) And Not OrganizationGuids.Contains(Me.SelectedOrganization_GUID) Then
                OrganizationGuids.Add(Me.SelectedOrganization_GUID)
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        Finally
            Me._FireEvents = True
        End Try
    End Sub


    ''' <summary>
    ''' Counts what an organization is linked to. When the FilterBar filters methods, the result is
    ''' the number of MM_Organization_Method rows for the organization, limited to MethodGuids when
    ''' given. Otherwise the distinct methods of those rows are collected and the protocols linked
    ''' to them through MM_Protocol_Method are counted: an organization linked to M1 and M2 returns
    ''' 2 in method mode, and otherwise the number of protocols GetRelatedGUIDs returns for M1 and
    ''' M2.
    ''' </summary>
    Private Function GetPostFilterCount(ByVal OrganizationGUID As Guid, Optional ByVal MethodGuids As List(Of Guid) = Nothing) As Integer
        Try
            Dim oDV As New DataView(Me._DataSource.MM_Organization_Method)
            If MethodGuids Is Nothing Then
                oDV.RowFilter = Utilities.DataViewTools.GetFilterStringByGuid("MM_Organization_GUID", OrganizationGUID)
            Else
                oDV.RowFilter = "(" + Utilities.DataViewTools.GetFilterStringByGuid("MM_Organization_GUID", OrganizationGUID) + ") AND (" + Utilities.DataViewTools.GetFilterStringByGuids("MM_Method_GUID", MethodGuids, False) + ")"
            End If
            If CType(Me.Parent, FilterBar).FilterObject = FilterBar.FilterObjects.Methods Then
                Return oDV.Count
            Else
                Dim oMGuids As New List(Of Guid)
                For Each oDRV As DataRowView In oDV
                    ' Skips methods already collected, so a method linked twice is looked up only
                    ' once.
                    If Not oMGuids.Contains(oDRV("MM_Method_GUID")) Then oMGuids.Add(oDRV("MM_Method_GUID"))
                Next
                Return Utilities.RelationshipTools.GetRelatedGUIDs(Me._DataSource.MM_Protocol_Method, "MM_Method_GUID", oMGuids, "MM_Protocol_GUID", 1).Count
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Function

    Private Sub lstOrganizations_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles lstOrganizations.SelectedValueChanged
        Try
            ' Suppressed during FillOrganizations so that clearing and refilling the list does not
            ' reach the host as user selection changes.
            If Me._FireEvents Then
                RaiseEvent SelectedOrganizationChanged(Me, e)
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub lblOrganizationTypeName_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles lblOrganizationGroup_Name.MouseDown
        Try
            ' The data being dragged is this whole control, not a single organization, and only a
            ' move is offered.
            Me.lblOrganizationGroup_Name.DoDragDrop(Me, DragDropEffects.Move)
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub OrganizationList_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) _
    Handles lstOrganizations.DragDrop, lblOrganizationGroup_Name.DragDrop, Me.DragDrop
        Try
            Me.lblOrganizationGroup_Name.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            ' Accepts a drop only when it lands on the group label of an OrganizationList and
            ' carries an OrganizationList; drops on the list box or on the control body are
            ' ignored, apart from resetting the border.
            If TypeOf sender Is Label AndAlso TypeOf DirectCast(sender, Label).Parent Is OrganizationList _
                    AndAlso e.Data.GetDataPresent(GetType(OrganizationList)) Then
                e.Data.GetData(GetType(OrganizationList))
                ' The dragged control comes from the drag data and the target is this control;
                ' handlers of Dropped decide what to do with them.
                RaiseEvent Dropped(Me, New eDropArgs(CType(e.Data.GetData(GetType(OrganizationList)), OrganizationList), Me))
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub OrganizationList_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) _
    Handles lstOrganizations.DragEnter, lblOrganizationGroup_Name.DragEnter, Me.DragEnter
        Try
            ' The single border marks the control as a drop target while a drag is over it;
            ' DragLeave and DragDrop restore the 3D border.
            Me.lblOrganizationGroup_Name.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            If TypeOf sender Is Label AndAlso TypeOf DirectCast(sender, Label).Parent Is OrganizationList Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub OrganizationList_DragLeave(ByVal sender As Object, ByVal e As EventArgs) _
    Handles lstOrganizations.DragLeave, lblOrganizationGroup_Name.DragLeave, Me.DragLeave
        Try
            Me.lblOrganizationGroup_Name.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub OrganizationList_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) _
    Handles lstOrganizations.DragOver, lblOrganizationGroup_Name.DragOver, Me.DragOver
        Try
            ' Repeats the DragEnter test on every move, so the cursor shows Move only over a group
            ' label and None over the list box.
            If TypeOf sender Is Label AndAlso TypeOf DirectCast(sender, Label).Parent Is OrganizationList Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub
End Class
End Namespace
