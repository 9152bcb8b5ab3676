' Reads, inserts, updates and deletes rows of the two-column MM_MonitoringStatus_SampleEvent table
' in a SQL Server Compact database. Each row pairs a monitoring status GUID with a sample event
' GUID, and the pair itself identifies the row. The connection, the adapter with its write
' commands, and the select command are each built lazily by their property getters, and the Init
' methods read Connection to bind their commands. Fill and GetData attach the stored select
' command before reading. The row-based Update overloads let the adapter choose a command by row
' state, while Insert, Delete and the four-GUID Update fill parameters by position and run a
' command directly.
Option Strict Off
Option Explicit On

Namespace PELTALINTableAdapters
    
    ''' <summary>
    ''' As a Component it can sit on a designer surface. DesignerCategory "code" makes it open in
    ''' code view, and DataObject exposes it to data-source binding tools that look for the
    ''' DataObjectMethod attributes on its methods.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class MM_MonitoringStatus_SampleEventTableAdapter
        Inherits System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of Adapter, not in the constructor. It is declared WithEvents so
        ''' that handlers for the adapter's row events can be attached with Handles.
        ''' </summary>
        Private WithEvents _adapter As System.Data.SqlServerCe.SqlCeDataAdapter
        
        ''' <summary>
        ''' Created by InitConnection on first read of Connection, unless a caller has already
        ''' assigned one through the setter.
        ''' </summary>
        Private _connection As System.Data.SqlServerCe.SqlCeConnection
        
        ''' <summary>
        ''' Holds the select commands. Index 0 is the only one, and both Fill and GetData use it.
        ''' </summary>
        Private _commandCollection() As System.Data.SqlServerCe.SqlCeCommand
        
        ''' <summary>
        ''' The field default is False, but the constructor sets it True, so by default Fill
        ''' replaces a table's rows instead of working on top of them.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Goes through the property setter. Nothing else is built here, so a new adapter opens
            ' no connection and creates no command until a member first needs one.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter with its table mapping and its insert, update and delete commands on
        ''' first access. Every data method reaches the commands through here, so no separate
        ''' initialization call is needed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' The getter creates the default connection on demand. The setter stores the new value
        ''' before it touches Adapter or CommandCollection. If either has not been built yet, its
        ''' Init method reads Connection and binds its commands to the new value, not to a freshly
        ''' made default.
        ''' </summary>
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
                ' Walks every slot of the select-command array, so a command added in
                ' InitCommandCollection is repointed without changes here.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so a derived adapter can reach the select commands. They are built on first
        ''' access.
        ''' </summary>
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
        
        ''' <summary>
        ''' Maps the adapter's default result name "Table" onto the MM_MonitoringStatus_SampleEvent
        ''' table with identical column names, then builds the three write commands. Parameters are
        ''' added in the order the positional Delete, Insert and four-GUID Update methods index
        ''' them, so reordering any Add breaks those methods.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlServerCe.SqlCeDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MM_MonitoringStatus_SampleEvent"
            tableMapping.ColumnMappings.Add("MM_MonitoringStatus_GUID", "MM_MonitoringStatus_GUID")
            tableMapping.ColumnMappings.Add("MM_SampleEvent_GUID", "MM_SampleEvent_GUID")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Both GUID columns form the WHERE clause because only the pair tells one row from
            ' another. The parameters read the Original row version, so a row whose GUIDs were
            ' edited before deletion is still found by the values it was loaded with.
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [MM_MonitoringStatus_SampleEvent] WHERE (([MM_MonitoringStatus_"& _
                "GUID] = @Original_MM_MonitoringStatus_GUID) AND ([MM_SampleEvent_GUID] = @Origin"& _
                "al_MM_SampleEvent_GUID))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_MM_MonitoringStatus_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_MonitoringStatus_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_MM_SampleEvent_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_SampleEvent_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The row sent already holds the whole stored pair, so Adapter.Update has nothing to
            ' read back after the insert.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [MM_MonitoringStatus_SampleEvent] ([MM_MonitoringStatus_GUID], "& _
                "[MM_SampleEvent_GUID]) VALUES (@MM_MonitoringStatus_GUID, @MM_SampleEvent_GUID)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' Insert parameters keep the default Current version, so they send the row's present
            ' values.
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MM_MonitoringStatus_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_MonitoringStatus_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MM_SampleEvent_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_SampleEvent_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' Indexes 0 and 1 carry the new pair from the Current version, and indexes 2 and 3
            ' carry the Original pair that locates the row. For example, a row loaded as status A
            ' with event B and then changed to event C is written as SET A, C WHERE A AND B.
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [MM_MonitoringStatus_SampleEvent] SET [MM_MonitoringStatus_GUID] = @M"& _
                "M_MonitoringStatus_GUID, [MM_SampleEvent_GUID] = @MM_SampleEvent_GUID WHERE (([M"& _
                "M_MonitoringStatus_GUID] = @Original_MM_MonitoringStatus_GUID) AND ([MM_SampleEv"& _
                "ent_GUID] = @Original_MM_SampleEvent_GUID))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MM_MonitoringStatus_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_MonitoringStatus_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MM_SampleEvent_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_SampleEvent_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_MM_MonitoringStatus_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_MonitoringStatus_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_MM_SampleEvent_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_SampleEvent_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' The database path is fixed here. To use another file, assign Connection before any
            ' data call.
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection
            Me._connection.ConnectionString = "Data Source=\My Documents\PELTALIN\PELTALIN_Empty.sdf"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 0 makes a one-element array.
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' No filter or ordering, so Fill and GetData load every stored pair.
            Me._commandCollection(0).CommandText = "SELECT MM_MonitoringStatus_GUID, MM_SampleEvent_GUID FROM MM_MonitoringStatus_Sa"& _
                "mpleEvent"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Assigns the select command first because InitAdapter never sets one and the adapter's
        ''' Fill needs it. Returns the count of rows the adapter added or refreshed: with
        ''' ClearBeforeFill True, a table holding 3 rows is emptied, and if the database holds 5
        ''' pairs the call returns 5. The adapter opens and closes a closed connection by itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.MM_MonitoringStatus_SampleEventDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Builds a new table on every call, so ClearBeforeFill plays no part here. The row count
        ''' from Fill is dropped.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.MM_MonitoringStatus_SampleEventDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.MM_MonitoringStatus_SampleEventDataTable = New PELTALINDataSet.MM_MonitoringStatus_SampleEventDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends each changed row through the command for its state: Added rows go to INSERT,
        ''' Modified to UPDATE and Deleted to DELETE. Returns how many rows were written. An UPDATE
        ''' or DELETE that matches no stored pair makes the adapter raise a concurrency exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.MM_MonitoringStatus_SampleEventDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Writes only the changes of the MM_MonitoringStatus_SampleEvent table in the set and
        ''' leaves the set's other tables alone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "MM_MonitoringStatus_SampleEvent")
        End Function
        
        ''' <summary>
        ''' Wraps the row in a one-element array and takes the same path as the array overload.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Rows left Unchanged are skipped. The others go through the same state-based command
        ''' choice as the table overload.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes by explicit key values instead of from a row. Index 0 takes the status GUID and
        ''' index 1 the event GUID, matching the parameter order set in InitAdapter. Returns the
        ''' number of rows affected, 0 when no such pair is stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_MM_MonitoringStatus_GUID As System.Guid, ByVal Original_MM_SampleEvent_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_MM_MonitoringStatus_GUID,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_MM_SampleEvent_GUID,System.Guid)
            ' The state is saved so the Finally block can restore it. ConnectionState is a flag
            ' set, and masking with Open tests for that flag. A Closed connection (value 0) gives
            ' 0 And 1 = 0, so it is opened here and closed afterwards. A connection the caller
            ' already opened stays open.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Runs whether ExecuteNonQuery returns or throws, so a failure still closes a
                ' connection that this call opened.
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Adds one pair, with index 0 taking the status GUID and index 1 the event GUID. Returns
        ''' the rows affected. It uses the same open-and-restore pattern as Delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal MM_MonitoringStatus_GUID As System.Guid, ByVal MM_SampleEvent_GUID As System.Guid) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(MM_MonitoringStatus_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(MM_SampleEvent_GUID,System.Guid)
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
        
        ''' <summary>
        ''' Changes one stored pair: the first two arguments are the new values and the last two the
        ''' pair to find. Passing the same status GUID in positions 0 and 2 changes only the event
        ''' GUID. Returns 0 when the original pair is absent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal MM_MonitoringStatus_GUID As System.Guid, ByVal MM_SampleEvent_GUID As System.Guid, ByVal Original_MM_MonitoringStatus_GUID As System.Guid, ByVal Original_MM_SampleEvent_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(MM_MonitoringStatus_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MM_SampleEvent_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Original_MM_MonitoringStatus_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Original_MM_SampleEvent_GUID,System.Guid)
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
