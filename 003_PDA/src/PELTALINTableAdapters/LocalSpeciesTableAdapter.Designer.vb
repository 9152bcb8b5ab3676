Option Strict Off
Option Explicit On

Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class LocalSpeciesTableAdapter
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
            tableMapping.DataSetTable = "LocalSpecies"
            tableMapping.ColumnMappings.Add("LocalSpecies_GUID", "LocalSpecies_GUID")
            tableMapping.ColumnMappings.Add("LocalSpecies_RegistrationUnitGUID", "LocalSpecies_RegistrationUnitGUID")
            tableMapping.ColumnMappings.Add("LocalSpecies_MasterSpeciesGUID", "LocalSpecies_MasterSpeciesGUID")
            tableMapping.ColumnMappings.Add("LocalSpecies_AuxSpeciesGUID", "LocalSpecies_AuxSpeciesGUID")
            tableMapping.ColumnMappings.Add("LocalSpecies_Symbol", "LocalSpecies_Symbol")
            tableMapping.ColumnMappings.Add("LocalSpecies_Description", "LocalSpecies_Description")
            tableMapping.ColumnMappings.Add("LocalSpecies_PreferedLifeForm_GUID", "LocalSpecies_PreferedLifeForm_GUID")
            tableMapping.ColumnMappings.Add("LocalSpecies_CommonName", "LocalSpecies_CommonName")
            tableMapping.ColumnMappings.Add("LocalSpecies_LifeCycle", "LocalSpecies_LifeCycle")
            tableMapping.ColumnMappings.Add("LocalSpecies_UserAdded", "LocalSpecies_UserAdded")
            tableMapping.ColumnMappings.Add("LocalSpecies_Nativity", "LocalSpecies_Nativity")
            tableMapping.ColumnMappings.Add("LocalSpecies_Invasive", "LocalSpecies_Invasive")
            tableMapping.ColumnMappings.Add("LocalSpecies_Cultural", "LocalSpecies_Cultural")
            tableMapping.ColumnMappings.Add("LocalSpecies_Concern", "LocalSpecies_Concern")
            tableMapping.ColumnMappings.Add("LocalSpecies_Retired", "LocalSpecies_Retired")
            tableMapping.ColumnMappings.Add("LocalSpecies_Comment", "LocalSpecies_Comment")
            tableMapping.ColumnMappings.Add("LocalSpecies_UV1", "LocalSpecies_UV1")
            tableMapping.ColumnMappings.Add("LocalSpecies_UV2", "LocalSpecies_UV2")
            tableMapping.ColumnMappings.Add("LocalSpecies_UV3", "LocalSpecies_UV3")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [LocalSpecies] WHERE (([LocalSpecies_GUID] = @Original_LocalSpe"& _ 
                "cies_GUID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_LocalSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [LocalSpecies] ([LocalSpecies_GUID], [LocalSpecies_RegistrationU"& _ 
                "nitGUID], [LocalSpecies_MasterSpeciesGUID], [LocalSpecies_AuxSpeciesGUID], [Loca"& _ 
                "lSpecies_Symbol], [LocalSpecies_Description], [LocalSpecies_PreferedLifeForm_GUI"& _ 
                "D], [LocalSpecies_CommonName], [LocalSpecies_LifeCycle], [LocalSpecies_UserAdded"& _ 
                "], [LocalSpecies_Nativity], [LocalSpecies_Invasive], [LocalSpecies_Cultural], [L"& _ 
                "ocalSpecies_Concern], [LocalSpecies_Retired], [LocalSpecies_Comment], [LocalSpec"& _ 
                "ies_UV1], [LocalSpecies_UV2], [LocalSpecies_UV3]) VALUES (@LocalSpecies_GUID, @L"& _ 
                "ocalSpecies_RegistrationUnitGUID, @LocalSpecies_MasterSpeciesGUID, @LocalSpecies"& _ 
                "_AuxSpeciesGUID, @LocalSpecies_Symbol, @LocalSpecies_Description, @LocalSpecies_"& _ 
                "PreferedLifeForm_GUID, @LocalSpecies_CommonName, @LocalSpecies_LifeCycle, @Local"& _ 
                "Species_UserAdded, @LocalSpecies_Nativity, @LocalSpecies_Invasive, @LocalSpecies"& _ 
                "_Cultural, @LocalSpecies_Concern, @LocalSpecies_Retired, @LocalSpecies_Comment, "& _ 
                "@LocalSpecies_UV1, @LocalSpecies_UV2, @LocalSpecies_UV3)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_RegistrationUnitGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_RegistrationUnitGUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_MasterSpeciesGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_MasterSpeciesGUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_AuxSpeciesGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_AuxSpeciesGUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Symbol"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Symbol"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Description"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Description"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_PreferedLifeForm_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_PreferedLifeForm_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_CommonName"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_CommonName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_LifeCycle"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_LifeCycle"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_UserAdded"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_UserAdded"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Nativity"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Nativity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Invasive"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Invasive"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Cultural"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Cultural"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Concern"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Concern"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Retired"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Retired"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Comment"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Comment"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_UV1"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_UV1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_UV2"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_UV2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_UV3"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_UV3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [LocalSpecies] SET [LocalSpecies_GUID] = @LocalSpecies_GUID, [LocalS"& _ 
                "pecies_RegistrationUnitGUID] = @LocalSpecies_RegistrationUnitGUID, [LocalSpecies"& _ 
                "_MasterSpeciesGUID] = @LocalSpecies_MasterSpeciesGUID, [LocalSpecies_AuxSpeciesG"& _ 
                "UID] = @LocalSpecies_AuxSpeciesGUID, [LocalSpecies_Symbol] = @LocalSpecies_Symbo"& _ 
                "l, [LocalSpecies_Description] = @LocalSpecies_Description, [LocalSpecies_Prefere"& _ 
                "dLifeForm_GUID] = @LocalSpecies_PreferedLifeForm_GUID, [LocalSpecies_CommonName"& _ 
                "] = @LocalSpecies_CommonName, [LocalSpecies_LifeCycle] = @LocalSpecies_LifeCycle"& _ 
                ", [LocalSpecies_UserAdded] = @LocalSpecies_UserAdded, [LocalSpecies_Nativity] = "& _ 
                "@LocalSpecies_Nativity, [LocalSpecies_Invasive] = @LocalSpecies_Invasive, [Local"& _ 
                "Species_Cultural] = @LocalSpecies_Cultural, [LocalSpecies_Concern] = @LocalSpeci"& _ 
                "es_Concern, [LocalSpecies_Retired] = @LocalSpecies_Retired, [LocalSpecies_Commen"& _ 
                "t] = @LocalSpecies_Comment, [LocalSpecies_UV1] = @LocalSpecies_UV1, [LocalSpecie"& _ 
                "s_UV2] = @LocalSpecies_UV2, [LocalSpecies_UV3] = @LocalSpecies_UV3 WHERE (([Loca"& _ 
                "lSpecies_GUID] = @Original_LocalSpecies_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_RegistrationUnitGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_RegistrationUnitGUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_MasterSpeciesGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_MasterSpeciesGUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_AuxSpeciesGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_AuxSpeciesGUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Symbol"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Symbol"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Description"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Description"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_PreferedLifeForm_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_PreferedLifeForm_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_CommonName"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_CommonName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_LifeCycle"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_LifeCycle"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_UserAdded"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_UserAdded"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Nativity"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Nativity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Invasive"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Invasive"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Cultural"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Cultural"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Concern"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Concern"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Retired"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Retired"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_Comment"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_Comment"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_UV1"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_UV1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_UV2"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_UV2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@LocalSpecies_UV3"
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_UV3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_LocalSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "LocalSpecies_GUID"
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
            Me._commandCollection(0).CommandText = "SELECT LocalSpecies_GUID, LocalSpecies_RegistrationUnitGUID, LocalSpecies_MasterS"& _ 
                "peciesGUID, LocalSpecies_AuxSpeciesGUID, LocalSpecies_Symbol, LocalSpecies_Descr"& _ 
                "iption, LocalSpecies_PreferedLifeForm_GUID, LocalSpecies_CommonName, LocalSpecie"& _ 
                "s_LifeCycle, LocalSpecies_UserAdded, LocalSpecies_Nativity, LocalSpecies_Invasiv"& _ 
                "e, LocalSpecies_Cultural, LocalSpecies_Concern, LocalSpecies_Retired, LocalSpeci"& _ 
                "es_Comment, LocalSpecies_UV1, LocalSpecies_UV2, LocalSpecies_UV3 FROM LocalSpeci"& _ 
                "es"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.LocalSpeciesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.LocalSpeciesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.LocalSpeciesDataTable = New PELTALINDataSet.LocalSpeciesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.LocalSpeciesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "LocalSpecies")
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
        Public Overloads Overridable Function Delete(ByVal Original_LocalSpecies_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LocalSpecies_GUID,System.Guid)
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
        Public Overloads Overridable Function Insert(ByVal LocalSpecies_GUID As System.Guid, ByVal LocalSpecies_RegistrationUnitGUID As System.Guid, ByVal LocalSpecies_MasterSpeciesGUID As Global.System.Nullable(Of System.Guid), ByVal LocalSpecies_AuxSpeciesGUID As Global.System.Nullable(Of System.Guid), ByVal LocalSpecies_Symbol As String, ByVal LocalSpecies_Description As String, ByVal LocalSpecies_PreferedLifeForm_GUID As Global.System.Nullable(Of System.Guid), ByVal LocalSpecies_CommonName As String, ByVal LocalSpecies_LifeCycle As String, ByVal LocalSpecies_UserAdded As Boolean, ByVal LocalSpecies_Nativity As Boolean, ByVal LocalSpecies_Invasive As Boolean, ByVal LocalSpecies_Cultural As Boolean, ByVal LocalSpecies_Concern As Boolean, ByVal LocalSpecies_Retired As Boolean, ByVal LocalSpecies_Comment As String, ByVal LocalSpecies_UV1 As String, ByVal LocalSpecies_UV2 As String, ByVal LocalSpecies_UV3 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(LocalSpecies_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(LocalSpecies_RegistrationUnitGUID,System.Guid)
            If (LocalSpecies_MasterSpeciesGUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(LocalSpecies_MasterSpeciesGUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (LocalSpecies_AuxSpeciesGUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(LocalSpecies_AuxSpeciesGUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (LocalSpecies_Symbol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LocalSpecies_Symbol,String)
            End If
            If (LocalSpecies_Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(LocalSpecies_Description,String)
            End If
            If (LocalSpecies_PreferedLifeForm_GUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(LocalSpecies_PreferedLifeForm_GUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LocalSpecies_CommonName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LocalSpecies_CommonName,String)
            End If
            If (LocalSpecies_LifeCycle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(LocalSpecies_LifeCycle,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(LocalSpecies_UserAdded,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(LocalSpecies_Nativity,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(LocalSpecies_Invasive,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(LocalSpecies_Cultural,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(LocalSpecies_Concern,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(LocalSpecies_Retired,Boolean)
            If (LocalSpecies_Comment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(LocalSpecies_Comment,String)
            End If
            If (LocalSpecies_UV1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(LocalSpecies_UV1,String)
            End If
            If (LocalSpecies_UV2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(LocalSpecies_UV2,String)
            End If
            If (LocalSpecies_UV3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(LocalSpecies_UV3,String)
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
        Public Overloads Overridable Function Update(ByVal LocalSpecies_GUID As System.Guid, ByVal LocalSpecies_RegistrationUnitGUID As System.Guid, ByVal LocalSpecies_MasterSpeciesGUID As Global.System.Nullable(Of System.Guid), ByVal LocalSpecies_AuxSpeciesGUID As Global.System.Nullable(Of System.Guid), ByVal LocalSpecies_Symbol As String, ByVal LocalSpecies_Description As String, ByVal LocalSpecies_PreferedLifeForm_GUID As Global.System.Nullable(Of System.Guid), ByVal LocalSpecies_CommonName As String, ByVal LocalSpecies_LifeCycle As String, ByVal LocalSpecies_UserAdded As Boolean, ByVal LocalSpecies_Nativity As Boolean, ByVal LocalSpecies_Invasive As Boolean, ByVal LocalSpecies_Cultural As Boolean, ByVal LocalSpecies_Concern As Boolean, ByVal LocalSpecies_Retired As Boolean, ByVal LocalSpecies_Comment As String, ByVal LocalSpecies_UV1 As String, ByVal LocalSpecies_UV2 As String, ByVal LocalSpecies_UV3 As String, ByVal Original_LocalSpecies_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(LocalSpecies_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LocalSpecies_RegistrationUnitGUID,System.Guid)
            If (LocalSpecies_MasterSpeciesGUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LocalSpecies_MasterSpeciesGUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (LocalSpecies_AuxSpeciesGUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(LocalSpecies_AuxSpeciesGUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (LocalSpecies_Symbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LocalSpecies_Symbol,String)
            End If
            If (LocalSpecies_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(LocalSpecies_Description,String)
            End If
            If (LocalSpecies_PreferedLifeForm_GUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(LocalSpecies_PreferedLifeForm_GUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LocalSpecies_CommonName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LocalSpecies_CommonName,String)
            End If
            If (LocalSpecies_LifeCycle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(LocalSpecies_LifeCycle,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(LocalSpecies_UserAdded,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(LocalSpecies_Nativity,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(LocalSpecies_Invasive,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(LocalSpecies_Cultural,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(LocalSpecies_Concern,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(LocalSpecies_Retired,Boolean)
            If (LocalSpecies_Comment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(LocalSpecies_Comment,String)
            End If
            If (LocalSpecies_UV1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(LocalSpecies_UV1,String)
            End If
            If (LocalSpecies_UV2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(LocalSpecies_UV2,String)
            End If
            If (LocalSpecies_UV3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(LocalSpecies_UV3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_LocalSpecies_GUID,System.Guid)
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
