Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LU_ShapeTableAdapter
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
            tableMapping.DataSetTable = "LU_Shape"
            tableMapping.ColumnMappings.Add("LU_Shape_GUID", "LU_Shape_GUID")
            tableMapping.ColumnMappings.Add("LU_Shape_Name", "LU_Shape_Name")
            tableMapping.ColumnMappings.Add("LU_Shape_Shape", "LU_Shape_Shape")
            tableMapping.ColumnMappings.Add("LU_Shape_bLength", "LU_Shape_bLength")
            tableMapping.ColumnMappings.Add("LU_Shape_bWidth", "LU_Shape_bWidth")
            tableMapping.ColumnMappings.Add("LU_Shape_bRadius", "LU_Shape_bRadius")
            tableMapping.ColumnMappings.Add("LU_Shape_bHeight", "LU_Shape_bHeight")
            tableMapping.ColumnMappings.Add("LU_Shape_Description", "LU_Shape_Description")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [LU_Shape] WHERE (([LU_Shape_GUID] = @Original_LU_Shape_GUID)"& _ 
                ")"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_LU_Shape_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [LU_Shape] ([LU_Shape_GUID], [LU_Shape_Name], [LU_Shape_Shape],"& _ 
                " [LU_Shape_bLength], [LU_Shape_bWidth], [LU_Shape_bRadius], [LU_Shape_bHeight], "& _ 
                "[LU_Shape_Description]) VALUES (@LU_Shape_GUID, @LU_Shape_Name, @LU_Shape_Shape,"& _ 
                " @LU_Shape_bLength, @LU_Shape_bWidth, @LU_Shape_bRadius, @LU_Shape_bHeight, @LU_"& _ 
                "Shape_Description)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_Name"
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_Shape"
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_Shape"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_bLength"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_bLength"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_bWidth"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_bWidth"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_bRadius"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_bRadius"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_bHeight"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_bHeight"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_Description"
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_Description"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [LU_Shape] SET [LU_Shape_GUID] = @LU_Shape_GUID, [LU_Shape_Name] = "& _ 
                "@LU_Shape_Name, [LU_Shape_Shape] = @LU_Shape_Shape, [LU_Shape_bLength] = @LU_Sha"& _ 
                "pe_bLength, [LU_Shape_bWidth] = @LU_Shape_bWidth, [LU_Shape_bRadius] = @LU_Shape"& _ 
                "_bRadius, [LU_Shape_bHeight] = @LU_Shape_bHeight, [LU_Shape_Description] = @LU_S"& _ 
                "hape_Description WHERE (([LU_Shape_GUID] = @Original_LU_Shape_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_Name"
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_Shape"
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_Shape"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_bLength"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_bLength"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_bWidth"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_bWidth"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_bRadius"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_bRadius"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_bHeight"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_bHeight"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Shape_Description"
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_Description"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_LU_Shape_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_Shape_GUID"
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
            Me._commandCollection(0).CommandText = "SELECT LU_Shape_GUID, LU_Shape_Name, LU_Shape_Shape, LU_Shape_bLength, LU_Shape_b"& _ 
                "Width, LU_Shape_bRadius, LU_Shape_bHeight, LU_Shape_Description FROM LU_Shape"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.LU_ShapeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.LU_ShapeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.LU_ShapeDataTable = New PELTALINDataSet.LU_ShapeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.LU_ShapeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "LU_Shape")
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
        Public Overloads Overridable Function Delete(ByVal Original_LU_Shape_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LU_Shape_GUID,System.Guid)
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
        Public Overloads Overridable Function Insert(ByVal LU_Shape_GUID As System.Guid, ByVal LU_Shape_Name As String, ByVal LU_Shape_Shape As String, ByVal LU_Shape_bLength As Boolean, ByVal LU_Shape_bWidth As Boolean, ByVal LU_Shape_bRadius As Boolean, ByVal LU_Shape_bHeight As Boolean, ByVal LU_Shape_Description As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(LU_Shape_GUID,System.Guid)
            If (LU_Shape_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LU_Shape_Name")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LU_Shape_Name,String)
            End If
            If (LU_Shape_Shape Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(LU_Shape_Shape,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(LU_Shape_bLength,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(LU_Shape_bWidth,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(LU_Shape_bRadius,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(LU_Shape_bHeight,Boolean)
            If (LU_Shape_Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LU_Shape_Description,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal LU_Shape_GUID As System.Guid,  _
                    ByVal LU_Shape_Name As String,  _
                    ByVal LU_Shape_Shape As String,  _
                    ByVal LU_Shape_bLength As Boolean,  _
                    ByVal LU_Shape_bWidth As Boolean,  _
                    ByVal LU_Shape_bRadius As Boolean,  _
                    ByVal LU_Shape_bHeight As Boolean,  _
                    ByVal LU_Shape_Description As String,  _
                    ByVal Original_LU_Shape_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(LU_Shape_GUID,System.Guid)
            If (LU_Shape_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LU_Shape_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LU_Shape_Name,String)
            End If
            If (LU_Shape_Shape Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LU_Shape_Shape,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(LU_Shape_bLength,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LU_Shape_bWidth,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(LU_Shape_bRadius,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(LU_Shape_bHeight,Boolean)
            If (LU_Shape_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LU_Shape_Description,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_LU_Shape_GUID,System.Guid)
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
