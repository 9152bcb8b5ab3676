Option Strict Off
Option Explicit On

Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class FuelConstants_ExpDLTableAdapter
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
            tableMapping.DataSetTable = "FuelConstants_ExpDL"
            tableMapping.ColumnMappings.Add("ExpDLFuConSt", "ExpDLFuConSt")
            tableMapping.ColumnMappings.Add("LittBD", "LittBD")
            tableMapping.ColumnMappings.Add("LiveMossBD", "LiveMossBD")
            tableMapping.ColumnMappings.Add("DeadMossBD", "DeadMossBD")
            tableMapping.ColumnMappings.Add("UpperDuffBD", "UpperDuffBD")
            tableMapping.ColumnMappings.Add("LowerDuffBD", "LowerDuffBD")
            tableMapping.ColumnMappings.Add("LichenBD", "LichenBD")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FuelConstants_ExpDL] WHERE (([ExpDLFuConSt] = @Original_ExpDLF"& _ 
                "uConSt))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_ExpDLFuConSt"
            param.IsNullable = true
            param.SourceColumn = "ExpDLFuConSt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FuelConstants_ExpDL] ([ExpDLFuConSt], [LittBD], [LiveMossBD], "& _ 
                "[DeadMossBD], [UpperDuffBD], [LowerDuffBD], [LichenBD]) VALUES (@ExpDLFuConSt, @"& _ 
                "LittBD, @LiveMossBD, @DeadMossBD, @UpperDuffBD, @LowerDuffBD, @LichenBD)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param1 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param1.ParameterName = "@ExpDLFuConSt"
            param1.IsNullable = true
            param1.SourceColumn = "ExpDLFuConSt"
            Me._adapter.InsertCommand.Parameters.Add(param1)
            Dim param2 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param2.ParameterName = "@LittBD"
            param2.DbType = Global.System.Data.DbType.Double
            param2.IsNullable = true
            param2.SourceColumn = "LittBD"
            Me._adapter.InsertCommand.Parameters.Add(param2)
            Dim param3 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param3.ParameterName = "@LiveMossBD"
            param3.DbType = Global.System.Data.DbType.Double
            param3.IsNullable = true
            param3.SourceColumn = "LiveMossBD"
            Me._adapter.InsertCommand.Parameters.Add(param3)
            Dim param4 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param4.ParameterName = "@DeadMossBD"
            param4.DbType = Global.System.Data.DbType.Double
            param4.IsNullable = true
            param4.SourceColumn = "DeadMossBD"
            Me._adapter.InsertCommand.Parameters.Add(param4)
            Dim param5 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param5.ParameterName = "@UpperDuffBD"
            param5.DbType = Global.System.Data.DbType.Double
            param5.IsNullable = true
            param5.SourceColumn = "UpperDuffBD"
            Me._adapter.InsertCommand.Parameters.Add(param5)
            Dim param6 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param6.ParameterName = "@LowerDuffBD"
            param6.DbType = Global.System.Data.DbType.Double
            param6.IsNullable = true
            param6.SourceColumn = "LowerDuffBD"
            Me._adapter.InsertCommand.Parameters.Add(param6)
            Dim param7 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param7.ParameterName = "@LichenBD"
            param7.DbType = Global.System.Data.DbType.Double
            param7.IsNullable = true
            param7.SourceColumn = "LichenBD"
            Me._adapter.InsertCommand.Parameters.Add(param7)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FuelConstants_ExpDL] SET [ExpDLFuConSt] = @ExpDLFuConSt, [LittBD] = "& _ 
                "@LittBD, [LiveMossBD] = @LiveMossBD, [DeadMossBD] = @DeadMossBD, [UpperDuffBD] = "& _ 
                "@UpperDuffBD, [LowerDuffBD] = @LowerDuffBD, [LichenBD] = @LichenBD WHERE (([ExpD"& _ 
                "LFuConSt] = @Original_ExpDLFuConSt))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param8 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param8.ParameterName = "@ExpDLFuConSt"
            param8.IsNullable = true
            param8.SourceColumn = "ExpDLFuConSt"
            Me._adapter.UpdateCommand.Parameters.Add(param8)
            Dim param9 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param9.ParameterName = "@LittBD"
            param9.DbType = Global.System.Data.DbType.Double
            param9.IsNullable = true
            param9.SourceColumn = "LittBD"
            Me._adapter.UpdateCommand.Parameters.Add(param9)
            Dim param10 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param10.ParameterName = "@LiveMossBD"
            param10.DbType = Global.System.Data.DbType.Double
            param10.IsNullable = true
            param10.SourceColumn = "LiveMossBD"
            Me._adapter.UpdateCommand.Parameters.Add(param10)
            Dim param11 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param11.ParameterName = "@DeadMossBD"
            param11.DbType = Global.System.Data.DbType.Double
            param11.IsNullable = true
            param11.SourceColumn = "DeadMossBD"
            Me._adapter.UpdateCommand.Parameters.Add(param11)
            Dim param12 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param12.ParameterName = "@UpperDuffBD"
            param12.DbType = Global.System.Data.DbType.Double
            param12.IsNullable = true
            param12.SourceColumn = "UpperDuffBD"
            Me._adapter.UpdateCommand.Parameters.Add(param12)
            Dim param13 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param13.ParameterName = "@LowerDuffBD"
            param13.DbType = Global.System.Data.DbType.Double
            param13.IsNullable = true
            param13.SourceColumn = "LowerDuffBD"
            Me._adapter.UpdateCommand.Parameters.Add(param13)
            Dim param14 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param14.ParameterName = "@LichenBD"
            param14.DbType = Global.System.Data.DbType.Double
            param14.IsNullable = true
            param14.SourceColumn = "LichenBD"
            Me._adapter.UpdateCommand.Parameters.Add(param14)
            Dim param15 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param15.ParameterName = "@Original_ExpDLFuConSt"
            param15.IsNullable = true
            param15.SourceColumn = "ExpDLFuConSt"
            param15.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param15)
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
            Me._commandCollection(0).CommandText = "SELECT ExpDLFuConSt, LittBD, LiveMossBD, DeadMossBD, UpperDuffBD, LowerDuffBD, Lic"& _ 
                "henBD FROM FuelConstants_ExpDL"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.FuelConstants_ExpDLDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.FuelConstants_ExpDLDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.FuelConstants_ExpDLDataTable = New PELTALINDataSet.FuelConstants_ExpDLDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.FuelConstants_ExpDLDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "FuelConstants_ExpDL")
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
        Public Overloads Overridable Function Delete(ByVal Original_ExpDLFuConSt As String) As Integer
            If (Original_ExpDLFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ExpDLFuConSt")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ExpDLFuConSt,String)
            End If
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
        Public Overloads Overridable Function Insert(ByVal ExpDLFuConSt As String, ByVal LittBD As Double, ByVal LiveMossBD As Double, ByVal DeadMossBD As Double, ByVal UpperDuffBD As Double, ByVal LowerDuffBD As Double, ByVal LichenBD As Double) As Integer
            If (ExpDLFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExpDLFuConSt")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ExpDLFuConSt,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(LittBD,Double)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(LiveMossBD,Double)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(DeadMossBD,Double)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(UpperDuffBD,Double)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(LowerDuffBD,Double)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(LichenBD,Double)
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
        Public Overloads Overridable Function Update(ByVal ExpDLFuConSt As String, ByVal LittBD As Double, ByVal LiveMossBD As Double, ByVal DeadMossBD As Double, ByVal UpperDuffBD As Double, ByVal LowerDuffBD As Double, ByVal LichenBD As Double, ByVal Original_ExpDLFuConSt As String) As Integer
            If (ExpDLFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExpDLFuConSt")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ExpDLFuConSt,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LittBD,Double)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LiveMossBD,Double)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DeadMossBD,Double)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(UpperDuffBD,Double)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(LowerDuffBD,Double)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(LichenBD,Double)
            If (Original_ExpDLFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ExpDLFuConSt")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_ExpDLFuConSt,String)
            End If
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
