Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class MetaDataTableAdapter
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
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MetaData"
            tableMapping.ColumnMappings.Add("MetaData_GUID", "MetaData_GUID")
            tableMapping.ColumnMappings.Add("MetaData_ProjectUnit_GUID", "MetaData_ProjectUnit_GUID")
            tableMapping.ColumnMappings.Add("MetaData_Code", "MetaData_Code")
            tableMapping.ColumnMappings.Add("MetaData_Name", "MetaData_Name")
            tableMapping.ColumnMappings.Add("MetaData_BurnPrescribe", "MetaData_BurnPrescribe")
            tableMapping.ColumnMappings.Add("MetaData_ManageObj", "MetaData_ManageObj")
            tableMapping.ColumnMappings.Add("MetaData_MonitoringObj", "MetaData_MonitoringObj")
            tableMapping.ColumnMappings.Add("MetaData_ObjVar", "MetaData_ObjVar")
            tableMapping.ColumnMappings.Add("MetaData_PysDesc", "MetaData_PysDesc")
            tableMapping.ColumnMappings.Add("MetaData_BioDesc", "MetaData_BioDesc")
            tableMapping.ColumnMappings.Add("MetaData_RejectCriteria", "MetaData_RejectCriteria")
            tableMapping.ColumnMappings.Add("MetaData_FieldInst", "MetaData_FieldInst")
            tableMapping.ColumnMappings.Add("MetaData_Date", "MetaData_Date")
            tableMapping.ColumnMappings.Add("MetaData_Comment", "MetaData_Comment")
            tableMapping.ColumnMappings.Add("MetaData_lock", "MetaData_lock")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [MetaData] WHERE (([MetaData_GUID] = @Original_MetaData_GUID)" & _ 
                ")"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_MetaData_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MetaData_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [MetaData] ([MetaData_GUID], [MetaData_ProjectUnit_GUID], [Met"& _ 
                "aData_Code], [MetaData_Name], [MetaData_BurnPrescribe], [MetaData_ManageObj], ["& _ 
                "MetaData_MonitoringObj], [MetaData_ObjVar], [MetaData_PysDesc], [MetaData_BioDes"& _ 
                "c], [MetaData_RejectCriteria], [MetaData_FieldInst], [MetaData_Date], [MetaData_"& _ 
                "Comment], [MetaData_lock]) VALUES (@MetaData_GUID, @MetaData_ProjectUnit_GUID, @M"& _ 
                "etaData_Code, @MetaData_Name, @MetaData_BurnPrescribe, @MetaData_ManageObj, @Met"& _ 
                "aData_MonitoringObj, @MetaData_ObjVar, @MetaData_PysDesc, @MetaData_BioDesc, @Me"& _ 
                "taData_RejectCriteria, @MetaData_FieldInst, @MetaData_Date, @MetaData_Comment, @"& _ 
                "MetaData_lock)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MetaData_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_ProjectUnit_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MetaData_ProjectUnit_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_Code"
            param.IsNullable = true
            param.SourceColumn = "MetaData_Code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_Name"
            param.IsNullable = true
            param.SourceColumn = "MetaData_Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_BurnPrescribe"
            param.IsNullable = true
            param.SourceColumn = "MetaData_BurnPrescribe"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_ManageObj"
            param.IsNullable = true
            param.SourceColumn = "MetaData_ManageObj"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_MonitoringObj"
            param.IsNullable = true
            param.SourceColumn = "MetaData_MonitoringObj"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_ObjVar"
            param.IsNullable = true
            param.SourceColumn = "MetaData_ObjVar"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_PysDesc"
            param.IsNullable = true
            param.SourceColumn = "MetaData_PysDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_BioDesc"
            param.IsNullable = true
            param.SourceColumn = "MetaData_BioDesc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_RejectCriteria"
            param.IsNullable = true
            param.SourceColumn = "MetaData_RejectCriteria"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_FieldInst"
            param.IsNullable = true
            param.SourceColumn = "MetaData_FieldInst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_Date"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "MetaData_Date"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_Comment"
            param.IsNullable = true
            param.SourceColumn = "MetaData_Comment"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_lock"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "MetaData_lock"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [MetaData] SET [MetaData_GUID] = @MetaData_GUID, [MetaData_ProjectU"& _ 
                "nit_GUID] = @MetaData_ProjectUnit_GUID, [MetaData_Code] = @MetaData_Code, [MetaD"& _ 
                "ata_Name] = @MetaData_Name, [MetaData_BurnPrescribe] = @MetaData_BurnPrescribe, "& _ 
                "[MetaData_ManageObj] = @MetaData_ManageObj, [MetaData_MonitoringObj] = @MetaData"& _ 
                "_MonitoringObj, [MetaData_ObjVar] = @MetaData_ObjVar, [MetaData_PysDesc] = @Meta"& _ 
                "Data_PysDesc, [MetaData_BioDesc] = @MetaData_BioDesc, [MetaData_RejectCriteria] "& _ 
                "= @MetaData_RejectCriteria, [MetaData_FieldInst] = @MetaData_FieldInst, [MetaDat"& _ 
                "a_Date] = @MetaData_Date, [MetaData_Comment] = @MetaData_Comment, [MetaData_lock"& _ 
                "] = @MetaData_lock WHERE (([MetaData_GUID] = @Original_MetaData_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MetaData_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_ProjectUnit_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MetaData_ProjectUnit_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_Code"
            param.IsNullable = true
            param.SourceColumn = "MetaData_Code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_Name"
            param.IsNullable = true
            param.SourceColumn = "MetaData_Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_BurnPrescribe"
            param.IsNullable = true
            param.SourceColumn = "MetaData_BurnPrescribe"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_ManageObj"
            param.IsNullable = true
            param.SourceColumn = "MetaData_ManageObj"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_MonitoringObj"
            param.IsNullable = true
            param.SourceColumn = "MetaData_MonitoringObj"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_ObjVar"
            param.IsNullable = true
            param.SourceColumn = "MetaData_ObjVar"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_PysDesc"
            param.IsNullable = true
            param.SourceColumn = "MetaData_PysDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_BioDesc"
            param.IsNullable = true
            param.SourceColumn = "MetaData_BioDesc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_RejectCriteria"
            param.IsNullable = true
            param.SourceColumn = "MetaData_RejectCriteria"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_FieldInst"
            param.IsNullable = true
            param.SourceColumn = "MetaData_FieldInst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_Date"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "MetaData_Date"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_Comment"
            param.IsNullable = true
            param.SourceColumn = "MetaData_Comment"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MetaData_lock"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "MetaData_lock"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_MetaData_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MetaData_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection
            Me._connection.ConnectionString = "Data Source=\My Documents\PELTALIN\PELTALIN_Empty.sdf"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT MetaData_GUID, MetaData_ProjectUnit_GUID, MetaData_Code, MetaData_Name, Me"& _ 
                "taData_BurnPrescribe, MetaData_ManageObj, MetaData_MonitoringObj, MetaData_ObjVa"& _ 
                "r, MetaData_PysDesc, MetaData_BioDesc, MetaData_RejectCriteria, MetaData_FieldIn"& _ 
                "st, MetaData_Date, MetaData_Comment, MetaData_lock FROM MetaData"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.MetaDataDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.MetaDataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.MetaDataDataTable = New PELTALINDataSet.MetaDataDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.MetaDataDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "MetaData")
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
        Public Overloads Overridable Function Delete(ByVal Original_MetaData_GUID As Global.System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_MetaData_GUID,Global.System.Guid)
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
        Public Overloads Overridable Function Insert(ByVal MetaData_GUID As Global.System.Guid, ByVal MetaData_ProjectUnit_GUID As Global.System.Guid, ByVal MetaData_Code As String, ByVal MetaData_Name As String, ByVal MetaData_BurnPrescribe As String, ByVal MetaData_ManageObj As String, ByVal MetaData_MonitoringObj As String, ByVal MetaData_ObjVar As String, ByVal MetaData_PysDesc As String, ByVal MetaData_BioDesc As String, ByVal MetaData_RejectCriteria As String, ByVal MetaData_FieldInst As String, ByVal MetaData_Date As Global.System.Nullable(Of Date), ByVal MetaData_Comment As String, ByVal MetaData_lock As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(MetaData_GUID,Global.System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(MetaData_ProjectUnit_GUID,Global.System.Guid)
            If (MetaData_Code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MetaData_Code,String)
            End If
            If (MetaData_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MetaData_Name,String)
            End If
            If (MetaData_BurnPrescribe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MetaData_BurnPrescribe,String)
            End If
            If (MetaData_ManageObj Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MetaData_ManageObj,String)
            End If
            If (MetaData_MonitoringObj Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MetaData_MonitoringObj,String)
            End If
            If (MetaData_ObjVar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MetaData_ObjVar,String)
            End If
            If (MetaData_PysDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MetaData_PysDesc,String)
            End If
            If (MetaData_BioDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MetaData_BioDesc,String)
            End If
            If (MetaData_RejectCriteria Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MetaData_RejectCriteria,String)
            End If
            If (MetaData_FieldInst Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MetaData_FieldInst,String)
            End If
            If (MetaData_Date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MetaData_Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MetaData_Comment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MetaData_Comment,String)
            End If
            If (MetaData_lock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MetaData_lock.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal MetaData_GUID As Global.System.Guid, ByVal MetaData_ProjectUnit_GUID As Global.System.Guid, ByVal MetaData_Code As String, ByVal MetaData_Name As String, ByVal MetaData_BurnPrescribe As String, ByVal MetaData_ManageObj As String, ByVal MetaData_MonitoringObj As String, ByVal MetaData_ObjVar As String, ByVal MetaData_PysDesc As String, ByVal MetaData_BioDesc As String, ByVal MetaData_RejectCriteria As String, ByVal MetaData_FieldInst As String, ByVal MetaData_Date As Global.System.Nullable(Of Date), ByVal MetaData_Comment As String, ByVal MetaData_lock As Global.System.Nullable(Of Boolean), ByVal Original_MetaData_GUID As Global.System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(MetaData_GUID,Global.System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MetaData_ProjectUnit_GUID,Global.System.Guid)
            If (MetaData_Code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MetaData_Code,String)
            End If
            If (MetaData_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MetaData_Name,String)
            End If
            If (MetaData_BurnPrescribe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MetaData_BurnPrescribe,String)
            End If
            If (MetaData_ManageObj Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MetaData_ManageObj,String)
            End If
            If (MetaData_MonitoringObj Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MetaData_MonitoringObj,String)
            End If
            If (MetaData_ObjVar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MetaData_ObjVar,String)
            End If
            If (MetaData_PysDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MetaData_PysDesc,String)
            End If
            If (MetaData_BioDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MetaData_BioDesc,String)
            End If
            If (MetaData_RejectCriteria Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MetaData_RejectCriteria,String)
            End If
            If (MetaData_FieldInst Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MetaData_FieldInst,String)
            End If
            If (MetaData_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MetaData_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MetaData_Comment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MetaData_Comment,String)
            End If
            If (MetaData_lock.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MetaData_lock.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_MetaData_GUID,Global.System.Guid)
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
