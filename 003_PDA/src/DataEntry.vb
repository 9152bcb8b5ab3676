' Loads a local SQL Server CE database into a typed DataSet and lets the user drill down through
' four cascading combo lists (project unit, macro plot, sample event, protocol), then builds
' data-entry tabs for the chosen protocol. Each selection handler clears and refills only the
' lists below it, detaching their Changed handlers during the rebuild so the clearing does not
' cascade. CanIChange and the _AmICurrentlyUndoing flag work together to refuse and roll back a
' selection while any tab's entry control is not in Viewing mode. _SelectedTab tracks the active
' tab so a tab switch can be refused while edits are open.
Imports Microsoft.WindowsCE.Forms
Imports System.Data.SqlServerCe
Imports Renvaren.Controls.DetailView
Imports Renvaren.Controls.SmartGrid


Public Class DataEntry

    'Access to the db
    Private _Connection As SqlCeConnection
    ''' <summary>
    ''' Filled once in DataEntry_Load and passed to every entry control built in ProtocolChanged, so
    ''' all tabs read and write the same in-memory tables.
    ''' </summary>
    Private _DataSet As PELTALINDataSet


    ''' <summary>
    ''' Pairs a display label with the data row it stands for, so a combo list shows the label while
    ''' the handlers recover the row through Tag.
    ''' </summary>
    Private Class DisplayItem
        Private _tag As Object
        Private _DisplayName As String

        Public Sub New(ByVal DisplayName As String, ByVal Tag As Object)
            _tag = Tag
            _DisplayName = DisplayName
        End Sub

        Public ReadOnly Property Tag() As Object
            Get
                Return _tag
            End Get
        End Property

        ''' <summary>
        ''' The combo lists show whatever ToString returns, so the label given to the constructor is
        ''' what the user sees.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return _DisplayName
        End Function
    End Class

    'Holds the tabcounter for the current class
    Private _SelectedTab As Integer = -1

    ''' <summary>
    ''' Leaves _Connection and _DataSet as Nothing, so DataEntry_Load throws on its first adapter
    ''' call and only shows the exception message; working data needs the constructor that takes a
    ''' connection.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Keeps the given connection for later use by every table adapter and entry control; nothing
    ''' in this class opens or closes it.
    ''' </summary>
    Public Sub New(ByVal Connection As SqlCeConnection)
        'establishes the control connection
        MyBase.New()
        InitializeComponent()
        Try
            _Connection = Connection
            _DataSet = New PELTALINDataSet()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads every table the handlers need in one pass, so later drill-down uses only in-memory
    ''' relations and FindBy lookups, never a query. The three lower lists start empty and are
    ''' filled as the user chooses higher items.
    ''' </summary>
    Private Sub DataEntry_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            Dim DataTypeTableAdapter As New PELTALINTableAdapters.LU_DataTypeTableAdapter
            Dim RegistrationUnitTableAdapter As New PELTALINTableAdapters.RegistrationUnitTableAdapter
            Dim ProjectUnitTableAdapter As New PELTALINTableAdapters.ProjectUnitTableAdapter
            Dim MM_ProjectUnit_MacroPlotTableAdapter As New PELTALINTableAdapters.MM_ProjectUnit_MacroPlotTableAdapter
            Dim MacroPlotTableAdapter As New PELTALINTableAdapters.MacroPlotTableAdapter
            Dim SampleEventTableAdapter As New PELTALINTableAdapters.SampleEventTableAdapter
            Dim MM_SampleEvent_ProtocolTableAdapter As New PELTALINTableAdapters.MM_SampleEvent_ProtocolTableAdapter
            Dim ProtocolTableAdapter As New PELTALINTableAdapters.ProtocolTableAdapter
            Dim MM_Protocol_MethodTableAdapter As New PELTALINTableAdapters.MM_Protocol_MethodTableAdapter
            Dim MethodTableAdapter As New PELTALINTableAdapters.MethodTableAdapter
            Dim MethodAttributeTableAdapter As New PELTALINTableAdapters.MethodAttributeTableAdapter
            Dim SampleAttributeTableAdapter As New PELTALINTableAdapters.SampleAttributeTableAdapter
            Dim MethodAttributeCodeTableAdapter As New PELTALINTableAdapters.MethodAttributeCodeTableAdapter
            Dim SampleAttributeCodeTableAdapter As New PELTALINTableAdapters.SampleAttributeCodeTableAdapter
            Dim LocalSpeciesTableAdapter As New PELTALINTableAdapters.LocalSpeciesTableAdapter
            Dim SpeciesPickListTableAdapter As New PELTALINTableAdapters.SpeciesPickListTableAdapter
            Dim MM_LocalSpecies_SpeciesPickListTableAdapter As New PELTALINTableAdapters.MM_LocalSpecies_SpeciesPickListTableAdapter
            Dim LU_LifeFormTableAdapter As New PELTALINTableAdapters.LU_LifeFormTableAdapter


            ' Every adapter shares the one connection passed to the constructor.
            DataTypeTableAdapter.Connection = _Connection
            RegistrationUnitTableAdapter.Connection = _Connection
            ProjectUnitTableAdapter.Connection = _Connection
            MM_ProjectUnit_MacroPlotTableAdapter.Connection = _Connection
            MacroPlotTableAdapter.Connection = _Connection
            SampleEventTableAdapter.Connection = _Connection
            MM_SampleEvent_ProtocolTableAdapter.Connection = _Connection
            ProtocolTableAdapter.Connection = _Connection
            MM_Protocol_MethodTableAdapter.Connection = _Connection
            MethodTableAdapter.Connection = _Connection
            MethodAttributeTableAdapter.Connection = _Connection
            SampleAttributeTableAdapter.Connection = _Connection
            MethodAttributeCodeTableAdapter.Connection = _Connection
            SampleAttributeCodeTableAdapter.Connection = _Connection
            LocalSpeciesTableAdapter.Connection = _Connection
            SpeciesPickListTableAdapter.Connection = _Connection
            MM_LocalSpecies_SpeciesPickListTableAdapter.Connection = _Connection
            LU_LifeFormTableAdapter.Connection = _Connection


            ' Populate data table from the database.
            DataTypeTableAdapter.Fill(_DataSet.LU_DataType)
            RegistrationUnitTableAdapter.Fill(_DataSet.RegistrationUnit)
            ProjectUnitTableAdapter.Fill(_DataSet.ProjectUnit)
            MM_ProjectUnit_MacroPlotTableAdapter.Fill(_DataSet.MM_ProjectUnit_MacroPlot)
            MacroPlotTableAdapter.Fill(_DataSet.MacroPlot)
            SampleEventTableAdapter.Fill(_DataSet.SampleEvent)
            MM_SampleEvent_ProtocolTableAdapter.Fill(_DataSet.MM_SampleEvent_Protocol)
            ProtocolTableAdapter.Fill(_DataSet.Protocol)
            MM_Protocol_MethodTableAdapter.Fill(_DataSet.MM_Protocol_Method)
            MethodTableAdapter.Fill(_DataSet.Method)
            MethodAttributeTableAdapter.Fill(_DataSet.MethodAttribute)
            SampleAttributeTableAdapter.Fill(_DataSet.SampleAttribute)
            MethodAttributeCodeTableAdapter.Fill(_DataSet.MethodAttributeCode)
            SampleAttributeCodeTableAdapter.Fill(_DataSet.SampleAttributeCode)
            LocalSpeciesTableAdapter.Fill(_DataSet.LocalSpecies)
            SpeciesPickListTableAdapter.Fill(_DataSet.SpeciesPickList)
            MM_LocalSpecies_SpeciesPickListTableAdapter.Fill(_DataSet.MM_LocalSpecies_SpeciesPickList)
            LU_LifeFormTableAdapter.Fill(_DataSet.LU_LifeForm)

            '**********************************************************
            ' populate the drop down lists
            '**********************************************************

            'gatehr a list of the project types
            Dim ProjectUnitList As New ItemComboBox("Project Unit", RenvarenComboBoxStyle.DropDownList)
            ' The handlers fetch this item with Items.Item and the same string, so the name must
            ' stay in step with those lookups.
            ProjectUnitList.Name = "Project Unit"
            ProjectUnitList.Height = 30
            ' Each project unit row becomes one entry labelled with its name and carrying the row
            ' as its Tag; nothing is selected yet.
            For Each ProjectUnit As PELTALINDataSet.ProjectUnitRow In _DataSet.ProjectUnit.Rows
                ProjectUnitList.Add(New DisplayItem(ProjectUnit.ProjectUnit_Name, ProjectUnit))
            Next
            'add list to the display
            detailViewProjectMethodMonitoring.Items.Add(ProjectUnitList)
            ' The handler is attached only after the item is in the view, so building the list
            ' does not fire ProjectUnitChanged.
            AddHandler ProjectUnitList.Changed, AddressOf ProjectUnitChanged


            Dim MacroPlot As New ItemComboBox("Macro Plot", RenvarenComboBoxStyle.DropDownList)
            MacroPlot.Name = "Macro Plot"
            MacroPlot.Height = 30
            'add list to the display
            detailViewProjectMethodMonitoring.Items.Add(MacroPlot)
            AddHandler MacroPlot.Changed, AddressOf MacroPlotChanged

            '--------------------------------------------------------------
            Dim SampleEvent As New ItemComboBox("Sample Event", RenvarenComboBoxStyle.DropDownList)
            ' No Changed handler is attached here; SampleEventChanged is first wired in
            ' ProjectUnitChanged and MacroPlotChanged.
            SampleEvent.Name = "Sample Event"
            SampleEvent.Height = 30
            'add list to the display
            detailViewProjectMethodMonitoring.Items.Add(SampleEvent)

            '-------------------------------------------------------------
            Dim ProtocolList As New ItemComboBox("Protocols", RenvarenComboBoxStyle.DropDownList)
            ProtocolList.Name = "Protocol"
            ProtocolList.Height = 30
            'add list to the display
            detailViewProjectMethodMonitoring.Items.Add(ProtocolList)
            ' ProtocolChanged builds the method tabs, so until a protocol is chosen the tab
            ' control stays empty.
            AddHandler ProtocolList.Changed, AddressOf ProtocolChanged

            '**********************************************
            'Instruct all grids to autocomplete
            '**********************************************
            SmartGrid.AutoColumns = True
            'Reset the cursor
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Top of the cascade: refills the macro plot list for the chosen project unit and empties the
    ''' sample event list, the protocol list and all method tabs.
    ''' </summary>
    Private Sub ProjectUnitChanged(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ItemEventArgs)
        Try
            ' Set while a refused selection is being put back, so the Changed event raised by that
            ' restore is ignored instead of prompting again.
            If _AmICurrentlyUndoing Then Exit Sub
            If CanIChange() = False Then
                ' Refuses the change while a tab holds unsaved work and puts back the selection
                ' stored at the end of the last accepted change.
                _AmICurrentlyUndoing = True
                MsgBox("You have pending changes in your active method" & vbCrLf & "Save or Cancel them before continuing")
                CType(Me.detailViewProjectMethodMonitoring.Items.Item("Project Unit"), ItemComboBox).SelectedItem = _OldProjectUnitIndex
                _AmICurrentlyUndoing = False
                Exit Sub
            End If

            'update others lists
            'drop subjects
            RemoveHandler Me.detailViewProjectMethodMonitoring.Items.Item("Macro Plot").Changed, AddressOf MacroPlotChanged
            ' Detaching the downstream handlers first stops the Clear and Text calls below from
            ' running MacroPlotChanged, SampleEventChanged or ProtocolChanged mid-rebuild.
            ' Removing a handler that was never attached does nothing, which is the case for
            ' Sample Event on the first call.
            RemoveHandler Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event").Changed, AddressOf SampleEventChanged
            RemoveHandler Me.detailViewProjectMethodMonitoring.Items.Item("Protocol").Changed, AddressOf ProtocolChanged

            'clear any selected and all the lists
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Macro Plot"), ItemComboBox).Clear()
            ' Clear empties the items and setting Text to an empty string blanks the shown value;
            ' both lists below the macro plot end up with nothing to choose.
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event"), ItemComboBox).Clear()
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol"), ItemComboBox).Clear()
            'clear the combo box contents
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Macro Plot"), ItemComboBox).Text = ""
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event"), ItemComboBox).Text = ""
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol"), ItemComboBox).Text = ""

            ' recreated based on new type selected if there are any entries
            Me.tabMethods.TabPages.Clear()
            ' When the selection is cleared, e.item is Nothing and the macro plot list is left
            ' empty.
            If Not e.item Is Nothing Then
                'populate the macroplot list
                Dim MMProjMac() As PELTALINDataSet.MM_ProjectUnit_MacroPlotRow = CType(CType(Me.detailViewProjectMethodMonitoring.Items.Item("Project Unit").Value, DisplayItem).Tag, PELTALINDataSet.ProjectUnitRow).GetMM_ProjectUnit_MacroPlotRows
                Dim counter As Integer
                For counter = 0 To MMProjMac.Length - 1
                    Dim MMProjMacrow As PELTALINDataSet.MM_ProjectUnit_MacroPlotRow = MMProjMac(counter)
                    ' add in the macro plot rows for this project unit
                    If Not _DataSet.MacroPlot.FindByMacroPlot_GUID(MMProjMacrow.MM_MacroPlot_GUID) Is Nothing Then
                        ' Only join rows whose macro plot GUID exists in the loaded MacroPlot
                        ' table give an entry; a join row pointing at a missing plot is skipped.
                        CType(Me.detailViewProjectMethodMonitoring.Items.Item("Macro Plot"), ItemComboBox).Add( _
                           New DisplayItem(_DataSet.MacroPlot.FindByMacroPlot_GUID(MMProjMacrow.MM_MacroPlot_GUID).MacroPlot_Name, _
                                           _DataSet.MacroPlot.FindByMacroPlot_GUID(MMProjMacrow.MM_MacroPlot_GUID)))
                    End If
                Next

            End If
            'set selected index for ths interface
            _OldProjectUnitIndex = CType(Me.detailViewProjectMethodMonitoring.Items.Item("Project Unit"), Renvaren.Controls.DetailView.ItemComboBox).SelectedItem
            'reset the listeners
            AddHandler Me.detailViewProjectMethodMonitoring.Items.Item("Protocol").Changed, AddressOf ProtocolChanged
            ' Listeners come back only after the lists are rebuilt and the current selection has
            ' been stored for a later undo.
            AddHandler Me.detailViewProjectMethodMonitoring.Items.Item("Macro Plot").Changed, AddressOf MacroPlotChanged
            AddHandler Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event").Changed, AddressOf SampleEventChanged
        Catch ex As Exception
            ' Any failure during the rebuild shows a generic message and closes the form rather
            ' than leaving the lists half-built.
            MsgBox("An Error has occured")
            ' allow them to back away and try to correct what might have happend
            Close()

        End Try

    End Sub

    ''' <summary>
    ''' One level down from ProjectUnitChanged: refills the sample event list for the chosen macro
    ''' plot and empties the protocol list and the tabs, leaving the project unit list alone.
    ''' </summary>
    Private Sub MacroPlotChanged(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ItemEventArgs)
        Try
            If _AmICurrentlyUndoing Then Exit Sub
            If CanIChange() = False Then
                _AmICurrentlyUndoing = True
                MsgBox("You have pending changes in your active method" & vbCrLf & "Save or Cancel them before continuing")
                CType(Me.detailViewProjectMethodMonitoring.Items.Item("Macro Plot"), ItemComboBox).SelectedItem = _OldMacroPlotIndex
                _AmICurrentlyUndoing = False
                Exit Sub
            End If

            'update others lists
            'drop subjects
            RemoveHandler Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event").Changed, AddressOf SampleEventChanged
            RemoveHandler Me.detailViewProjectMethodMonitoring.Items.Item("Protocol").Changed, AddressOf ProtocolChanged

            'clear any selected and all the lists
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event"), ItemComboBox).Clear()
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol"), ItemComboBox).Clear()

            'clear the combo box contents
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event"), ItemComboBox).Text = ""
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol"), ItemComboBox).Text = ""

            ' recreated based on new type selected if there are any entries
            Me.tabMethods.TabPages.Clear()
            If Not e.item Is Nothing Then
                ' Sample events hang directly off the macro plot row through a relation, so no
                ' join table or FindBy check is needed here.
                Dim SampleEvents() As PELTALINDataSet.SampleEventRow = CType(CType(Me.detailViewProjectMethodMonitoring.Items.Item("Macro Plot").Value, DisplayItem).Tag, PELTALINDataSet.MacroPlotRow).GetSampleEventRows
                Dim counter As Integer
                For counter = 0 To SampleEvents.Length - 1
                    ' Entries are labelled by short date, so two events on the same day look alike
                    ' and are told apart only by the row in their Tag.
                    Dim SampleEventrow As PELTALINDataSet.SampleEventRow = SampleEvents(counter)
                    ' add in the SampleEvent rows for this project unit
                    CType(Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event"), ItemComboBox).Add( _
                       New DisplayItem(SampleEventrow.SampleEvent_Date.ToShortDateString, SampleEventrow))

                Next

            End If
            'set selected index for ths interface
            _OldMacroPlotIndex = CType(Me.detailViewProjectMethodMonitoring.Items.Item("Macro Plot"), Renvaren.Controls.DetailView.ItemComboBox).SelectedItem
            'reset the listeners
            AddHandler Me.detailViewProjectMethodMonitoring.Items.Item("Protocol").Changed, AddressOf ProtocolChanged
            ' SampleEventChanged is attached here as well as in ProjectUnitChanged; both handlers
            ' first remove it, so the two attach paths leave one subscription.
            AddHandler Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event").Changed, AddressOf SampleEventChanged

        Catch ex As Exception
            MsgBox("An Error has occured")
            ' allow them to back away and try to correct what might have happend
            Close()
        End Try
    End Sub

    ''' <summary>
    ''' Third level: refills the protocol list from the join rows of the chosen sample event and
    ''' removes all method tabs.
    ''' </summary>
    Private Sub SampleEventChanged(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ItemEventArgs)
        Try
            If _AmICurrentlyUndoing Then Exit Sub
            If CanIChange() = False Then
                _AmICurrentlyUndoing = True
                'msgbox that there are changes that are yet unsaved
                MsgBox("You have pending changes in your active method" & vbCrLf & "Save or Cancel them before continuing")
                CType(Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event"), ItemComboBox).SelectedItem = _OldSampleEventIndex
                _AmICurrentlyUndoing = False
                Exit Sub
            End If
            'update others lists
            'drop subjects 
            RemoveHandler Me.detailViewProjectMethodMonitoring.Items.Item("Protocol").Changed, AddressOf ProtocolChanged

            'clear any selected and all the lists         
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol"), ItemComboBox).Clear()

            'clear the combo box contents
            ' threw excpetion on calling this line after RenvarenComboBoxStyle.DropDownList was changed to RenvarenComboBoxStyle.DropDown
            ' changed back and it clears with no problem
            CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol"), ItemComboBox).Text = ""

            ' delete all the existing tab pages
            Me.tabMethods.TabPages.Clear()
            ' With no sample event selected the protocol list stays empty.
            If Not e.item Is Nothing Then
                'populate the Protocol list
                Dim JoinRows() As PELTALINDataSet.MM_SampleEvent_ProtocolRow = CType(CType(Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event").Value, DisplayItem).Tag, PELTALINDataSet.SampleEventRow).GetMM_SampleEvent_ProtocolRows
                Dim counter As Integer
                For counter = 0 To JoinRows.Length - 1
                    Dim MMProjMacrow As PELTALINDataSet.MM_SampleEvent_ProtocolRow = JoinRows(counter)
                    ' As with macro plots, only join rows whose protocol is present in the loaded
                    ' Protocol table are listed.
                    If Not _DataSet.Protocol.FindByProtocol_GUID(MMProjMacrow.MM_Protocol_GUID) Is Nothing Then
                        CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol"), ItemComboBox).Add( _
                           New DisplayItem(_DataSet.Protocol.FindByProtocol_GUID(MMProjMacrow.MM_Protocol_GUID).Protocol_Name, _
                                           _DataSet.Protocol.FindByProtocol_GUID(MMProjMacrow.MM_Protocol_GUID)))
                    End If

                Next

            End If

            ' Stored so a refused change to the sample event can put this selection back.
            _OldSampleEventIndex = CType(Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event"), Renvaren.Controls.DetailView.ItemComboBox).SelectedItem
            'reset the listeners and turn back on the CBI
            AddHandler Me.detailViewProjectMethodMonitoring.Items.Item("Protocol").Changed, AddressOf ProtocolChanged

        Catch ex As Exception
            MsgBox("An Error has occured")
            ' allow them to back away and try to correct what might have happend
            Close()
        End Try
    End Sub

    ''' <summary>
    ''' Last level: disposes the existing tabs and builds new ones for the chosen protocol and
    ''' sample event, either one special tab or one tab per method.
    ''' </summary>
    Private Sub ProtocolChanged(ByVal sender As Object, ByVal e As Renvaren.Controls.DetailView.ItemEventArgs)

        Try
            Dim counter As Integer

            ' The wait cursor is set before the guard, but the Finally block restores it even when
            ' the guard exits early, because Exit Sub inside Try still runs Finally.
            Cursor.Current = Cursors.WaitCursor

            If _AmICurrentlyUndoing Then Exit Sub
            If CanIChange() = False Then
                _AmICurrentlyUndoing = True
                MsgBox("You have pending changes in your active method" & vbCrLf & "Save or Cancel them before continuing")
                CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol"), ItemComboBox).SelectedItem = _OldProtocolIndex
                _AmICurrentlyUndoing = False
                Exit Sub
            End If
            ' Disposes from the last tab down; with three tabs the loop visits 2, 1 and 0, since
            ' it decrements before each use.
            counter = Me.tabMethods.TabPages.Count
            Do While counter > 0
                counter -= 1
                ' Each tab built below holds its entry control at index 0, which is disposed
                ' before the page itself.
                Me.tabMethods.TabPages.Item(counter).Controls(0).Dispose()
                Me.tabMethods.TabPages.Item(counter).Dispose()
            Loop

            ' Removes the disposed pages from the collection so the new tabs start at index 0.
            Me.tabMethods.TabPages.Clear()
            If Not e.item Is Nothing Then
                Dim ProjMethod As Guid = CType(CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol").Value, DisplayItem).Tag, PELTALINDataSet.ProtocolRow).Protocol_GUID

                ' A protocol with exactly this GUID gets a single CBIDattaEntry tab; every other
                ' protocol gets one SingleMethodDataEntry tab per linked method.
                If ProjMethod = New Guid("F5C2734E-001A-4547-9728-3A12E24FB32F") Then

                    Dim CBITabPage As New TabPage

                    ' The entry control gets the shared connection and DataSet, the selected
                    ' sample event row, the form's menu and the tab page that will host it.
                    Dim newEntry As New CBIDattaEntry(_Connection, CType(CType(Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event").Value, DisplayItem).Tag, PELTALINDataSet.SampleEventRow), _DataSet, Me.Menu, CBITabPage)

                    CBITabPage.Controls.Add(newEntry)
                    newEntry.Dock = DockStyle.Fill
                    CBITabPage.Name = "CBI"
                    CBITabPage.Text = "CBI"
                    tabMethods.TabPages.Add(CBITabPage)
                Else
                    ' The protocol's methods come through the protocol-to-method join rows.
                    Dim MMProMeths() As PELTALINDataSet.MM_Protocol_MethodRow = CType(CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol").Value, DisplayItem).Tag, PELTALINDataSet.ProtocolRow).GetMM_Protocol_MethodRows
                    For counter = 0 To MMProMeths.Length - 1
                        Dim MMProMethrow As PELTALINDataSet.MM_Protocol_MethodRow = MMProMeths(counter)
                        Dim methoddataentry As SingleMethodDataEntry
                        If Not _DataSet.Method.FindByMethod_GUID(MMProMethrow.MM_Method_GUID) Is Nothing Then
                            ' Each method present in the Method table gets its own
                            ' MethodEntryDetails bound to that method row and the selected sample
                            ' event.
                            Dim tempMethodEntryDetails As New MethodEntryDetails(_Connection, _DataSet, _DataSet.Method.FindByMethod_GUID(MMProMethrow.MM_Method_GUID), CType(CType(Me.detailViewProjectMethodMonitoring.Items.Item("Sample Event").Value, DisplayItem).Tag, PELTALINDataSet.SampleEventRow))

                            Dim MethodTab As New TabPage

                            ' The entry control is given the tab page that hosts it, as the CBI
                            ' control is above.
                            methoddataentry = New SingleMethodDataEntry(tempMethodEntryDetails, _DataSet, Me.Menu, MethodTab)

                            MethodTab.Controls.Add(methoddataentry)
                            methoddataentry.Dock = DockStyle.Fill
                            MethodTab.Name = _DataSet.Method.FindByMethod_GUID(MMProMethrow.MM_Method_GUID).Method_Name
                            MethodTab.Text = _DataSet.Method.FindByMethod_GUID(MMProMethrow.MM_Method_GUID).Method_Name
                            tabMethods.TabPages.Add(MethodTab)
                            ' filtergrid runs only after the control is docked and its tab added
                            ' to the tab control.
                            methoddataentry.filtergrid()
                        End If
                    Next
                End If
            End If
            ' Points the tab-switch guard at the first tab. When no protocol is chosen there are
            ' no tabs, so the guard's Count > _SelectedTab test fails until tabs exist.
            _SelectedTab = 0
            _OldProtocolIndex = CType(Me.detailViewProjectMethodMonitoring.Items.Item("Protocol"), Renvaren.Controls.DetailView.ItemComboBox).SelectedItem

        Catch ex As Exception
            ' Unlike the other handlers, a failure here shows the exception message and keeps the
            ' form open.
            MsgBox(ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when no tab's entry control is in a mode other than Viewing; with no tabs
    ''' the loop does not run and the result is True.
    ''' </summary>
    Private Function CanIChange() As Boolean
        Try
            For Each MethTab As TabPage In Me.tabMethods.TabPages
                'first check and see if there even is a tab page
                If ((MethTab.Controls.Count > 0) AndAlso TypeOf MethTab.Controls(0) Is SingleMethodDataEntry) AndAlso (CType(MethTab.Controls(0), SingleMethodDataEntry).CurrentMode <> MethodEntryHelpers.modes.Viewing) Then
                    Return False
                Else
                    ' Same check for the CBI entry control, which reports its mode the same way.
                    If (MethTab.Controls.Count > 0) AndAlso TypeOf MethTab.Controls(0) Is CBIDattaEntry AndAlso (CType(MethTab.Controls(0), CBIDattaEntry).CurrentMode <> MethodEntryHelpers.modes.Viewing) Then Return False
                End If
            Next

            Return True

        Catch ex As Exception
            ' After the message the function ends without a Return, so Visual Basic yields the
            ' Boolean default False and the caller refuses the change.
            MsgBox(ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' InputPanel1 is the Windows CE soft input panel; setting Enabled to True brings the on-screen
    ''' keyboard back.
    ''' </summary>
    Public Sub ResetInputPanel()
        Me.InputPanel1.Enabled = True
    End Sub

    ''' <summary>
    ''' These hold the selected items, not indexes, from the last accepted change at each level; the
    ''' handlers put them back when CanIChange refuses a new selection.
    ''' </summary>
    Private _OldProjectUnitIndex As Object
    Private _OldMacroPlotIndex As Object
    Private _OldSampleEventIndex As Object
    Private _OldProtocolIndex As Object

    ''' <summary>
    ''' Shared by all four selection handlers, because restoring one list's selection may raise that
    ''' list's Changed event again.
    ''' </summary>
    Private _AmICurrentlyUndoing As Boolean = False

    ''' <summary>
    ''' Refuses to leave a tab whose entry control is still editing, then ends editing on the tab
    ''' being left and records the new active tab.
    ''' </summary>
    Private Sub tabMethods_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabMethods.SelectedIndexChanged

        Try
            ' Runs only when a tab is being tracked, the selection really moved, and the tracked
            ' tab still exists. For example, with three tabs and _SelectedTab = 1, choosing tab 2
            ' passes; after a rebuild to one tab, a stale value of 1 fails the Count test.
            If _SelectedTab >= 0 And Not tabMethods.SelectedIndex = _SelectedTab And tabMethods.TabPages.Count > _SelectedTab Then

                If TypeOf tabMethods.TabPages(_SelectedTab).Controls(0) Is SingleMethodDataEntry AndAlso _
                    (CType(tabMethods.TabPages(_SelectedTab).Controls(0), SingleMethodDataEntry).AmIEditing = True) Then
                    MsgBox("Please end edits before switching tabs")
                    ' Setting SelectedIndex back may raise this event again; that nested call sees
                    ' SelectedIndex equal to _SelectedTab, so it only records the same index.
                    tabMethods.SelectedIndex = _SelectedTab
                ElseIf TypeOf tabMethods.TabPages(_SelectedTab).Controls(0) Is CBIDattaEntry AndAlso _
                    (CType(tabMethods.TabPages(_SelectedTab).Controls(0), CBIDattaEntry).AmIEditing = True) Then
                    MsgBox("Please end edits before switching tabs")
                    tabMethods.SelectedIndex = _SelectedTab
                End If

                ' Runs whether or not the switch was refused, so the tab last tracked is always
                ' told to end editing.
                If TypeOf tabMethods.TabPages(_SelectedTab).Controls(0) Is SingleMethodDataEntry Then
                    CType(tabMethods.TabPages(_SelectedTab).Controls(0), SingleMethodDataEntry).EndEditing()
                ElseIf TypeOf tabMethods.TabPages(_SelectedTab).Controls(0) Is CBIDattaEntry Then
                    CType(tabMethods.TabPages(_SelectedTab).Controls(0), CBIDattaEntry).EndEditing()
                End If
                ' Leaves the selection lists visible after a tab switch.
                detailViewProjectMethodMonitoring.Visible = True
            End If
            ' Records the active tab, which after a refused switch is the old tab again, so the
            ' next change compares against the right page.
            _SelectedTab = tabMethods.SelectedIndex
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
