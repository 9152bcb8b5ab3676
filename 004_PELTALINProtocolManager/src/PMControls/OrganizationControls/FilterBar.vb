' Hosts a row of OrganizationList child controls, each built for one organization group of the
' shared PMDataSet, and turns their current selections into lists of method and protocol GUIDs.
' Adding, removing, dropping or resizing lists lays them out again from left to right. Each add,
' remove, drop or selection change also runs ReFilterOrganizations, which refills every list and
' raises FilterChanged so a listener can call GetMethodGUIDs or GetProtocolGUIDs. DataSource must
' be set before lists are added, since each new list is built from it.
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet
Imports PELTALIN.ErrorModule.ExceptionHandling

Namespace PMControls.OrganizationControls
Public Class FilterBar

#Region " Filter Changed "

    Public Delegate Sub FilterChangedDelegate(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Raised at the end of every refilter, after a list is added, removed or dropped, or after a
    ''' selection changes.
    ''' </summary>
    Public Event FilterChanged As FilterChangedDelegate

#End Region

#Region " Variables "

    Private _dtsModify As PMDataSet
    ''' <summary>
    ''' Defaults to Methods until a caller sets FilterObject.
    ''' </summary>
    Private _filterObject As FilterObjects = FilterObjects.Methods
    Private _diplayCount As Boolean = True

#End Region

#Region " Properties "

    ''' <summary>
    ''' Gets or sets the DataSource to be filtered.
    ''' </summary>
    Public Property DataSource() As PMDataSet
        Get
            Try
                Return _dtsModify
            Catch ex As Exception
                LogExceptionInHandler(ex, False)
            End Try
        End Get
        Set(ByVal Value As PMDataSet)
            Try
                _dtsModify = Value
            Catch ex As Exception
                LogExceptionInHandler(ex, False)
            End Try
        End Set
    End Property

    Enum FilterObjects
        Protocols
        Methods
    End Enum

    ''' <summary>
    ''' Gets or set am enumerated value that specifies whether to use this filtercontrol to filter methods or protocols.
    ''' </summary>
    Public Property FilterObject() As FilterObjects
        Get
            Try
                Return _filterObject
            Catch ex As Exception
                LogExceptionInHandler(ex, False)
            End Try
        End Get
        Set(ByVal Value As FilterObjects)
            Try
                _filterObject = Value
            Catch ex As Exception
                LogExceptionInHandler(ex, False)
            End Try
        End Set
    End Property

    Public Property DisplayCount() As Boolean
        Get
            Try
                Return _diplayCount
            Catch ex As Exception
                LogExceptionInHandler(ex, False)
            End Try
        End Get
        Set(ByVal Value As Boolean)
            Try
                _diplayCount = Value
            Catch ex As Exception
                LogExceptionInHandler(ex, False)
            End Try
        End Set
    End Property

#End Region

#Region " Methods "

    '''<summary>
    '''Gets a list of method global indentifiers which satisfy the current filter.
    '''</summary>
    Public Function GetMethodGUIDs() As Generic.List(Of Guid)
        Try
            ' Passes the last child index so every list counts; with no lists this is -1, which
            ' matches no index, so all lists (none) are still included.
            Return GetMethodGUIDs(Controls.Count - 1)
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Only lists up to and including position toIndex in Controls contribute selections, so the
    ''' result depends on the left-to-right order of the lists.
    ''' </summary>
    Private Function GetMethodGUIDs(ByVal toIndex As Integer) As Generic.List(Of Guid)
        Dim lstMethod_GUID As New Generic.List(Of Guid)
        Dim lstOrganization_GUID As Generic.List(Of Guid)
        Dim drvMethodOrg As New DataView
        Dim htblMethodCounter As New Hashtable
        Try
            Dim method_GUID As Guid

            lstOrganization_GUID = GetSelectedOrganizations(toIndex)

            ' With selections, the result is the intersection of methods linked to every selected
            ' organization; with none, it is every method.
            If lstOrganization_GUID.Count > 0 Then
                'Find Methods That Are Assigned To All The Selected Organizations
                drvMethodOrg.Table = _dtsModify.MM_Organization_Method
                ' The row filter is built by the utility from the selected organization GUIDs, so
                ' only link rows for those organizations are counted.
                drvMethodOrg.RowFilter = Utilities.DataViewTools.GetFilterStringByGuids("MM_Organization_GUID", GetSelectedOrganizations(toIndex), False)
                For Each dmvRow As DataRowView In drvMethodOrg
                    method_GUID = CType(dmvRow.Item("MM_Method_GUID"), Guid)
                    If htblMethodCounter.ContainsKey(method_GUID) Then
                        htblMethodCounter(method_GUID) = CInt(htblMethodCounter(method_GUID)) + 1
                    Else
                        htblMethodCounter.Add(method_GUID, 1)
                    End If

                    ' A method is added when its link count reaches the number of selected
                    ' organizations. For example, with organizations A and B and rows (A,m1),
                    ' (B,m1), (A,m2), m1 reaches 2 and is added, while m2 stops at 1.
                    If CInt(htblMethodCounter(method_GUID)) = lstOrganization_GUID.Count Then
                        lstMethod_GUID.Add(method_GUID)
                    End If
                Next
            Else
                'Get All Methods
                drvMethodOrg.Table = _dtsModify.Method
                For Each dmvRow As DataRowView In drvMethodOrg
                    ' Skips duplicates and the empty GUID, so each real method appears once.
                    If Not lstMethod_GUID.Contains(CType(dmvRow.Item("Method_GUID"), Guid)) And _
                     Not CType(dmvRow.Item("Method_GUID"), Guid).Equals(Guid.Empty) Then
                        lstMethod_GUID.Add(CType(dmvRow.Item("Method_GUID"), Guid))
                    End If
                Next
            End If

            Return lstMethod_GUID
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            ' On failure, callers get an empty list instead of an exception.
            Return New Generic.List(Of Guid)
        End Try
    End Function

    Public Function GetProtocolGUIDs() As Generic.List(Of Guid)
        Try
            If GetSelectedOrganizations().Count > 0 Then
                ' Protocols are looked up through the MM_Protocol_Method link table from the
                ' methods that pass the organization filter.
                Return Utilities.RelationshipTools.GetRelatedGUIDs(_dtsModify.MM_Protocol_Method, "MM_Method_GUID", GetMethodGUIDs(), "MM_Protocol_GUID")
            Else
                Dim lstProtocol_GUID As New Generic.List(Of Guid)
                ' With no selection, every protocol in the data source is returned, with no check
                ' for empty GUIDs.
                For Each dtrProtocol As ProtocolRow In DataSource.Protocol
                    lstProtocol_GUID.Add(dtrProtocol.Protocol_GUID)
                Next
                Return lstProtocol_GUID
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            Return New Generic.List(Of Guid)
        End Try
    End Function

    Public Function GetSelectedOrganizations(Optional ByVal toIndex As Integer = -1) As Generic.List(Of Guid)
        Dim lstOrganizations As New Generic.List(Of Guid)
        Try
            ' Every child is cast to OrganizationList, so any other control type added to this bar
            ' would make the loop fail.
            For Each olsList As OrganizationList In Controls
                ' Collects distinct, non-empty selections in control order.
                If Not lstOrganizations.Contains(olsList.SelectedOrganization_GUID) And Not olsList.SelectedOrganization_GUID.Equals(Guid.Empty) Then
                    lstOrganizations.Add(olsList.SelectedOrganization_GUID)
                End If
                ' The check comes after the add, so the list at toIndex is still included. The
                ' default of -1 never matches, so all lists are read.
                If Controls.IndexOf(olsList) = toIndex Then Exit For
            Next

            Return lstOrganizations
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    Public Function IsOrganizationGroupShown(ByVal OrganizationGroup_GUID As Guid) As Boolean
        Try
            For Each olsList As OrganizationList In Controls
                If olsList.OrganizationGroup_GUID.Equals(OrganizationGroup_GUID) Then
                    Return True
                End If
            Next

            Return False
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    Public Sub AddOrganizationList(ByVal OrganizationGroup_GUID As Guid)
        ' The new list is built from the current data source, so DataSource must already be set.
        Dim olsList As New OrganizationList(_dtsModify, OrganizationGroup_GUID)
        Try
            If Controls.Count = 0 Then
                olsList.Location = New Point(0, 0)
                ' The first list fills the bar height minus a margin, and later lists copy its
                ' height. RedrawOrganizationLists then recomputes both positions and heights.
                olsList.Height = Height - 6
            Else
                olsList.Location = New Point(Controls(Controls.Count - 1).Location.X + Controls(Controls.Count - 1).Width, 0)
                olsList.Height = Controls(0).Height
            End If
            ' Handlers are wired before the list joins Controls, so drops and selection changes on
            ' it reach this bar.
            AddHandler olsList.Dropped, AddressOf OrganizationList_Dropped
            AddHandler olsList.SelectedOrganizationChanged, AddressOf SelectedOrganizationChanged
            Controls.Add(olsList)

            RedrawOrganizationLists()
            ReFilterOrganizations()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Public Sub RemoveOrganizationList(ByVal OrganizationGroup_GUID As Guid)
        Try
            For Each olsList As OrganizationList In Controls
                If olsList.OrganizationGroup_GUID.Equals(OrganizationGroup_GUID) Then
                    Controls.Remove(olsList)
                    olsList.Dispose()
                    RedrawOrganizationLists()
                    ReFilterOrganizations()
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Private Sub RedrawOrganizationLists()
        Dim ptNextLocation As New Point(0, 0)
        Try
            If Not Controls.Count > 0 Then Exit Sub

            Dim intHeight As Integer
            'Set the height so that there is no horizontal scroll bar
            If Width < Controls(Controls.Count - 1).Location.X + Controls(Controls.Count - 1).Width Then
                intHeight = Height - 21
            Else
                intHeight = Height - 6
            End If

            ' Lists are packed left to right in Controls order, each starting where the previous
            ' one ends.
            For i As Integer = 0 To Controls.Count - 1
                Controls(i).Location = ptNextLocation
                Controls(i).Height = intHeight
                ptNextLocation.X += Controls(i).Width
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

#Region " Events "

#Region " _Dropped "

    Private Sub OrganizationList_Dropped(ByVal sender As Object, ByVal e As OrganizationList.eDropArgs)
        Try
            ' Moves the dropped list to the target list's index. This changes both its screen
            ' position and the order GetSelectedOrganizations reads selections in.
            Controls.SetChildIndex(e.DroppedOrganization, Controls.IndexOf(e.OnOrganization))
            RedrawOrganizationLists()
            ReFilterOrganizations()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

#Region " FilterBar_Resize "

    ''' <summary>
    ''' Only the layout is redone on resize, because the selections are unchanged.
    ''' </summary>
    Private Sub FilterBar_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            RedrawOrganizationLists()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

#Region " Selected Organization Changed "

    Private Sub SelectedOrganizationChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ReFilterOrganizations()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

#Region " Refilter "

    Private Sub ReFilterOrganizations()
        Dim lstOrganization_GUIDS As New Generic.List(Of Guid)
        Dim blnVisible As Boolean
        Try
            ' The bar is hidden while every list refills, and the Finally block restores the
            ' previous visibility even when a refill throws.
            blnVisible = Visible
            If Visible Then Visible = False
            For Each olsList As OrganizationList In Controls
                ' Each list receives the same list instance, in control order.
                olsList.FillOrganizations(lstOrganization_GUIDS)
            Next
            RaiseEvent FilterChanged(Me, New EventArgs)
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        Finally
            Visible = blnVisible
        End Try
    End Sub

#End Region

#End Region

End Class
End Namespace
