Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MethodAttributeCodeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAttributeCode_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMethodAttributeCode.MethodAttributeCode_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMethodAttributeCode.MethodAttributeCode_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAttributeCode_MethodAttribute_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMethodAttributeCode.MethodAttributeCode_MethodAttribute_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMethodAttributeCode.MethodAttributeCode_MethodAttribute_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAttributeCode_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttributeCode.MethodAttributeCode_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAttributeCode_Code' in table 'MethodAttributeCode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttributeCode.MethodAttributeCode_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAttributeCode_Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttributeCode.MethodAttributeCode_TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAttributeCode_Text' in table 'MethodAttributeCode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttributeCode.MethodAttributeCode_TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAttributeCode_Active() As Boolean
            Get
                Return CType(Me(Me.tableMethodAttributeCode.MethodAttributeCode_ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableMethodAttributeCode.MethodAttributeCode_ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAttributeCode_Order() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttributeCode.MethodAttributeCode_OrderColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAttributeCode_Order' in table 'MethodAttributeCode' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttributeCode.MethodAttributeCode_OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAttributeCode_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttributeCode.MethodAttributeCode_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAttributeCode_Description' in table 'MethodAttributeCode' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttributeCode.MethodAttributeCode_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAttributeRow() As MethodAttributeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MethodAttribute_MethodAttributeCode_FK1")),MethodAttributeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MethodAttribute_MethodAttributeCode_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAttributeCode_CodeNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttributeCode.MethodAttributeCode_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAttributeCode_CodeNull()
            Me(Me.tableMethodAttributeCode.MethodAttributeCode_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAttributeCode_TextNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttributeCode.MethodAttributeCode_TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAttributeCode_TextNull()
            Me(Me.tableMethodAttributeCode.MethodAttributeCode_TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAttributeCode_OrderNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttributeCode.MethodAttributeCode_OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAttributeCode_OrderNull()
            Me(Me.tableMethodAttributeCode.MethodAttributeCode_OrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAttributeCode_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttributeCode.MethodAttributeCode_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAttributeCode_DescriptionNull()
            Me(Me.tableMethodAttributeCode.MethodAttributeCode_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MethodVersionRow
        Inherits Global.System.Data.DataRow
        
        Private tableMethodVersion As MethodVersionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMethodVersion = CType(Me.Table,MethodVersionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodVersion_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMethodVersion.MethodVersion_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMethodVersion.MethodVersion_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodVersion_Family_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethodVersion.MethodVersion_Family_GUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodVersion_Family_GUID' in table 'MethodVersion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodVersion.MethodVersion_Family_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodVersion_Method_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethodVersion.MethodVersion_Method_GUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodVersion_Method_GUID' in table 'MethodVersion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodVersion.MethodVersion_Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodVersion_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodVersion.MethodVersion_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodVersion_Description' in table 'MethodVersion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodVersion.MethodVersion_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodVersion_TimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMethodVersion.MethodVersion_TimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodVersion_TimeStamp' in table 'MethodVersion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodVersion.MethodVersion_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodRow() As MethodRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Method_MethodVersion")),MethodRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Method_MethodVersion"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodVersion_Family_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethodVersion.MethodVersion_Family_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodVersion_Family_GUIDNull()
            Me(Me.tableMethodVersion.MethodVersion_Family_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodVersion_Method_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethodVersion.MethodVersion_Method_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodVersion_Method_GUIDNull()
            Me(Me.tableMethodVersion.MethodVersion_Method_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodVersion_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMethodVersion.MethodVersion_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodVersion_DescriptionNull()
            Me(Me.tableMethodVersion.MethodVersion_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodVersion_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tableMethodVersion.MethodVersion_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodVersion_TimeStampNull()
            Me(Me.tableMethodVersion.MethodVersion_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_LocalSpecies_SpeciesPickListRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_LocalSpecies_SpeciesPickList As MM_LocalSpecies_SpeciesPickListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_LocalSpecies_SpeciesPickList = CType(Me.Table,MM_LocalSpecies_SpeciesPickListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_SpeciesPickList_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_LocalSpecies_SpeciesPickList.MM_SpeciesPickList_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_LocalSpecies_SpeciesPickList.MM_SpeciesPickList_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_LocalSpecies_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_LocalSpecies_SpeciesPickList.MM_LocalSpecies_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_LocalSpecies_SpeciesPickList.MM_LocalSpecies_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpeciesRow() As LocalSpeciesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LocalSpecies_MM_LocalSpecies_SpeciesPickList_FK")),LocalSpeciesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LocalSpecies_MM_LocalSpecies_SpeciesPickList_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeciesPickListRow() As SpeciesPickListRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SpeciesPickList_MM_LocalSpecies_SpeciesPickList_FK")),SpeciesPickListRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SpeciesPickList_MM_LocalSpecies_SpeciesPickList_FK"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_Method_ReferenceRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_Method_Reference As MM_Method_ReferenceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_Method_Reference = CType(Me.Table,MM_Method_ReferenceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_Reference_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_Method_Reference.MM_Reference_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_Method_Reference.MM_Reference_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_Method_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_Method_Reference.MM_Method_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_Method_Reference.MM_Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_Primary() As Boolean
            Get
                Return CType(Me(Me.tableMM_Method_Reference.MM_PrimaryColumn),Boolean)
            End Get
            Set
                Me(Me.tableMM_Method_Reference.MM_PrimaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodRow() As MethodRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Method_MM_Method_Reference_FK1")),MethodRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Method_MM_Method_Reference_FK1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_MonitoringStatus_SampleEventRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_MonitoringStatus_SampleEvent As MM_MonitoringStatus_SampleEventDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_MonitoringStatus_SampleEvent = CType(Me.Table,MM_MonitoringStatus_SampleEventDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_MonitoringStatus_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_MonitoringStatus_SampleEvent.MM_MonitoringStatus_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_MonitoringStatus_SampleEvent.MM_MonitoringStatus_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_SampleEvent_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_MonitoringStatus_SampleEvent.MM_SampleEvent_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_MonitoringStatus_SampleEvent.MM_SampleEvent_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatusRow() As MonitoringStatusRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MonitoringStatus_MM_MonitoringStatus_SampleEvent_FK")),MonitoringStatusRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MonitoringStatus_MM_MonitoringStatus_SampleEvent_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleEventRow() As SampleEventRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SampleEvent_MM_MonitoringStatus_SampleEvent_FK")),SampleEventRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SampleEvent_MM_MonitoringStatus_SampleEvent_FK"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_Organization_MethodRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_Organization_Method As MM_Organization_MethodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_Organization_Method = CType(Me.Table,MM_Organization_MethodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_Organization_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_Organization_Method.MM_Organization_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_Organization_Method.MM_Organization_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_Method_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_Organization_Method.MM_Method_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_Organization_Method.MM_Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodRow() As MethodRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Method_MM_Organization_Method_FK1")),MethodRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Method_MM_Organization_Method_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrganizationRow() As OrganizationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Organization_MM_Organization_Method_FK1")),OrganizationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Organization_MM_Organization_Method_FK1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_Project_ProtocolRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_Project_Protocol As MM_Project_ProtocolDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_Project_Protocol = CType(Me.Table,MM_Project_ProtocolDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_Project_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_Project_Protocol.MM_Project_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_Project_Protocol.MM_Project_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_Protocol_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_Project_Protocol.MM_Protocol_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_Project_Protocol.MM_Protocol_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectRow() As ProjectRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Project_MM_Project_Protocol_FK1")),ProjectRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Project_MM_Project_Protocol_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtocolRow() As ProtocolRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Protocol_MM_Project_Protocol_FK1")),ProtocolRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Protocol_MM_Project_Protocol_FK1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_ProjectUnit_MacroPlotRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_ProjectUnit_MacroPlot As MM_ProjectUnit_MacroPlotDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_ProjectUnit_MacroPlot = CType(Me.Table,MM_ProjectUnit_MacroPlotDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_ProjectUnit_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_ProjectUnit_MacroPlot.MM_ProjectUnit_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_ProjectUnit_MacroPlot.MM_ProjectUnit_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_MacroPlot_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_ProjectUnit_MacroPlot.MM_MacroPlot_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_ProjectUnit_MacroPlot.MM_MacroPlot_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlotRow() As MacroPlotRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MacroPlot_MM_ProjectUnit_MacroPlot_FK")),MacroPlotRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MacroPlot_MM_ProjectUnit_MacroPlot_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnitRow() As ProjectUnitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ProjectUnit_MM_ProjectUnit_MacroPlot_FK")),ProjectUnitRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ProjectUnit_MM_ProjectUnit_MacroPlot_FK"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_Protocol_MethodRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_Protocol_Method As MM_Protocol_MethodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_Protocol_Method = CType(Me.Table,MM_Protocol_MethodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_Protocol_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_Protocol_Method.MM_Protocol_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_Protocol_Method.MM_Protocol_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_Method_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_Protocol_Method.MM_Method_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_Protocol_Method.MM_Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodRow() As MethodRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Method_MM_Protocol_Method_FK1")),MethodRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Method_MM_Protocol_Method_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProtocolRow() As ProtocolRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Protocol_MM_Protocol_Method_FK1")),ProtocolRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Protocol_MM_Protocol_Method_FK1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_SampleEvent_ProtocolRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_SampleEvent_Protocol As MM_SampleEvent_ProtocolDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_SampleEvent_Protocol = CType(Me.Table,MM_SampleEvent_ProtocolDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_SampleEvent_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_SampleEvent_Protocol.MM_SampleEvent_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_SampleEvent_Protocol.MM_SampleEvent_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM_Protocol_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMM_SampleEvent_Protocol.MM_Protocol_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMM_SampleEvent_Protocol.MM_Protocol_GUIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
