Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        Public CurrentProtocolManagerDataInstance As PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataInstance
        Public gbl_CurrentSolutionName As String = "PELTALIN"
        Public gbl_ModuleName As String = "Protocol Manager"
        Public gbl_SQLDatabaseInfoObject As PELTALIN.DataAccessModule.PELTALINDataAccess.SqlDatabaseInfoObject
        Public gbl_ComboboxNoneSetting As String = "[None]"

        Public gbl_Default_NotDefined_Unit_Guid As Guid = New Guid("61A6F083-3512-459A-9A1E-54A6E7C3CC84") 'NOT DEFINED
        Public gbl_Default_Text_DataType_GUID As Guid = New Guid("575C7C4C-A734-4FB7-BC5B-84344741B9F2") 'Text Data Type
        Public gbl_Default_NotDefined_DataLevel_Guid As Guid = New Guid("de2bd740-4469-417d-8da9-b0615f0e14ee") 'NOT DEFINED
        Public gbl_Schema_Version As String = "1.05.14.00"
        Public gbl_Application_Version As String = "1.05.14.33"

        '" List of Data tables to avoid resource overload to Server
        
        Public gbl_YesNotDataTable As DataTable

        
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Try

                'Get the data connection string and go 
                Dim DataConnect As New PELTALIN.DataAccessModule.WinForms.DatabaseSelect(gbl_ModuleName, gbl_Schema_Version)
                Dim Result As DialogResult
                Result = DataConnect.ShowDialog()
                If Result = Windows.Forms.DialogResult.OK Then
                    My.Application.CurrentProtocolManagerDataInstance = New PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataInstance(CType(DataConnect.SelectedDatabaseInformation, PELTALIN.DataAccessModule.PELTALINDataAccess.IDatabaseInfoObject))
                    My.Application.gbl_SQLDatabaseInfoObject = DataConnect.SelectedDatabaseInformation
                Else
                    'Do Nothing
                End If

                Dim ValueColumn As New DataColumn("Value")
                Dim TextColumn As New DataColumn("Text")

                gbl_YesNotDataTable = New DataTable
                gbl_YesNotDataTable.Columns.Add(ValueColumn)
                gbl_YesNotDataTable.Columns.Add(TextColumn)
                gbl_YesNotDataTable.Columns.Item("Value").DataType = GetType(Boolean)
                gbl_YesNotDataTable.Columns.Item("Text").DataType = GetType(String)

                Dim DataRowObject As DataRow
                DataRowObject = gbl_YesNotDataTable.NewRow
                DataRowObject.Item("Text") = "Yes"
                DataRowObject.Item("Value") = True
                gbl_YesNotDataTable.Rows.Add(DataRowObject)

                DataRowObject = gbl_YesNotDataTable.NewRow
                DataRowObject.Item("Text") = "No"
                DataRowObject.Item("Value") = False
                gbl_YesNotDataTable.Rows.Add(DataRowObject)

                DataRowObject = gbl_YesNotDataTable.NewRow
                DataRowObject.Item("Text") = "null"
                DataRowObject.Item("Value") = DBNull.Value
                gbl_YesNotDataTable.Rows.Add(DataRowObject)
              
            Catch ex As Exception
                PELTALIN.ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
            End Try
        End Sub

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shutdown
            'Do Nothing
        End Sub

        Public Sub New()
            MyBase.New(Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = True
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = My.Forms.ProtocolManagerBase
        End Sub
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = My.Forms.PMSplashScreen
        End Sub
    End Class
End Namespace
