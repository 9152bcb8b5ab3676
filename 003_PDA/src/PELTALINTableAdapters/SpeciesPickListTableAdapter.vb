' Reads and writes rows of the SpeciesPickList table in a SQL Server Compact database file, moving
' them between the database and a typed SpeciesPickListDataTable. The connection, the data adapter
' with its insert, update and delete commands, and the one select command are each built on first
' use, and all of them share one connection object. Fill and GetData run the select through the
' adapter. The Update overloads that take a table, dataset or rows let the adapter choose a
' command for each row by its state. Insert, Delete and the scalar Update set command parameters
' by position and run one statement directly.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Namespace PELTALINTableAdapters
    
    ''' <summary>
    ''' DataObjectAttribute(true) lists the class as a data source in designer tools, and the "code"
    ''' category makes it open as code rather than in a component designer.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class SpeciesPickListTableAdapter
        Inherits System.ComponentModel.Component
        
        ''' <summary>
        ''' Built by InitAdapter on the first read of Adapter, and it holds the table mapping and
        ''' the insert, update and delete commands; its select command is assigned from
        ''' CommandCollection(0) just before each Fill or GetData.
        ''' </summary>
        Private WithEvents _adapter As System.Data.SqlServerCe.SqlCeDataAdapter
        
        ''' <summary>
        ''' Shared by every command here; InitConnection creates it on first read, and only the
        ''' Connection setter replaces it.
        ''' </summary>
        Private _connection As System.Data.SqlServerCe.SqlCeConnection
        
        ''' <summary>
        ''' Holds the select statement at index 0, its only entry, which Fill and GetData hand to
        ''' the adapter.
        ''' </summary>
        Private _commandCollection() As System.Data.SqlServerCe.SqlCeCommand
        
        ''' <summary>
        ''' When true, Fill empties the target table before loading; the constructor sets it to
        ''' true.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                ' Lazy creation, so neither the adapter nor its commands exist until some member
                ' first needs them.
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
                ' The field is set before Adapter is read because a first read runs InitAdapter,
                ' which reads Connection; with the field already set, the new commands are built
                ' on the new connection rather than on a default one.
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
                ' Reading CommandCollection may build the select command here, and it also picks
                ' up the new connection, so the loop then sets a value that is already in place.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Entries are checked for Nothing before use, so the loop still works if an
                    ' entry is ever left unset.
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
            ' Fill names its first result set "Table", and this mapping sends it and each column
            ' to the SpeciesPickList DataTable; Update uses the same mapping in the other
            ' direction to read row values into parameters.
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SpeciesPickList"
            tableMapping.ColumnMappings.Add("SpeciesPickList_GUID", "SpeciesPickList_GUID")
            tableMapping.ColumnMappings.Add("SpeciesPickList_RegistrationUnitGUID", "SpeciesPickList_RegistrationUnitGUID")
            tableMapping.ColumnMappings.Add("SpeciesPickList_Name", "SpeciesPickList_Name")
            tableMapping.ColumnMappings.Add("SpeciesPickList_Describe", "SpeciesPickList_Describe")
            tableMapping.ColumnMappings.Add("SpeciesPickList_UV1", "SpeciesPickList_UV1")
            tableMapping.ColumnMappings.Add("SpeciesPickList_UV2", "SpeciesPickList_UV2")
            tableMapping.ColumnMappings.Add("SpeciesPickList_UV3", "SpeciesPickList_UV3")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete, insert and update commands are used only for Update calls on rows, and
            ' also directly by Delete, Insert and the scalar Update, which reach their parameters
            ' by index.
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [SpeciesPickList] WHERE (([SpeciesPickList_GUID] = @Original_Sp"& _ 
                "eciesPickList_GUID))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_SpeciesPickList_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_GUID"
            ' Original makes the key come from the row as it was loaded, so a row deleted after
            ' its GUID was edited still matches the stored record.
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [SpeciesPickList] ([SpeciesPickList_GUID], [SpeciesPickList_Reg"& _ 
                "istrationUnitGUID], [SpeciesPickList_Name], [SpeciesPickList_Describe], [Species"& _ 
                "PickList_UV1], [SpeciesPickList_UV2], [SpeciesPickList_UV3]) VALUES (@SpeciesPic"& _ 
                "kList_GUID, @SpeciesPickList_RegistrationUnitGUID, @SpeciesPickList_Name, @Speci"& _ 
                "esPickList_Describe, @SpeciesPickList_UV1, @SpeciesPickList_UV2, @SpeciesPickLis"& _ 
                "t_UV3)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            ' Insert parameters are added in column order; Insert writes them as indices 0 to 6,
            ' so changing this order would put values into the wrong columns.
            param.ParameterName = "@SpeciesPickList_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_RegistrationUnitGUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_RegistrationUnitGUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            ' With no DbType set, the parameter's type follows the value later assigned to it,
            ' here a String or DBNull.
            param.ParameterName = "@SpeciesPickList_Name"
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_Describe"
            param.DbType = System.Data.DbType.String
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_Describe"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_UV1"
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_UV1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_UV2"
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_UV2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_UV3"
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_UV3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' SET also writes SpeciesPickList_GUID, so a changed key is saved. For example, a row
            ' loaded with GUID A and edited to B gives SET GUID = B WHERE GUID = A.
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [SpeciesPickList] SET [SpeciesPickList_GUID] = @SpeciesPickList_GUID"& _ 
                ", [SpeciesPickList_RegistrationUnitGUID] = @SpeciesPickList_RegistrationUnitGUID"& _ 
                ", [SpeciesPickList_Name] = @SpeciesPickList_Name, [SpeciesPickList_Describe] = @"& _ 
                "SpeciesPickList_Describe, [SpeciesPickList_UV1] = @SpeciesPickList_UV1, [Species"& _ 
                "PickList_UV2] = @SpeciesPickList_UV2, [SpeciesPickList_UV3] = @SpeciesPickList_U"& _ 
                "V3 WHERE (([SpeciesPickList_GUID] = @Original_SpeciesPickList_GUID))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_RegistrationUnitGUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_RegistrationUnitGUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_Name"
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_Describe"
            param.DbType = System.Data.DbType.String
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_Describe"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_UV1"
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_UV1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_UV2"
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_UV2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SpeciesPickList_UV3"
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_UV3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' Index 7 is the only parameter that reads the Original row version; indices 0 to 6
            ' read the Current values.
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_SpeciesPickList_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SpeciesPickList_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection()
            ' A fixed path to a database file under My Documents on the device; a caller wanting
            ' another file must set Connection before the first command runs.
            Me._connection.ConnectionString = "Data Source=\My Documents\PELTALIN\PELTALIN_Empty.sdf"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' Declares an array with upper bound 0, which means exactly one element.
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT SpeciesPickList_GUID, SpeciesPickList_RegistrationUnitGUID, SpeciesPickLis"& _ 
                "t_Name, SpeciesPickList_Describe, SpeciesPickList_UV1, SpeciesPickList_UV2, Spec"& _ 
                "iesPickList_UV3 FROM SpeciesPickList"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.SpeciesPickListDataTable) As Integer
            ' The select command is set again on every call because Fill and GetData both share
            ' the one adapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill false, existing rows stay in the table and the fetched rows are
            ' loaded alongside them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows the adapter loaded, and the adapter opens and closes the
            ' connection itself if it was closed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.SpeciesPickListDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new empty table is made here, so no clearing is needed and ClearBeforeFill has no
            ' effect on GetData.
            Dim dataTable As PELTALINDataSet.SpeciesPickListDataTable = New PELTALINDataSet.SpeciesPickListDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.SpeciesPickListDataTable) As Integer
            ' For each changed row, the adapter runs InsertCommand for Added, UpdateCommand for
            ' Modified and DeleteCommand for Deleted, and returns the total count of rows
            ' affected.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            ' Only the table named SpeciesPickList in the dataset is written, and all other tables
            ' are left alone.
            Return Me.Adapter.Update(dataSet, "SpeciesPickList")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRow As DataRow) As Integer
            ' Wraps the single row in a one-element array so it takes the same path as the array
            ' overload.
            Return Me.Adapter.Update(New DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_SpeciesPickList_GUID As Global.System.Guid) As Integer
            ' Index 0 is the only parameter of the delete command and sets the GUID in its WHERE
            ' clause.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_SpeciesPickList_GUID,System.Guid)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a set of flags, so the Open bit is tested. For example, Closed
            ' (0) And Open (1) gives 0, so the connection is opened; a connection that is already
            ' Open is used as it is.
            If ((Me.Adapter.DeleteCommand.Connection.State And ConnectionState.Open)  _
                        <> ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection that was Closed on entry is closed again, so a caller that
                ' opened it first, for example to run several calls, keeps it open.
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SpeciesPickList_GUID As Global.System.Guid, ByVal SpeciesPickList_RegistrationUnitGUID As Global.System.Guid, ByVal SpeciesPickList_Name As String, ByVal SpeciesPickList_Describe As String, ByVal SpeciesPickList_UV1 As String, ByVal SpeciesPickList_UV2 As String, ByVal SpeciesPickList_UV3 As String) As Integer
            ' The indices match the order in which InitAdapter added the insert parameters: 0
            ' GUID, 1 registration unit GUID, 2 name, 3 description, and 4 to 6 the UV values.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(SpeciesPickList_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(SpeciesPickList_RegistrationUnitGUID,System.Guid)
            ' A null name throws before any database work, but parameters 0 and 1 already hold the
            ' new values on the shared command.
            If (SpeciesPickList_Name Is Nothing) Then
                Throw New System.ArgumentNullException("SpeciesPickList_Name")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SpeciesPickList_Name,String)
            End If
            If (SpeciesPickList_Describe Is Nothing) Then
                ' DBNull.Value stores NULL in the column, because a Nothing value would not be
                ' sent as NULL.
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(SpeciesPickList_Describe,String)
            End If
            If (SpeciesPickList_UV1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SpeciesPickList_UV1,String)
            End If
            If (SpeciesPickList_UV2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SpeciesPickList_UV2,String)
            End If
            If (SpeciesPickList_UV3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SpeciesPickList_UV3,String)
            End If
            ' This uses the same open-if-needed and close-only-if-closed-before handling as
            ' Delete.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And ConnectionState.Open)  _
                        <> ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the number of rows inserted, normally 1, and any
                ' database error leaves the method after the Finally block has run.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal SpeciesPickList_GUID As Global.System.Guid, ByVal SpeciesPickList_RegistrationUnitGUID As Global.System.Guid, ByVal SpeciesPickList_Name As String, ByVal SpeciesPickList_Describe As String, ByVal SpeciesPickList_UV1 As String, ByVal SpeciesPickList_UV2 As String, ByVal SpeciesPickList_UV3 As String, ByVal Original_SpeciesPickList_GUID As Global.System.Guid) As Integer
            ' Indices 0 to 6 give the new column values in InitAdapter's order, and index 7 gives
            ' the GUID the row must have now to be updated.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SpeciesPickList_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SpeciesPickList_RegistrationUnitGUID,System.Guid)
            ' As in Insert, a null name throws before the statement runs, while the other text
            ' values map Nothing to NULL.
            If (SpeciesPickList_Name Is Nothing) Then
                Throw New System.ArgumentNullException("SpeciesPickList_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SpeciesPickList_Name,String)
            End If
            If (SpeciesPickList_Describe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SpeciesPickList_Describe,String)
            End If
            If (SpeciesPickList_UV1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SpeciesPickList_UV1,String)
            End If
            If (SpeciesPickList_UV2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SpeciesPickList_UV2,String)
            End If
            If (SpeciesPickList_UV3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SpeciesPickList_UV3,String)
            End If
            ' If no stored row has this original GUID, the statement changes nothing and the
            ' method returns 0.
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_SpeciesPickList_GUID,System.Guid)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And ConnectionState.Open)  _
                        <> ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows the UPDATE changed, so it is 0 when the WHERE clause
                ' matches no row.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
