' Moves rows of the FuelConstants_FWD table, one text key and nine Double columns, between a SQL
' Server Compact database file and a typed data table. The adapter, the connection and the select
' command are each built on first access, and each builder reads Connection, so they bind to
' whichever connection is current at that moment. Fill and GetData read through the single SELECT.
' The batch Update overloads let the adapter choose the built INSERT, UPDATE or DELETE by row
' state, while Insert, Delete and the value-taking Update run those same commands directly,
' filling parameters by position.
Namespace PELTALINTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class FuelConstants_FWDTableAdapter
        Inherits System.ComponentModel.Component
        
        ''' <summary>
        ''' Created by InitAdapter on first read of Adapter; holds the table mapping and the insert,
        ''' update and delete commands that the Update, Insert and Delete methods share.
        ''' </summary>
        Private WithEvents _adapter As System.Data.SqlServerCe.SqlCeDataAdapter
        
        ''' <summary>
        ''' Null until first read of Connection or until the setter assigns one; the setter also
        ''' pushes the new connection into every command already built.
        ''' </summary>
        Private _connection As System.Data.SqlServerCe.SqlCeConnection
        
        ''' <summary>
        ''' Holds one command, the SELECT at index 0, which Fill and GetData both install as the
        ''' adapter's SelectCommand before reading.
        ''' </summary>
        Private _commandCollection() As System.Data.SqlServerCe.SqlCeCommand
        
        ''' <summary>
        ''' Decides whether Fill empties the target table first; GetData ignores it because it
        ''' always fills a fresh table.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Defaulting to true makes repeated Fill calls replace the table contents rather than
            ' add to them.
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                ' Reading Adapter anywhere triggers the full command setup, which in turn creates
                ' the default connection if none was assigned.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SqlServerCe.SqlCeConnection
            Get
                ' A first read creates the default connection, so callers that want another
                ' database must assign it before any command is built or reassign it afterwards.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored before Adapter is read, so if that read builds the adapter now,
                ' InitAdapter already picks up this new connection.
                Me._connection = value
                ' Null checks cover commands that were cleared; in this class InitAdapter sets all
                ' three whenever Adapter is read.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection may build the SELECT here, bound to the new value
                ' through Connection, and the loop then sets it again harmlessly.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlServerCe.SqlCeCommand()
            Get
                ' Built on demand so that the SELECT picks up the connection current at first use.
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
            ' Registers the mapping and all three write commands, and the parameter order set up
            ' here is the order the Insert and Update methods index by position.
            Me._adapter = New System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            ' Table is the name the adapter gives the first result set, so this mapping sends a
            ' fill into the FuelConstants_FWD table; the column mappings are one to one.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "FuelConstants_FWD"
            tableMapping.ColumnMappings.Add("FWDFuConSt", "FWDFuConSt")
            tableMapping.ColumnMappings.Add("QMD1", "QMD1")
            tableMapping.ColumnMappings.Add("QMD10", "QMD10")
            tableMapping.ColumnMappings.Add("QMD100", "QMD100")
            tableMapping.ColumnMappings.Add("NHC1", "NHC1")
            tableMapping.ColumnMappings.Add("NHC10", "NHC10")
            tableMapping.ColumnMappings.Add("NHC100", "NHC100")
            tableMapping.ColumnMappings.Add("SG1", "SG1")
            tableMapping.ColumnMappings.Add("SG10", "SG10")
            tableMapping.ColumnMappings.Add("SG100", "SG100")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deletes match on the key alone, so a delete through Update removes the stored row
            ' with the row's original key.
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FuelConstants_FWD] WHERE (([FWDFuConSt] = @Original_FWDFuConSt"& _ 
                "))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_FWDFuConSt"
            ' Marked nullable, but the Delete method throws on a null key before this parameter is
            ' used.
            param.IsNullable = true
            param.SourceColumn = "FWDFuConSt"
            ' Original version lets a row whose key was edited locally still find the stored row.
            ' If no row matches, the adapter's Update raises a concurrency error for that row.
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The compact engine runs one statement per command, so nothing is read back after the
            ' INSERT.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FuelConstants_FWD] ([FWDFuConSt], [QMD1], [QMD10], [QMD100], ["& _ 
                "NHC1], [NHC10], [NHC100], [SG1], [SG10], [SG100]) VALUES (@FWDFuConSt, @QMD1, @QM"& _ 
                "D10, @QMD100, @NHC1, @NHC10, @NHC100, @SG1, @SG10, @SG100)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' Parameter 0 in both INSERT and UPDATE is the key. Unlike the Double columns, it has
            ' no DbType, so its type follows the value assigned.
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@FWDFuConSt"
            param.IsNullable = true
            param.SourceColumn = "FWDFuConSt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@QMD1"
            ' Parameters 1 to 9 follow the column order of the INSERT text; Insert assigns them by
            ' index, so reordering either side silently swaps values between columns.
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "QMD1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@QMD10"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "QMD10"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@QMD100"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "QMD100"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@NHC1"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "NHC1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@NHC10"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "NHC10"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@NHC100"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "NHC100"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SG1"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SG1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SG10"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SG10"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SG100"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SG100"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' Eleven parameters: the ten new values in SET order, then the original key at index
            ' 10, which the value-taking Update fills by position.
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET includes the key, so a row's code can be changed. The WHERE finds the stored row
            ' by its original code.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FuelConstants_FWD] SET [FWDFuConSt] = @FWDFuConSt, [QMD1] = @QMD1, "& _ 
                "[QMD10] = @QMD10, [QMD100] = @QMD100, [NHC1] = @NHC1, [NHC10] = @NHC10, [NHC100]"& _ 
                " = @NHC100, [SG1] = @SG1, [SG10] = @SG10, [SG100] = @SG100 WHERE (([FWDFuConSt] "& _ 
                "= @Original_FWDFuConSt))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@FWDFuConSt"
            param.IsNullable = true
            param.SourceColumn = "FWDFuConSt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@QMD1"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "QMD1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@QMD10"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "QMD10"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@QMD100"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "QMD100"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@NHC1"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "NHC1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@NHC10"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "NHC10"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@NHC100"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "NHC100"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SG1"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SG1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SG10"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SG10"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SG100"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SG100"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' Bound to the original key version, as in the DELETE, so changing a key updates the
            ' stored row found under the old key.
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_FWDFuConSt"
            param.IsNullable = true
            param.SourceColumn = "FWDFuConSt"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' The default connection points at a fixed database file path on the device; assign
            ' Connection to use another file.
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = "Data Source=\My Documents\PELTALIN\PELTALIN_Empty.sdf"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A one-element array, so index 0 is the only valid command slot.
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' No WHERE or ORDER BY, so every row of the table is read, in whatever order the
            ' engine returns.
            Me._commandCollection(0).CommandText = "SELECT FWDFuConSt, QMD1, QMD10, QMD100, NHC1, NHC10, NHC100, SG1, SG10, SG100 FROM"& _ 
                " FuelConstants_FWD"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.FuelConstants_FWDDataTable) As Integer
            ' Set on every call, because the adapter's SelectCommand is otherwise never assigned.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill false, new rows are added to the existing ones, and whether
            ' existing rows are matched and refreshed depends on the table's primary key.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows the adapter added or refreshed, for example 0 for an
            ' empty table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.FuelConstants_FWDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.FuelConstants_FWDDataTable = New PELTALINDataSet.FuelConstants_FWDDataTable()
            ' The row count from the fill is discarded; callers get the table and can read its row
            ' count.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.FuelConstants_FWDDataTable) As Integer
            ' Each Added, Modified or Deleted row runs the matching INSERT, UPDATE or DELETE, and
            ' the result is the total rows affected. The adapter opens and closes the connection
            ' itself if it was closed.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            ' Picks the FuelConstants_FWD table out of the data set by name, so other tables in
            ' the set are left alone.
            Return Me.Adapter.Update(dataSet, "FuelConstants_FWD")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so it goes through the same row-state
            ' dispatch as the array overload.
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            ' Rows may come from any table, but the commands bind parameters by the column names
            ' mapped above, so the rows need those columns.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_FWDFuConSt As String) As Integer
            ' A null key is refused up front rather than sent as a parameter value.
            If (Original_FWDFuConSt Is Nothing) Then
                Throw New System.ArgumentNullException("Original_FWDFuConSt")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_FWDFuConSt,String)
            End If
            ' Recorded so the Finally block returns the connection to the state the caller had it
            ' in.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flag set, so this tests the Open bit. A closed connection (0
            ' And 1 = 0) is opened here, while one already open (1 And 1 = 1) is used as is.
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the rows deleted; a key with no stored row gives 0 rather than an error,
                ' unlike deletion through the adapter's Update.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection that was closed on entry is closed again, so a caller who
                ' opened it for several calls keeps it open even if the command throws.
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal FWDFuConSt As String, ByVal QMD1 As Double, ByVal QMD10 As Double, ByVal QMD100 As Double, ByVal NHC1 As Double, ByVal NHC10 As Double, ByVal NHC100 As Double, ByVal SG1 As Double, ByVal SG10 As Double, ByVal SG100 As Double) As Integer
            ' Only the key can be null here; the Double arguments are value types, so this method
            ' always writes a number into every one of the nine other columns.
            If (FWDFuConSt Is Nothing) Then
                Throw New System.ArgumentNullException("FWDFuConSt")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(FWDFuConSt,String)
            End If
            ' Indexes 1 to 9 must keep the column order used when the InsertCommand parameters
            ' were added in InitAdapter.
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(QMD1,Double)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(QMD10,Double)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(QMD100,Double)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(NHC1,Double)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(NHC10,Double)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(NHC100,Double)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(SG1,Double)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(SG10,Double)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(SG100,Double)
            ' Same open and close pattern as Delete: the connection is opened only if closed and
            ' closed afterwards only if it started closed.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the row count from the engine, normally 1; an insert that fails, for
                ' example on a duplicate key, raises from here and the Finally block still runs.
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
        Public Overloads Overridable Function Update(ByVal FWDFuConSt As String, ByVal QMD1 As Double, ByVal QMD10 As Double, ByVal QMD100 As Double, ByVal NHC1 As Double, ByVal NHC10 As Double, ByVal NHC100 As Double, ByVal SG1 As Double, ByVal SG10 As Double, ByVal SG100 As Double, ByVal Original_FWDFuConSt As String) As Integer
            ' Both the new key and the original key are checked for null, each just before its own
            ' parameter is set.
            If (FWDFuConSt Is Nothing) Then
                Throw New System.ArgumentNullException("FWDFuConSt")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FWDFuConSt,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(QMD1,Double)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(QMD10,Double)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(QMD100,Double)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(NHC1,Double)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(NHC10,Double)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(NHC100,Double)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SG1,Double)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SG10,Double)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SG100,Double)
            ' Pass the same value as FWDFuConSt to keep the key; pass the old key with a different
            ' FWDFuConSt to rename the row.
            If (Original_FWDFuConSt Is Nothing) Then
                Throw New System.ArgumentNullException("Original_FWDFuConSt")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_FWDFuConSt,String)
            End If
            ' Same connection handling as Insert and Delete, tracked on the UpdateCommand's own
            ' connection.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns the rows changed, so 0 means no stored row had the original key; unlike
                ' the adapter's batch Update, no concurrency error is raised.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Leaves an already open connection untouched, so a caller who opened it for a
                ' series of calls keeps control of closing it.
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
