Namespace PELTALINTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class LU_UnitTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As System.Data.SqlServerCe.SqlCeConnection
        
        Private _commandCollection() As System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SqlServerCe.SqlCeConnection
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
                Dim __i As Integer = 0
                Do While (__i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(__i)) Is Nothing) Then
                        CType(Me.CommandCollection(__i),System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    __i = (__i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "LU_Unit"
            tableMapping.ColumnMappings.Add("LU_Unit_GUID", "LU_Unit_GUID")
            tableMapping.ColumnMappings.Add("LU_Unit_Name", "LU_Unit_Name")
            tableMapping.ColumnMappings.Add("LU_Unit_Symbol", "LU_Unit_Symbol")
            tableMapping.ColumnMappings.Add("LU_Unit_System", "LU_Unit_System")
            tableMapping.ColumnMappings.Add("LU_Unit_Description", "LU_Unit_Description")
            tableMapping.ColumnMappings.Add("LU_Unit_Format", "LU_Unit_Format")
            tableMapping.ColumnMappings.Add("LU_Unit_Type", "LU_Unit_Type")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [LU_Unit] WHERE (([LU_Unit_GUID] = @Original_LU_Unit_GUID))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_LU_Unit_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [LU_Unit] ([LU_Unit_GUID], [LU_Unit_Name], [LU_Unit_Symbol], [L"& _ 
                "U_Unit_System], [LU_Unit_Description], [LU_Unit_Format], [LU_Unit_Type]) VALUES "& _ 
                "(@LU_Unit_GUID, @LU_Unit_Name, @LU_Unit_Symbol, @LU_Unit_System, @LU_Unit_Descri"& _ 
                "ption, @LU_Unit_Format, @LU_Unit_Type)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_Name"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_Symbol"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_Symbol"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_System"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_System"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_Description"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_Description"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_Format"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_Format"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_Type"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_Type"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [LU_Unit] SET [LU_Unit_GUID] = @LU_Unit_GUID, [LU_Unit_Name] = @LU_"& _ 
                "Unit_Name, [LU_Unit_Symbol] = @LU_Unit_Symbol, [LU_Unit_System] = @LU_Unit_Syste"& _ 
                "m, [LU_Unit_Description] = @LU_Unit_Description, [LU_Unit_Format] = @LU_Unit_For"& _ 
                "mat, [LU_Unit_Type] = @LU_Unit_Type WHERE (([LU_Unit_GUID] = @Original_LU_Unit_G"& _ 
                "UID))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_Name"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_Symbol"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_Symbol"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_System"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_System"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_Description"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_Description"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_Format"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_Format"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LU_Unit_Type"
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_Type"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_LU_Unit_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_Unit_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = "Data Source=\My Documents\PELTALIN\PELTALIN_Empty.sdf"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT LU_Unit_GUID, LU_Unit_Name, LU_Unit_Symbol, LU_Unit_System, LU_Unit_Descri"& _ 
                "ption, LU_Unit_Format, LU_Unit_Type FROM LU_Unit"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.LU_UnitDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.LU_UnitDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.LU_UnitDataTable = New PELTALINDataSet.LU_UnitDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.LU_UnitDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "LU_Unit")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_LU_Unit_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LU_Unit_GUID,System.Guid)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal LU_Unit_GUID As System.Guid, ByVal LU_Unit_Name As String, ByVal LU_Unit_Symbol As String, ByVal LU_Unit_System As String, ByVal LU_Unit_Description As String, ByVal LU_Unit_Format As String, ByVal LU_Unit_Type As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(LU_Unit_GUID,System.Guid)
            If (LU_Unit_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LU_Unit_Name,String)
            End If
            If (LU_Unit_Symbol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(LU_Unit_Symbol,String)
            End If
            If (LU_Unit_System Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(LU_Unit_System,String)
            End If
            If (LU_Unit_Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LU_Unit_Description,String)
            End If
            If (LU_Unit_Format Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(LU_Unit_Format,String)
            End If
            If (LU_Unit_Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(LU_Unit_Type,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal LU_Unit_GUID As System.Guid, ByVal LU_Unit_Name As String, ByVal LU_Unit_Symbol As String, ByVal LU_Unit_System As String, ByVal LU_Unit_Description As String, ByVal LU_Unit_Format As String, ByVal LU_Unit_Type As String, ByVal Original_LU_Unit_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(LU_Unit_GUID,System.Guid)
            If (LU_Unit_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LU_Unit_Name,String)
            End If
            If (LU_Unit_Symbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LU_Unit_Symbol,String)
            End If
            If (LU_Unit_System Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(LU_Unit_System,String)
            End If
            If (LU_Unit_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LU_Unit_Description,String)
            End If
            If (LU_Unit_Format Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(LU_Unit_Format,String)
            End If
            If (LU_Unit_Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(LU_Unit_Type,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_LU_Unit_GUID,System.Guid)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
