' Presents one labelled drop-down per organization group so that a single organization, or none,
' can be linked to the current method through the MM_Organization_Method table of a PMDataSet.
' DataSource and SetMethod_GUID must be set before the control loads, because Load builds the rows
' and subscribes to table events only when a data source is present. Each combo's Tag holds the
' selected index at the last fill or commit, and HasProposedChanges, RejectChanges and EndEdit all
' compare against that baseline. EndEdit turns a changed selection into added and deleted link
' rows, with _Updating stopping the table event handlers from rebuilding the controls meanwhile.
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PMDataSet = PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet
Imports PELTALIN.Utilities

Namespace PMControls.OrganizationControls
Public Class OrganizationSelector
    ' -------------------------------------------------------------------------------------
    ' --- Member variables
    ' -------------------------------------------------------------------------------------
    Private _DataSource As PMDataSet
    ''' <summary>
    ''' Read only while the combos are being filled, so changing it later has no effect until the
    ''' next rebuild.
    ''' </summary>
    Private _Method_GUID As Guid
    ''' <summary>
    ''' Set only while EndEdit writes link rows, so the handlers do not rebuild the combos that the
    ''' loop is walking.
    ''' </summary>
    Private _Updating As Boolean = False


    'This is my version of a combo box item which stores both a name and an organization guid
    Private Class ComboBoxOrganizationItem
        ''' <summary>
        ''' None marks the placeholder entry with an empty GUID; Database marks an entry backed by
        ''' an Organization row, the only kind that EndEdit adds or deletes links for.
        ''' </summary>
        Public Enum LocationEnum
            None
            Database
        End Enum
        Private _Name As String
        Private _DataLocation As LocationEnum
        Private _Organization_GUID As Guid
        Public Sub New(ByVal Name As String, ByVal Organization_GUID As Guid, ByVal DataLocation As LocationEnum)
            _Name = Name
            _DataLocation = DataLocation
            _Organization_GUID = Organization_GUID
        End Sub
#Region "Access"
        Public ReadOnly Property DataLocation() As LocationEnum
            Get
                Return _DataLocation
            End Get
        End Property

        Public ReadOnly Property Organization_GUID() As Guid
            Get
                Return _Organization_GUID
            End Get
        End Property

        ''' <summary>
        ''' The ComboBox shows an item's ToString, so this is the text the user sees.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return _Name
        End Function
#End Region

    End Class

    Private Sub pmcOrganizationSelector_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' With no data source the panels stay empty and no handlers are attached, which
            ' matches the check in the Disposed handler.
            If Not (_DataSource Is Nothing) Then
                PlaceOrganizationGroupControls()

                'Catch the relationship changed, and update the control accordingly.
                AddHandler _DataSource.MM_Organization_Method.RowChanged, AddressOf RowChanged
                AddHandler _DataSource.MM_Organization_Method.RowDeleted, AddressOf RowChanged
                AddHandler _DataSource.MM_Organization_Method.TableNewRow, AddressOf RowAdded
            End If
        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub


    Private Sub RowAdded(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs)
        Try
            ' TableNewRow fires while the new row is still detached, so this normally rebuilds
            ' unless EndEdit is running.
            If Not _Updating And Not e.Row.RowState = DataRowState.Unchanged Then
                PlaceOrganizationGroupControls()
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        Try
            ' RowDeleted is routed here as well; rows left Unchanged, such as after AcceptChanges,
            ' need no rebuild.
            If Not _Updating And Not e.Row.RowState = DataRowState.Unchanged Then
                PlaceOrganizationGroupControls()
            End If
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub PlaceOrganizationGroupControls()
        Try
            Dim lbl As Label
            Dim cbo As ComboBox
            Dim i As Integer = 0
            ' The container is hidden during the rebuild, and the Finally block shows it again
            ' even if an exception occurs.
            SplitContainer1.Visible = False
            ' Disposing a control removes it from its parent's collection, so the loop counts down
            ' to avoid skipping entries.
            For j As Integer = SplitContainer1.Panel1.Controls.Count - 1 To 0 Step -1
                SplitContainer1.Panel1.Controls(j).Dispose()
            Next
            For j As Integer = SplitContainer1.Panel2.Controls.Count - 1 To 0 Step -1
                SplitContainer1.Panel2.Controls(j).Dispose()
            Next
            SplitContainer1.Panel1.Controls.Clear()
            SplitContainer1.Panel2.Controls.Clear()
            'For each row in the organization group table
            For Each row As PMDataSet.OrganizationGroupRow In _DataSource.OrganizationGroup.Rows
                i += 1
                lbl = New Label
                With lbl
                    If Not row.IsOrganizationGroup_NameNull Then
                        lbl.Text = row.OrganizationGroup_Name & ":"
                    End If
                    .Name = "lblOrganizationSample" & i.ToString
                    .Dock = DockStyle.Top
                    .Height = 21
                    .Tag = row.OrganizationGroup_GUID
                    .BackColor = Color.White
                    .AutoSize = False
                    .TextAlign = ContentAlignment.MiddleRight
                    .BorderStyle = BorderStyle.Fixed3D

                End With

                ' Labels and combos are added to the two panels in the same order with the same
                ' height, so each label stays level with its combo.
                SplitContainer1.Panel1.Controls.Add(lbl)
                cbo = New ComboBox()
                With cbo
                    .Name = "cboOrganizationSample" & i.ToString
                    .Dock = DockStyle.Top
                    .Height = 21
                    ' This group GUID is only temporary, because FillOrganizationCombobox replaces
                    ' the Tag with the baseline selected index.
                    .Tag = row.OrganizationGroup_GUID
                    .DropDownStyle = ComboBoxStyle.DropDownList
                End With

                FillOrganizationCombobox(row.OrganizationGroup_GUID, cbo)
                SplitContainer1.Panel2.Controls.Add(cbo)

            Next
            ' Each row is 21 pixels high, so three groups give a height of 63.
            SplitContainer1.Height = SplitContainer1.Panel2.Controls.Count * 21

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        Finally
            SplitContainer1.Visible = True
        End Try
    End Sub
    Private Sub FillOrganizationCombobox(ByVal OrganizationGroup_GUID As Guid, ByVal OrganizationGroupComboBox As ComboBox)
        Try
            Dim MethodOrganizationGuids As List(Of Guid)
            Dim organizationDataView As New DataView(_DataSource.Organization)
            ' Only organizations in this group are listed, in name order.
            organizationDataView.RowFilter = DataViewTools.GetFilterStringByGuid("Organization_OrganizationGroup_GUID", OrganizationGroup_GUID)
            organizationDataView.Sort = "Organization_Name ASC"

            ' These are the organizations already linked to the current method, and they decide
            ' which entry starts selected.
            MethodOrganizationGuids = RelationshipTools.GetRelatedGUIDs(DataSource.MM_Organization_Method, "MM_Method_GUID", _Method_GUID, "MM_Organization_GUID")

            ' The placeholder is always item 0 and stays selected when none of the group's
            ' organizations is linked.
            OrganizationGroupComboBox.Items.Add(New ComboBoxOrganizationItem(My.Application.gbl_ComboboxNoneSetting, Guid.Empty, ComboBoxOrganizationItem.LocationEnum.None))
            OrganizationGroupComboBox.SelectedIndex = 0

            For Each OrganizationView As DataRowView In organizationDataView
                Dim Organization_GUID As Guid = CType(OrganizationView(DataSource.Organization.Organization_GUIDColumn.ToString), Guid)
                Dim Item As New ComboBoxOrganizationItem(CType(OrganizationView.Row(DataSource.Organization.Organization_NameColumn), String), Organization_GUID, ComboBoxOrganizationItem.LocationEnum.Database)
                OrganizationGroupComboBox.Items.Add(Item)
                If MethodOrganizationGuids.Contains(Organization_GUID) Then
                    ' If several organizations of one group are linked, the last one in name order
                    ' ends up selected.
                    OrganizationGroupComboBox.SelectedItem = Item
                End If
            Next

            ' This index is the baseline that later edits are compared against and restored to.
            OrganizationGroupComboBox.Tag = OrganizationGroupComboBox.SelectedIndex

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Private Sub OrganizationSelector_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        If Not (_DataSource Is Nothing) Then
            ' The handlers are removed from the current _DataSource, so they must be the same
            ' tables they were added to in Load.
            RemoveHandler _DataSource.MM_Organization_Method.RowChanged, AddressOf RowChanged
            RemoveHandler _DataSource.MM_Organization_Method.RowDeleted, AddressOf RowChanged
            RemoveHandler _DataSource.MM_Organization_Method.TableNewRow, AddressOf RowAdded
        End If
    End Sub

    ' --------------------------------------------------------------------------------
    ' --- Public properties
    ' --------------------------------------------------------------------------------
#Region "Setup / set properties"
    ''' <summary> Property allows to access the data access layer class </summary>
    Public Property DataSource() As PMDataSet
        Get
            Try
                Return _DataSource
            Catch ex As Exception
                LogExceptionInFunction(ex, False)
            End Try
        End Get
        Set(value As PMDataSet)
            Try
                _DataSource = value
            Catch ex As Exception
                LogExceptionInFunction(ex, False)
            End Try
        End Set
    End Property

    ''' <summary> Property sets the current method. </summary>
    Public Property SetMethod_GUID() As Guid
        Get
            Try
                Return _Method_GUID
            Catch ex As Exception
                LogExceptionInFunction(ex, False)
            End Try
        End Get
        Set(ByVal value As Guid)
            Try
                _Method_GUID = value
            Catch ex As Exception
                LogExceptionInFunction(ex, False)
            End Try
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Cancel all edits.
    ''' </summary> 
    Public Sub CancelEdits()
        Try
            RejectChanges()
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub


    ''' <summary>
    ''' Checks whether or not there are unacceped changes
    ''' </summary>
    ''' <returns>True we have edits that can be accepted or rejected, false otherwise.</returns>
    Public Function HasProposedChanges() As Boolean
        Try
            ' Returns True at the first combo whose selection differs from its Tag baseline; if
            ' there is none, the function ends and returns the default False.
            For Each ctrl As Control In SplitContainer1.Panel2.Controls
                If TypeOf ctrl Is ComboBox Then
                    If CType(ctrl.Tag, Integer) <> CType(ctrl, ComboBox).SelectedIndex Then
                        Return True
                    End If
                End If
            Next

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    Public Sub RejectChanges()
        Try
            For Each ctrl As Control In SplitContainer1.Panel2.Controls
                If TypeOf ctrl Is ComboBox Then
                    ' Restores each combo to its baseline index without touching the data set,
                    ' since EndEdit has not yet written anything.
                    CType(ctrl, ComboBox).SelectedIndex = CType(ctrl.Tag, Integer)
                End If
            Next

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try

    End Sub

    Public Sub EndEdit()
        Try
            'We don't want to run the row change handlers.
            _Updating = True
            For Each ctrl As Control In SplitContainer1.Panel2.Controls
                If TypeOf ctrl Is ComboBox Then

                    ' For example, a change from organization A to B adds a B link and deletes the
                    ' A link, a change from none to B only adds, and a change from A to none only
                    ' deletes.
                    If CType(ctrl.Tag, Integer) <> CType(ctrl, ComboBox).SelectedIndex Then
                        ' Added with a weight or order value of 0.
                        Dim SelectedOrganizationItem As ComboBoxOrganizationItem = CType(CType(ctrl, ComboBox).SelectedItem(), ComboBoxOrganizationItem)
                        'We added anything.
                        If SelectedOrganizationItem.DataLocation = ComboBoxOrganizationItem.LocationEnum.Database Then
                            _DataSource.MM_Organization_Method.AddMM_Organization_MethodRow( _
                            _DataSource.Organization.FindByOrganization_GUID(SelectedOrganizationItem.Organization_GUID), _
                            _DataSource.Method.FindByMethod_GUID(_Method_GUID), 0)
                        End If
                        'Now, lets see if we had to remove anything.

                        Dim DeselctedItem As ComboBoxOrganizationItem = CType(CType(ctrl, ComboBox).Items(CType(ctrl.Tag, Integer)), ComboBoxOrganizationItem)
                        If DeselctedItem.DataLocation = ComboBoxOrganizationItem.LocationEnum.Database Then
                            CType(_DataSource.MM_Organization_Method.FindByMM_Organization_GUIDMM_Method_GUID( _
                            DeselctedItem.Organization_GUID, _Method_GUID), DataRow).Delete()
                        End If
                        ' Moving the baseline forward makes HasProposedChanges report False for
                        ' this combo until it is edited again.
                        CType(ctrl, ComboBox).Tag = CType(ctrl, ComboBox).SelectedIndex
                    End If
                End If
            Next

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        Finally
            ' Cleared in Finally so that a failure in the middle cannot leave later table changes
            ' ignored.
            _Updating = False
        End Try


    End Sub

    ' -------------------------------------------------------------------------------------
    ' -------------------------------------------------------------------------------------

    Public Function HasErrors() As Boolean
        Try
            ' No validation is done, so this always reports False.
            Return False
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

End Class
End Namespace
