Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class MasterSpeciesTableAdapter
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
            tableMapping.DataSetTable = "MasterSpecies"
            tableMapping.ColumnMappings.Add("MasterSpecies_GUID", "MasterSpecies_GUID")
            tableMapping.ColumnMappings.Add("MasterSpecies_PLANTS_GUID", "MasterSpecies_PLANTS_GUID")
            tableMapping.ColumnMappings.Add("MasterSpecies_SymbolKey", "MasterSpecies_SymbolKey")
            tableMapping.ColumnMappings.Add("MasterSpecies_Synonym_SymbolKey", "MasterSpecies_Synonym_SymbolKey")
            tableMapping.ColumnMappings.Add("MasterSpecies_Symbol", "MasterSpecies_Symbol")
            tableMapping.ColumnMappings.Add("MasterSpecies_DefaultLifeFormGUID", "MasterSpecies_DefaultLifeFormGUID")
            tableMapping.ColumnMappings.Add("MasterSpecies_ScientificName", "MasterSpecies_ScientificName")
            tableMapping.ColumnMappings.Add("MasterSpecies_CommonName", "MasterSpecies_CommonName")
            tableMapping.ColumnMappings.Add("MasterSpecies_ITIS_TSN", "MasterSpecies_ITIS_TSN")
            tableMapping.ColumnMappings.Add("MasterSpecies_Genus", "MasterSpecies_Genus")
            tableMapping.ColumnMappings.Add("MasterSpecies_Family", "MasterSpecies_Family")
            tableMapping.ColumnMappings.Add("MasterSpecies_LifeForm1GUID", "MasterSpecies_LifeForm1GUID")
            tableMapping.ColumnMappings.Add("MasterSpecies_LifeForm2GUID", "MasterSpecies_LifeForm2GUID")
            tableMapping.ColumnMappings.Add("MasterSpecies_LifeForm3GUID", "MasterSpecies_LifeForm3GUID")
            tableMapping.ColumnMappings.Add("MasterSpecies_NotBiological", "MasterSpecies_NotBiological")
            tableMapping.ColumnMappings.Add("MasterSpecies_Nativity", "MasterSpecies_Nativity")
            tableMapping.ColumnMappings.Add("MasterSpecies_Lifecycle", "MasterSpecies_Lifecycle")
            tableMapping.ColumnMappings.Add("MasterSpecies_PreferredName", "MasterSpecies_PreferredName")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [MasterSpecies] WHERE (([MasterSpecies_GUID] = @Original_Master"& _ 
                "Species_GUID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_MasterSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [MasterSpecies] ([MasterSpecies_GUID], [MasterSpecies_PLANTS_GU"& _ 
                "ID], [MasterSpecies_SymbolKey], [MasterSpecies_Synonym_SymbolKey], [MasterSpecie"& _ 
                "s_Symbol], [MasterSpecies_DefaultLifeFormGUID], [MasterSpecies_ScientificName], "& _ 
                "[MasterSpecies_CommonName], [MasterSpecies_ITIS_TSN], [MasterSpecies_Genus], [Ma"& _ 
                "sterSpecies_Family], [MasterSpecies_LifeForm1GUID], [MasterSpecies_LifeForm2GUID]"& _ 
                ", [MasterSpecies_LifeForm3GUID], [MasterSpecies_NotBiological], [MasterSpecies_N"& _ 
                "ativity], [MasterSpecies_Lifecycle], [MasterSpecies_PreferredName]) VALUES (@Mas"& _ 
                "terSpecies_GUID, @MasterSpecies_PLANTS_GUID, @MasterSpecies_SymbolKey, @MasterSp"& _ 
                "ecies_Synonym_SymbolKey, @MasterSpecies_Symbol, @MasterSpecies_DefaultLifeFormGU"& _ 
                "ID, @MasterSpecies_ScientificName, @MasterSpecies_CommonName, @MasterSpecies_ITI"& _ 
                "S_TSN, @MasterSpecies_Genus, @MasterSpecies_Family, @MasterSpecies_LifeForm1GUID"& _ 
                ", @MasterSpecies_LifeForm2GUID, @MasterSpecies_LifeForm3GUID, @MasterSpecies_NotB"& _ 
                "iological, @MasterSpecies_Nativity, @MasterSpecies_Lifecycle, @MasterSpecies_Pref"& _ 
                "erredName)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_PLANTS_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_PLANTS_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_SymbolKey"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_SymbolKey"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Synonym_SymbolKey"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Synonym_SymbolKey"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Symbol"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Symbol"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_DefaultLifeFormGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_DefaultLifeFormGUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_ScientificName"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_ScientificName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_CommonName"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_CommonName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_ITIS_TSN"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_ITIS_TSN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Genus"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Genus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Family"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Family"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_LifeForm1GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_LifeForm1GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_LifeForm2GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_LifeForm2GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_LifeForm3GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_LifeForm3GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_NotBiological"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_NotBiological"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Nativity"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Nativity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Lifecycle"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Lifecycle"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_PreferredName"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_PreferredName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [MasterSpecies] SET [MasterSpecies_GUID] = @MasterSpecies_GUID, [Mas"& _ 
                "terSpecies_PLANTS_GUID] = @MasterSpecies_PLANTS_GUID, [MasterSpecies_SymbolKey] "& _ 
                "= @MasterSpecies_SymbolKey, [MasterSpecies_Synonym_SymbolKey] = @MasterSpecies_S"& _ 
                "ynonym_SymbolKey, [MasterSpecies_Symbol] = @MasterSpecies_Symbol, [MasterSpecies"& _ 
                "_DefaultLifeFormGUID] = @MasterSpecies_DefaultLifeFormGUID, [MasterSpecies_Scien"& _ 
                "tificName] = @MasterSpecies_ScientificName, [MasterSpecies_CommonName] = @MasterS"& _ 
                "pecies_CommonName, [MasterSpecies_ITIS_TSN] = @MasterSpecies_ITIS_TSN, [MasterSpe"& _ 
                "cies_Genus] = @MasterSpecies_Genus, [MasterSpecies_Family] = @MasterSpecies_Famil"& _ 
                "y, [MasterSpecies_LifeForm1GUID] = @MasterSpecies_LifeForm1GUID, [MasterSpecies_L"& _ 
                "ifeForm2GUID] = @MasterSpecies_LifeForm2GUID, [MasterSpecies_LifeForm3GUID] = @Ma"& _ 
                "sterSpecies_LifeForm3GUID, [MasterSpecies_NotBiological] = @MasterSpecies_NotBiol"& _ 
                "ogical, [MasterSpecies_Nativity] = @MasterSpecies_Nativity, [MasterSpecies_Lifecy"& _ 
                "cle] = @MasterSpecies_Lifecycle, [MasterSpecies_PreferredName] = @MasterSpecies_P"& _ 
                "referredName WHERE (([MasterSpecies_GUID] = @Original_MasterSpecies_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_PLANTS_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_PLANTS_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_SymbolKey"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_SymbolKey"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Synonym_SymbolKey"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Synonym_SymbolKey"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Symbol"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Symbol"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_DefaultLifeFormGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_DefaultLifeFormGUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_ScientificName"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_ScientificName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_CommonName"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_CommonName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_ITIS_TSN"
            param.DbType = Global.System.Data.DbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_ITIS_TSN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Genus"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Genus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Family"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Family"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_LifeForm1GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_LifeForm1GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_LifeForm2GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_LifeForm2GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_LifeForm3GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_LifeForm3GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_NotBiological"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_NotBiological"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Nativity"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Nativity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_Lifecycle"
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_Lifecycle"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MasterSpecies_PreferredName"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_PreferredName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_MasterSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MasterSpecies_GUID"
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
            Me._commandCollection(0).CommandText = "SELECT MasterSpecies_GUID, MasterSpecies_PLANTS_GUID, MasterSpecies_SymbolKey, Ma"& _ 
                "sterSpecies_Synonym_SymbolKey, MasterSpecies_Symbol, MasterSpecies_DefaultLifeFo"& _ 
                "rmGUID, MasterSpecies_ScientificName, MasterSpecies_CommonName, MasterSpecies_ITI"& _ 
                "S_TSN, MasterSpecies_Genus, MasterSpecies_Family, MasterSpecies_LifeForm1GUID, Ma"& _ 
                "sterSpecies_LifeForm2GUID, MasterSpecies_LifeForm3GUID, MasterSpecies_NotBiologic"& _ 
                "al, MasterSpecies_Nativity, MasterSpecies_Lifecycle, MasterSpecies_PreferredName "& _ 
                "FROM MasterSpecies"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.MasterSpeciesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.MasterSpeciesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.MasterSpeciesDataTable = New PELTALINDataSet.MasterSpeciesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.MasterSpeciesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "MasterSpecies")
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
        Public Overloads Overridable Function Delete(ByVal Original_MasterSpecies_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_MasterSpecies_GUID,System.Guid)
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
        Public Overloads Overridable Function Insert(ByVal MasterSpecies_GUID As System.Guid, ByVal MasterSpecies_PLANTS_GUID As System.Guid, ByVal MasterSpecies_SymbolKey As String, ByVal MasterSpecies_Synonym_SymbolKey As String, ByVal MasterSpecies_Symbol As String, ByVal MasterSpecies_DefaultLifeFormGUID As Global.System.Nullable(Of System.Guid), ByVal MasterSpecies_ScientificName As String, ByVal MasterSpecies_CommonName As String, ByVal MasterSpecies_ITIS_TSN As Global.System.Nullable(Of Double), ByVal MasterSpecies_Genus As String, ByVal MasterSpecies_Family As String, ByVal MasterSpecies_LifeForm1GUID As Global.System.Nullable(Of System.Guid), ByVal MasterSpecies_LifeForm2GUID As Global.System.Nullable(Of System.Guid), ByVal MasterSpecies_LifeForm3GUID As Global.System.Nullable(Of System.Guid), ByVal MasterSpecies_NotBiological As Boolean, ByVal MasterSpecies_Nativity As Boolean, ByVal MasterSpecies_Lifecycle As String, ByVal MasterSpecies_PreferredName As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(MasterSpecies_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(MasterSpecies_PLANTS_GUID,System.Guid)
            If (MasterSpecies_SymbolKey Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MasterSpecies_SymbolKey,String)
            End If
            If (MasterSpecies_Synonym_SymbolKey Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MasterSpecies_Synonym_SymbolKey,String)
            End If
            If (MasterSpecies_Symbol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MasterSpecies_Symbol,String)
            End If
            If (MasterSpecies_DefaultLifeFormGUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MasterSpecies_DefaultLifeFormGUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MasterSpecies_ScientificName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MasterSpecies_ScientificName,String)
            End If
            If (MasterSpecies_CommonName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MasterSpecies_CommonName,String)
            End If
            If (MasterSpecies_ITIS_TSN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MasterSpecies_ITIS_TSN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MasterSpecies_Genus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MasterSpecies_Genus,String)
            End If
            If (MasterSpecies_Family Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MasterSpecies_Family,String)
            End If
            If (MasterSpecies_LifeForm1GUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MasterSpecies_LifeForm1GUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MasterSpecies_LifeForm2GUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MasterSpecies_LifeForm2GUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MasterSpecies_LifeForm3GUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MasterSpecies_LifeForm3GUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(MasterSpecies_NotBiological,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(MasterSpecies_Nativity,Boolean)
            If (MasterSpecies_Lifecycle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MasterSpecies_Lifecycle,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(MasterSpecies_PreferredName,Boolean)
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
        Public Overloads Overridable Function Update(ByVal MasterSpecies_GUID As System.Guid, ByVal MasterSpecies_PLANTS_GUID As System.Guid, ByVal MasterSpecies_SymbolKey As String, ByVal MasterSpecies_Synonym_SymbolKey As String, ByVal MasterSpecies_Symbol As String, ByVal MasterSpecies_DefaultLifeFormGUID As Global.System.Nullable(Of System.Guid), ByVal MasterSpecies_ScientificName As String, ByVal MasterSpecies_CommonName As String, ByVal MasterSpecies_ITIS_TSN As Global.System.Nullable(Of Double), ByVal MasterSpecies_Genus As String, ByVal MasterSpecies_Family As String, ByVal MasterSpecies_LifeForm1GUID As Global.System.Nullable(Of System.Guid), ByVal MasterSpecies_LifeForm2GUID As Global.System.Nullable(Of System.Guid), ByVal MasterSpecies_LifeForm3GUID As Global.System.Nullable(Of System.Guid), ByVal MasterSpecies_NotBiological As Boolean, ByVal MasterSpecies_Nativity As Boolean, ByVal MasterSpecies_Lifecycle As String, ByVal MasterSpecies_PreferredName As Boolean, ByVal Original_MasterSpecies_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(MasterSpecies_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MasterSpecies_PLANTS_GUID,System.Guid)
            If (MasterSpecies_SymbolKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MasterSpecies_SymbolKey,String)
            End If
            If (MasterSpecies_Synonym_SymbolKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MasterSpecies_Synonym_SymbolKey,String)
            End If
            If (MasterSpecies_Symbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MasterSpecies_Symbol,String)
            End If
            If (MasterSpecies_DefaultLifeFormGUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MasterSpecies_DefaultLifeFormGUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MasterSpecies_ScientificName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MasterSpecies_ScientificName,String)
            End If
            If (MasterSpecies_CommonName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MasterSpecies_CommonName,String)
            End If
            If (MasterSpecies_ITIS_TSN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MasterSpecies_ITIS_TSN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MasterSpecies_Genus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MasterSpecies_Genus,String)
            End If
            If (MasterSpecies_Family Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MasterSpecies_Family,String)
            End If
            If (MasterSpecies_LifeForm1GUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MasterSpecies_LifeForm1GUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MasterSpecies_LifeForm2GUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MasterSpecies_LifeForm2GUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MasterSpecies_LifeForm3GUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MasterSpecies_LifeForm3GUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MasterSpecies_NotBiological,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MasterSpecies_Nativity,Boolean)
            If (MasterSpecies_Lifecycle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MasterSpecies_Lifecycle,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MasterSpecies_PreferredName,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_MasterSpecies_GUID,System.Guid)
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
