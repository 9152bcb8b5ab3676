Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class MethodAttributeTableAdapter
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
            tableMapping.DataSetTable = "MethodAttribute"
            tableMapping.ColumnMappings.Add("MethodAtt_GUID", "MethodAtt_GUID")
            tableMapping.ColumnMappings.Add("MethodAtt_Method_GUID", "MethodAtt_Method_GUID")
            tableMapping.ColumnMappings.Add("MethodAtt_FieldName", "MethodAtt_FieldName")
            tableMapping.ColumnMappings.Add("MethodAtt_Caption", "MethodAtt_Caption")
            tableMapping.ColumnMappings.Add("MethodAtt_Order", "MethodAtt_Order")
            tableMapping.ColumnMappings.Add("MethodAtt_Unit_GUID", "MethodAtt_Unit_GUID")
            tableMapping.ColumnMappings.Add("MethodAtt_DataType_GUID", "MethodAtt_DataType_GUID")
            tableMapping.ColumnMappings.Add("MethodAtt_DecimalPlaces", "MethodAtt_DecimalPlaces")
            tableMapping.ColumnMappings.Add("MethodAtt_Calculation", "MethodAtt_Calculation")
            tableMapping.ColumnMappings.Add("MethodAtt_Rolldown", "MethodAtt_Rolldown")
            tableMapping.ColumnMappings.Add("MethodAtt_Value_Default", "MethodAtt_Value_Default")
            tableMapping.ColumnMappings.Add("MethodAtt_Value_Minimum", "MethodAtt_Value_Minimum")
            tableMapping.ColumnMappings.Add("MethodAtt_Value_Maximum", "MethodAtt_Value_Maximum")
            tableMapping.ColumnMappings.Add("MethodAtt_Value_Length", "MethodAtt_Value_Length")
            tableMapping.ColumnMappings.Add("MethodAtt_DisplayLength", "MethodAtt_DisplayLength")
            tableMapping.ColumnMappings.Add("MethodAtt_AllowNull", "MethodAtt_AllowNull")
            tableMapping.ColumnMappings.Add("MethodAtt_Visible", "MethodAtt_Visible")
            tableMapping.ColumnMappings.Add("MethodAtt_Description", "MethodAtt_Description")
            tableMapping.ColumnMappings.Add("MethodAtt_DataLevel_GUID", "MethodAtt_DataLevel_GUID")
            tableMapping.ColumnMappings.Add("MethodAtt_LimitToList", "MethodAtt_LimitToList")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [MethodAttribute] WHERE (([MethodAtt_GUID] = @Original_MethodAt" & _ 
                "t_GUID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_MethodAtt_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [MethodAttribute] ([MethodAtt_GUID], [MethodAtt_Method_GUID], ["& _ 
                "MethodAtt_FieldName], [MethodAtt_Caption], [MethodAtt_Order], [MethodAtt_Unit_GU"& _ 
                "ID], [MethodAtt_DataType_GUID], [MethodAtt_DecimalPlaces], [MethodAtt_Calculatio"& _ 
                "n], [MethodAtt_Rolldown], [MethodAtt_Value_Default], [MethodAtt_Value_Minimum], "& _ 
                "[MethodAtt_Value_Maximum], [MethodAtt_Value_Length], [MethodAtt_DisplayLength], "& _ 
                "[MethodAtt_AllowNull], [MethodAtt_Visible], [MethodAtt_Description], [MethodAtt_"& _ 
                "DataLevel_GUID], [MethodAtt_LimitToList]) VALUES (@MethodAtt_GUID, @MethodAtt_Me"& _ 
                "thod_GUID, @MethodAtt_FieldName, @MethodAtt_Caption, @MethodAtt_Order, @MethodAt"& _ 
                "t_Unit_GUID, @MethodAtt_DataType_GUID, @MethodAtt_DecimalPlaces, @MethodAtt_Calc"& _ 
                "ulation, @MethodAtt_Rolldown, @MethodAtt_Value_Default, @MethodAtt_Value_Minimum"& _ 
                ", @MethodAtt_Value_Maximum, @MethodAtt_Value_Length, @MethodAtt_DisplayLength, @"& _ 
                "MethodAtt_AllowNull, @MethodAtt_Visible, @MethodAtt_Description, @MethodAtt_Data"& _ 
                "Level_GUID, @MethodAtt_LimitToList)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Method_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Method_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_FieldName"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_FieldName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Caption"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Caption"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Order"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Order"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Unit_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Unit_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_DataType_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_DataType_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_DecimalPlaces"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_DecimalPlaces"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Calculation"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Calculation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Rolldown"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Rolldown"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Value_Default"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Value_Default"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Value_Minimum"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Value_Minimum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Value_Maximum"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Value_Maximum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Value_Length"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Value_Length"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_DisplayLength"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_DisplayLength"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_AllowNull"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_AllowNull"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Visible"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Visible"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Description"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Description"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_DataLevel_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_DataLevel_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_LimitToList"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_LimitToList"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [MethodAttribute] SET [MethodAtt_GUID] = @MethodAtt_GUID, [MethodAtt"& _ 
                "_Method_GUID] = @MethodAtt_Method_GUID, [MethodAtt_FieldName] = @MethodAtt_Field"& _ 
                "Name, [MethodAtt_Caption] = @MethodAtt_Caption, [MethodAtt_Order] = @MethodAtt_O"& _ 
                "rder, [MethodAtt_Unit_GUID] = @MethodAtt_Unit_GUID, [MethodAtt_DataType_GUID] = "& _ 
                "@MethodAtt_DataType_GUID, [MethodAtt_DecimalPlaces] = @MethodAtt_DecimalPlaces, "& _ 
                "[MethodAtt_Calculation] = @MethodAtt_Calculation, [MethodAtt_Rolldown] = @MethodA"& _ 
                "tt_Rolldown, [MethodAtt_Value_Default] = @MethodAtt_Value_Default, [MethodAtt_Va"& _ 
                "lue_Minimum] = @MethodAtt_Value_Minimum, [MethodAtt_Value_Maximum] = @MethodAtt_"& _ 
                "Value_Maximum, [MethodAtt_Value_Length] = @MethodAtt_Value_Length, [MethodAtt_Di"& _ 
                "splayLength] = @MethodAtt_DisplayLength, [MethodAtt_AllowNull] = @MethodAtt_Allo"& _ 
                "wNull, [MethodAtt_Visible] = @MethodAtt_Visible, [MethodAtt_Description] = @Meth"& _ 
                "odAtt_Description, [MethodAtt_DataLevel_GUID] = @MethodAtt_DataLevel_GUID, [Meth"& _ 
                "odAtt_LimitToList] = @MethodAtt_LimitToList WHERE (([MethodAtt_GUID] = @Original"& _ 
                "_MethodAtt_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Method_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Method_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_FieldName"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_FieldName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Caption"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Caption"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Order"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Order"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Unit_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Unit_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_DataType_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_DataType_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_DecimalPlaces"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_DecimalPlaces"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Calculation"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Calculation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Rolldown"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Rolldown"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Value_Default"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Value_Default"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Value_Minimum"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Value_Minimum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Value_Maximum"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Value_Maximum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Value_Length"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Value_Length"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_DisplayLength"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_DisplayLength"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_AllowNull"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_AllowNull"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Visible"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Visible"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_Description"
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_Description"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_DataLevel_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_DataLevel_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MethodAtt_LimitToList"
            param.DbType = Global.System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_LimitToList"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_MethodAtt_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MethodAtt_GUID"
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
            Me._commandCollection(0).CommandText = "SELECT MethodAtt_GUID, MethodAtt_Method_GUID, MethodAtt_FieldName, MethodAtt_Capt"& _ 
                "ion, MethodAtt_Order, MethodAtt_Unit_GUID, MethodAtt_DataType_GUID, MethodAtt_De"& _ 
                "cimalPlaces, MethodAtt_Calculation, MethodAtt_Rolldown, MethodAtt_Value_Default,"& _ 
                " MethodAtt_Value_Minimum, MethodAtt_Value_Maximum, MethodAtt_Value_Length, Metho"& _ 
                "dAtt_DisplayLength, MethodAtt_AllowNull, MethodAtt_Visible, MethodAtt_Description"& _ 
                ", MethodAtt_DataLevel_GUID, MethodAtt_LimitToList FROM MethodAttribute"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.MethodAttributeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.MethodAttributeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.MethodAttributeDataTable = New PELTALINDataSet.MethodAttributeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.MethodAttributeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "MethodAttribute")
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
        Public Overloads Overridable Function Delete(ByVal Original_MethodAtt_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_MethodAtt_GUID,System.Guid)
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
        Public Overloads Overridable Function Insert( _
                    ByVal MethodAtt_GUID As System.Guid,  _
                    ByVal MethodAtt_Method_GUID As System.Guid,  _
                    ByVal MethodAtt_FieldName As String,  _
                    ByVal MethodAtt_Caption As String,  _
                    ByVal MethodAtt_Order As Global.System.Nullable(Of Double),  _
                    ByVal MethodAtt_Unit_GUID As System.Guid,  _
                    ByVal MethodAtt_DataType_GUID As System.Guid,  _
                    ByVal MethodAtt_DecimalPlaces As Global.System.Nullable(Of Integer),  _
                    ByVal MethodAtt_Calculation As String,  _
                    ByVal MethodAtt_Rolldown As Boolean,  _
                    ByVal MethodAtt_Value_Default As String,  _
                    ByVal MethodAtt_Value_Minimum As String,  _
                    ByVal MethodAtt_Value_Maximum As String,  _
                    ByVal MethodAtt_Value_Length As Global.System.Nullable(Of Integer),  _
                    ByVal MethodAtt_DisplayLength As Global.System.Nullable(Of Integer),  _
                    ByVal MethodAtt_AllowNull As Boolean,  _
                    ByVal MethodAtt_Visible As Boolean,  _
                    ByVal MethodAtt_Description As String,  _
                    ByVal MethodAtt_DataLevel_GUID As System.Guid,  _
                    ByVal MethodAtt_LimitToList As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(MethodAtt_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(MethodAtt_Method_GUID,System.Guid)
            If (MethodAtt_FieldName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MethodAtt_FieldName,String)
            End If
            If (MethodAtt_Caption Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MethodAtt_Caption,String)
            End If
            If (MethodAtt_Order.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MethodAtt_Order.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(MethodAtt_Unit_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(MethodAtt_DataType_GUID,System.Guid)
            If (MethodAtt_DecimalPlaces.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MethodAtt_DecimalPlaces.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MethodAtt_Calculation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MethodAtt_Calculation,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(MethodAtt_Rolldown,Boolean)
            If (MethodAtt_Value_Default Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MethodAtt_Value_Default,String)
            End If
            If (MethodAtt_Value_Minimum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MethodAtt_Value_Minimum,String)
            End If
            If (MethodAtt_Value_Maximum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MethodAtt_Value_Maximum,String)
            End If
            If (MethodAtt_Value_Length.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MethodAtt_Value_Length.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MethodAtt_DisplayLength.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MethodAtt_DisplayLength.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(MethodAtt_AllowNull,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(MethodAtt_Visible,Boolean)
            If (MethodAtt_Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MethodAtt_Description,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(MethodAtt_DataLevel_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(MethodAtt_LimitToList,Boolean)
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
        Public Overloads Overridable Function Update( _
                    ByVal MethodAtt_GUID As System.Guid,  _
                    ByVal MethodAtt_Method_GUID As System.Guid,  _
                    ByVal MethodAtt_FieldName As String,  _
                    ByVal MethodAtt_Caption As String,  _
                    ByVal MethodAtt_Order As Global.System.Nullable(Of Double),  _
                    ByVal MethodAtt_Unit_GUID As System.Guid,  _
                    ByVal MethodAtt_DataType_GUID As System.Guid,  _
                    ByVal MethodAtt_DecimalPlaces As Global.System.Nullable(Of Integer),  _
                    ByVal MethodAtt_Calculation As String,  _
                    ByVal MethodAtt_Rolldown As Boolean,  _
                    ByVal MethodAtt_Value_Default As String,  _
                    ByVal MethodAtt_Value_Minimum As String,  _
                    ByVal MethodAtt_Value_Maximum As String,  _
                    ByVal MethodAtt_Value_Length As Global.System.Nullable(Of Integer),  _
                    ByVal MethodAtt_DisplayLength As Global.System.Nullable(Of Integer),  _
                    ByVal MethodAtt_AllowNull As Boolean,  _
                    ByVal MethodAtt_Visible As Boolean,  _
                    ByVal MethodAtt_Description As String,  _
                    ByVal MethodAtt_DataLevel_GUID As System.Guid,  _
                    ByVal MethodAtt_LimitToList As Boolean,  _
                    ByVal Original_MethodAtt_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(MethodAtt_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MethodAtt_Method_GUID,System.Guid)
            If (MethodAtt_FieldName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MethodAtt_FieldName,String)
            End If
            If (MethodAtt_Caption Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MethodAtt_Caption,String)
            End If
            If (MethodAtt_Order.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MethodAtt_Order.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MethodAtt_Unit_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MethodAtt_DataType_GUID,System.Guid)
            If (MethodAtt_DecimalPlaces.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MethodAtt_DecimalPlaces.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MethodAtt_Calculation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MethodAtt_Calculation,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MethodAtt_Rolldown,Boolean)
            If (MethodAtt_Value_Default Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MethodAtt_Value_Default,String)
            End If
            If (MethodAtt_Value_Minimum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MethodAtt_Value_Minimum,String)
            End If
            If (MethodAtt_Value_Maximum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MethodAtt_Value_Maximum,String)
            End If
            If (MethodAtt_Value_Length.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MethodAtt_Value_Length.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MethodAtt_DisplayLength.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MethodAtt_DisplayLength.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MethodAtt_AllowNull,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MethodAtt_Visible,Boolean)
            If (MethodAtt_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MethodAtt_Description,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MethodAtt_DataLevel_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(MethodAtt_LimitToList,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_MethodAtt_GUID,System.Guid)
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
