Option Strict Off
Option Explicit On

Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CandidatePlotTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CandidatePlot"
            tableMapping.ColumnMappings.Add("CandidatePlot_GUID", "CandidatePlot_GUID")
            tableMapping.ColumnMappings.Add("CandidatePlot_RegistrationUnitGUID", "CandidatePlot_RegistrationUnitGUID")
            tableMapping.ColumnMappings.Add("CandidatePlot_ProjectUnit_GUID", "CandidatePlot_ProjectUnit_GUID")
            tableMapping.ColumnMappings.Add("CandidatePlot_Name", "CandidatePlot_Name")
            tableMapping.ColumnMappings.Add("CandidatePlot_UTM_X", "CandidatePlot_UTM_X")
            tableMapping.ColumnMappings.Add("CandidatePlot_UTM_Y", "CandidatePlot_UTM_Y")
            tableMapping.ColumnMappings.Add("CandidatePlot_UTMzone", "CandidatePlot_UTMzone")
            tableMapping.ColumnMappings.Add("CandidatePlot_CreateDate", "CandidatePlot_CreateDate")
            tableMapping.ColumnMappings.Add("CandidatePlot_DNBRpoint", "CandidatePlot_DNBRpoint")
            tableMapping.ColumnMappings.Add("CandidatePlot_DNBRmean", "CandidatePlot_DNBRmean")
            tableMapping.ColumnMappings.Add("CandidatePlot_DBNRmin", "CandidatePlot_DBNRmin")
            tableMapping.ColumnMappings.Add("CandidatePlot_DNBRmax", "CandidatePlot_DNBRmax")
            tableMapping.ColumnMappings.Add("CandidatePlot_Accept", "CandidatePlot_Accept")
            tableMapping.ColumnMappings.Add("CandidatePlot_Reject", "CandidatePlot_Reject")
            tableMapping.ColumnMappings.Add("CandidatePlot_RejectWhy", "CandidatePlot_RejectWhy")
            tableMapping.ColumnMappings.Add("CandidatePlot_Comment", "CandidatePlot_Comment")
            tableMapping.ColumnMappings.Add("CandidatePlot_UV1", "CandidatePlot_UV1")
            tableMapping.ColumnMappings.Add("CandidatePlot_UV2", "CandidatePlot_UV2")
            tableMapping.ColumnMappings.Add("CandidatePlot_UV3", "CandidatePlot_UV3")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [CandidatePlot] WHERE (([CandidatePlot_GUID] = @Original_Candida"& _ 
                "tePlot_GUID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_CandidatePlot_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [CandidatePlot] ([CandidatePlot_GUID], [CandidatePlot_Registrati"& _ 
                "onUnitGUID], [CandidatePlot_ProjectUnit_GUID], [CandidatePlot_Name], [Candidate"& _ 
                "Plot_UTM_X], [CandidatePlot_UTM_Y], [CandidatePlot_UTMzone], [CandidatePlot_Crea"& _ 
                "teDate], [CandidatePlot_DNBRpoint], [CandidatePlot_DNBRmean], [CandidatePlot_DBN"& _ 
                "Rmin], [CandidatePlot_DNBRmax], [CandidatePlot_Accept], [CandidatePlot_Reject], "& _ 
                "[CandidatePlot_RejectWhy], [CandidatePlot_Comment], [CandidatePlot_UV1], [Candid"& _ 
                "atePlot_UV2], [CandidatePlot_UV3]) VALUES (@CandidatePlot_GUID, @CandidatePlot_R"& _ 
                "egistrationUnitGUID, @CandidatePlot_ProjectUnit_GUID, @CandidatePlot_Name, @Cand"& _ 
                "idatePlot_UTM_X, @CandidatePlot_UTM_Y, @CandidatePlot_UTMzone, @CandidatePlot_Cr"& _ 
                "eateDate, @CandidatePlot_DNBRpoint, @CandidatePlot_DNBRmean, @CandidatePlot_DBNR"& _ 
                "min, @CandidatePlot_DNBRmax, @CandidatePlot_Accept, @CandidatePlot_Reject, @Cand"& _ 
                "idatePlot_RejectWhy, @CandidatePlot_Comment, @CandidatePlot_UV1, @CandidatePlot_"& _ 
                "UV2, @CandidatePlot_UV3)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_RegistrationUnitGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_RegistrationUnitGUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_ProjectUnit_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_ProjectUnit_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_Name"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UTM_X"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UTM_X"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UTM_Y"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UTM_Y"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UTMzone"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UTMzone"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_CreateDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_CreateDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_DNBRpoint"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_DNBRpoint"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_DNBRmean"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_DNBRmean"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_DBNRmin"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_DBNRmin"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_DNBRmax"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_DNBRmax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_Accept"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_Accept"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_Reject"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_Reject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_RejectWhy"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_RejectWhy"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_Comment"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_Comment"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UV1"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UV1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UV2"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UV2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UV3"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UV3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [CandidatePlot] SET [CandidatePlot_GUID] = @CandidatePlot_GUID, [Cand"& _ 
                "idatePlot_RegistrationUnitGUID] = @CandidatePlot_RegistrationUnitGUID, [Candidat"& _ 
                "ePlot_ProjectUnit_GUID] = @CandidatePlot_ProjectUnit_GUID, [CandidatePlot_Name] "& _ 
                "= @CandidatePlot_Name, [CandidatePlot_UTM_X] = @CandidatePlot_UTM_X, [CandidateP"& _ 
                "lot_UTM_Y] = @CandidatePlot_UTM_Y, [CandidatePlot_UTMzone] = @CandidatePlot_UTMz"& _ 
                "one, [CandidatePlot_CreateDate] = @CandidatePlot_CreateDate, [CandidatePlot_DNBR"& _ 
                "point] = @CandidatePlot_DNBRpoint, [CandidatePlot_DNBRmean] = @CandidatePlot_DNB"& _ 
                "Rmean, [CandidatePlot_DBNRmin] = @CandidatePlot_DBNRmin, [CandidatePlot_DNBRmax]"& _ 
                " = @CandidatePlot_DNBRmax, [CandidatePlot_Accept] = @CandidatePlot_Accept, [Cand"& _ 
                "idatePlot_Reject] = @CandidatePlot_Reject, [CandidatePlot_RejectWhy] = @Candidate"& _ 
                "Plot_RejectWhy, [CandidatePlot_Comment] = @CandidatePlot_Comment, [CandidatePlot"& _ 
                "_UV1] = @CandidatePlot_UV1, [CandidatePlot_UV2] = @CandidatePlot_UV2, [Candidate"& _ 
                "Plot_UV3] = @CandidatePlot_UV3 WHERE (([CandidatePlot_GUID] = @Original_Candidate"& _ 
                "Plot_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_RegistrationUnitGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_RegistrationUnitGUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_ProjectUnit_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_ProjectUnit_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_Name"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UTM_X"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UTM_X"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UTM_Y"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UTM_Y"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UTMzone"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UTMzone"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_CreateDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_CreateDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_DNBRpoint"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_DNBRpoint"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_DNBRmean"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_DNBRmean"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_DBNRmin"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_DBNRmin"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_DNBRmax"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_DNBRmax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_Accept"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_Accept"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_Reject"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_Reject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_RejectWhy"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_RejectWhy"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_Comment"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_Comment"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UV1"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UV1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UV2"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UV2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CandidatePlot_UV3"
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_UV3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_CandidatePlot_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "CandidatePlot_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = "Data Source=\My Documents\PELTALIN\PELTALIN_Empty.sdf"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT CandidatePlot_GUID, CandidatePlot_RegistrationUnitGUID, CandidatePlot_Proj"& _ 
                "ectUnit_GUID, CandidatePlot_Name, CandidatePlot_UTM_X, CandidatePlot_UTM_Y, Cand"& _ 
                "idatePlot_UTMzone, CandidatePlot_CreateDate, CandidatePlot_DNBRpoint, CandidateP"& _ 
                "lot_DNBRmean, CandidatePlot_DBNRmin, CandidatePlot_DNBRmax, CandidatePlot_Accept"& _ 
                ", CandidatePlot_Reject, CandidatePlot_RejectWhy, CandidatePlot_Comment, Candidat"& _ 
                "ePlot_UV1, CandidatePlot_UV2, CandidatePlot_UV3 FROM CandidatePlot"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.CandidatePlotDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.CandidatePlotDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.CandidatePlotDataTable = New PELTALINDataSet.CandidatePlotDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.CandidatePlotDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "CandidatePlot")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_CandidatePlot_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CandidatePlot_GUID,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CandidatePlot_GUID As System.Guid, ByVal CandidatePlot_RegistrationUnitGUID As System.Guid, ByVal CandidatePlot_ProjectUnit_GUID As System.Guid, ByVal CandidatePlot_Name As String, ByVal CandidatePlot_UTM_X As Double, ByVal CandidatePlot_UTM_Y As Double, ByVal CandidatePlot_UTMzone As Global.System.Nullable(Of Integer), ByVal CandidatePlot_CreateDate As Global.System.Nullable(Of Date), ByVal CandidatePlot_DNBRpoint As Global.System.Nullable(Of Double), ByVal CandidatePlot_DNBRmean As Global.System.Nullable(Of Double), ByVal CandidatePlot_DBNRmin As Global.System.Nullable(Of Double), ByVal CandidatePlot_DNBRmax As Global.System.Nullable(Of Double), ByVal CandidatePlot_Accept As Boolean, ByVal CandidatePlot_Reject As Boolean, ByVal CandidatePlot_RejectWhy As String, ByVal CandidatePlot_Comment As String, ByVal CandidatePlot_UV1 As String, ByVal CandidatePlot_UV2 As String, ByVal CandidatePlot_UV3 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CandidatePlot_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(CandidatePlot_RegistrationUnitGUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(CandidatePlot_ProjectUnit_GUID,System.Guid)
            If (CandidatePlot_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CandidatePlot_Name")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CandidatePlot_Name,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(CandidatePlot_UTM_X,Double)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(CandidatePlot_UTM_Y,Double)
            If (CandidatePlot_UTMzone.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CandidatePlot_UTMzone.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CandidatePlot_CreateDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CandidatePlot_CreateDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CandidatePlot_DNBRpoint.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CandidatePlot_DNBRpoint.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CandidatePlot_DNBRmean.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CandidatePlot_DNBRmean.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CandidatePlot_DBNRmin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CandidatePlot_DBNRmin.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CandidatePlot_DNBRmax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CandidatePlot_DNBRmax.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(CandidatePlot_Accept,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(CandidatePlot_Reject,Boolean)
            If (CandidatePlot_RejectWhy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CandidatePlot_RejectWhy,String)
            End If
            If (CandidatePlot_Comment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CandidatePlot_Comment,String)
            End If
            If (CandidatePlot_UV1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CandidatePlot_UV1,String)
            End If
            If (CandidatePlot_UV2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CandidatePlot_UV2,String)
            End If
            If (CandidatePlot_UV3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CandidatePlot_UV3,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CandidatePlot_GUID As System.Guid, ByVal CandidatePlot_RegistrationUnitGUID As System.Guid, ByVal CandidatePlot_ProjectUnit_GUID As System.Guid, ByVal CandidatePlot_Name As String, ByVal CandidatePlot_UTM_X As Double, ByVal CandidatePlot_UTM_Y As Double, ByVal CandidatePlot_UTMzone As Global.System.Nullable(Of Integer), ByVal CandidatePlot_CreateDate As Global.System.Nullable(Of Date), ByVal CandidatePlot_DNBRpoint As Global.System.Nullable(Of Double), ByVal CandidatePlot_DNBRmean As Global.System.Nullable(Of Double), ByVal CandidatePlot_DBNRmin As Global.System.Nullable(Of Double), ByVal CandidatePlot_DNBRmax As Global.System.Nullable(Of Double), ByVal CandidatePlot_Accept As Boolean, ByVal CandidatePlot_Reject As Boolean, ByVal CandidatePlot_RejectWhy As String, ByVal CandidatePlot_Comment As String, ByVal CandidatePlot_UV1 As String, ByVal CandidatePlot_UV2 As String, ByVal CandidatePlot_UV3 As String, ByVal Original_CandidatePlot_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CandidatePlot_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CandidatePlot_RegistrationUnitGUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CandidatePlot_ProjectUnit_GUID,System.Guid)
            If (CandidatePlot_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CandidatePlot_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CandidatePlot_Name,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CandidatePlot_UTM_X,Double)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CandidatePlot_UTM_Y,Double)
            If (CandidatePlot_UTMzone.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CandidatePlot_UTMzone.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (CandidatePlot_CreateDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CandidatePlot_CreateDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CandidatePlot_DNBRpoint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CandidatePlot_DNBRpoint.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (CandidatePlot_DNBRmean.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CandidatePlot_DNBRmean.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (CandidatePlot_DBNRmin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CandidatePlot_DBNRmin.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CandidatePlot_DNBRmax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CandidatePlot_DNBRmax.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CandidatePlot_Accept,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CandidatePlot_Reject,Boolean)
            If (CandidatePlot_RejectWhy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CandidatePlot_RejectWhy,String)
            End If
            If (CandidatePlot_Comment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CandidatePlot_Comment,String)
            End If
            If (CandidatePlot_UV1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CandidatePlot_UV1,String)
            End If
            If (CandidatePlot_UV2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CandidatePlot_UV2,String)
            End If
            If (CandidatePlot_UV3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CandidatePlot_UV3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_CandidatePlot_GUID,System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
