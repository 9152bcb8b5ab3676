Option Strict Off
Option Explicit On

Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LU_DataTypeTableAdapter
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
            tableMapping.DataSetTable = "LU_DataType"
            tableMapping.ColumnMappings.Add("LU_DataType_GUID", "LU_DataType_GUID")
            tableMapping.ColumnMappings.Add("LU_DataType_Name", "LU_DataType_Name")
            tableMapping.ColumnMappings.Add("LU_DataType_Description", "LU_DataType_Description")
            tableMapping.ColumnMappings.Add("LU_DataType_Precision", "LU_DataType_Precision")
            tableMapping.ColumnMappings.Add("LU_DataType_DefaultValue", "LU_DataType_DefaultValue")
            tableMapping.ColumnMappings.Add("LU_DataType_MinimumValue", "LU_DataType_MinimumValue")
            tableMapping.ColumnMappings.Add("LU_DataType_MaximumValue", "LU_DataType_MaximumValue")
            tableMapping.ColumnMappings.Add("LU_DataType_ValueLength", "LU_DataType_ValueLength")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [LU_DataType] WHERE (([LU_DataType_GUID] = @Original_LU_DataTyp"& _ 
                "e_GUID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_LU_DataType_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [LU_DataType] ([LU_DataType_GUID], [LU_DataType_Name], [LU_Data"& _ 
                "Type_Description], [LU_DataType_Precision], [LU_DataType_DefaultValue], [LU_Data"& _ 
                "Type_MinimumValue], [LU_DataType_MaximumValue], [LU_DataType_ValueLength]) VALUE"& _ 
                "S (@LU_DataType_GUID, @LU_DataType_Name, @LU_DataType_Description, @LU_DataType_"& _ 
                "Precision, @LU_DataType_DefaultValue, @LU_DataType_MinimumValue, @LU_DataType_Ma"& _ 
                "ximumValue, @LU_DataType_ValueLength)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_Name"
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_Description"
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_Description"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_Precision"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_Precision"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_DefaultValue"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_DefaultValue"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_MinimumValue"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_MinimumValue"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_MaximumValue"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_MaximumValue"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_ValueLength"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_ValueLength"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [LU_DataType] SET [LU_DataType_GUID] = @LU_DataType_GUID, [LU_DataTy"& _ 
                "pe_Name] = @LU_DataType_Name, [LU_DataType_Description] = @LU_DataType_Descripti"& _ 
                "on, [LU_DataType_Precision] = @LU_DataType_Precision, [LU_DataType_DefaultValue]"& _ 
                " = @LU_DataType_DefaultValue, [LU_DataType_MinimumValue] = @LU_DataType_MinimumV"& _ 
                "alue, [LU_DataType_MaximumValue] = @LU_DataType_MaximumValue, [LU_DataType_Value"& _ 
                "Length] = @LU_DataType_ValueLength WHERE (([LU_DataType_GUID] = @Original_LU_Dat"& _ 
                "aType_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_Name"
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_Description"
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_Description"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_Precision"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_Precision"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_DefaultValue"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_DefaultValue"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_MinimumValue"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_MinimumValue"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_MaximumValue"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_MaximumValue"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@LU_DataType_ValueLength"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_ValueLength"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_LU_DataType_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LU_DataType_GUID"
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
            Me._commandCollection(0).CommandText = "SELECT LU_DataType_GUID, LU_DataType_Name, LU_DataType_Description, LU_DataType_P"& _ 
                "recision, LU_DataType_DefaultValue, LU_DataType_MinimumValue, LU_DataType_Maximu"& _ 
                "mValue, LU_DataType_ValueLength FROM LU_DataType"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.LU_DataTypeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.LU_DataTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.LU_DataTypeDataTable = New PELTALINDataSet.LU_DataTypeDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.LU_DataTypeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "LU_DataType")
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
        Public Overloads Overridable Function Delete(ByVal Original_LU_DataType_GUID As Global.System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LU_DataType_GUID,System.Guid)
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
        Public Overloads Overridable Function Insert(ByVal LU_DataType_GUID As Global.System.Guid, ByVal LU_DataType_Name As String, ByVal LU_DataType_Description As String, ByVal LU_DataType_Precision As Boolean, ByVal LU_DataType_DefaultValue As Boolean, ByVal LU_DataType_MinimumValue As Boolean, ByVal LU_DataType_MaximumValue As Boolean, ByVal LU_DataType_ValueLength As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(LU_DataType_GUID,System.Guid)
            If (LU_DataType_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(LU_DataType_Name,String)
            End If
            If (LU_DataType_Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(LU_DataType_Description,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(LU_DataType_Precision,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(LU_DataType_DefaultValue,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(LU_DataType_MinimumValue,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(LU_DataType_MaximumValue,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(LU_DataType_ValueLength,Boolean)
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
        Public Overloads Overridable Function Update(ByVal LU_DataType_GUID As Global.System.Guid, ByVal LU_DataType_Name As String, ByVal LU_DataType_Description As String, ByVal LU_DataType_Precision As Boolean, ByVal LU_DataType_DefaultValue As Boolean, ByVal LU_DataType_MinimumValue As Boolean, ByVal LU_DataType_MaximumValue As Boolean, ByVal LU_DataType_ValueLength As Boolean, ByVal Original_LU_DataType_GUID As Global.System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(LU_DataType_GUID,System.Guid)
            If (LU_DataType_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LU_DataType_Name,String)
            End If
            If (LU_DataType_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LU_DataType_Description,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(LU_DataType_Precision,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LU_DataType_DefaultValue,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(LU_DataType_MinimumValue,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(LU_DataType_MaximumValue,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LU_DataType_ValueLength,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_LU_DataType_GUID,System.Guid)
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
