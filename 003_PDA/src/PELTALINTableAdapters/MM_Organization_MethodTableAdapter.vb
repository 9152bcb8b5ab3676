' Reads, inserts, updates and deletes rows of the two-column MM_Organization_Method table in a SQL
' Server Compact database. Each row links an organization GUID to a method GUID, and the two
' together identify the row. The connection, the adapter with its write commands, and the select
' command come into being lazily through their getters, and the Init methods pull the connection
' through the Connection property. Reads attach the select command first. Row-based Update
' overloads let the adapter pick commands by row state, while Insert, Delete and the four-GUID
' Update set parameters by index and execute directly.
Option Strict Off
Option Explicit On

Namespace PELTALINTableAdapters
    
    ''' <summary>
    ''' Being a Component lets it sit on a designer surface. DesignerCategory "code" opens it in
    ''' code view, and DataObject lets data-source binding tools find the methods marked with
    ''' DataObjectMethod.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class MM_Organization_MethodTableAdapter
        Inherits System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first read of Adapter. WithEvents allows the adapter's row events to be handled
        ''' with Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As System.Data.SqlServerCe.SqlCeDataAdapter
        
        ''' <summary>
        ''' Filled by InitConnection on first read of Connection, unless the setter ran first.
        ''' </summary>
        Private _connection As System.Data.SqlServerCe.SqlCeConnection
        
        ''' <summary>
        ''' Array of select commands with a single entry at index 0, shared by Fill and GetData.
        ''' </summary>
        Private _commandCollection() As System.Data.SqlServerCe.SqlCeCommand
        
        ''' <summary>
        ''' Defaults to False as a field, but the constructor turns it on, so Fill empties the
        ''' target table before loading unless a caller switches it off.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Only this flag is set, so constructing the adapter touches no database and creates
            ' no command.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' On first access it builds the adapter, its table mapping and its three write commands.
        ''' All data methods reach the commands through this property, so the order in which they
        ''' are called does not matter.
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
        ''' The getter supplies the default connection on demand. The setter assigns the field
        ''' first, so any adapter or command collection that the following lines cause to be built
        ''' binds to the new connection, not to a default one.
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
                ' Covers every slot of the select-command array, so extra commands added in
                ' InitCommandCollection follow the new connection too.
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
        ''' Protected so a derived adapter can reach the select commands, which are built on first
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
        ''' Maps the default result name "Table" to the MM_Organization_Method table with same-named
        ''' columns, then builds DELETE, INSERT and UPDATE. The Add order fixes the parameter
        ''' indexes that Delete, Insert and the four-GUID Update write to, so changing it breaks
        ''' them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlServerCe.SqlCeDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MM_Organization_Method"
            tableMapping.ColumnMappings.Add("MM_Organization_GUID", "MM_Organization_GUID")
            tableMapping.ColumnMappings.Add("MM_Method_GUID", "MM_Method_GUID")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The WHERE clause needs both GUIDs because neither alone identifies a row. The
            ' parameters read Original values, so a row edited after loading is still matched by
            ' what it held when read.
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [MM_Organization_Method] WHERE (([MM_Organization_GUID] = @Orig"& _
                "inal_MM_Organization_GUID) AND ([MM_Method_GUID] = @Original_MM_Method_GUID))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_MM_Organization_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_Organization_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_MM_Method_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_Method_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The row sent already holds the whole stored pair, so Adapter.Update has nothing to
            ' read back after the insert.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [MM_Organization_Method] ([MM_Organization_GUID], [MM_Method_GU"& _
                "ID]) VALUES (@MM_Organization_GUID, @MM_Method_GUID)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' Insert parameters use the default Current version, taking the row's present values.
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MM_Organization_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_Organization_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MM_Method_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_Method_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' Parameters 0 and 1 are the new organization and method GUIDs, and parameters 2 and 3
            ' are the originals used to find the row. For example, an organization O first linked
            ' to method M1 and edited to M2 becomes SET O, M2 WHERE O AND M1.
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [MM_Organization_Method] SET [MM_Organization_GUID] = @MM_Organizatio"& _
                "n_GUID, [MM_Method_GUID] = @MM_Method_GUID WHERE (([MM_Organization_GUID] = @Ori"& _
                "ginal_MM_Organization_GUID) AND ([MM_Method_GUID] = @Original_MM_Method_GUID))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MM_Organization_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_Organization_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@MM_Method_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_Method_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_MM_Organization_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_Organization_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_MM_Method_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MM_Method_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Fixed database path. Assign Connection before the first data call to use another
            ' file.
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection
            Me._connection.ConnectionString = "Data Source=\My Documents\PELTALIN\PELTALIN_Empty.sdf"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' Bound 0 gives an array of exactly one command.
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Unfiltered and unordered, so every link row is read.
            Me._commandCollection(0).CommandText = "SELECT MM_Organization_GUID, MM_Method_GUID FROM MM_Organization_Method"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Sets the select command first since InitAdapter leaves it empty. Returns the number of
        ''' rows the adapter added or refreshed: a table with 2 old rows and ClearBeforeFill True is
        ''' emptied first, and 4 stored links give a result of 4. A closed connection is opened and
        ''' closed by the adapter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.MM_Organization_MethodDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' A fresh table per call means ClearBeforeFill does not apply. The count from Fill is not
        ''' returned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.MM_Organization_MethodDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.MM_Organization_MethodDataTable = New PELTALINDataSet.MM_Organization_MethodDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' The adapter runs INSERT for Added rows, UPDATE for Modified and DELETE for Deleted, and
        ''' returns the number written. A zero-row UPDATE or DELETE makes it throw a concurrency
        ''' exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.MM_Organization_MethodDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Limits the write to the MM_Organization_Method table of the set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "MM_Organization_Method")
        End Function
        
        ''' <summary>
        ''' Puts the row in a one-element array and follows the array overload.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Unchanged rows are passed over, and the rest go through the same state-based choice as
        ''' the table overload.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes by given key values, organization at index 0 and method at index 1 as ordered in
        ''' InitAdapter. Returns the rows removed, 0 if that link does not exist.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_MM_Organization_GUID As System.Guid, ByVal Original_MM_Method_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_MM_Organization_GUID,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_MM_Method_GUID,System.Guid)
            ' Remembers the state so Finally can restore it. Open is bit 1 of the flag set, so a
            ' Closed connection (0) fails the mask test, gets opened here and is closed again
            ' after the command. A connection that was already open is left as it was.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Reached on success and on exception alike, so a connection this call opened is
                ' closed either way.
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Writes one link from organization GUID (index 0) and method GUID (index 1), and returns
        ''' the rows affected. The connection handling matches Delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal MM_Organization_GUID As System.Guid, ByVal MM_Method_GUID As System.Guid) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(MM_Organization_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(MM_Method_GUID,System.Guid)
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
        ''' Rewrites one link: arguments one and two give the new pair, and three and four locate
        ''' the stored one. Keeping the organization GUID the same in both positions moves only the
        ''' method. Returns 0 when the original link is missing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal MM_Organization_GUID As System.Guid, ByVal MM_Method_GUID As System.Guid, ByVal Original_MM_Organization_GUID As System.Guid, ByVal Original_MM_Method_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(MM_Organization_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MM_Method_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Original_MM_Organization_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Original_MM_Method_GUID,System.Guid)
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
