Namespace PELTALINTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class FuelConstants_DLTableAdapter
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
            tableMapping.DataSetTable = "FuelConstants_DL"
            tableMapping.ColumnMappings.Add("DLFuConSt", "DLFuConSt")
            tableMapping.ColumnMappings.Add("LittBD", "LittBD")
            tableMapping.ColumnMappings.Add("DuffBD", "DuffBD")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FuelConstants_DL] WHERE (([DLFuConSt] = @Original_DLFuConSt))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_DLFuConSt"
            param.IsNullable = true
            param.SourceColumn = "DLFuConSt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FuelConstants_DL] ([DLFuConSt], [LittBD], [DuffBD]) VALUES (@"& _ 
                "DLFuConSt, @LittBD, @DuffBD)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@DLFuConSt"
            param.IsNullable = true
            param.SourceColumn = "DLFuConSt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LittBD"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "LittBD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@DuffBD"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "DuffBD"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FuelConstants_DL] SET [DLFuConSt] = @DLFuConSt, [LittBD] = @LittBD,"& _ 
                " [DuffBD] = @DuffBD WHERE (([DLFuConSt] = @Original_DLFuConSt))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@DLFuConSt"
            param.IsNullable = true
            param.SourceColumn = "DLFuConSt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LittBD"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "LittBD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@DuffBD"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "DuffBD"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_DLFuConSt"
            param.IsNullable = true
            param.SourceColumn = "DLFuConSt"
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
            Me._commandCollection(0).CommandText = "SELECT DLFuConSt, LittBD, DuffBD FROM FuelConstants_DL"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.FuelConstants_DLDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.FuelConstants_DLDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.FuelConstants_DLDataTable = New PELTALINDataSet.FuelConstants_DLDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.FuelConstants_DLDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "FuelConstants_DL")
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
        Public Overloads Overridable Function Delete(ByVal Original_DLFuConSt As String) As Integer
            If (Original_DLFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DLFuConSt")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_DLFuConSt,String)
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
        Public Overloads Overridable Function Insert(ByVal DLFuConSt As String, ByVal LittBD As Double, ByVal DuffBD As Double) As Integer
            If (DLFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DLFuConSt")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DLFuConSt,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(LittBD,Double)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(DuffBD,Double)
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
        Public Overloads Overridable Function Update(ByVal DLFuConSt As String, ByVal LittBD As Double, ByVal DuffBD As Double, ByVal Original_DLFuConSt As String) As Integer
            If (DLFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DLFuConSt")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DLFuConSt,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LittBD,Double)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DuffBD,Double)
            If (Original_DLFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DLFuConSt")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Original_DLFuConSt,String)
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
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class FuelConstants_CWDTableAdapter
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
            tableMapping.DataSetTable = "FuelConstants_CWD"
            tableMapping.ColumnMappings.Add("CWDFuConSt", "CWDFuConSt")
            tableMapping.ColumnMappings.Add("SGTh1", "SGTh1")
            tableMapping.ColumnMappings.Add("SGTh2", "SGTh2")
            tableMapping.ColumnMappings.Add("SGTh3", "SGTh3")
            tableMapping.ColumnMappings.Add("SGTh4", "SGTh4")
            tableMapping.ColumnMappings.Add("SGTh5", "SGTh5")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FuelConstants_CWD] WHERE (([CWDFuConSt] = @Original_CWDFuConSt"& _ 
                "))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_CWDFuConSt"
            param.IsNullable = true
            param.SourceColumn = "CWDFuConSt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FuelConstants_CWD] ([CWDFuConSt], [SGTh1], [SGTh2], [SGTh3], ["& _ 
                "SGTh4], [SGTh5]) VALUES (@CWDFuConSt, @SGTh1, @SGTh2, @SGTh3, @SGTh4, @SGTh5)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CWDFuConSt"
            param.IsNullable = true
            param.SourceColumn = "CWDFuConSt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SGTh1"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SGTh1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SGTh2"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SGTh2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SGTh3"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SGTh3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SGTh4"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SGTh4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SGTh5"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SGTh5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FuelConstants_CWD] SET [CWDFuConSt] = @CWDFuConSt, [SGTh1] = @SGTh1"& _ 
                ", [SGTh2] = @SGTh2, [SGTh3] = @SGTh3, [SGTh4] = @SGTh4, [SGTh5] = @SGTh5 WHERE ("& _ 
                "([CWDFuConSt] = @Original_CWDFuConSt))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@CWDFuConSt"
            param.IsNullable = true
            param.SourceColumn = "CWDFuConSt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SGTh1"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SGTh1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SGTh2"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SGTh2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SGTh3"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SGTh3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SGTh4"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SGTh4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SGTh5"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SGTh5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_CWDFuConSt"
            param.IsNullable = true
            param.SourceColumn = "CWDFuConSt"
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
            Me._commandCollection(0).CommandText = "SELECT CWDFuConSt, SGTh1, SGTh2, SGTh3, SGTh4, SGTh5 FROM FuelConstants_CWD"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.FuelConstants_CWDDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.FuelConstants_CWDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.FuelConstants_CWDDataTable = New PELTALINDataSet.FuelConstants_CWDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.FuelConstants_CWDDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "FuelConstants_CWD")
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
        Public Overloads Overridable Function Delete(ByVal Original_CWDFuConSt As String) As Integer
            If (Original_CWDFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CWDFuConSt")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CWDFuConSt,String)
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
        Public Overloads Overridable Function Insert(ByVal CWDFuConSt As String, ByVal SGTh1 As Double, ByVal SGTh2 As Double, ByVal SGTh3 As Double, ByVal SGTh4 As Double, ByVal SGTh5 As Double) As Integer
            If (CWDFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CWDFuConSt")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CWDFuConSt,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(SGTh1,Double)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(SGTh2,Double)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(SGTh3,Double)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(SGTh4,Double)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(SGTh5,Double)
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
        Public Overloads Overridable Function Update(ByVal CWDFuConSt As String, ByVal SGTh1 As Double, ByVal SGTh2 As Double, ByVal SGTh3 As Double, ByVal SGTh4 As Double, ByVal SGTh5 As Double, ByVal Original_CWDFuConSt As String) As Integer
            If (CWDFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CWDFuConSt")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CWDFuConSt,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SGTh1,Double)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SGTh2,Double)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SGTh3,Double)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SGTh4,Double)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SGTh5,Double)
            If (Original_CWDFuConSt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CWDFuConSt")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_CWDFuConSt,String)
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
