' Runs the main window of the protocol manager, which has three tabs. The tabs show programs and
' projects, protocols, and methods, and each tab hosts its own manager control. When the tab or a
' selection changes, the form copies the enabled state of the active control's menu items onto its
' own menu bar. Menu commands go to element operations for whatever the active control has
' selected, and that control is refreshed only when the operation reports a change. The shared
' state is My.Application.CurrentProtocolManagerDataInstance: connecting to a database sets it,
' and while it is Nothing the items that need a database are switched off. The form also handles
' import and whole export, and it exports a single project by copying the project and every
' related row, following the relations, into a new PMDataSet.
Imports PELTALIN.DataAccessModule.PELTALINDataAccess
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.DataAccessModule.DatabaseTools
Imports PELTALIN.DataAccessModule.WinForms
Imports PELTALIN.ProtocolManager.PMForms.Project
Imports PELTALIN.ProtocolManager.PMForms.Organization
Imports PELTALIN.ProtocolManager.PMForms.Reports
Imports PELTALIN.DataAccessModule.Import_Helpers
Imports PELTALIN.ProtocolManager.PMElements.Program
Imports PELTALIN.ProtocolManager.PMElements.Project
Imports PELTALIN.ProtocolManager.PMElements.Protocol
Imports PELTALIN.ProtocolManager.PMElements.Method
Imports PELTALIN.ProtocolManager.PMElements.MethodAttribute
Imports PELTALIN.ProtocolManager.PMUtils
Imports PELTALIN.ProtocolManager.PMUtils.ManagerControls
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports System.Data
Imports System.Windows.Forms

Namespace PMForms
Partial Public Class ProtocolManagerBase

    ''' <summary>
    ''' These values must match the order in which the tab pages are added to tabcManager in
    ''' InitializeComponent. SelectedIndex follows that order, not the pages' TabIndex values (3, 1,
    ''' 2).
    ''' </summary>
    Private Enum TabByNames
        ProgramProject = 0
        Protocol = 1
        Method = 2
    End Enum


    ''' <summary>
    ''' Sets up the window when it opens. The path taken depends on whether a data instance already
    ''' exists in My.Application when the form loads.
    ''' </summary>
    Private Sub Manager_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles Me.Load

        Try
            ' The title is the solution name and the module name joined by " | ".
            Me.Text = My.Application.gbl_CurrentSolutionName & " | " & My.Application.gbl_ModuleName

            ' With no data instance yet, each control is only refreshed. The server and database
            ' labels are left as they are, and no Fill call is made.
            If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then
                pmcProgramProjectManager1.RefreshControl()
                pmcProtocolManager1.RefreshControl()
                pmcMethodManager1.RefreshControl()
            Else
                'Set the server and dbinstance label
                sbiServerLabel.Text = My.Application.CurrentProtocolManagerDataInstance.ServerInstanceName
                sbiDatabaseLabel.Text = My.Application.CurrentProtocolManagerDataInstance.DatabaseName
                ' The Fill calls run only after the labels are set from the instance. The same
                ' three Fill calls run again when a new database is chosen through Connect To.
                pmcProgramProjectManager1.FillProgramProjectManager()
                pmcProtocolManager1.FillProtocolManager()
                pmcMethodManager1.FillMethodManager()
            End If

        Catch ex As Exception
            LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Reacts to a tab change by reloading only the control on the newly shown page. The other two
    ''' controls keep their contents until their own page is selected again, or until an operation
    ''' or import refreshes them.
    ''' </summary>
    Private Sub tabcManager_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles tabcManager.SelectedIndexChanged
        Try
            ' The case values come from TabByNames, which must follow the order in which the pages
            ' were added. A page added out of that order would refresh the wrong control.
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    pmcProgramProjectManager1.RefreshControl()
                Case TabByNames.Protocol
                    pmcProtocolManager1.RefreshControl()
                Case TabByNames.Method
                    pmcMethodManager1.RefreshControl()
            End Select

            ' Runs after the refresh, so the menu states copied from the active control are read
            ' only once that control has reloaded.
            Change_MenuStates()

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Re-syncs the form's menus whenever the selection in the program/project control changes. The
    ''' selected element decides which Properties items can be used on that tab.
    ''' </summary>
    Private Sub pmcProgramProjectManager1_SelectionChanged(ByVal sender As Object, _
            ByVal ManagerControlEventArgs As ManagerControlEventArgs) _
            Handles pmcProgramProjectManager1.SelectionChanged
        Try
            Change_MenuStates()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both the protocol and the method control. Change_MenuStates always reads
    ''' from the control of the active tab, so an event from a hidden control only repeats a sync
    ''' from the visible one.
    ''' </summary>
    Private Sub pmcProtocolManager1_SelectionChanged(ByVal sender As Object, _
            ByVal ManagerControlEventArgs As ManagerControlEventArgs) _
            Handles pmcProtocolManager1.SelectionChanged, pmcMethodManager1.SelectionChanged
        Try
            Change_MenuStates()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the enabled state of every item on the form's menu bar. It does this in two
    ''' stages: first the items that depend on a connection, then the items that depend on the
    ''' active tab.
    ''' </summary>
    Private Sub Change_MenuStates()
        Try

            ' Export, Import, Refresh, Organization Manage and Manage References all read or write
            ' the shared data instance. They are enabled exactly when that instance exists.
            If My.Application.CurrentProtocolManagerDataInstance Is Nothing Then
                mnbDatabase_Export.Enabled = False
                mnbDatabase_Import.Enabled = False
                mnbDatabase_Refresh.Enabled = False
                mnbTools_Organization_Manage.Enabled = False
                mnbManageReferences.Enabled = False
            Else
                mnbDatabase_Export.Enabled = True
                mnbDatabase_Import.Enabled = True
                mnbDatabase_Refresh.Enabled = True
                mnbTools_Organization_Manage.Enabled = True
                mnbManageReferences.Enabled = True
            End If


            ' The Program, Project, Protocol and Method menus then take their states from the
            ' matching items inside the active tab's control, through one of three sync routines.
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    Syncronize_Menus_To_ProgramProjectMenus()
                Case TabByNames.Protocol
                    Syncronize_Menus_To_ProtocolMenus()
                Case TabByNames.Method
                    Syncronize_Menus_To_MethodMenus()
            End Select


        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Used on the program/project tab. The Program and Project items follow the program/project
    ''' control's own items one for one.
    ''' </summary>
    Private Sub Syncronize_Menus_To_ProgramProjectMenus()
        Try
            mnbProgram_New.Enabled = pmcProgramProjectManager1.mnbProgram_New.Enabled
            mnbProgram_Edit.Enabled = pmcProgramProjectManager1.mnbProgram_Edit.Enabled
            mnbProgram_Delete.Enabled = pmcProgramProjectManager1.mnbProgram_Delete.Enabled
            mnbProgram_Properties.Enabled = pmcProgramProjectManager1.mnbProgram_Properties.Enabled
            mnbProject_New.Enabled = pmcProgramProjectManager1.mnbProject_New.Enabled
            mnbProject_Edit.Enabled = pmcProgramProjectManager1.mnbProject_Edit.Enabled
            mnbProject_Delete.Enabled = pmcProgramProjectManager1.mnbProject_Delete.Enabled
            mnbProject_Protocols.Enabled = pmcProgramProjectManager1.mnbProject_Protocols.Enabled
            mnbProject_Properties.Enabled = pmcProgramProjectManager1.mnbProject_Properties.Enabled
            ' The protocol commands that change data are forced off here because their handlers do
            ' nothing on this tab. Protocol Properties follows the control, because its handler
            ' can read a protocol selected in the program/project tree.
            mnbProtocol_New.Enabled = False
            mnbProtocol_Edit.Enabled = False
            mnbProtocol_Methods.Enabled = False
            mnbProtocol_Delete.Enabled = False
            mnbProtocol_Duplicate.Enabled = False
            mnbProtocol_Promote.Enabled = False
            mnbProtocol_Properties.Enabled = pmcProgramProjectManager1.mnbProtocol_Properties.Enabled
            ' The method commands are forced off as well. Only Method Properties and Method
            ' Attribute Properties follow the control, and their handlers read the method or
            ' attribute selected in the program/project tree.
            mnbMethod_New.Enabled = False
            mnbMethod_Edit.Enabled = False
            mnbMethod_Export.Enabled = False
            mnbMethod_Delete.Enabled = False
            mnbMethod_Duplicate.Enabled = False
            mnbMethod_Promote.Enabled = False
            mnbMethod_Properties.Enabled = pmcProgramProjectManager1.mnbMethod_Properties.Enabled
            mnbMethod_MethodAtt_Properties.Enabled = pmcProgramProjectManager1.mnbMethodAttribute_Properties.Enabled
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Used on the protocol tab. The Program and Project items are all off, because every handler
    ''' behind them does nothing while this tab is active.
    ''' </summary>
    Private Sub Syncronize_Menus_To_ProtocolMenus()
        Try
            mnbProgram_New.Enabled = False
            mnbProgram_Edit.Enabled = False
            mnbProgram_Delete.Enabled = False
            mnbProgram_Properties.Enabled = False
            mnbProject_New.Enabled = False
            mnbProject_Edit.Enabled = False
            mnbProject_Delete.Enabled = False
            mnbProject_Protocols.Enabled = False
            mnbProject_Properties.Enabled = False
            ' All seven protocol items follow the protocol control, and the protocol handlers act
            ' on that control's selection.
            mnbProtocol_New.Enabled = pmcProtocolManager1.mnbProtocol_New.Enabled
            mnbProtocol_Edit.Enabled = pmcProtocolManager1.mnbProtocol_Edit.Enabled
            mnbProtocol_Methods.Enabled = pmcProtocolManager1.mnbProtocol_Methods.Enabled
            mnbProtocol_Delete.Enabled = pmcProtocolManager1.mnbProtocol_Delete.Enabled
            mnbProtocol_Duplicate.Enabled = pmcProtocolManager1.mnbProtocol_Duplicate.Enabled
            mnbProtocol_Promote.Enabled = pmcProtocolManager1.mnbProtocol_Promote.Enabled
            mnbProtocol_Properties.Enabled = pmcProtocolManager1.mnbProtocol_Properties.Enabled
            ' The method commands are off, but the two Properties items follow the protocol
            ' control. This lets a method or method attribute shown under a protocol be inspected.
            mnbMethod_New.Enabled = False
            mnbMethod_Edit.Enabled = False
            mnbMethod_Export.Enabled = False
            mnbMethod_Delete.Enabled = False
            mnbMethod_Duplicate.Enabled = False
            mnbMethod_Promote.Enabled = False
            mnbMethod_Properties.Enabled = pmcProtocolManager1.mnbMethod_Properties.Enabled
            mnbMethod_MethodAtt_Properties.Enabled = pmcProtocolManager1.mnbMethodAttribute_Properties.Enabled
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Used on the method tab. Every Program, Project and Protocol item is forced off, including
    ''' Protocol Properties, whose handler has no branch for this tab.
    ''' </summary>
    Private Sub Syncronize_Menus_To_MethodMenus()
        Try
            mnbProgram_New.Enabled = False
            mnbProgram_Edit.Enabled = False
            mnbProgram_Delete.Enabled = False
            mnbProgram_Properties.Enabled = False
            mnbProject_New.Enabled = False
            mnbProject_Edit.Enabled = False
            mnbProject_Delete.Enabled = False
            mnbProject_Protocols.Enabled = False
            mnbProject_Properties.Enabled = False
            mnbProtocol_New.Enabled = False
            mnbProtocol_Edit.Enabled = False
            mnbProtocol_Methods.Enabled = False
            mnbProtocol_Delete.Enabled = False
            mnbProtocol_Duplicate.Enabled = False
            mnbProtocol_Promote.Enabled = False
            mnbProtocol_Properties.Enabled = False
            ' All eight method items follow the method control one for one. This is the only tab
            ' where New, Edit, Duplicate, Promote and Delete for methods can be enabled.
            mnbMethod_New.Enabled = pmcMethodManager1.mnbMethod_New.Enabled
            mnbMethod_Edit.Enabled = pmcMethodManager1.mnbMethod_Edit.Enabled
            mnbMethod_Export.Enabled = pmcMethodManager1.mnbMethod_Export.Enabled
            mnbMethod_Delete.Enabled = pmcMethodManager1.mnbMethod_Delete.Enabled
            mnbMethod_Duplicate.Enabled = pmcMethodManager1.mnbMethod_Duplicate.Enabled
            mnbMethod_Properties.Enabled = pmcMethodManager1.mnbMethod_Properties.Enabled
            mnbMethod_Promote.Enabled = pmcMethodManager1.mnbMethod_Promote.Enabled
            mnbMethod_MethodAtt_Properties.Enabled = pmcMethodManager1.mnbMethodAttribute_Properties.Enabled
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub


#Region " Menu Event Handlers "

#Region " Database Handlers "

    ''' <summary>
    ''' Each dropdown's Activate handler in this form does nothing but show its own menu. The same
    ''' pattern repeats for Program, Project, Protocol, Method, Tools, Help and Reports.
    ''' </summary>
    Private Sub mndDatabase_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mndDatabase.Activate
        Try
            mndDatabase.Show()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a database. On OK, it makes that database the shared source for all three
    ''' controls.
    ''' </summary>
    Private Sub mnbDatabase_ConnectTo_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbDatabase_ConnectTo.Activate
        ' The selection dialog is given the module name and the schema version held in
        ' My.Application.
        Dim frmSelectDatabase As New DatabaseSelect(My.Application.gbl_ModuleName, My.Application.gbl_Schema_Version)

        Try
            Select Case frmSelectDatabase.ShowDialog
                Case DialogResult.OK
                    ' The new PMDataInstance wraps the chosen database and replaces any earlier
                    ' instance. The raw selection is also kept in gbl_SQLDatabaseInfoObject, which
                    ' the import handler later passes to PatchProtocolsInDatabase.
                    My.Application.CurrentProtocolManagerDataInstance = New PMDataInstance(frmSelectDatabase.SelectedDatabaseInformation)
                    My.Application.gbl_SQLDatabaseInfoObject = frmSelectDatabase.SelectedDatabaseInformation
                    ' The controls are filled only after the instance is assigned, so they load
                    ' from the newly chosen database.
                    pmcProgramProjectManager1.FillProgramProjectManager()
                    pmcProtocolManager1.FillProtocolManager()
                    pmcMethodManager1.FillMethodManager()
                    'Set the server and dbinstance label
                    sbiServerLabel.Text = My.Application.CurrentProtocolManagerDataInstance.ServerInstanceName
                    sbiDatabaseLabel.Text = My.Application.CurrentProtocolManagerDataInstance.DatabaseName
                    ' Called last, so that the database-dependent items are enabled now that an
                    ' instance exists, and the tab menus match the freshly filled controls.
                    Change_MenuStates()
                ' Cancel leaves the current connection and the controls untouched. Any other
                ' dialog result does the same, because no case matches it.
                Case DialogResult.Cancel
                    Exit Select
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads only the control on the active tab, in the same way a tab change does.
    ''' </summary>
    Private Sub mnbDatabase_Refresh_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbDatabase_Refresh.Activate
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    pmcProgramProjectManager1.RefreshControl()
                Case TabByNames.Protocol
                    pmcProtocolManager1.RefreshControl()
                Case TabByNames.Method
                    pmcMethodManager1.RefreshControl()
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbDatabase_ManageDatabases_Activate(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Passes Nothing instead of a partial data set, unlike the single-project export, which passes
    ''' the set built by export_project. The Boolean result is ignored here.
    ''' </summary>
    Private Sub mnbDatabase_Export_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbDatabase_Export.Activate
        Try
            ExportDatasetToFile(Nothing)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Exports one project that the user picks in Project_Selector.
    ''' </summary>
    Private Sub mnbSingleProject_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnbSingleProject.Activate
        Dim MyProject As New Project_Selector

        Try
            If MyProject.ShowDialog = DialogResult.OK Then
                ' export_project returns Nothing when it has logged an exception, and the IsNot
                ' Nothing check then skips writing the file. The success message appears only when
                ' ExportDatasetToFile returns True.
                Dim ProjectDataSet As PMDataSet = export_project(MyProject.SelectedProject)
                If ProjectDataSet IsNot Nothing AndAlso ExportDatasetToFile(ProjectDataSet) Then
                    MsgBox("Project successfully exported.", , "Export Project")
                End If
            End If

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a new PMDataSet that holds one project and everything it references from the shared
    ''' data set. The copy order is: project, schema version row, project contact, program, program
    ''' contact, then each protocol with its contact, versions and methods, and each method with its
    ''' versions, attributes, sample attributes, organizations and references.
    ''' </summary>
    Private Function export_project(ByVal project As PMDataSet.ProjectRow) As PMDataSet
        Dim f_PMDataSet As New PMDataSet

        Try
            ' copyrow only builds a detached row with the target table's schema, and Rows.Add
            ' attaches it. Every copy in these routines follows this two-step pattern.
            f_PMDataSet.Project.Rows.Add(copyrow(project, f_PMDataSet.Project))
            ' The export carries row 0 of the open database's Schema_Version table. That table
            ' must hold at least one row, or Rows(0) throws and the function ends with Nothing
            ' after logging.
            f_PMDataSet.Schema_Version.Rows.Add(copyrow(My.Application.CurrentProtocolManagerDataInstance.DataSet.Schema_Version.Rows(0), f_PMDataSet.Schema_Version))
            ' The project's contact is copied first, while the partial LU_Contact table is still
            ' empty. The later contact copies check this table, so a contact shared with the
            ' program or a protocol is added only once.
            LU_ContactFromProject(project, f_PMDataSet)
            ' The partial Program table is still empty at this point, so the lookup always finds
            ' nothing. The branch therefore always runs, including the protocol copy inside it.
            If f_PMDataSet.Program.FindByProgram_GUID(project.Project_Program_GUID) Is Nothing Then
                Dim f_ProgramRow As PMDataSet.ProgramRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.FindByProgram_GUID(project.Project_Program_GUID)
                f_PMDataSet.Program.Rows.Add(copyrow(f_ProgramRow, f_PMDataSet.Program))
                LU_ContactFromProgram(f_ProgramRow, f_PMDataSet)
                ' Protocols are copied after both contacts. Their own contact check then sees the
                ' project and program contacts already in the partial set.
                MM_Project_Protocol(project, f_PMDataSet)
            End If

            Return f_PMDataSet

        Catch ex As Exception
            ' After the exception is logged, the function reaches its end without a Return, so the
            ' caller receives Nothing.
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Adds the project's contact when the shared LU_Contact table holds its GUID, and adds nothing
    ''' when it does not. No duplicate check is needed, because export_project calls this routine
    ''' before any other contact is copied.
    ''' </summary>
    Private Sub LU_ContactFromProject(ByVal Project As PMDataSet.ProjectRow, ByVal f_PartialDataset As PMDataSet)
        Try
            ' "X Is Nothing = False" is read as (X Is Nothing) = False, which means the contact
            ' exists. The same form recurs throughout these copy routines.
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.FindByLU_Contact_GUID(Project.Project_Contact_GUID) Is Nothing = False Then
                Dim CRow As PMDataSet.LU_ContactRow = _
                    My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.FindByLU_Contact_GUID(Project.Project_Contact_GUID)
                f_PartialDataset.LU_Contact.Rows.Add(copyrow(CRow, f_PartialDataset.LU_Contact))
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the project contact, keyed by the program's Program_Contact_GUID. A contact the
    ''' partial set already holds (the project's) is not added again.
    ''' </summary>
    Private Sub LU_ContactFromProgram(ByVal f_ProgramRow As PMDataSet.ProgramRow, ByVal f_PartialDataset As PMDataSet)
        Try
            ' Example: if the project and the program share contact G, the project step has
            ' already added G, the second test fails, and nothing is added. A second add would
            ' clash on the LU_Contact primary key that FindByLU_Contact_GUID searches.
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.FindByLU_Contact_GUID(f_ProgramRow.Program_Contact_GUID) Is Nothing = False AndAlso f_PartialDataset.LU_Contact.FindByLU_Contact_GUID(f_ProgramRow.Program_Contact_GUID) Is Nothing Then
                Dim CRow As PMDataSet.LU_ContactRow = _
                    My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.FindByLU_Contact_GUID(f_ProgramRow.Program_Contact_GUID)
                f_PartialDataset.LU_Contact.Rows.Add(copyrow(CRow, f_PartialDataset.LU_Contact))
            End If
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every protocol link of the project. For each protocol not yet in the partial set, it
    ''' also copies the protocol row, its contact (unless the partial set already holds it), its
    ''' versions and its methods.
    ''' </summary>
    Private Sub MM_Project_Protocol(ByVal Project As PMDataSet.ProjectRow, ByVal f_PartialDataset As PMDataSet)
        Dim ProtocolRow As PMDataSet.ProtocolRow, ContactRow As PMDataSet.LU_ContactRow
        Try
            ' Each project–protocol link is copied, whether or not its protocol has already been
            ' copied.
            For Each MM_Project_ProtocolRow As PMDataSet.MM_Project_ProtocolRow In Project.GetMM_Project_ProtocolRows
                f_PartialDataset.MM_Project_Protocol.Rows.Add(copyrow(MM_Project_ProtocolRow, f_PartialDataset.MM_Project_Protocol))
                ' Only a protocol not yet in the partial set is copied. This check keeps its
                ' versions and methods from being added twice.
                If f_PartialDataset.Protocol.FindByProtocol_GUID(MM_Project_ProtocolRow.MM_Protocol_GUID) Is Nothing Then
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(MM_Project_ProtocolRow.MM_Protocol_GUID) Is Nothing = False Then
                        ProtocolRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(MM_Project_ProtocolRow.MM_Protocol_GUID)
                        f_PartialDataset.Protocol.Rows.Add(copyrow(ProtocolRow, f_PartialDataset.Protocol))
                    End If
                    ' The protocol's contact is added only when it exists in the shared set and is
                    ' not already in the partial set. It may already be there as the project or
                    ' program contact, or as another protocol's contact.
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.FindByLU_Contact_GUID(ProtocolRow.Protocol_Contact_GUID) Is Nothing = False AndAlso f_PartialDataset.LU_Contact.FindByLU_Contact_GUID(ProtocolRow.Protocol_Contact_GUID) Is Nothing Then
                        ContactRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.FindByLU_Contact_GUID(ProtocolRow.Protocol_Contact_GUID)
                        f_PartialDataset.LU_Contact.Rows.Add(copyrow(ContactRow, f_PartialDataset.LU_Contact))
                    End If
                    ' Versions and methods are copied only for a protocol added in this pass. A
                    ' protocol met again through a second link contributes nothing more.
                    ProtocolVersion(ProtocolRow, f_PartialDataset)
                    MM_Protocol_Method(ProtocolRow, f_PartialDataset)
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every version row of the protocol. Each row is first looked up again by its GUID in
    ''' the shared ProtocolVersion table, and only a row found there is copied.
    ''' </summary>
    Private Sub ProtocolVersion(ByVal f_ProtocolRow As PMDataSet.ProtocolRow, ByVal f_PartialDataset As PMDataSet)
        Dim ProtocolVersionRow As PMDataSet.ProtocolVersionRow
        Try
            For Each ProtocolVersionRow In f_ProtocolRow.GetProtocolVersionRows()
                ' The loop variable is reassigned to the row found by GUID. A version missing from
                ' the shared table becomes Nothing and is skipped.
                ProtocolVersionRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.FindByProtocolVersion_GUID(ProtocolVersionRow.ProtocolVersion_GUID)
                If ProtocolVersionRow Is Nothing = False Then
                    f_PartialDataset.ProtocolVersion.Rows.Add(copyrow(ProtocolVersionRow, f_PartialDataset.ProtocolVersion))
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the protocol's method links. A method is copied together with its whole subtree only
    ''' the first time its GUID is met. A link whose method is in neither the partial nor the shared
    ''' set is dropped.
    ''' </summary>
    Private Sub MM_Protocol_Method(ByVal f_ProtocolRow As PMDataSet.ProtocolRow, ByVal f_PartialDataset As PMDataSet)
        Dim MethodRow As PMDataSet.MethodRow, MM_Protocol_Method_Row As PMDataSet.MM_Protocol_MethodRow
        Try
            For Each MM_Protocol_Method_Row In f_ProtocolRow.GetMM_Protocol_MethodRows
                ' Example: protocols A and B both use method M. A's pass copies link A–M, M and
                ' its dependants. B's pass finds M already present, so the Else branch copies only
                ' link B–M.
                If f_PartialDataset.Method.FindByMethod_GUID(MM_Protocol_Method_Row.MM_Method_GUID) Is Nothing = True Then
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(MM_Protocol_Method_Row.MM_Method_GUID) Is Nothing = False Then
                        'copy the MM_Protocol_Method
                        f_PartialDataset.MM_Protocol_Method.Rows.Add(copyrow(MM_Protocol_Method_Row, f_PartialDataset.MM_Protocol_Method))

                        'Get the Method
                        MethodRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(MM_Protocol_Method_Row.MM_Method_GUID)
                        'copy the method
                        f_PartialDataset.Method.Rows.Add(copyrow(MethodRow, f_PartialDataset.Method))
                        'HandleMethodVersion
                        MethodVersion(MethodRow, f_PartialDataset)
                        'HandleMethodAttribute
                        MethodAttribute(MethodRow, f_PartialDataset)
                        SampleAttribute(MethodRow, f_PartialDataset)
                        'HandleMM_Organization_Method
                        MM_Organization_Method(MethodRow, f_PartialDataset)
                        'HandleMM_Method_Reference
                        MM_Method_Reference(MethodRow, f_PartialDataset)
                    End If
                Else
                    ' The method is already in the partial set through another protocol, so only
                    ' this protocol's link is added.
                    f_PartialDataset.MM_Protocol_Method.Rows.Add(copyrow(MM_Protocol_Method_Row, f_PartialDataset.MM_Protocol_Method))
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every version row of the method. This routine is reached only for a method newly
    ''' added to the partial set, so no version is copied twice.
    ''' </summary>
    Private Sub MethodVersion(ByVal f_MethodRow As PMDataSet.MethodRow, ByVal f_PartialDataset As PMDataSet)
        Try
            For Each MethodVersionRow As PMDataSet.MethodVersionRow In f_MethodRow.GetMethodVersionRows
                If MethodVersionRow Is Nothing = False Then
                    f_PartialDataset.MethodVersion.Rows.Add(copyrow(MethodVersionRow, f_PartialDataset.MethodVersion))
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies each attribute of the method, then that attribute's code rows. There is no duplicate
    ''' check, because MM_Protocol_Method calls this routine only for a newly added method.
    ''' </summary>
    Private Sub MethodAttribute(ByVal f_MethodRow As PMDataSet.MethodRow, _
            ByVal f_PartialDataset As PMDataSet)
        Try
            For Each MethodAttributeRow As PMDataSet.MethodAttributeRow In f_MethodRow.GetMethodAttributeRows
                f_PartialDataset.MethodAttribute.Rows.Add(copyrow(MethodAttributeRow, f_PartialDataset.MethodAttribute))
                ' Code rows are copied right after their attribute row, so each code row follows
                ' its parent attribute into the partial set.
                For Each MethodAttributeCodeRow As PMDataSet.MethodAttributeCodeRow In MethodAttributeRow.GetMethodAttributeCodeRows
                    f_PartialDataset.MethodAttributeCode.Rows.Add(copyrow(MethodAttributeCodeRow, f_PartialDataset.MethodAttributeCode))
                Next
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Does for sample attributes and their code rows what MethodAttribute does for method
    ''' attributes. It has the same reliance on being called once per method.
    ''' </summary>
    Private Sub SampleAttribute(ByVal f_MethodRow As PMDataSet.MethodRow, _
            ByVal f_PartialDataset As PMDataSet)
        Try
            For Each SampleAttributeRow As PMDataSet.SampleAttributeRow In f_MethodRow.GetSampleAttributeRows
                f_PartialDataset.SampleAttribute.Rows.Add(copyrow(SampleAttributeRow, f_PartialDataset.SampleAttribute))
                For Each SampleAttributeCodeRow As PMDataSet.SampleAttributeCodeRow In SampleAttributeRow.GetSampleAttributeCodeRows
                    f_PartialDataset.SampleAttributeCode.Rows.Add(copyrow(SampleAttributeCodeRow, f_PartialDataset.SampleAttributeCode))
                Next
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies each organization link of the method, then the organization if it is new, then that
    ''' organization's group if it is new. Example: two organizations in one group add two
    ''' organization rows and one group row.
    ''' </summary>
    Private Sub MM_Organization_Method(ByVal f_MethodRow As PMDataSet.MethodRow, ByVal f_PartialDataset As PMDataSet)
        Dim OrganizationRow As PMDataSet.OrganizationRow, OrganizationGroupRow As PMDataSet.OrganizationGroupRow
        Try
            For Each MM_Organization_MethodRow As PMDataSet.MM_Organization_MethodRow In f_MethodRow.GetMM_Organization_MethodRows
                f_PartialDataset.MM_Organization_Method.Rows.Add(copyrow(MM_Organization_MethodRow, f_PartialDataset.MM_Organization_Method))
                ' An organization already copied, whether for another link or another method, is
                ' skipped, and so is its group check.
                If f_PartialDataset.Organization.FindByOrganization_GUID(MM_Organization_MethodRow.MM_Organization_GUID) Is Nothing = True Then
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.FindByOrganization_GUID(MM_Organization_MethodRow.MM_Organization_GUID) Is Nothing = False Then
                        OrganizationRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.FindByOrganization_GUID(MM_Organization_MethodRow.MM_Organization_GUID)
                        f_PartialDataset.Organization.Rows.Add(copyrow(OrganizationRow, f_PartialDataset.Organization))
                        ' The group is checked only when its organization was just added. A group
                        ' that is already present, or missing from the shared set, is left out.
                        If f_PartialDataset.OrganizationGroup.FindByOrganizationGroup_GUID(OrganizationRow.Organization_OrganizationGroup_GUID) Is Nothing = True Then
                            If My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.FindByOrganizationGroup_GUID(OrganizationRow.Organization_OrganizationGroup_GUID) Is Nothing = False Then
                                OrganizationGroupRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.FindByOrganizationGroup_GUID(OrganizationRow.Organization_OrganizationGroup_GUID)
                                f_PartialDataset.OrganizationGroup.Rows.Add(copyrow(OrganizationGroupRow, f_PartialDataset.OrganizationGroup))
                            End If
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies each reference link of the method, together with the reference it points to. A
    ''' reference can live in the book, journal or website table.
    ''' </summary>
    Private Sub MM_Method_Reference(ByVal f_MethodRow As PMDataSet.MethodRow, ByVal f_PartialDataset As PMDataSet)
        Dim Reference_BookRow As PMDataSet.Reference_BookRow, _
            Reference_JournalRow As PMDataSet.Reference_JournalRow, _
            Reference_WebSiteRow As PMDataSet.Reference_WebSiteRow
        Try
            For Each MM_Method_ReferenceRow As PMDataSet.MM_Method_ReferenceRow In f_MethodRow.GetMM_Method_ReferenceRows
                f_PartialDataset.MM_Method_Reference.Rows.Add(copyrow(MM_Method_ReferenceRow, f_PartialDataset.MM_Method_Reference))
                ' The same MM_Reference_GUID is tried against all three tables, and whichever
                ' table holds it is copied. A GUID found in none of them still has its link
                ' copied, but no reference row.
                If f_PartialDataset.Reference_Book.FindByBook_GUID(MM_Method_ReferenceRow.MM_Reference_GUID) Is Nothing = True Then
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.FindByBook_GUID(MM_Method_ReferenceRow.MM_Reference_GUID) Is Nothing = False Then
                        Reference_BookRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.FindByBook_GUID(MM_Method_ReferenceRow.MM_Reference_GUID)
                        f_PartialDataset.Reference_Book.Rows.Add(copyrow(Reference_BookRow, f_PartialDataset.Reference_Book))
                    End If
                End If
                If f_PartialDataset.Reference_Journal.FindByJournal_GUID(MM_Method_ReferenceRow.MM_Reference_GUID) Is Nothing = True Then
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.FindByJournal_GUID(MM_Method_ReferenceRow.MM_Reference_GUID) Is Nothing = False Then
                        Reference_JournalRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.FindByJournal_GUID(MM_Method_ReferenceRow.MM_Reference_GUID)
                        f_PartialDataset.Reference_Journal.Rows.Add(copyrow(Reference_JournalRow, f_PartialDataset.Reference_Journal))
                    End If
                End If
                If f_PartialDataset.Reference_WebSite.FindByWebSite_GUID(MM_Method_ReferenceRow.MM_Reference_GUID) Is Nothing = True Then
                    If My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.FindByWebSite_GUID(MM_Method_ReferenceRow.MM_Reference_GUID) Is Nothing = False Then
                        Reference_WebSiteRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.FindByWebSite_GUID(MM_Method_ReferenceRow.MM_Reference_GUID)
                        f_PartialDataset.Reference_WebSite.Rows.Add(copyrow(Reference_WebSiteRow, f_PartialDataset.Reference_WebSite))
                    End If
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new row from myNewTable's schema and fills every column of the source row's table
    ''' by name. It returns the row without adding it, and the caller attaches it.
    ''' </summary>
    Private Function copyrow(ByVal myrow As DataRow, ByVal myNewTable As DataTable) As DataRow
        Dim currentrow As DataRow
        Try
            'copy to CurrentRow
            currentrow = myNewTable.NewRow
            ' Each source column must exist by name in the target table, or the indexer throws.
            ' Target columns with no source match keep their defaults. On any exception the error
            ' is logged and the function ends with Nothing.
            For Each Col As DataColumn In myrow.Table.Columns
                currentrow(Col.ColumnName) = myrow(Col.ColumnName)
            Next
            Return currentrow


        Catch ex As Exception
            LogExceptionInFunction(ex, False)
        End Try
    End Function

    ''' <summary>
    ''' Imports a pmd file into the open in-memory data set. It then stops, or saves and patches,
    ''' depending on the status text that ImportPMDFile returns.
    ''' </summary>
    Private Sub mnbDatabase_Import_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbDatabase_Import.Activate
        Try
            Dim ReturnStr As String = ""

            ' The import is given the open data set and its first Schema_Version row, which it
            ' works against.
            ReturnStr = ImportPMDFile(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.CurrentProtocolManagerDataInstance.DataSet.Schema_Version(0), False)

            ' A Nothing result stops the handler before UpdateEntireDataset, patching or any
            ' refresh is reached.
            If ReturnStr Is Nothing Then
                MsgBox("Cannot Import pmd file. Cannot Determine the correct Version")
                Exit Sub
            End If
            ' Only the exact text "VersionMismatch" is treated as a mismatch, and it stops the
            ' handler at the same point.
            If ReturnStr.Equals("VersionMismatch") Then
                MsgBox("Cannot Import pmd file. Versions do not match")
                Exit Sub
            End If

            ' Every other result, the empty string included, reaches UpdateEntireDataset before
            ' the patch step and the message.
            My.Application.CurrentProtocolManagerDataInstance.UpdateEntireDataset()

            ' Example: "Patched From Version: 1.4" contains the marker, so the patch step runs
            ' with "1.4".
            If ReturnStr IsNot Nothing AndAlso ReturnStr.Length > 0 AndAlso ReturnStr.Contains("Patched From Version: ") Then
                Dim Schema_Version As String
                ' The text after the last space is taken as the version. If the status text holds
                ' further words after the version, only the final word is passed.
                Schema_Version = ReturnStr.Substring(ReturnStr.LastIndexOf(" ") + 1)
                ' Patching uses the selection stored by Connect To, not the data instance.
                PatchProtocolsInDatabase(My.Application.gbl_SQLDatabaseInfoObject, Schema_Version)
            End If

            If ReturnStr IsNot Nothing AndAlso ReturnStr.Length > 0 Then
                MsgBox(ReturnStr)
            End If
            ' All three controls are refreshed, not just the active one, because the import may
            ' touch programs, protocols and methods alike.
            pmcProgramProjectManager1.RefreshControl()
            pmcProtocolManager1.RefreshControl()
            pmcMethodManager1.RefreshControl()

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region " Program Menu Handlers "

    Private Sub mndProgram_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mndProgram.Activate
        Try
            mndProgram.Show()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a program, but only while the program/project tab is active. The empty Case branches
    ''' make the item do nothing on the other tabs.
    ''' </summary>
    Private Sub mnbProgram_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProgram_New.Activate
        Dim gProgramGUID As Guid

        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    gProgramGUID = NewProgram()
                    ' NewProgram returns Guid.Empty when no program was created, and the control
                    ' is then left as it is.
                    If gProgramGUID.Equals(System.Guid.Empty) = False Then
                        pmcProgramProjectManager1.RefreshControl()
                    End If
                Case TabByNames.Protocol
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the selected program for editing. EditProgram returns True when the control should be
    ''' reloaded.
    ''' </summary>
    Private Sub mnbProgram_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProgram_Edit.Activate
        Dim EditReturn As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    'A Program must be selected
                    If pmcProgramProjectManager1.HasSelectedElement("Program") = True Then
                        EditReturn = EditProgram(pmcProgramProjectManager1.GetSelectedElementObject("Program").PrimaryKeyGUID)
                        If EditReturn Then
                            pmcProgramProjectManager1.RefreshControl()
                        End If
                    End If
                Case TabByNames.Protocol
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected program, and refreshes the control only when DeleteProgram returns
    ''' True.
    ''' </summary>
    Private Sub mnbProgram_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProgram_Delete.Activate
        Dim DeleteReturn As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    'A Program must be selected
                    If pmcProgramProjectManager1.HasSelectedElement("Program") = True Then
                        DeleteReturn = DeleteProgram(pmcProgramProjectManager1.GetSelectedElementObject("Program").PrimaryKeyGUID)
                        If DeleteReturn Then
                            pmcProgramProjectManager1.RefreshControl()
                        End If
                    End If
                Case TabByNames.Protocol
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the selected program's properties. No result comes back, so no refresh follows.
    ''' </summary>
    Private Sub mnbProgram_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProgram_Properties.Activate
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    'A Program must be selected
                    If pmcProgramProjectManager1.HasSelectedElement("Program") = True Then
                        ShowProgramProperties(pmcProgramProjectManager1.GetSelectedElementObject("Program").PrimaryKeyGUID)
                    End If
                Case TabByNames.Protocol
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region " Project Menu Handlers "

    Private Sub mndProject_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mndProject.Activate
        Try
            mndProject.Show()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a project, suggesting the program at the top of the current selection when there is
    ''' one.
    ''' </summary>
    Private Sub mnbProject_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnbProject_New.Activate
        Dim gProjectGUID As Guid, gProgramGUID As Guid

        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    'Get the current Program
                    gProgramGUID = pmcProgramProjectManager1.GetTopLevelProgramGUID()
                    ' Comparing a Guid with Nothing tests for Guid.Empty, because Nothing is a
                    ' value type's default. An empty result means there is no program to suggest,
                    ' so the plain NewProject is used.
                    If gProgramGUID = Nothing Then
                        gProjectGUID = NewProject()
                    Else
                        gProjectGUID = NewProjectSuggestProgram(gProgramGUID)
                    End If
                    ' Either path returns Guid.Empty when no project was created, and the control
                    ' is then not reloaded.
                    If gProjectGUID.Equals(System.Guid.Empty) = False Then
                        pmcProgramProjectManager1.RefreshControl()
                    End If
                Case TabByNames.Protocol
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Edits the selected project, and reloads on True in the same way as the program edit.
    ''' </summary>
    Private Sub mnbProject_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnbProject_Edit.Activate
        Dim ReturnCode As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    'Project must be selected
                    If pmcProgramProjectManager1.HasSelectedElement("Project") = True Then
                        ReturnCode = EditProject(pmcProgramProjectManager1.GetSelectedElementObject("Project").PrimaryKeyGUID)
                        If ReturnCode Then
                            pmcProgramProjectManager1.RefreshControl()
                        End If
                    End If
                Case TabByNames.Protocol
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Edits which protocols belong to the selected project. A True result reloads the
    ''' program/project control, which shows those protocols.
    ''' </summary>
    Private Sub mnbProject_Protocols_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnbProject_Protocols.Activate
        Dim ReturnCode As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    'Project must be selected
                    If pmcProgramProjectManager1.HasSelectedElement("Project") = True Then
                        ReturnCode = EditProtocolsInProject(pmcProgramProjectManager1.GetSelectedElementObject("Project").PrimaryKeyGUID)
                        If ReturnCode Then
                            pmcProgramProjectManager1.RefreshControl()
                        End If
                    End If
                Case TabByNames.Protocol
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected project, and reloads only on True.
    ''' </summary>
    Private Sub mnbProject_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProject_Delete.Activate
        Dim DeleteReturn As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    'Project must be selected
                    If pmcProgramProjectManager1.HasSelectedElement("Project") = True Then
                        DeleteReturn = DeleteProject(pmcProgramProjectManager1.GetSelectedElementObject("Project").PrimaryKeyGUID)
                        If DeleteReturn Then
                            pmcProgramProjectManager1.RefreshControl()
                        End If
                    End If
                Case TabByNames.Protocol
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the selected project's properties without refreshing afterwards.
    ''' </summary>
    Private Sub mnbProject_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProject_Properties.Activate
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    'Project must be selected
                    If pmcProgramProjectManager1.HasSelectedElement("Project") = True Then
                        ShowProjectProperties(pmcProgramProjectManager1.GetSelectedElementObject("Project").PrimaryKeyGUID)
                    End If
                Case TabByNames.Protocol
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region " Protocol Menu Handlers "

    Private Sub mndProtocol_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mndProtocol.Activate
        Try
            mndProtocol.Show()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a protocol, but only on the protocol tab. An empty GUID means nothing was created,
    ''' so there is no refresh.
    ''' </summary>
    Private Sub mnbProtocol_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProtocol_New.Activate
        Dim gProtocolGUID As Guid
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                    gProtocolGUID = NewProtocol()
                    If gProtocolGUID.Equals(System.Guid.Empty) = False Then
                        pmcProtocolManager1.RefreshControl()
                    End If
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Edits the protocol selected in the protocol control, and reloads that control when
    ''' EditProtocol returns True.
    ''' </summary>
    Private Sub mnbProtocol_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProtocol_Edit.Activate
        Dim EditReturn As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                    'Protocol must be selected
                    If pmcProtocolManager1.HasSelectedElement("Protocol") = True Then
                        EditReturn = EditProtocol(pmcProtocolManager1.GetSelectedElementObject("Protocol").PrimaryKeyGUID)
                        If EditReturn Then
                            pmcProtocolManager1.RefreshControl()
                        End If
                    End If
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Edits the method list of the selected protocol, and reloads the protocol control on True.
    ''' </summary>
    Private Sub mnbProtocol_Methods_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProtocol_Methods.Activate
        Dim ReturnCode As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                    'Protocol must be selected
                    If pmcProtocolManager1.HasSelectedElement("Protocol") = True Then
                        ReturnCode = EditMethodsInProtocol(pmcProtocolManager1.GetSelectedElementObject("Protocol").PrimaryKeyGUID)
                        If ReturnCode Then
                            pmcProtocolManager1.RefreshControl()
                        End If
                    End If
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected protocol. DuplicateProtocol returns the new protocol's GUID, or
    ''' Guid.Empty when no copy was made.
    ''' </summary>
    Private Sub mnbProtocol_Duplicate_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProtocol_Duplicate.Activate
        Dim NewProtocolGUID As Guid
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                    If pmcProtocolManager1.HasSelectedElement("Protocol") = True Then
                        NewProtocolGUID = _
                            DuplicateProtocol(pmcProtocolManager1.GetSelectedElementObject("Protocol").PrimaryKeyGUID)
                        If NewProtocolGUID.Equals(System.Guid.Empty) = False Then
                            pmcProtocolManager1.RefreshControl()
                        End If
                    End If
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Promotes the selected protocol, and reloads the control when PromoteProtocol returns True.
    ''' </summary>
    Private Sub mnbProtocol_Promote_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProtocol_Promote.Activate
        Dim PromoteReturn As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                    If pmcProtocolManager1.HasSelectedElement("Protocol") = True Then
                        PromoteReturn = PromoteProtocol(pmcProtocolManager1.GetSelectedElementObject("Protocol").PrimaryKeyGUID)
                        If PromoteReturn Then
                            pmcProtocolManager1.RefreshControl()
                        End If
                    End If
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected protocol, and reloads only on True.
    ''' </summary>
    Private Sub mnbProtocol_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProtocol_Delete.Activate
        Dim DeleteReturn As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                    If pmcProtocolManager1.HasSelectedElement("Protocol") = True Then
                        DeleteReturn = DeleteProtocol(pmcProtocolManager1.GetSelectedElementObject("Protocol").PrimaryKeyGUID)
                        If DeleteReturn Then
                            pmcProtocolManager1.RefreshControl()
                        End If
                    End If
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows protocol properties on either of two tabs. Each branch reads the selection of the
    ''' control belonging to that tab.
    ''' </summary>
    Private Sub mnbProtocol_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbProtocol_Properties.Activate
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    If pmcProgramProjectManager1.HasSelectedElement("Protocol") = True Then
                        ShowProtocolProperties(pmcProgramProjectManager1.GetSelectedElementObject("Protocol").PrimaryKeyGUID)
                    End If
                Case TabByNames.Protocol
                    If pmcProtocolManager1.HasSelectedElement("Protocol") = True Then
                        ShowProtocolProperties(pmcProtocolManager1.GetSelectedElementObject("Protocol").PrimaryKeyGUID)
                    End If
                Case TabByNames.Method
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region " Method Menu Handlers "

    Private Sub mndMethod_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mndMethod.Activate
        Try
            mndMethod.Show()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a method, but only on the method tab. An empty GUID means nothing was created.
    ''' </summary>
    Private Sub mnbMethod_New_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbMethod_New.Activate
        Dim gMethodGUID As Guid
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                Case TabByNames.Method
                    gMethodGUID = NewMethod()
                    If gMethodGUID.Equals(System.Guid.Empty) = False Then
                        pmcMethodManager1.RefreshControl()
                    End If
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Edits the method selected in the method control, and reloads that control on True.
    ''' </summary>
    Private Sub mnbMethod_Edit_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbMethod_Edit.Activate
        Dim EditReturn As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                Case TabByNames.Method
                    'Method must be selected
                    If pmcMethodManager1.HasSelectedElement("Method") = True Then
                        EditReturn = EditMethod(pmcMethodManager1.GetSelectedElementObject("Method").PrimaryKeyGUID)
                        If EditReturn Then
                            pmcMethodManager1.RefreshControl()
                        End If
                    End If
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected method. A non-empty returned GUID means a copy exists, and the control
    ''' is reloaded.
    ''' </summary>
    Private Sub mnbMethod_Duplicate_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbMethod_Duplicate.Activate
        Dim NewMethodGUID As Guid
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                Case TabByNames.Method
                    If pmcMethodManager1.HasSelectedElement("Method") = True Then
                        NewMethodGUID = _
                            DuplicateMethod(pmcMethodManager1.GetSelectedElementObject("Method").PrimaryKeyGUID)
                        If NewMethodGUID.Equals(System.Guid.Empty) = False Then
                            pmcMethodManager1.RefreshControl()
                        End If
                    End If
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the selected method from whichever tab is active. Each branch reads that tab's
    ''' control, and no control is refreshed afterwards.
    ''' </summary>
    Private Sub mnbMethod_Export_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbMethod_Export.Activate
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    If pmcProgramProjectManager1.HasSelectedElement("Method") = True Then
                        ExportMethod(pmcProgramProjectManager1.GetSelectedElementObject("Method").PrimaryKeyGUID)
                    End If
                Case TabByNames.Protocol
                    If pmcProtocolManager1.HasSelectedElement("Method") = True Then
                        ExportMethod(pmcProtocolManager1.GetSelectedElementObject("Method").PrimaryKeyGUID)
                    End If
                Case TabByNames.Method
                    If pmcMethodManager1.HasSelectedElement("Method") = True Then
                        ExportMethod(pmcMethodManager1.GetSelectedElementObject("Method").PrimaryKeyGUID)
                    End If
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Promotes the selected method, and reloads the method control on True.
    ''' </summary>
    Private Sub mnbMethod_Promote_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbMethod_Promote.Activate
        Dim PromoteReturn As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                Case TabByNames.Method
                    If pmcMethodManager1.HasSelectedElement("Method") = True Then
                        PromoteReturn = PromoteMethod(pmcMethodManager1.GetSelectedElementObject("Method").PrimaryKeyGUID)
                        If PromoteReturn Then
                            pmcMethodManager1.RefreshControl()
                        End If
                    End If
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected method, and reloads only on True.
    ''' </summary>
    Private Sub mnbMethod_Delete_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbMethod_Delete.Activate
        Dim DeleteReturn As Boolean
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                Case TabByNames.Protocol
                Case TabByNames.Method
                    If pmcMethodManager1.HasSelectedElement("Method") = True Then
                        DeleteReturn = DeleteMethod(pmcMethodManager1.GetSelectedElementObject("Method").PrimaryKeyGUID)
                        If DeleteReturn Then
                            pmcMethodManager1.RefreshControl()
                        End If
                    End If
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows method properties on any of the three tabs, taking the selection from the active tab's
    ''' control.
    ''' </summary>
    Private Sub mnbMethod_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbMethod_Properties.Activate
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    If pmcProgramProjectManager1.HasSelectedElement("Method") = True Then
                        ShowMethodProperties(pmcProgramProjectManager1.GetSelectedElementObject("Method").PrimaryKeyGUID)
                    End If
                Case TabByNames.Protocol
                    If pmcProtocolManager1.HasSelectedElement("Method") = True Then
                        ShowMethodProperties(pmcProtocolManager1.GetSelectedElementObject("Method").PrimaryKeyGUID)
                    End If
                Case TabByNames.Method
                    If pmcMethodManager1.HasSelectedElement("Method") = True Then
                        ShowMethodProperties(pmcMethodManager1.GetSelectedElementObject("Method").PrimaryKeyGUID)
                    End If
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the properties of the selected method attribute on any tab. It looks the element up
    ''' under the key "MethodAttribute" in the active control.
    ''' </summary>
    Private Sub mnbMethod_MethodAtt_Properties_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbMethod_MethodAtt_Properties.Activate
        Try
            Select Case tabcManager.SelectedIndex
                Case TabByNames.ProgramProject
                    If pmcProgramProjectManager1.HasSelectedElement("MethodAttribute") = True Then
                        ShowMethodAttributeProperties(pmcProgramProjectManager1.GetSelectedElementObject("MethodAttribute").PrimaryKeyGUID)
                    End If
                Case TabByNames.Protocol
                    If pmcProtocolManager1.HasSelectedElement("MethodAttribute") = True Then
                        ShowMethodAttributeProperties(pmcProtocolManager1.GetSelectedElementObject("MethodAttribute").PrimaryKeyGUID)
                    End If
                Case TabByNames.Method
                    If pmcMethodManager1.HasSelectedElement("MethodAttribute") = True Then
                        ShowMethodAttributeProperties(pmcMethodManager1.GetSelectedElementObject("MethodAttribute").PrimaryKeyGUID)
                    End If
            End Select
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region " Tools Menu Handlers "

    Private Sub mndTools_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mndTool.Activate
        Try
            mndTool.Show()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the organization manager as a modal dialog. The manager controls are not refreshed
    ''' when it closes.
    ''' </summary>
    Private Sub mnbTools_Organization_Manage_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbTools_Organization_Manage.Activate
        Dim OrganizationManager As New Organization_Manager
        Try
            OrganizationManager.ShowDialog()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region " Help Menu Handlers "

#Region " Help Menu Toolstrip Codes "

#End Region

    ''' <summary>
    ''' Opens the reference manager modally. Failures are logged as form-launch errors instead of
    ''' handler errors.
    ''' </summary>
    Private Sub mnbManageReferences_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbManageReferences.Activate
        Dim RefMan As New PELTALIN.ProtocolManager.PMForms.Reference.Reference_Manager

        Try
            RefMan.ShowDialog()

        Catch ex As Exception
            LogExceptionFromFormLaunch(ex, False)
        End Try
    End Sub


    ''' <summary>
    ''' DatasetErrors is opened with Show rather than ShowDialog, so the main window stays usable
    ''' while it is open.
    ''' </summary>
    Private Sub mnbCheckForErrors_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbCheckForErrors.Activate
        Dim recordErrors As New DatasetErrors

        Try
            recordErrors.Show()
        Catch ex As Exception
            LogExceptionFromFormLaunch(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Each report handler in this region opens its report form modally and logs a launch failure
    ''' in the same way.
    ''' </summary>
    Private Sub mnbProgramProjectProtocolReporting_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbProgramProjectProtocolReporting.Activate
        Dim ReportProgram As New ProgramProjectProtocol_Report

        Try
            ReportProgram.ShowDialog()

        Catch ex As Exception
            LogExceptionFromFormLaunch(ex, False)
        End Try
    End Sub

    Private Sub mnbMethodReporting_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbMethodReporting.Activate
        Dim ReportMethod As New Method_Report

        Try
            ReportMethod.ShowDialog()

        Catch ex As Exception
            LogExceptionFromFormLaunch(ex, False)
        End Try
    End Sub


    Private Sub mnbOrganizationReporting_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbOrganizationReporting.Activate
        Dim ReportOrganization As New Organization_Report

        Try
            ReportOrganization.ShowDialog()

        Catch ex As Exception
            LogExceptionFromFormLaunch(ex, False)
        End Try
    End Sub

    Private Sub mndHelp_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mndHelp.Activate
        Try
            mndHelp.Show()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the log file kept under this assembly's name in the system's default viewer.
    ''' </summary>
    Private Sub mnbHelp_OpenLogFile_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbHelp_OpenLogFile.Activate
        Try
            OpenLogFileInDefaultViewer(My.Application.Info.AssemblyName)
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbHelp_SendErrorReport_Activate(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' The inner Catch logs a failure of the About dialog as a launch error. The outer Catch
    ''' receives only exceptions that escape that logging.
    ''' </summary>
    Private Sub mnbHelp_About_Activate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles mnbHelp_About.Activate
        Try
            Try
                My.Forms.About.ShowDialog()
            Catch ex As Exception
                LogExceptionFromFormLaunch(ex, False)
            End Try
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mnbUserGuide_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbUserGuide.Activate
        Try
            ' Process.Start passes the address to the shell, which opens it with the default
            ' handler for that kind of address.
            Process.Start("http://userguide.example/pm")
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Private Sub mndReports_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mndReports.Activate
        Try
            mndReports.Show()
        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#End Region


End Class
End Namespace
