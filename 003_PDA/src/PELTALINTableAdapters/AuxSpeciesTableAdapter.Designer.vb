Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class AuxSpeciesTableAdapter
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
                Dim i As Integer
                For i = 0 To Me.CommandCollection.Length-1
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                Next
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
            tableMapping.DataSetTable = "AuxSpecies"
            tableMapping.ColumnMappings.Add("AuxSpecies_GUID", "AuxSpecies_GUID")
            tableMapping.ColumnMappings.Add("AuxSpecies_RegistrationUnitGUID", "AuxSpecies_RegistrationUnitGUID")
            tableMapping.ColumnMappings.Add("AuxSpecies_DefaultLifeFormGUID", "AuxSpecies_DefaultLifeFormGUID")
            tableMapping.ColumnMappings.Add("AuxSpecies_Symbol", "AuxSpecies_Symbol")
            tableMapping.ColumnMappings.Add("AuxSpecies_ScientificName", "AuxSpecies_ScientificName")
            tableMapping.ColumnMappings.Add("AuxSpecies_ITIS_TSN", "AuxSpecies_ITIS_TSN")
            tableMapping.ColumnMappings.Add("AuxSpecies_Family", "AuxSpecies_Family")
            tableMapping.ColumnMappings.Add("AuxSpecies_Genus", "AuxSpecies_Genus")
            tableMapping.ColumnMappings.Add("AuxSpecies_IsUnknown", "AuxSpecies_IsUnknown")
            tableMapping.ColumnMappings.Add("AuxSpecies_IsUnlisted", "AuxSpecies_IsUnlisted")
            tableMapping.ColumnMappings.Add("AuxSpecies_NotBiological", "AuxSpecies_NotBiological")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AuxSpecies] WHERE (([AuxSpecies_GUID] = @Original_AuxSpecies_GU"& _ 
                "ID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_AuxSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AuxSpecies] ([AuxSpecies_GUID], [AuxSpecies_RegistrationUnitGUI"& _ 
                "D], [AuxSpecies_DefaultLifeFormGUID], [AuxSpecies_Symbol], [AuxSpecies_Scientifi"& _ 
                "cName], [AuxSpecies_ITIS_TSN], [AuxSpecies_Family], [AuxSpecies_Genus], [AuxSpeci"& _ 
                "es_IsUnknown], [AuxSpecies_IsUnlisted], [AuxSpecies_NotBiological]) VALUES (@Aux"& _ 
                "Species_GUID, @AuxSpecies_RegistrationUnitGUID, @AuxSpecies_DefaultLifeFormGUID,"& _ 
                " @AuxSpecies_Symbol, @AuxSpecies_ScientificName, @AuxSpecies_ITIS_TSN, @AuxSpeci"& _ 
                "es_Family, @AuxSpecies_Genus, @AuxSpecies_IsUnknown, @AuxSpecies_IsUnlisted, @Au"& _ 
                "xSpecies_NotBiological)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_RegistrationUnitGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_RegistrationUnitGUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_DefaultLifeFormGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_DefaultLifeFormGUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_Symbol"
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_Symbol"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_ScientificName"
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_ScientificName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_ITIS_TSN"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_ITIS_TSN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_Family"
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_Family"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_Genus"
            param.DbType = Global.System.Data.DbType.String
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_Genus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_IsUnknown"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_IsUnknown"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_IsUnlisted"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_IsUnlisted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_NotBiological"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_NotBiological"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AuxSpecies] SET [AuxSpecies_GUID] = @AuxSpecies_GUID, [AuxSpecies_Re"& _ 
                "gistrationUnitGUID] = @AuxSpecies_RegistrationUnitGUID, [AuxSpecies_DefaultLifeF"& _ 
                "ormGUID] = @AuxSpecies_DefaultLifeFormGUID, [AuxSpecies_Symbol] = @AuxSpecies_Sy"& _ 
                "mbol, [AuxSpecies_ScientificName] = @AuxSpecies_ScientificName, [AuxSpecies_ITIS"& _ 
                "_TSN] = @AuxSpecies_ITIS_TSN, [AuxSpecies_Family] = @AuxSpecies_Family, [AuxSpeci"& _ 
                "es_Genus] = @AuxSpecies_Genus, [AuxSpecies_IsUnknown] = @AuxSpecies_IsUnknown, ["& _ 
                "AuxSpecies_IsUnlisted] = @AuxSpecies_IsUnlisted, [AuxSpecies_NotBiological] = @A"& _ 
                "uxSpecies_NotBiological WHERE (([AuxSpecies_GUID] = @Original_AuxSpecies_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_RegistrationUnitGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_RegistrationUnitGUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_DefaultLifeFormGUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_DefaultLifeFormGUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_Symbol"
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_Symbol"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_ScientificName"
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_ScientificName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_ITIS_TSN"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_ITIS_TSN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_Family"
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_Family"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_Genus"
            param.DbType = Global.System.Data.DbType.String
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_Genus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_IsUnknown"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_IsUnknown"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_IsUnlisted"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_IsUnlisted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@AuxSpecies_NotBiological"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_NotBiological"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_AuxSpecies_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "AuxSpecies_GUID"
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
            Me._commandCollection(0).CommandText = "SELECT AuxSpecies_GUID, AuxSpecies_RegistrationUnitGUID, AuxSpecies_DefaultLifeFo"& _ 
                "rmGUID, AuxSpecies_Symbol, AuxSpecies_ScientificName, AuxSpecies_ITIS_TSN, AuxSp"& _ 
                "ecies_Family, AuxSpecies_Genus, AuxSpecies_IsUnknown, AuxSpecies_IsUnlisted, AuxS"& _ 
                "pecies_NotBiological FROM AuxSpecies"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.AuxSpeciesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.AuxSpeciesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.AuxSpeciesDataTable = New PELTALINDataSet.AuxSpeciesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.AuxSpeciesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AuxSpecies")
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
        Public Overloads Overridable Function Delete(ByVal Original_AuxSpecies_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AuxSpecies_GUID,System.Guid)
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
        Public Overloads Overridable Function Insert(ByVal AuxSpecies_GUID As System.Guid, ByVal AuxSpecies_RegistrationUnitGUID As System.Guid, ByVal AuxSpecies_DefaultLifeFormGUID As System.Guid, ByVal AuxSpecies_Symbol As String, ByVal AuxSpecies_ScientificName As String, ByVal AuxSpecies_ITIS_TSN As Global.System.Nullable(Of Double), ByVal AuxSpecies_Family As String, ByVal AuxSpecies_Genus As String, ByVal AuxSpecies_IsUnknown As Boolean, ByVal AuxSpecies_IsUnlisted As Boolean, ByVal AuxSpecies_NotBiological As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AuxSpecies_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(AuxSpecies_RegistrationUnitGUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(AuxSpecies_DefaultLifeFormGUID,System.Guid)
            If (AuxSpecies_Symbol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AuxSpecies_Symbol,String)
            End If
            If (AuxSpecies_ScientificName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AuxSpecies_ScientificName,String)
            End If
            If (AuxSpecies_ITIS_TSN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AuxSpecies_ITIS_TSN.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AuxSpecies_Family Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AuxSpecies_Family,String)
            End If
            If (AuxSpecies_Genus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AuxSpecies_Genus,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(AuxSpecies_IsUnknown,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(AuxSpecies_IsUnlisted,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(AuxSpecies_NotBiological,Boolean)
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
        Public Overloads Overridable Function Update(ByVal AuxSpecies_GUID As System.Guid, ByVal AuxSpecies_RegistrationUnitGUID As System.Guid, ByVal AuxSpecies_DefaultLifeFormGUID As System.Guid, ByVal AuxSpecies_Symbol As String, ByVal AuxSpecies_ScientificName As String, ByVal AuxSpecies_ITIS_TSN As Global.System.Nullable(Of Double), ByVal AuxSpecies_Family As String, ByVal AuxSpecies_Genus As String, ByVal AuxSpecies_IsUnknown As Boolean, ByVal AuxSpecies_IsUnlisted As Boolean, ByVal AuxSpecies_NotBiological As Boolean, ByVal Original_AuxSpecies_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AuxSpecies_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AuxSpecies_RegistrationUnitGUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AuxSpecies_DefaultLifeFormGUID,System.Guid)
            If (AuxSpecies_Symbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AuxSpecies_Symbol,String)
            End If
            If (AuxSpecies_ScientificName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AuxSpecies_ScientificName,String)
            End If
            If (AuxSpecies_ITIS_TSN.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AuxSpecies_ITIS_TSN.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (AuxSpecies_Family Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AuxSpecies_Family,String)
            End If
            If (AuxSpecies_Genus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AuxSpecies_Genus,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AuxSpecies_IsUnknown,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AuxSpecies_IsUnlisted,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AuxSpecies_NotBiological,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_AuxSpecies_GUID,System.Guid)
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
