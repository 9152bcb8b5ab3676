Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class MonitoringStatusTableAdapter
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
            tableMapping.DataSetTable = "MonitoringStatus"
            tableMapping.ColumnMappings.Add("MonitoringStatus_GUID", "MonitoringStatus_GUID")
            tableMapping.ColumnMappings.Add("MonitoringStatus_ProjectUnit_GUID", "MonitoringStatus_ProjectUnit_GUID")
            tableMapping.ColumnMappings.Add("MonitoringStatus_Prefix", "MonitoringStatus_Prefix")
            tableMapping.ColumnMappings.Add("MonitoringStatus_Base", "MonitoringStatus_Base")
            tableMapping.ColumnMappings.Add("MonitoringStatus_Suffix", "MonitoringStatus_Suffix")
            tableMapping.ColumnMappings.Add("MonitoringStatus_Order", "MonitoringStatus_Order")
            tableMapping.ColumnMappings.Add("MonitoringStatus_Comment", "MonitoringStatus_Comment")
            tableMapping.ColumnMappings.Add("MonitoringStatus_UV1", "MonitoringStatus_UV1")
            tableMapping.ColumnMappings.Add("MonitoringStatus_UV2", "MonitoringStatus_UV2")
            tableMapping.ColumnMappings.Add("MonitoringStatus_UV3", "MonitoringStatus_UV3")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [MonitoringStatus] WHERE (([MonitoringStatus_GUID] = @Original_M"& _ 
                "onitoringStatus_GUID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_MonitoringStatus_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [MonitoringStatus] ([MonitoringStatus_GUID], [MonitoringStatus_P"& _ 
                "rojectUnit_GUID], [MonitoringStatus_Prefix], [MonitoringStatus_Base], [Monitoring"& _ 
                "Status_Suffix], [MonitoringStatus_Order], [MonitoringStatus_Comment], [Monitorin"& _ 
                "gStatus_UV1], [MonitoringStatus_UV2], [MonitoringStatus_UV3]) VALUES (@Monitoring"& _ 
                "Status_GUID, @MonitoringStatus_ProjectUnit_GUID, @MonitoringStatus_Prefix, @Monit"& _ 
                "oringStatus_Base, @MonitoringStatus_Suffix, @MonitoringStatus_Order, @Monitoring"& _ 
                "Status_Comment, @MonitoringStatus_UV1, @MonitoringStatus_UV2, @MonitoringStatus_"& _ 
                "UV3)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_ProjectUnit_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_ProjectUnit_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_Prefix"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_Prefix"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_Base"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_Base"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_Suffix"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_Suffix"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_Order"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_Order"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_Comment"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_Comment"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_UV1"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_UV1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_UV2"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_UV2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_UV3"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_UV3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [MonitoringStatus] SET [MonitoringStatus_GUID] = @MonitoringStatus_GU"& _ 
                "ID, [MonitoringStatus_ProjectUnit_GUID] = @MonitoringStatus_ProjectUnit_GUID, [M"& _ 
                "onitoringStatus_Prefix] = @MonitoringStatus_Prefix, [MonitoringStatus_Base] = @M"& _ 
                "onitoringStatus_Base, [MonitoringStatus_Suffix] = @MonitoringStatus_Suffix, [Mon"& _ 
                "itoringStatus_Order] = @MonitoringStatus_Order, [MonitoringStatus_Comment] = @Mo"& _ 
                "nitoringStatus_Comment, [MonitoringStatus_UV1] = @MonitoringStatus_UV1, [Monitor"& _ 
                "ingStatus_UV2] = @MonitoringStatus_UV2, [MonitoringStatus_UV3] = @MonitoringStat"& _ 
                "us_UV3 WHERE (([MonitoringStatus_GUID] = @Original_MonitoringStatus_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_ProjectUnit_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_ProjectUnit_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_Prefix"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_Prefix"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_Base"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_Base"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_Suffix"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_Suffix"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_Order"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_Order"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_Comment"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_Comment"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_UV1"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_UV1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_UV2"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_UV2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MonitoringStatus_UV3"
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_UV3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_MonitoringStatus_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MonitoringStatus_GUID"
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
            Me._commandCollection(0).CommandText = "SELECT MonitoringStatus_GUID, MonitoringStatus_ProjectUnit_GUID, MonitoringStatus_"& _ 
                "Prefix, MonitoringStatus_Base, MonitoringStatus_Suffix, MonitoringStatus_Order, "& _ 
                "MonitoringStatus_Comment, MonitoringStatus_UV1, MonitoringStatus_UV2, MonitoringS"& _ 
                "tatus_UV3 FROM MonitoringStatus"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.MonitoringStatusDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.MonitoringStatusDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.MonitoringStatusDataTable = New PELTALINDataSet.MonitoringStatusDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.MonitoringStatusDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "MonitoringStatus")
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
        Public Overloads Overridable Function Delete(ByVal Original_MonitoringStatus_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_MonitoringStatus_GUID,System.Guid)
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
        Public Overloads Overridable Function Insert(ByVal MonitoringStatus_GUID As System.Guid, ByVal MonitoringStatus_ProjectUnit_GUID As System.Guid, ByVal MonitoringStatus_Prefix As String, ByVal MonitoringStatus_Base As String, ByVal MonitoringStatus_Suffix As String, ByVal MonitoringStatus_Order As Global.System.Nullable(Of Integer), ByVal MonitoringStatus_Comment As String, ByVal MonitoringStatus_UV1 As String, ByVal MonitoringStatus_UV2 As String, ByVal MonitoringStatus_UV3 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(MonitoringStatus_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(MonitoringStatus_ProjectUnit_GUID,System.Guid)
            If (MonitoringStatus_Prefix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MonitoringStatus_Prefix,String)
            End If
            If (MonitoringStatus_Base Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MonitoringStatus_Base,String)
            End If
            If (MonitoringStatus_Suffix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MonitoringStatus_Suffix,String)
            End If
            If (MonitoringStatus_Order.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MonitoringStatus_Order.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MonitoringStatus_Comment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MonitoringStatus_Comment,String)
            End If
            If (MonitoringStatus_UV1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MonitoringStatus_UV1,String)
            End If
            If (MonitoringStatus_UV2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MonitoringStatus_UV2,String)
            End If
            If (MonitoringStatus_UV3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MonitoringStatus_UV3,String)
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
        Public Overloads Overridable Function Update(ByVal MonitoringStatus_GUID As System.Guid, ByVal MonitoringStatus_ProjectUnit_GUID As System.Guid, ByVal MonitoringStatus_Prefix As String, ByVal MonitoringStatus_Base As String, ByVal MonitoringStatus_Suffix As String, ByVal MonitoringStatus_Order As Global.System.Nullable(Of Integer), ByVal MonitoringStatus_Comment As String, ByVal MonitoringStatus_UV1 As String, ByVal MonitoringStatus_UV2 As String, ByVal MonitoringStatus_UV3 As String, ByVal Original_MonitoringStatus_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(MonitoringStatus_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MonitoringStatus_ProjectUnit_GUID,System.Guid)
            If (MonitoringStatus_Prefix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MonitoringStatus_Prefix,String)
            End If
            If (MonitoringStatus_Base Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MonitoringStatus_Base,String)
            End If
            If (MonitoringStatus_Suffix Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MonitoringStatus_Suffix,String)
            End If
            If (MonitoringStatus_Order.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MonitoringStatus_Order.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MonitoringStatus_Comment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MonitoringStatus_Comment,String)
            End If
            If (MonitoringStatus_UV1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MonitoringStatus_UV1,String)
            End If
            If (MonitoringStatus_UV2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MonitoringStatus_UV2,String)
            End If
            If (MonitoringStatus_UV3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MonitoringStatus_UV3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_MonitoringStatus_GUID,System.Guid)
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
