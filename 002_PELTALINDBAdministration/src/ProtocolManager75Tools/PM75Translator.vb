' Copies every table of a 0.75-format Protocol Builder database into the in-memory dataset of a
' destination PM database, then saves it. The constructor binds the destination. One menu popup
' lets the user pick the origin, and another runs the import. FillOriginalDataset loads the origin
' into a PM75Dataset over a single connection. IsOriginalDataSetEmpty refuses a destination that
' already holds rows, and TranslateTables maps each origin table onto its destination table in a
' fixed parent-before-child order. Each step logs its own exceptions and sets the shared
' _ImportFailed flag, which the handler checks so that nothing is saved after a failure.
Imports PELTALIN.DataAccessModule.PELTALINDataAccess
Imports PELTALIN.DataAccessModule.WinForms
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports System.Data.SqlClient
Imports TD.SandBar
Imports TD.Eyefinder
Imports TD.SandBar.ToolbarCollection
Imports PELTALIN.ErrorModule
Imports PELTALIN.Utilities
Imports PELTALIN.DBAdministration.ProtocolManager75Tools.PM75DatasetTableAdapters

Namespace ProtocolManager75Tools
''' <summary>
''' Form whose two menu popups drive the import; the origin dataset and the destination instance it
''' holds are replaced on each import run rather than reused.
''' </summary>
Public Class PM75Translator

#Region "Declarations"

    ''' <summary>
    ''' Snapshot of the origin tables, replaced by each FillOriginalDataset call and only read
    ''' afterwards; every Translate method assumes it was filled earlier in the same run.
    ''' </summary>
    Private _OriginalPMDataSet As PM75Dataset
    ' Old PM .75 Database
    Private _OriginalPMDatabaseInfo As IDatabaseInfoObject
    ' New PM Database
    Private _DestinationPMDatabaseInfo As IDatabaseInfoObject
    ''' <summary>
    ''' Holds the dataset every Translate method writes into; it is rebuilt at the start of each
    ''' import, so a retry does not work on the instance an earlier failed run added rows to.
    ''' </summary>
    Private _DestinationPMDataInstance As PMDataInstance
    ' Set when filling or translating logs an exception; nothing is saved for that run.
    Private _ImportFailed As Boolean

#End Region

#Region "Constructor"

    ''' <summary>
    ''' Takes the destination connection details only; the origin is chosen later through the menu,
    ''' and until then the translate menu does nothing.
    ''' </summary>
    Public Sub New(ByVal DatabaseInfoObject As IDatabaseInfoObject)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            _DestinationPMDatabaseInfo = DatabaseInfoObject
            ' Built here as well as at each import, so a destination instance exists as soon as
            ' the form opens; the translate handler replaces it before reading it.
            _DestinationPMDataInstance = New PMDataInstance(_DestinationPMDatabaseInfo)

            ' The grid holds the same object the import later passes to PMDataInstance, so any
            ' change made through the grid is what the import connects with.
            pgrdDestinationDatabaseInformation.SelectedObject = _DestinationPMDatabaseInfo

        Catch ex As Exception
            ' A failure is logged and the form still opens, possibly with no destination instance;
            ' the translate handler builds a new one anyway before using it.
            LogExceptionInFormNew(ex, False)
        End Try

    End Sub

#End Region

#Region "Event Handlers"

    ''' <summary>
    ''' Runs when the connect menu is about to open, so opening the menu acts as the command: it
    ''' asks for the origin database and remembers the choice.
    ''' </summary>
    Private Sub mnbConnectOldPMDatabase_Activate(ByVal sender As Object, ByVal e As TD.SandBar.MenuPopupEventArgs) Handles mnbConnectOldPMDatabase.BeforePopup
        Try
            Dim DatabaseSelectInstance As New DatabaseSelect("Protocol Builder Beta 0.75", "0.75.0.1")
            ' Modal call; the selected database is read only after the dialog has closed.
            Dim DialogResult As DialogResult = DatabaseSelectInstance.ShowDialog()

            ' Any result other than OK keeps whatever origin was chosen before, including none at
            ' all.
            If DialogResult = Windows.Forms.DialogResult.OK Then

                'Initialize Database  Information for .75 
                _OriginalPMDatabaseInfo = DatabaseSelectInstance.SelectedDatabaseInformation
                ' Showing the same object lets the user review the settings whose connection
                ' string FillOriginalDataset will use.
                pgrdOriginationDatabaseInformation.SelectedObject = _OriginalPMDatabaseInfo

            Else

                ' Return, do nothing

            End If

        Catch ex As Exception
            LogExceptionFromFormLaunch(ex, False)
        End Try

    End Sub
    ''' <summary>
    ''' Runs when the translate menu is about to open. The order matters: rebuild the destination
    ''' instance, fill the origin, stop on fill errors, check that the destination is empty,
    ''' confirm, translate, stop on translate errors, then save once.
    ''' </summary>
    Private Sub mnbTranslate_Activate(ByVal sender As Object, ByVal e As TD.SandBar.MenuPopupEventArgs) Handles mnbTranslate.BeforePopup
        Try

            ' With no origin chosen yet, opening the menu does nothing and shows nothing.
            If Not _OriginalPMDatabaseInfo Is Nothing Then

                ' The emptiness check and every Translate method work on this new instance's
                ' DataSet.
                _DestinationPMDataInstance = New PMDataInstance(_DestinationPMDatabaseInfo)
                ' Cleared before each run, because the fill and translate steps only ever set the
                ' flag and never reset it.
                _ImportFailed = False

                ' Fill errors are logged inside FillOriginalDataset and end the run before
                ' anything is translated.
                FillOriginalDataset()
                ' A failed fill can leave the origin dataset partly loaded, and translating it
                ' would copy an incomplete origin, so the run stops here.
                If _ImportFailed Then
                    Exit Sub
                End If

                ' True only when every checked destination table has no rows. When rows are found,
                ' the check shows its own message; on an exception it yields False. In both cases
                ' no confirmation or import follows.
                If IsOriginalDataSetEmpty() Then

                    ' Asked only after the destination has passed the emptiness check; any answer
                    ' but Yes ends the run before a single row is added.
                    Dim result As DialogResult = MessageBox.Show("Are you Sure!", "Import?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result <> Windows.Forms.DialogResult.Yes Then
                        Exit Sub

                    End If

                    ' Fills the destination dataset in memory only; nothing reaches the
                    ' destination database until the save below.
                    TranslateTables()

                    ' Exceptions inside TranslateTables are logged there and never reach this
                    ' handler; they mark the run as failed, and then nothing is saved. An exception from
                    ' the save itself goes to the catch below, and the success message is not
                    ' shown.
                    If _ImportFailed Then
                        Exit Sub
                    End If
                    ' Single save for all translated tables, reached only when no fill or
                    ' translate step set the failure flag.
                    _DestinationPMDataInstance.UpdateEntireDataset()
                    ' Shown only after the save returned without an exception.
                    MsgBox("Import Succeeded.")

                End If

            End If

        Catch ex As Exception
            LogExceptionInHandler(ex, False)
        End Try
    End Sub

#End Region

#Region "Functions"

    ''' <summary>
    ''' Loads all nineteen origin tables into a new PM75Dataset. Every adapter is created here and
    ''' handed the same connection, so one connection serves all fills. Any exception is logged and
    ''' marks the run failed, leaving the dataset with whatever tables were filled before the error.
    ''' </summary>
    Private Sub FillOriginalDataset()
        Dim LU_ContactTableAdapter As New LU_ContactTableAdapter
        Dim Method_Attribute_CodesTableAdapter As New Method_Attribute_CodesTableAdapter
        Dim Method_AttributeTableAdapter As New Method_AttributeTableAdapter
        Dim Method_VersionTableAdapter As New Method_VersionTableAdapter
        Dim MethodTableAdapter As New MethodTableAdapter
        Dim MM_Method_ReferenceTableAdapter As New MM_Method_ReferenceTableAdapter
        Dim MM_Organization_MethodTableAdapter As New MM_Organization_MethodTableAdapter
        Dim MM_Project_ProtocolTableAdapter As New MM_Project_ProtocolTableAdapter
        Dim MM_Protocol_MethodTableAdapter As New MM_Protocol_MethodTableAdapter
        Dim Organization_TypeTableAdapter As New Organization_TypeTableAdapter
        Dim OrganizationTableAdapter As New OrganizationTableAdapter
        Dim ProgramTableAdapter As New ProgramTableAdapter
        Dim ProjectTableAdapter As New ProjectTableAdapter
        Dim Protocol_VersionTableAdapter As New Protocol_VersionTableAdapter
        Dim ProtocolTableAdapter As New ProtocolTableAdapter
        Dim Reference_BookTableAdapter As New Reference_BookTableAdapter
        Dim Reference_JournalTableAdapter As New Reference_JournalTableAdapter
        Dim Reference_WebSiteTableAdapter As New Reference_WebSiteTableAdapter
        Dim Schema_VersionTableAdapter As New Schema_VersionTableAdapter

        Try

            ' Using closes the connection when the block is left, also when a fill throws and
            ' control jumps to the catch.
            Using OriginSqlConnection As New SqlClient.SqlConnection(_OriginalPMDatabaseInfo.ConnectionString)
                ' Each adapter's own connection is replaced by the shared one, so all fills use
                ' the connection string chosen in the dialog rather than any adapter default.
                LU_ContactTableAdapter.Connection = OriginSqlConnection
                Method_Attribute_CodesTableAdapter.Connection = OriginSqlConnection
                Method_AttributeTableAdapter.Connection = OriginSqlConnection
                Method_VersionTableAdapter.Connection = OriginSqlConnection
                MethodTableAdapter.Connection = OriginSqlConnection
                MM_Method_ReferenceTableAdapter.Connection = OriginSqlConnection
                MM_Organization_MethodTableAdapter.Connection = OriginSqlConnection
                MM_Project_ProtocolTableAdapter.Connection = OriginSqlConnection
                MM_Protocol_MethodTableAdapter.Connection = OriginSqlConnection
                Organization_TypeTableAdapter.Connection = OriginSqlConnection
                OrganizationTableAdapter.Connection = OriginSqlConnection
                ProgramTableAdapter.Connection = OriginSqlConnection
                ProjectTableAdapter.Connection = OriginSqlConnection
                Protocol_VersionTableAdapter.Connection = OriginSqlConnection
                ProtocolTableAdapter.Connection = OriginSqlConnection
                Reference_BookTableAdapter.Connection = OriginSqlConnection
                Reference_JournalTableAdapter.Connection = OriginSqlConnection
                Reference_WebSiteTableAdapter.Connection = OriginSqlConnection
                Schema_VersionTableAdapter.Connection = OriginSqlConnection

                ' Opened once up front; an adapter fill on an already open connection leaves it
                ' open, so the nineteen fills reuse it instead of opening and closing it per
                ' table.
                OriginSqlConnection.Open()
                ' A fresh dataset each run keeps rows from an earlier fill out. It is assigned
                ' before the fills, so after a failure the field holds a partly filled set.
                _OriginalPMDataSet = New PM75Dataset

                LU_ContactTableAdapter.Fill(_OriginalPMDataSet.LU_Contact)
                Method_Attribute_CodesTableAdapter.Fill(_OriginalPMDataSet.Method_Attribute_Codes)
                Method_AttributeTableAdapter.Fill(_OriginalPMDataSet.Method_Attribute)
                Method_VersionTableAdapter.Fill(_OriginalPMDataSet.Method_Version)
                MethodTableAdapter.Fill(_OriginalPMDataSet.Method)
                MM_Method_ReferenceTableAdapter.Fill(_OriginalPMDataSet.MM_Method_Reference)
                MM_Organization_MethodTableAdapter.Fill(_OriginalPMDataSet.MM_Organization_Method)
                MM_Project_ProtocolTableAdapter.Fill(_OriginalPMDataSet.MM_Project_Protocol)
                MM_Protocol_MethodTableAdapter.Fill(_OriginalPMDataSet.MM_Protocol_Method)
                Organization_TypeTableAdapter.Fill(_OriginalPMDataSet.Organization_Type)
                OrganizationTableAdapter.Fill(_OriginalPMDataSet.Organization)
                ProgramTableAdapter.Fill(_OriginalPMDataSet.Program)
                ProjectTableAdapter.Fill(_OriginalPMDataSet.Project)
                Protocol_VersionTableAdapter.Fill(_OriginalPMDataSet.Protocol_Version)
                ProtocolTableAdapter.Fill(_OriginalPMDataSet.Protocol)
                Reference_BookTableAdapter.Fill(_OriginalPMDataSet.Reference_Book)
                Reference_JournalTableAdapter.Fill(_OriginalPMDataSet.Reference_Journal)
                Reference_WebSiteTableAdapter.Fill(_OriginalPMDataSet.Reference_WebSite)
                Schema_VersionTableAdapter.Fill(_OriginalPMDataSet.Schema_Version)

            End Using

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            ' The translate handler checks this right after the fill returns and ends the run.
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Inspects the destination dataset, not the origin. Any row in any of the eighteen checked
    ''' tables refuses the import. The check only sees rows already loaded into this instance's
    ''' dataset.
    ''' </summary>
    Private Function IsOriginalDataSetEmpty() As Boolean
        Try

            ' Or, not OrElse, so every count is evaluated. The outcome is still decided by whether
            ' any single table has a positive count.
            If _DestinationPMDataInstance.DataSet.LU_Contact.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.Program.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.Project.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.Protocol.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.ProtocolVersion.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.MM_Project_Protocol.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.OrganizationGroup.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.Organization.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.Reference_Book.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.Reference_Journal.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.Reference_WebSite.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.Method.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.MethodAttribute.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.MethodAttributeCode.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.MethodVersion.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.MM_Method_Reference.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.MM_Organization_Method.Rows.Count > 0 Or _
            _DestinationPMDataInstance.DataSet.MM_Protocol_Method.Rows.Count > 0 Then

                ' Tells the user why nothing happened; the caller shows no further message on this
                ' path.
                MsgBox("The Database is not empty, imports can only be done into empty databases")
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            ' After logging, control reaches End Function without a Return, so the function yields
            ' the Boolean default False and the caller skips the import.
            LogExceptionInFunction(ex, False)
        End Try

    End Function
    ''' <summary>
    ''' Runs the translations so that each table filtered against another comes after it. Method
    ''' precedes MethodAttribute, which precedes its codes. Method also precedes the method versions
    ''' and links, and Organization_Type precedes Organization. Protocol precedes its versions.
    ''' Project, Protocol, Organization and the three reference tables all precede the link tables
    ''' that test for them. A call moved ahead of its parent has its rows dropped silently rather
    ''' than failing.
    ''' </summary>
    Private Sub TranslateTables()
        Try

            ' Each Translate method catches and logs its own exceptions, so one failing table does
            ' not stop the later ones; the shared flag still blocks the save.
            Translate_LU_Contact()
            Translate_Program()
            Translate_Project()
            Translate_Protocol()
            Translate_Protocol_Version()
            Translate_MM_Project_Protocol()
            Translate_Organization_Type()
            Translate_Organization()
            Translate_Reference_Book()
            Translate_Reference_Journal()
            Translate_Reference_WebSite()
            Translate_Method()
            Translate_Method_Attribute()
            Translate_Method_Attribute_Codes()
            Translate_Method_Version()
            Translate_MM_Method_Reference()
            Translate_MM_Organization_Method()
            Translate_MM_Protocol_Method()

        Catch ex As Exception
            ' Reached only by exceptions raised outside the individual methods' own handlers.
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies contacts one to one while renaming columns. The GUID is always copied, and each
    ''' optional column only when it is set; otherwise the destination column keeps the new row's
    ''' default.
    ''' </summary>
    Private Sub Translate_LU_Contact()
        Try
            Dim Row As PMDataSet.LU_ContactRow
            For Each OriginRow As PM75Dataset.LU_ContactRow In _OriginalPMDataSet.LU_Contact.Rows

                'Build a row
                Row = _DestinationPMDataInstance.DataSet.LU_Contact.NewLU_ContactRow
                ' Keeping the origin GUID means the contact GUIDs that Program, Project and
                ' Protocol copy unchanged still point at this contact.
                Row.LU_Contact_GUID = OriginRow.Contact_GUID
                If Not OriginRow.IsContact_NameNull Then
                    Row.LU_Contact_Name = OriginRow.Contact_Name
                End If
                If Not OriginRow.IsContact_TitleNull Then
                    Row.LU_Contact_Title = OriginRow.Contact_Title
                End If
                If Not OriginRow.IsContact_EmailNull Then
                    Row.LU_Contact_Email = OriginRow.Contact_Email
                End If
                If Not OriginRow.IsContact_PhoneNull Then
                    Row.LU_Contact_Phone = OriginRow.Contact_Phone
                End If
                If Not OriginRow.IsContact_AddressNull Then
                    Row.LU_Contact_Address = OriginRow.Contact_Address
                End If
                If Not OriginRow.IsContact_URLNull Then
                    Row.LU_Contact_URL = OriginRow.Contact_URL
                End If

                'Add it to the data set in destination database
                _DestinationPMDataInstance.DataSet.LU_Contact.AddLU_ContactRow(Row)

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            ' Rows added before the exception stay in the destination dataset, but the flag keeps
            ' them from being saved.
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies attribute codes, filling a missing or blank text from the code. It keeps only codes
    ''' whose attribute Translate_Method_Attribute has already added.
    ''' </summary>
    Private Sub Translate_Method_Attribute_Codes()
        Try

            Dim Row As PMDataSet.MethodAttributeCodeRow
            For Each OriginRow As PM75Dataset.Method_Attribute_CodesRow In _OriginalPMDataSet.Method_Attribute_Codes.Rows

                'Build a Row
                Row = _DestinationPMDataInstance.DataSet.MethodAttributeCode.NewMethodAttributeCodeRow
                Row.MethodAttributeCode_GUID = OriginRow.MA_Code_GUID
                ' The attribute GUID is copied without a null check; it decides below whether the
                ' code is kept at all.
                Row.MethodAttributeCode_MethodAttribute_GUID = OriginRow.MA_Code_MethodAtt_GUID

                If Not OriginRow.IsMA_Code_CodeNull Then
                    Row.MethodAttributeCode_Code = OriginRow.MA_Code_Code
                End If
                ' Text falls back to the code when the origin text is null: code 'A' with null
                ' text gives text 'A'. With both null, the text stays unset.
                If Not OriginRow.IsMA_Code_TextNull Then
                    Row.MethodAttributeCode_Text = OriginRow.MA_Code_Text
                Else
                    If Not OriginRow.IsMA_Code_CodeNull Then
                        Row.MethodAttributeCode_Text = OriginRow.MA_Code_Code
                    End If
                End If
                ' Second fallback, for text that is present but blank: code 'A' with text '   '
                ' trims to length 0, so the text becomes 'A'. AndAlso tests the code first, so the
                ' destination text is read only when one of the branches above has set it.
                If Not OriginRow.IsMA_Code_CodeNull AndAlso Trim(Row.MethodAttributeCode_Text).Length = 0 AndAlso OriginRow.MA_Code_Code.Length > 0 Then
                    Row.MethodAttributeCode_Text = OriginRow.MA_Code_Code
                End If
                ' A missing active flag defaults to True.
                If Not OriginRow.IsMA_Code_ActiveNull Then
                    Row.MethodAttributeCode_Active = OriginRow.MA_Code_Active
                Else
                    Row.MethodAttributeCode_Active = True
                End If
                If Not OriginRow.IsMA_Code_OrderNull Then
                    ' Converted to Double to match the destination column.
                    Row.MethodAttributeCode_Order = CDbl(OriginRow.MA_Code_Order)
                End If
                If Not OriginRow.IsMA_Code_DescriptionNull Then
                    ' Descriptions longer than 255 characters are cut to their first 254: 300
                    ' characters become 254, while exactly 255 are kept whole.
                    If OriginRow.MA_Code_Description.Length > 255 Then
                        Row.MethodAttributeCode_Description = OriginRow.MA_Code_Description.Substring(0, 254)
                    Else
                        Row.MethodAttributeCode_Description = OriginRow.MA_Code_Description
                    End If

                End If

                'Add it to the dataset in destination Database
                If Not _DestinationPMDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(Row.MethodAttributeCode_MethodAttribute_GUID) Is Nothing Then
                    ' Only reached when the code's attribute GUID matches a destination
                    ' MethodAttribute row. This also drops codes of attributes that were
                    ' themselves skipped for lacking a method.
                    _DestinationPMDataInstance.DataSet.MethodAttributeCode.AddMethodAttributeCodeRow(Row)
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies method attributes, giving fixed values to columns the origin may leave null. It adds
    ''' only attributes whose method is already in the destination.
    ''' </summary>
    Private Sub Translate_Method_Attribute()
        Try

            Dim Row As PMDataSet.MethodAttributeRow
            For Each OriginRow As PM75Dataset.Method_AttributeRow In _OriginalPMDataSet.Method_Attribute.Rows

                'Build a row
                Row = _DestinationPMDataInstance.DataSet.MethodAttribute.NewMethodAttributeRow
                Row.MethodAtt_GUID = OriginRow.MethodAtt_GUID
                If Not OriginRow.IsMethodAtt_Method_GUIDNull Then
                    Row.MethodAtt_Method_GUID = OriginRow.MethodAtt_Method_GUID
                End If
                If Not OriginRow.IsMethodAtt_FieldNameNull Then
                    Row.MethodAtt_FieldName = OriginRow.MethodAtt_FieldName
                End If
                If Not OriginRow.IsMethodAtt_CaptionNull Then
                    Row.MethodAtt_Caption = OriginRow.MethodAtt_Caption
                End If
                If Not OriginRow.IsMethodAtt_OrderNull Then
                    Row.MethodAtt_Order = OriginRow.MethodAtt_Order
                End If
                If Not OriginRow.IsMethodAtt_Unit_GUIDNull Then
                    ' A missing unit takes a fixed GUID; the data type and data level defaults
                    ' below work the same way and are used as they stand.
                    Row.MethodAtt_Unit_GUID = OriginRow.MethodAtt_Unit_GUID
                Else
                    Row.MethodAtt_Unit_GUID = New System.Guid("61A6F083-3512-459A-9A1E-54A6E7C3CC84")
                End If
                If Not OriginRow.IsMethodAtt_DataType_GUIDNull Then
                    Row.MethodAtt_DataType_GUID = OriginRow.MethodAtt_DataType_GUID
                Else
                    Row.MethodAtt_DataType_GUID = New System.Guid("575C7C4C-A734-4FB7-BC5B-84344741B9F2")
                End If
                If Not OriginRow.IsMethodAtt_DecimalPlacesNull Then
                    Row.MethodAtt_DecimalPlaces = OriginRow.MethodAtt_DecimalPlaces
                End If
                If Not OriginRow.IsMethodAtt_RolldownNull Then
                    ' A null rolldown becomes False; null AllowNull and Visible further down
                    ' become True instead.
                    Row.MethodAtt_Rolldown = OriginRow.MethodAtt_Rolldown
                Else
                    Row.MethodAtt_Rolldown = False
                End If
                If Not OriginRow.IsMethodAtt_Value_DefaultNull Then
                    Row.MethodAtt_Value_Default = OriginRow.MethodAtt_Value_Default
                End If
                If Not OriginRow.IsMethodAtt_Value_MinimumNull Then
                    Row.MethodAtt_Value_Minimum = OriginRow.MethodAtt_Value_Minimum
                End If
                If Not OriginRow.IsMethodAtt_Value_MaximumNull Then
                    Row.MethodAtt_Value_Maximum = OriginRow.MethodAtt_Value_Maximum
                End If
                If Not OriginRow.IsMethodAtt_Value_LengthNull Then
                    Row.MethodAtt_Value_Length = OriginRow.MethodAtt_Value_Length
                End If
                If Not OriginRow.IsMethodAtt_AllowNullNull Then
                    Row.MethodAtt_AllowNull = OriginRow.MethodAtt_AllowNull
                Else
                    Row.MethodAtt_AllowNull = True
                End If
                If Not OriginRow.IsMethodAtt_VisibleNull Then
                    Row.MethodAtt_Visible = OriginRow.MethodAtt_Visible
                Else
                    Row.MethodAtt_Visible = True
                End If
                If Not OriginRow.IsMethodAtt_DescriptionNull Then
                    Row.MethodAtt_Description = OriginRow.MethodAtt_Description
                End If
                If Not OriginRow.IsMethodAtt_Level_GUIDNull Then
                    ' The origin's level column maps onto the destination's data level column.
                    Row.MethodAtt_DataLevel_GUID = OriginRow.MethodAtt_Level_GUID
                Else
                    Row.MethodAtt_DataLevel_GUID = New System.Guid("de2bd740-4469-417d-8da9-b0615f0e14ee")
                End If
                ' These two columns get the same value for every row, since no origin column is
                ' read for them.
                Row.MethodAtt_LimitToList = False
                Row.MethodAtt_DisplayLength = 0

                'Add the row to the database
                If Not OriginRow.IsMethodAtt_Method_GUIDNull Then
                    ' Attributes with a null method GUID were excluded just before this, so the
                    ' unset method column is never read here. Attributes whose method is not in
                    ' the destination are dropped as well.
                    If Not _DestinationPMDataInstance.DataSet.Method.FindByMethod_GUID(Row.MethodAtt_Method_GUID) Is Nothing Then
                        _DestinationPMDataInstance.DataSet.MethodAttribute.AddMethodAttributeRow(Row)
                    End If
                End If

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Builds destination method versions in three steps. First, a generated version for each
    ''' origin method that has none. Second, a copy of each origin version. Third, passes that
    ''' rewrite the family GUID of versions that named a parent, so they join that parent's family.
    ''' </summary>
    Private Sub Translate_Method_Version()
        Try
            Dim Row As PMDataSet.MethodVersionRow

            ' View over the origin versions, re-filtered for each method to count that method's
            ' versions.
            Dim OriginMethodVersionDataView As New DataView(_OriginalPMDataSet.Method_Version)
            ' Live view over the destination versions; it sees rows as they are added, so the
            ' family lookup below finds versions from both earlier steps.
            Dim DestinationMethodVersionDataView As New DataView(_DestinationPMDataInstance.DataSet.MethodVersion)

            ' Versions whose family column still holds a parent method GUID rather than a resolved
            ' family.
            Dim versionsWithParents As List(Of PMDataSet.MethodVersionRow)
            versionsWithParents = New List(Of PMDataSet.MethodVersionRow)
            For Each MetRow As PM75Dataset.MethodRow In _OriginalPMDataSet.Method.Rows
                OriginMethodVersionDataView.RowFilter = DataViewTools.GetFilterStringByGuid(_OriginalPMDataSet.Method_Version.MV_Method_GUIDColumn.ToString, MetRow.Method_GUID)
                ' Only methods with no origin version get a generated one, so every origin method
                ' ends up with at least one version row.
                If OriginMethodVersionDataView.Count = 0 Then
                    'Build a Row
                    Row = _DestinationPMDataInstance.DataSet.MethodVersion.NewMethodVersionRow
                    ' A new GUID, because there is no origin version to take one from. The method
                    ' is its own family, the description is empty and the timestamp is a fixed
                    ' date.
                    Row.MethodVersion_GUID = System.Guid.NewGuid
                    Row.MethodVersion_Family_GUID = MetRow.Method_GUID
                    Row.MethodVersion_Method_GUID = MetRow.Method_GUID
                    Row.MethodVersion_Description = ""
                    Row.MethodVersion_TimeStamp = New Date(2000, 1, 1)
                    _DestinationPMDataInstance.DataSet.MethodVersion.Rows.Add(Row)
                End If
            Next

            For Each OriginRow As PM75Dataset.Method_VersionRow In _OriginalPMDataSet.Method_Version.Rows
                Row = _DestinationPMDataInstance.DataSet.MethodVersion.NewMethodVersionRow
                Row.MethodVersion_GUID = OriginRow.MV_GUID
                ' A null or empty parent means the version heads a family named after its own
                ' method. Otherwise the parent method GUID is stored for now and the row is queued
                ' for the resolution passes.
                If OriginRow.IsNull(_OriginalPMDataSet.Method_Version.MV_ParentMethod_GUIDColumn) OrElse OriginRow.MV_ParentMethod_GUID = Guid.Empty Then 'funky determination.
                    Row.MethodVersion_Family_GUID = OriginRow.MV_Method_GUID
                Else
                    Row.MethodVersion_Family_GUID = OriginRow.MV_ParentMethod_GUID
                    ' Queued before the method check below, so the list can also hold versions
                    ' that end up not added.
                    versionsWithParents.Add(Row)
                End If
                Row.MethodVersion_Method_GUID = OriginRow.MV_Method_GUID
                Row.MethodVersion_Description = OriginRow.MV_Description
                Row.MethodVersion_TimeStamp = OriginRow.MV_TimeStamp

                'Add it to the destination dataset
                If Not _DestinationPMDataInstance.DataSet.Method.FindByMethod_GUID(Row.MethodVersion_Method_GUID) Is Nothing Then
                    ' Versions of methods missing from the destination are dropped.
                    _DestinationPMDataInstance.DataSet.MethodVersion.AddMethodVersionRow(Row)
                End If
            Next

            'Ensure that method version's parents exist by assigning them to themselves, necessary in order to avoid those pesky null reference exceptions.
            Dim initialCount As Integer = versionsWithParents.Count
            ' Starting at 0 makes the outer loop run whenever any version is queued; with an empty
            ' queue it never runs.
            Dim previousCount As Integer = 0
            While initialCount <> previousCount
                ' The queue length at the start of the pass is kept to detect a pass that resolves
                ' nothing.
                previousCount = initialCount
                While initialCount > 0
                    ' Walks the queue from the end, so RemoveAt does not shift the items still to
                    ' be visited.
                    initialCount = initialCount - 1
                    Row = versionsWithParents.Item(initialCount)
                    ' Finds destination versions of the parent method, since this row's family
                    ' column still holds that method's GUID.
                    DestinationMethodVersionDataView.RowFilter = DataViewTools.GetFilterStringByGuid(_DestinationPMDataInstance.DataSet.MethodVersion.MethodVersion_Method_GUIDColumn.ToString, Row.MethodVersion_Family_GUID)
                    If DestinationMethodVersionDataView.Count > 0 Then
                        ' Takes the family of the first matching row in the view. Example: V2 of
                        ' method M2 names parent M1, and a version of M1 with family M1 exists, so
                        ' V2's family becomes M1 and V2 leaves the queue. If M1's version itself
                        ' named a parent, V2 takes whatever family that row holds at this moment.
                        Row.MethodVersion_Family_GUID = CType(DestinationMethodVersionDataView.Item(0).Item(_DestinationPMDataInstance.DataSet.MethodVersion.MethodVersion_Family_GUIDColumn.ToString()), Guid)
                        versionsWithParents.RemoveAt(initialCount)
                    End If
                End While
                ' A pass that removed nothing means the remaining parents have no version rows.
                ' Those versions fall back to their own method as family, and the loop ends.
                ' Example: V3 of M3 names parent M9, which has no version, so V3's family becomes
                ' M3.
                If previousCount = versionsWithParents.Count Then      '! if the row does not have a valid parent and none exists, then set parent to itself.  this handles null reference exception when a datarelation has child records
                    For Each versionWithInvalidParent As PMDataSet.MethodVersionRow In versionsWithParents
                        versionWithInvalidParent.MethodVersion_Family_GUID = versionWithInvalidParent.MethodVersion_Method_GUID
                    Next
                    Exit While
                End If
                ' Otherwise another pass runs over what is left; an empty queue makes the next
                ' pass end the loop.
                initialCount = versionsWithParents.Count
            End While
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies methods one to one with no parent check, so every origin method is added. The method
    ''' version, attribute and link translations filter against these rows.
    ''' </summary>
    Private Sub Translate_Method()
        Try
            Dim Row As PMDataSet.MethodRow 'The row to be inserted into the destiantion data set
            For Each OriginRow As PM75Dataset.MethodRow In _OriginalPMDataSet.Method.Rows
                'Build a row
                Row = _DestinationPMDataInstance.DataSet.Method.NewMethodRow
                Row.Method_GUID = OriginRow.Method_GUID
                If Not OriginRow.IsMethod_Shape_GUIDNull Then
                    Row.Method_Shape_GUID = OriginRow.Method_Shape_GUID
                End If
                If Not OriginRow.IsMethod_NameNull Then
                    Row.Method_Name = OriginRow.Method_Name
                End If
                If Not OriginRow.IsMethod_DescriptionNull Then
                    ' Descriptions over 4000 characters keep their first 3999: 4500 characters
                    ' become 3999, while exactly 4000 are kept whole.
                    If OriginRow.Method_Description.Length > 4000 Then
                        Row.Method_Description = OriginRow.Method_Description.Substring(0, 3999)
                    Else
                        Row.Method_Description = OriginRow.Method_Description
                    End If
                End If
                ' A null single-record flag becomes False.
                If OriginRow.IsMethod_SingleRecordNull Then
                    Row.Method_SingleRecord = False
                Else
                    Row.Method_SingleRecord = OriginRow.Method_SingleRecord
                End If
                ' The record count is always left null, whatever the origin holds.
                Row.SetMethod_RecordCountNull()
                ' 0.75 has no Retired column; the destination requires one.
                Row.Method_Retired = False
                If Not OriginRow.IsMethod_UnitSystemNull Then
                    Row.Method_UnitSystem = OriginRow.Method_UnitSystem
                End If
                If Not OriginRow.IsMethod_ProductionNull Then
                    Row.Method_Production = OriginRow.Method_Production
                End If

                'Add it to the destination Database
                _DestinationPMDataInstance.DataSet.Method.AddMethodRow(Row)

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies method-reference links whose method and reference both exist in the destination,
    ''' adding each pair once.
    ''' </summary>
    Private Sub Translate_MM_Method_Reference()
        Try
            Dim Row As PMDataSet.MM_Method_ReferenceRow
            ' GUID lists of destination rows already translated, so a link is kept only when both
            ' of its ends were added.
            Dim OriginDestinationMethods As New ArrayList
            Dim OriginDestinationReferences As New ArrayList

            For Each DestinationMethodRow As PMDataSet.MethodRow In _DestinationPMDataInstance.DataSet.Method.Rows
                OriginDestinationMethods.Add(DestinationMethodRow.Method_GUID)
            Next
            ' Books, journals and websites all feed one list, so a link's reference GUID may match
            ' a row in any of the three tables.
            For Each DestinationBookRow As PMDataSet.Reference_BookRow In _DestinationPMDataInstance.DataSet.Reference_Book.Rows
                OriginDestinationReferences.Add(DestinationBookRow.Book_GUID)
            Next
            For Each DestinationJournalRow As PMDataSet.Reference_JournalRow In _DestinationPMDataInstance.DataSet.Reference_Journal.Rows
                OriginDestinationReferences.Add(DestinationJournalRow.Journal_GUID)
            Next
            For Each DestinationWebSiteRow As PMDataSet.Reference_WebSiteRow In _DestinationPMDataInstance.DataSet.Reference_WebSite.Rows
                OriginDestinationReferences.Add(DestinationWebSiteRow.WebSite_GUID)
            Next

            For Each OriginRow As PM75Dataset.MM_Method_ReferenceRow In _OriginalPMDataSet.MM_Method_Reference.Rows

                ' ArrayList.Contains compares the boxed Guids by value; And evaluates both tests
                ' every time.
                If OriginDestinationReferences.Contains(OriginRow.MethodReference_Reference_GUID) And _
                OriginDestinationMethods.Contains(OriginRow.MethodReference_Method_GUID) Then

                    ' The composite-key lookup skips a pair that is already present, so duplicate
                    ' origin links give one row instead of a constraint error on add.
                    If _DestinationPMDataInstance.DataSet.MM_Method_Reference.FindByMM_Reference_GUIDMM_Method_GUID(OriginRow.MethodReference_Reference_GUID, OriginRow.MethodReference_Method_GUID) Is Nothing Then

                        'Build a Row
                        Row = _DestinationPMDataInstance.DataSet.MM_Method_Reference.NewMM_Method_ReferenceRow
                        Row.MM_Reference_GUID = OriginRow.MethodReference_Reference_GUID
                        Row.MM_Method_GUID = OriginRow.MethodReference_Method_GUID
                        ' A null primary flag becomes False.
                        If OriginRow.IsMethodReference_PrimaryNull Then
                            Row.MM_Primary = False
                        Else
                            Row.MM_Primary = OriginRow.MethodReference_Primary
                        End If

                        'Add it to the data set in detination database
                        _DestinationPMDataInstance.DataSet.MM_Method_Reference.AddMM_Method_ReferenceRow(Row)
                    End If
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies organization-method links whose organization and method were both added, once per
    ''' pair.
    ''' </summary>
    Private Sub Translate_MM_Organization_Method()
        Try

            Dim Row As PMDataSet.MM_Organization_MethodRow
            Dim OriginDestinationMethods As New ArrayList
            Dim OriginDestinationOrganizations As New ArrayList

            For Each DestinationMethodRow As PMDataSet.MethodRow In _DestinationPMDataInstance.DataSet.Method.Rows
                OriginDestinationMethods.Add(DestinationMethodRow.Method_GUID)
            Next
            ' Organizations dropped for a missing group are absent from this list, so their links
            ' are dropped too.
            For Each DestinationOrganizationRow As PMDataSet.OrganizationRow In _DestinationPMDataInstance.DataSet.Organization.Rows
                OriginDestinationOrganizations.Add(DestinationOrganizationRow.Organization_GUID)
            Next

            For Each OriginRow As PM75Dataset.MM_Organization_MethodRow In _OriginalPMDataSet.MM_Organization_Method.Rows
                If OriginDestinationOrganizations.Contains(OriginRow.OrganizationMethod_Organization_GUID) And _
                    OriginDestinationMethods.Contains(OriginRow.OrganizationMethod_Method_GUID) Then
                    ' A pair already added is skipped, so duplicate origin links give one row.
                    If _DestinationPMDataInstance.DataSet.MM_Organization_Method.FindByMM_Organization_GUIDMM_Method_GUID(OriginRow.OrganizationMethod_Organization_GUID, OriginRow.OrganizationMethod_Method_GUID) Is Nothing Then

                        'Build a row to be add to destiantion dataset
                        Row = _DestinationPMDataInstance.DataSet.MM_Organization_Method.NewMM_Organization_MethodRow
                        Row.MM_Organization_GUID = OriginRow.OrganizationMethod_Organization_GUID
                        Row.MM_Method_GUID = OriginRow.OrganizationMethod_Method_GUID

                        'Add it to the data set in detination database
                        _DestinationPMDataInstance.DataSet.MM_Organization_Method.AddMM_Organization_MethodRow(Row)
                    End If
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies project-protocol links whose project and protocol were both added, once per pair. It
    ''' runs after Translate_Project and Translate_Protocol, which fill the tables these lists are
    ''' built from.
    ''' </summary>
    Private Sub Translate_MM_Project_Protocol()
        Try

            Dim Row As PMDataSet.MM_Project_ProtocolRow
            Dim OriginDestinationProjects As New ArrayList
            Dim OriginDestinationProtocols As New ArrayList

            For Each DestinationMethodRow As PMDataSet.ProjectRow In _DestinationPMDataInstance.DataSet.Project.Rows
                OriginDestinationProjects.Add(DestinationMethodRow.Project_GUID)
            Next
            For Each DestinationOrganizationRow As PMDataSet.ProtocolRow In _DestinationPMDataInstance.DataSet.Protocol.Rows
                OriginDestinationProtocols.Add(DestinationOrganizationRow.Protocol_GUID)
            Next

            For Each OriginRow As PM75Dataset.MM_Project_ProtocolRow In _OriginalPMDataSet.MM_Project_Protocol.Rows
                If OriginDestinationProjects.Contains(OriginRow.ProjectProtocol_Project_GUID) And _
                    OriginDestinationProtocols.Contains(OriginRow.ProjectProtocol_Protocol_GUID) Then
                    ' A pair already added is skipped, so duplicate origin links give one row.
                    If _DestinationPMDataInstance.DataSet.MM_Project_Protocol.FindByMM_Project_GUIDMM_Protocol_GUID(OriginRow.ProjectProtocol_Project_GUID, OriginRow.ProjectProtocol_Protocol_GUID) Is Nothing Then

                        'Build a row to be add to destiantion dataset
                        Row = _DestinationPMDataInstance.DataSet.MM_Project_Protocol.NewMM_Project_ProtocolRow
                        Row.MM_Project_GUID = OriginRow.ProjectProtocol_Project_GUID
                        Row.MM_Protocol_GUID = OriginRow.ProjectProtocol_Protocol_GUID

                        'Add it to the data set in detination database
                        _DestinationPMDataInstance.DataSet.MM_Project_Protocol.AddMM_Project_ProtocolRow(Row)
                    End If
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies protocol-method links whose protocol and method were both added, once per pair. It
    ''' runs last, after both sides exist.
    ''' </summary>
    Private Sub Translate_MM_Protocol_Method()
        Try
            Dim Row As PMDataSet.MM_Protocol_MethodRow
            Dim OriginDestinationProtocols As New ArrayList
            Dim OriginDestinationMethods As New ArrayList

            For Each DestinationMethodRow As PMDataSet.ProtocolRow In _DestinationPMDataInstance.DataSet.Protocol.Rows
                OriginDestinationProtocols.Add(DestinationMethodRow.Protocol_GUID)
            Next
            For Each DestinationOrganizationRow As PMDataSet.MethodRow In _DestinationPMDataInstance.DataSet.Method.Rows
                OriginDestinationMethods.Add(DestinationOrganizationRow.Method_GUID)
            Next

            For Each OriginRow As PM75Dataset.MM_Protocol_MethodRow In _OriginalPMDataSet.MM_Protocol_Method.Rows

                If OriginDestinationMethods.Contains(OriginRow.ProtocolMethod_Method_GUID) And _
                    OriginDestinationProtocols.Contains(OriginRow.ProtocolMethod_Protocol_GUID) Then

                    ' A pair already added is skipped, so duplicate origin links give one row.
                    If _DestinationPMDataInstance.DataSet.MM_Protocol_Method.FindByMM_Protocol_GUIDMM_Method_GUID(OriginRow.ProtocolMethod_Protocol_GUID, OriginRow.ProtocolMethod_Method_GUID) Is Nothing Then
                        'Build a Row
                        Row = _DestinationPMDataInstance.DataSet.MM_Protocol_Method.NewMM_Protocol_MethodRow
                        Row.MM_Method_GUID = OriginRow.ProtocolMethod_Method_GUID
                        Row.MM_Protocol_GUID = OriginRow.ProtocolMethod_Protocol_GUID

                        'Add it to the data set in destination Database
                        _DestinationPMDataInstance.DataSet.MM_Protocol_Method.AddMM_Protocol_MethodRow(Row)

                    End If

                End If

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies origin organization types into the destination's organization groups. Their GUIDs are
    ''' kept, so Translate_Organization can find them by the organization's type GUID.
    ''' </summary>
    Private Sub Translate_Organization_Type()
        Try
            Dim Row As PMDataSet.OrganizationGroupRow
            For Each OriginRow As PM75Dataset.Organization_TypeRow In _OriginalPMDataSet.Organization_Type.Rows

                'Build a Row
                Row = _DestinationPMDataInstance.DataSet.OrganizationGroup.NewOrganizationGroupRow
                Row.OrganizationGroup_GUID = OriginRow.OrganizationType_GUID

                If Not OriginRow.IsOrganizationType_NameNull Then
                    Row.OrganizationGroup_Name = OriginRow.OrganizationType_Name
                End If
                If Not OriginRow.IsOrganizationType_DescriptionNull Then
                    Row.OrganizationGroup_Description = OriginRow.OrganizationType_Description
                End If

                'Add it to the data set in destination Database
                _DestinationPMDataInstance.DataSet.OrganizationGroup.AddOrganizationGroupRow(Row)

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies organizations, mapping the type GUID onto the group GUID. Organizations with no type,
    ''' or with a type that was not added, are dropped.
    ''' </summary>
    Private Sub Translate_Organization()
        Try

            Dim Row As PMDataSet.OrganizationRow
            For Each OriginRow As PM75Dataset.OrganizationRow In _OriginalPMDataSet.Organization.Rows

                'Build a Row
                Row = _DestinationPMDataInstance.DataSet.Organization.NewOrganizationRow
                Row.Organization_GUID = OriginRow.Organization_GUID

                If Not OriginRow.IsOrganization_Type_GUIDNull Then
                    Row.Organization_OrganizationGroup_GUID = OriginRow.Organization_Type_GUID
                End If
                If Not OriginRow.IsOrganization_NameNull Then
                    Row.Organization_Name = OriginRow.Organization_Name
                End If
                If Not OriginRow.IsOrganization_DescriptionNull Then
                    Row.Organization_Description = OriginRow.Organization_Description
                End If

                'Add it to the data set in detination database
                If Not OriginRow.IsOrganization_Type_GUIDNull AndAlso Not _DestinationPMDataInstance.DataSet.OrganizationGroup.FindByOrganizationGroup_GUID(Row.Organization_OrganizationGroup_GUID) Is Nothing Then
                    ' Reached only when a type GUID was set: AndAlso tests that first, so the
                    ' lookup never reads an unset group column.
                    _DestinationPMDataInstance.DataSet.Organization.AddOrganizationRow(Row)
                End If
            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies programs one to one. The contact GUID is copied as is, without checking that the
    ''' contact exists.
    ''' </summary>
    Private Sub Translate_Program()
        Try

            'Declarations
            Dim Row As PMDataSet.ProgramRow
            For Each OriginRow As PM75Dataset.ProgramRow In _OriginalPMDataSet.Program.Rows

                'Build a row
                Row = _DestinationPMDataInstance.DataSet.Program.NewProgramRow

                Row.Program_GUID = OriginRow.Program_GUID

                If Not OriginRow.IsProgram_NameNull Then
                    Row.Program_Name = OriginRow.Program_Name
                End If
                If Not OriginRow.IsProgram_ObjectiveNull Then
                    Row.Program_Objective = OriginRow.Program_Objective
                End If
                If Not OriginRow.IsProgram_DescriptionNull Then
                    Row.Program_Description = OriginRow.Program_Description
                End If
                If Not OriginRow.IsProgram_Contact_GUIDNull Then
                    Row.Program_Contact_GUID = OriginRow.Program_Contact_GUID
                End If

                'Add it to the data set in detination database
                _DestinationPMDataInstance.DataSet.Program.AddProgramRow(Row)

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies projects one to one. Unlike the optional columns, the program GUID is copied without
    ''' a null check, and without checking that the program exists.
    ''' </summary>
    Private Sub Translate_Project()
        Try

            'Declarations
            Dim Row As PMDataSet.ProjectRow
            For Each OriginRow As PM75Dataset.ProjectRow In _OriginalPMDataSet.Project.Rows

                Row = _DestinationPMDataInstance.DataSet.Project.NewProjectRow

                Row.Project_GUID = OriginRow.Project_GUID

                Row.Project_Program_GUID = OriginRow.Project_Program_GUID

                If Not OriginRow.IsProject_NameNull Then
                    Row.Project_Name = OriginRow.Project_Name
                End If
                If Not OriginRow.IsProject_ObjectiveNull Then
                    Row.Project_Objective = OriginRow.Project_Objective
                End If
                If Not OriginRow.IsProject_DescriptionNull Then
                    Row.Project_Description = OriginRow.Project_Description
                End If
                If Not OriginRow.IsProject_Contact_GUIDNull Then
                    Row.Project_Contact_GUID = OriginRow.Project_Contact_GUID
                End If

                'Add it to the data set in detination database
                _DestinationPMDataInstance.DataSet.Project.AddProjectRow(Row)

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Builds destination protocol versions in the same three steps as method versions. First, a
    ''' generated version for protocols with none. Second, a copy of each origin version, added only
    ''' when its protocol exists. Third, passes that replace a stored parent protocol GUID with that
    ''' parent's family.
    ''' </summary>
    Private Sub Translate_Protocol_Version()
        Try

            Dim Row As PMDataSet.ProtocolVersionRow

            Dim OriginProtocolVersionDataView As New DataView(_OriginalPMDataSet.Protocol_Version)
            Dim DestinationProtocolVersionDataView As New DataView(_DestinationPMDataInstance.DataSet.ProtocolVersion)

            Dim versionsWithParents As List(Of PMDataSet.ProtocolVersionRow)
            versionsWithParents = New List(Of PMDataSet.ProtocolVersionRow)

            For Each ProtRow As PM75Dataset.ProtocolRow In _OriginalPMDataSet.Protocol.Rows
                OriginProtocolVersionDataView.RowFilter = DataViewTools.GetFilterStringByGuid(_OriginalPMDataSet.Protocol_Version.PV_Protocol_GUIDColumn.ToString, ProtRow.Protocol_GUID)
                ' Example: a protocol P with no origin version gets one new version whose family
                ' and protocol are both P, with an empty description and a fixed timestamp.
                If OriginProtocolVersionDataView.Count = 0 Then
                    Row = _DestinationPMDataInstance.DataSet.ProtocolVersion.NewProtocolVersionRow
                    Row.ProtocolVersion_GUID = System.Guid.NewGuid
                    Row.ProtocolVersion_Family_GUID = ProtRow.Protocol_GUID
                    Row.ProtocolVersion_Protocol_GUID = ProtRow.Protocol_GUID
                    Row.ProtocolVersion_Description = ""
                    Row.ProtocolVersion_TimeStamp = New Date(2000, 1, 1)
                    _DestinationPMDataInstance.DataSet.ProtocolVersion.AddProtocolVersionRow(Row)
                End If
            Next

            For Each OriginRow As PM75Dataset.Protocol_VersionRow In _OriginalPMDataSet.Protocol_Version.Rows

                Row = _DestinationPMDataInstance.DataSet.ProtocolVersion.NewProtocolVersionRow

                Row.ProtocolVersion_GUID = OriginRow.PV_GUID
                ' A null or empty parent means the version heads its own family. Otherwise the
                ' parent protocol GUID is stored and the row is queued.
                If OriginRow.IsNull(_OriginalPMDataSet.Protocol_Version.PV_ParentProtocol_GUIDColumn) OrElse OriginRow.PV_ParentProtocol_GUID = Guid.Empty Then  'funky determination. 
                    Row.ProtocolVersion_Family_GUID = OriginRow.PV_Protocol_GUID
                Else
                    Row.ProtocolVersion_Family_GUID = OriginRow.PV_ParentProtocol_GUID
                    versionsWithParents.Add(Row)
                End If
                Row.ProtocolVersion_Protocol_GUID = OriginRow.PV_Protocol_GUID
                Row.ProtocolVersion_Description = OriginRow.PV_Description
                Row.ProtocolVersion_TimeStamp = OriginRow.PV_TimeStamp

                'Add it to the destination dataset
                If Not _DestinationPMDataInstance.DataSet.Protocol.FindByProtocol_GUID(Row.ProtocolVersion_Protocol_GUID) Is Nothing Then
                    ' Versions of protocols missing from the destination are dropped.
                    _DestinationPMDataInstance.DataSet.ProtocolVersion.AddProtocolVersionRow(Row)
                End If
            Next

            'Ensure that protocol version's parents exist by assigning them to themselves.
            Dim initialCount As Integer = versionsWithParents.Count
            ' The same loop as for method versions: walk the queue backwards, resolve rows whose
            ' parent protocol has a version, and stop once a pass resolves nothing.
            Dim previousCount As Integer = 0
            While initialCount <> previousCount
                previousCount = initialCount
                While initialCount > 0
                    initialCount = initialCount - 1
                    Row = versionsWithParents.Item(initialCount)
                    DestinationProtocolVersionDataView.RowFilter = DataViewTools.GetFilterStringByGuid(_DestinationPMDataInstance.DataSet.ProtocolVersion.ProtocolVersion_Protocol_GUIDColumn.ToString, Row.ProtocolVersion_Family_GUID)
                    If DestinationProtocolVersionDataView.Count > 0 Then
                        ' Takes the family held by the first destination version of the parent
                        ' protocol, then removes the row from the queue.
                        Row.ProtocolVersion_Family_GUID = CType(DestinationProtocolVersionDataView.Item(0).Item(_DestinationPMDataInstance.DataSet.ProtocolVersion.ProtocolVersion_Family_GUIDColumn.ToString()), Guid)
                        versionsWithParents.RemoveAt(initialCount)
                    End If
                End While
                ' Versions still unresolved fall back to their own protocol as family, and the
                ' loop ends.
                If previousCount = versionsWithParents.Count Then
                    For Each versionWithInvalidParent As PMDataSet.ProtocolVersionRow In versionsWithParents
                        versionWithInvalidParent.ProtocolVersion_Family_GUID = versionWithInvalidParent.ProtocolVersion_Protocol_GUID
                    Next
                    Exit While
                End If
                initialCount = versionsWithParents.Count
            End While

        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies protocols one to one, so every origin protocol is added. The protocol version and
    ''' link translations filter against these rows.
    ''' </summary>
    Private Sub Translate_Protocol()
        Try
            Dim Row As PMDataSet.ProtocolRow 'The row to be inserted into the destiantion data set
            For Each OriginRow As PM75Dataset.ProtocolRow In _OriginalPMDataSet.Protocol.Rows
                'Build a row
                Row = _DestinationPMDataInstance.DataSet.Protocol.NewProtocolRow
                Row.Protocol_GUID = OriginRow.Protocol_GUID
                If Not OriginRow.IsProtocol_NameNull Then
                    Row.Protocol_Name = OriginRow.Protocol_Name
                End If
                If Not OriginRow.IsProtocol_ProductionNull Then
                    Row.Protocol_Production = OriginRow.Protocol_Production
                End If

                If Not OriginRow.IsProtocol_DescriptionNull Then
                    ' Descriptions over 4000 characters keep their first 4000: 4500 characters
                    ' become 4000.
                    If OriginRow.Protocol_Description.Length > 4000 Then
                        Row.Protocol_Description = OriginRow.Protocol_Description.Substring(0, 4000)
                    Else
                        Row.Protocol_Description = OriginRow.Protocol_Description
                    End If
                End If
                If Not OriginRow.IsProtocol_Contact_GUIDNull Then
                    Row.Protocol_Contact_GUID = OriginRow.Protocol_Contact_GUID
                End If
                ' 0.75 has no Retired column; the destination requires one.
                Row.Protocol_Retired = False


                'Add it to the destination Database
                _DestinationPMDataInstance.DataSet.Protocol.AddProtocolRow(Row)

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies book references one to one with their GUIDs, so MM_Method_Reference links can match
    ''' them.
    ''' </summary>
    Private Sub Translate_Reference_Book()
        Try
            Dim Row As PMDataSet.Reference_BookRow
            For Each OriginRow As PM75Dataset.Reference_BookRow In _OriginalPMDataSet.Reference_Book.Rows
                'Build a row
                Row = _DestinationPMDataInstance.DataSet.Reference_Book.NewReference_BookRow
                Row.Book_GUID = OriginRow.Book_GUID
                If Not OriginRow.IsBook_ShortNameNull Then
                    Row.Book_ShortName = OriginRow.Book_ShortName
                End If
                If Not OriginRow.IsBook_AuthorsNull Then
                    Row.Book_Authors = OriginRow.Book_Authors
                End If
                If Not OriginRow.IsBook_TitleNull Then
                    Row.Book_Title = OriginRow.Book_Title
                End If
                If Not OriginRow.IsBook_EditionNull Then
                    Row.Book_Edition = OriginRow.Book_Edition
                End If
                If Not OriginRow.IsBook_PublisherLocationNull Then
                    Row.Book_PublisherLocation = OriginRow.Book_PublisherLocation
                End If
                If Not OriginRow.IsBook_PublisherNameNull Then
                    Row.Book_PublisherName = OriginRow.Book_PublisherName
                End If
                If Not OriginRow.IsBook_PublicationYearNull Then
                    Row.Book_PublicationYear = OriginRow.Book_PublicationYear
                End If
                If Not OriginRow.IsBook_NotesNull Then
                    Row.Book_Notes = OriginRow.Book_Notes
                End If
                'Add it to the destination Database
                _DestinationPMDataInstance.DataSet.Reference_Book.AddReference_BookRow(Row)

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies journal references one to one with their GUIDs, so MM_Method_Reference links can
    ''' match them.
    ''' </summary>
    Private Sub Translate_Reference_Journal()
        Try
            Dim Row As PMDataSet.Reference_JournalRow
            For Each OriginRow As PM75Dataset.Reference_JournalRow In _OriginalPMDataSet.Reference_Journal.Rows
                'Build a row
                Row = _DestinationPMDataInstance.DataSet.Reference_Journal.NewReference_JournalRow
                Row.Journal_GUID = OriginRow.Journal_GUID
                If Not OriginRow.IsJournal_ShortNameNull Then
                    Row.Journal_ShortName = OriginRow.Journal_ShortName
                End If
                If Not OriginRow.IsJournal_AuthorsNull Then
                    Row.Journal_Authors = OriginRow.Journal_Authors
                End If
                If Not OriginRow.IsJournal_ArticleTitleNull Then
                    Row.Journal_ArticleTitle = OriginRow.Journal_ArticleTitle
                End If
                If Not OriginRow.IsJournal_TitleNull Then
                    Row.Journal_Title = OriginRow.Journal_Title
                End If
                If Not OriginRow.IsJournal_PublicationDateNull Then
                    Row.Journal_PublicationDate = OriginRow.Journal_PublicationDate
                End If
                If Not OriginRow.IsJournal_VolumeNumberNull Then
                    Row.Journal_VolumeNumber = OriginRow.Journal_VolumeNumber
                End If
                If Not OriginRow.IsJournal_PagesNull Then
                    Row.Journal_Pages = OriginRow.Journal_Pages
                End If
                If Not OriginRow.IsJournal_NotesNull Then
                    Row.Journal_Notes = OriginRow.Journal_Notes
                End If
                'Add it to the destination Database
                _DestinationPMDataInstance.DataSet.Reference_Journal.AddReference_JournalRow(Row)

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub
    ''' <summary>
    ''' Copies website references one to one with their GUIDs, so MM_Method_Reference links can
    ''' match them.
    ''' </summary>
    Private Sub Translate_Reference_WebSite()
        Try
            Dim Row As PMDataSet.Reference_WebSiteRow
            For Each OriginRow As PM75Dataset.Reference_WebSiteRow In _OriginalPMDataSet.Reference_WebSite.Rows
                'Build a row
                Row = _DestinationPMDataInstance.DataSet.Reference_WebSite.NewReference_WebSiteRow
                Row.WebSite_GUID = OriginRow.WebSite_GUID
                If Not OriginRow.IsWebSite_ShortNameNull Then
                    Row.WebSite_ShortName = OriginRow.WebSite_ShortName
                End If
                If Not OriginRow.IsWebSite_NameNull Then
                    Row.WebSite_Name = OriginRow.WebSite_Name
                End If
                If Not OriginRow.IsWebSite_OrganizationNull Then
                    Row.WebSite_Organization = OriginRow.WebSite_Organization
                End If
                If Not OriginRow.IsWebSite_DateViewedNull Then
                    Row.WebSite_DateViewed = OriginRow.WebSite_DateViewed
                End If
                If Not OriginRow.IsWebSite_URLNull Then
                    Row.WebSite_URL = OriginRow.WebSite_URL
                End If
                If Not OriginRow.IsWebSite_AuthorsNull Then
                    Row.WebSite_Authors = OriginRow.WebSite_Authors
                End If
                If Not OriginRow.IsWebSite_DateNull Then
                    Row.WebSite_Date = OriginRow.WebSite_Date
                End If
                If Not OriginRow.IsWebSite_NotesNull Then
                    Row.WebSite_Notes = OriginRow.WebSite_Notes
                End If
                'Add it to the destination Database
                _DestinationPMDataInstance.DataSet.Reference_WebSite.AddReference_WebSiteRow(Row)

            Next
        Catch ex As Exception
            LogExceptionInFunction(ex, False)
            _ImportFailed = True
        End Try
    End Sub

#End Region

End Class
End Namespace
