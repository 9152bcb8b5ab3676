Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectRow
        Inherits Global.System.Data.DataRow
        
        Private tableProject As ProjectDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProject_ObjectiveNull() As Boolean
            Return Me.IsNull(Me.tableProject.Project_ObjectiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProject_ObjectiveNull()
            Me(Me.tableProject.Project_ObjectiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProject_Contact_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableProject.Project_Contact_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProject_Contact_GUIDNull()
            Me(Me.tableProject.Project_Contact_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_Project_ProtocolRows() As MM_Project_ProtocolRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Project_MM_Project_Protocol_FK1")),MM_Project_ProtocolRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ProjectUnitRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectUnit As ProjectUnitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectUnit = CType(Me.Table,ProjectUnitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProjectUnit.ProjectUnit_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_RegistrationUnitGUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProjectUnit.ProjectUnit_RegistrationUnitGUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_RegistrationUnitGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_Name() As String
            Get
                Return CType(Me(Me.tableProjectUnit.ProjectUnit_NameColumn),String)
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_Agency() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_AgencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_Agency' in table 'ProjectUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_AgencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_Area() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_AreaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_Area' in table 'ProjectUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_AreaUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_AreaUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_AreaUnits' in table 'ProjectUnit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_AreaUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_DateIn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_DateInColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_DateIn' in table 'ProjectUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_DateInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_DateOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_DateOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_DateOut' in table 'ProjectUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_DateOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_Grid() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_GridColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_Grid' in table 'ProjectUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_GridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_Objective() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_ObjectiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_Objective' in table 'ProjectUnit' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_ObjectiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_Description' in table 'ProjectUnit' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_CreateCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_CreateCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_CreateCode' in table 'ProjectUnit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_CreateCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_Comment' in table 'ProjectUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_UV1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_UV1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_UV1' in table 'ProjectUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_UV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_UV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_UV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_UV2' in table 'ProjectUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_UV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnit_UV3() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectUnit.ProjectUnit_UV3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectUnit_UV3' in table 'ProjectUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectUnit.ProjectUnit_UV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegistrationUnitRow() As RegistrationUnitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RegistrationUnit_ProjectUnit_FK")),RegistrationUnitRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RegistrationUnit_ProjectUnit_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_AgencyNull() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_AgencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_AgencyNull()
            Me(Me.tableProjectUnit.ProjectUnit_AgencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_AreaNull() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_AreaNull()
            Me(Me.tableProjectUnit.ProjectUnit_AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_AreaUnitsNull() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_AreaUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_AreaUnitsNull()
            Me(Me.tableProjectUnit.ProjectUnit_AreaUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_DateInNull() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_DateInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_DateInNull()
            Me(Me.tableProjectUnit.ProjectUnit_DateInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_DateOutNull() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_DateOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_DateOutNull()
            Me(Me.tableProjectUnit.ProjectUnit_DateOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_GridNull() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_GridColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_GridNull()
            Me(Me.tableProjectUnit.ProjectUnit_GridColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_ObjectiveNull() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_ObjectiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_ObjectiveNull()
            Me(Me.tableProjectUnit.ProjectUnit_ObjectiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_DescriptionNull()
            Me(Me.tableProjectUnit.ProjectUnit_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_CreateCodeNull() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_CreateCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_CreateCodeNull()
            Me(Me.tableProjectUnit.ProjectUnit_CreateCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_CommentNull() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_CommentNull()
            Me(Me.tableProjectUnit.ProjectUnit_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_UV1Null() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_UV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_UV1Null()
            Me(Me.tableProjectUnit.ProjectUnit_UV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_UV2Null() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_UV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_UV2Null()
            Me(Me.tableProjectUnit.ProjectUnit_UV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectUnit_UV3Null() As Boolean
            Return Me.IsNull(Me.tableProjectUnit.ProjectUnit_UV3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectUnit_UV3Null()
            Me(Me.tableProjectUnit.ProjectUnit_UV3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCandidatePlotRows() As CandidatePlotRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("ProjectUnit_CandidatePlot_FK")),CandidatePlotRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMetaDataRows() As MetaDataRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("ProjectUnit_MetaData_FK")),MetaDataRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_ProjectUnit_MacroPlotRows() As MM_ProjectUnit_MacroPlotRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("ProjectUnit_MM_ProjectUnit_MacroPlot_FK")),MM_ProjectUnit_MacroPlotRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMonitoringStatusRows() As MonitoringStatusRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("ProjectUnit_MonitoringStatus_FK")),MonitoringStatusRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ProtocolRow
        Inherits Global.System.Data.DataRow
        
        Private tableProtocol As ProtocolDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProtocol = CType(Me.Table,ProtocolDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protocol_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProtocol.Protocol_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProtocol.Protocol_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protocol_Name() As String
            Get
                Return CType(Me(Me.tableProtocol.Protocol_NameColumn),String)
            End Get
            Set
                Me(Me.tableProtocol.Protocol_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protocol_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtocol.Protocol_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Protocol_Description' in table 'Protocol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtocol.Protocol_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protocol_Production() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProtocol.Protocol_ProductionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Protocol_Production' in table 'Protocol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtocol.Protocol_ProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protocol_Contact_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProtocol.Protocol_Contact_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Protocol_Contact_GUID' in table 'Protocol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtocol.Protocol_Contact_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protocol_Retired() As Boolean
            Get
                Return CType(Me(Me.tableProtocol.Protocol_RetiredColumn),Boolean)
            End Get
            Set
                Me(Me.tableProtocol.Protocol_RetiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_ContactRow() As LU_ContactRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_Contact_Protocol_FK1")),LU_ContactRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_Contact_Protocol_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtocol_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableProtocol.Protocol_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtocol_DescriptionNull()
            Me(Me.tableProtocol.Protocol_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtocol_ProductionNull() As Boolean
            Return Me.IsNull(Me.tableProtocol.Protocol_ProductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtocol_ProductionNull()
            Me(Me.tableProtocol.Protocol_ProductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProtocol_Contact_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableProtocol.Protocol_Contact_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProtocol_Contact_GUIDNull()
            Me(Me.tableProtocol.Protocol_Contact_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_Project_ProtocolRows() As MM_Project_ProtocolRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Protocol_MM_Project_Protocol_FK1")),MM_Project_ProtocolRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_Protocol_MethodRows() As MM_Protocol_MethodRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Protocol_MM_Protocol_Method_FK1")),MM_Protocol_MethodRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProtocolVersionRows() As ProtocolVersionRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Protocol_ProtocolVersion_FK1")),ProtocolVersionRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProtocolVersionRow
        Inherits Global.System.Data.DataRow
        
        Private tableProtocolVersion As ProtocolVersionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProtocolVersion = CType(Me.Table,ProtocolVersionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtocolVersion_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProtocolVersion.ProtocolVersion_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProtocolVersion.ProtocolVersion_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtocolVersion_Family_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProtocolVersion.ProtocolVersion_Family_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtocolVersion_Family_GUID' in table 'ProtocolVersion' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtocolVersion.ProtocolVersion_Family_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtocolVersion_Protocol_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableProtocolVersion.ProtocolVersion_Protocol_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtocolVersion_Protocol_GUID' in table 'ProtocolVersion' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtocolVersion.ProtocolVersion_Protocol_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtocolVersion_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableProtocolVersion.ProtocolVersion_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtocolVersion_Description' in table 'ProtocolVersion' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtocolVersion.ProtocolVersion_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtocolVersion_TimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProtocolVersion.ProtocolVersion_TimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtocolVersion_TimeStamp' in table 'ProtocolVersion' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableProtocolVersion.ProtocolVersion_TimeStampColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
