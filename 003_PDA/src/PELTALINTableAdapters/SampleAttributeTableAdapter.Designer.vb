Option Strict Off
Option Explicit On

Namespace PELTALINTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class SampleAttributeTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As System.Data.SqlServerCe.SqlCeConnection
        
        Private _commandCollection() As System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.SqlServerCe.SqlCeDataAdapter
            Get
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
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SampleAttribute"
            tableMapping.ColumnMappings.Add("SampleAtt_GUID", "SampleAtt_GUID")
            tableMapping.ColumnMappings.Add("SampleAtt_Method_GUID", "SampleAtt_Method_GUID")
            tableMapping.ColumnMappings.Add("SampleAtt_FieldName", "SampleAtt_FieldName")
            tableMapping.ColumnMappings.Add("SampleAtt_Caption", "SampleAtt_Caption")
            tableMapping.ColumnMappings.Add("SampleAtt_Order", "SampleAtt_Order")
            tableMapping.ColumnMappings.Add("SampleAtt_ReadOnly", "SampleAtt_ReadOnly")
            tableMapping.ColumnMappings.Add("SampleAtt_Unit_GUID", "SampleAtt_Unit_GUID")
            tableMapping.ColumnMappings.Add("SampleAtt_DataType_GUID", "SampleAtt_DataType_GUID")
            tableMapping.ColumnMappings.Add("SampleAtt_DecimalPlaces", "SampleAtt_DecimalPlaces")
            tableMapping.ColumnMappings.Add("SampleAtt_Calculation", "SampleAtt_Calculation")
            tableMapping.ColumnMappings.Add("SampleAtt_Value_Default", "SampleAtt_Value_Default")
            tableMapping.ColumnMappings.Add("SampleAtt_Value_Minimum", "SampleAtt_Value_Minimum")
            tableMapping.ColumnMappings.Add("SampleAtt_Value_Maximum", "SampleAtt_Value_Maximum")
            tableMapping.ColumnMappings.Add("SampleAtt_Value_Length", "SampleAtt_Value_Length")
            tableMapping.ColumnMappings.Add("SampleAtt_DisplayLength", "SampleAtt_DisplayLength")
            tableMapping.ColumnMappings.Add("SampleAtt_AllowNull", "SampleAtt_AllowNull")
            tableMapping.ColumnMappings.Add("SampleAtt_Visible", "SampleAtt_Visible")
            tableMapping.ColumnMappings.Add("SampleAtt_Description", "SampleAtt_Description")
            tableMapping.ColumnMappings.Add("SampleAtt_DataLevel_GUID", "SampleAtt_DataLevel_GUID")
            tableMapping.ColumnMappings.Add("SampleAtt_LimitToList", "SampleAtt_LimitToList")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [SampleAttribute] WHERE (([SampleAtt_GUID] = @Original_SampleAt"& _
                "t_GUID))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SqlServerCe.SqlCeParameter = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_SampleAtt_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [SampleAttribute] ([SampleAtt_GUID], [SampleAtt_Method_GUID], ["& _
                "SampleAtt_FieldName], [SampleAtt_Caption], [SampleAtt_Order], [SampleAtt_ReadOnl"& _
                "y], [SampleAtt_Unit_GUID], [SampleAtt_DataType_GUID], [SampleAtt_DecimalPlaces],"& _
                " [SampleAtt_Calculation], [SampleAtt_Value_Default], [SampleAtt_Value_Minimum], "& _
                "[SampleAtt_Value_Maximum], [SampleAtt_Value_Length], [SampleAtt_DisplayLength], "& _
                "[SampleAtt_AllowNull], [SampleAtt_Visible], [SampleAtt_Description], [SampleAtt_"& _
                "DataLevel_GUID], [SampleAtt_LimitToList]) VALUES (@SampleAtt_GUID, @SampleAtt_Me"& _
                "thod_GUID, @SampleAtt_FieldName, @SampleAtt_Caption, @SampleAtt_Order, @SampleAt"& _
                "t_ReadOnly, @SampleAtt_Unit_GUID, @SampleAtt_DataType_GUID, @SampleAtt_DecimalPl"& _
                "aces, @SampleAtt_Calculation, @SampleAtt_Value_Default, @SampleAtt_Value_Minimum"& _
                ", @SampleAtt_Value_Maximum, @SampleAtt_Value_Length, @SampleAtt_DisplayLength, @"& _
                "SampleAtt_AllowNull, @SampleAtt_Visible, @SampleAtt_Description, @SampleAtt_Data"& _
                "Level_GUID, @SampleAtt_LimitToList)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Method_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Method_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_FieldName"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_FieldName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Caption"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Caption"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Order"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Order"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_ReadOnly"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_ReadOnly"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Unit_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Unit_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_DataType_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_DataType_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_DecimalPlaces"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_DecimalPlaces"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Calculation"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Calculation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Value_Default"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Value_Default"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Value_Minimum"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Value_Minimum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Value_Maximum"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Value_Maximum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Value_Length"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Value_Length"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_DisplayLength"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_DisplayLength"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_AllowNull"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_AllowNull"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Visible"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Visible"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Description"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Description"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_DataLevel_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_DataLevel_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_LimitToList"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_LimitToList"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [SampleAttribute] SET [SampleAtt_GUID] = @SampleAtt_GUID, [SampleAtt"& _
                "_Method_GUID] = @SampleAtt_Method_GUID, [SampleAtt_FieldName] = @SampleAtt_Field"& _
                "Name, [SampleAtt_Caption] = @SampleAtt_Caption, [SampleAtt_Order] = @SampleAtt_O"& _
                "rder, [SampleAtt_ReadOnly] = @SampleAtt_ReadOnly, [SampleAtt_Unit_GUID] = @Sample"& _
                "Att_Unit_GUID, [SampleAtt_DataType_GUID] = @SampleAtt_DataType_GUID, [SampleAtt_"& _
                "DecimalPlaces] = @SampleAtt_DecimalPlaces, [SampleAtt_Calculation] = @SampleAtt_"& _
                "Calculation, [SampleAtt_Value_Default] = @SampleAtt_Value_Default, [SampleAtt_Va"& _
                "lue_Minimum] = @SampleAtt_Value_Minimum, [SampleAtt_Value_Maximum] = @SampleAtt_"& _
                "Value_Maximum, [SampleAtt_Value_Length] = @SampleAtt_Value_Length, [SampleAtt_Di"& _
                "splayLength] = @SampleAtt_DisplayLength, [SampleAtt_AllowNull] = @SampleAtt_Allo"& _
                "wNull, [SampleAtt_Visible] = @SampleAtt_Visible, [SampleAtt_Description] = @Samp"& _
                "leAtt_Description, [SampleAtt_DataLevel_GUID] = @SampleAtt_DataLevel_GUID, [Sampl"& _
                "eAtt_LimitToList] = @SampleAtt_LimitToList WHERE (([SampleAtt_GUID] = @Original_"& _
                "SampleAtt_GUID))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Method_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Method_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_FieldName"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_FieldName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Caption"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Caption"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Order"
            param.DbType = System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Order"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_ReadOnly"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_ReadOnly"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Unit_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Unit_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_DataType_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_DataType_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_DecimalPlaces"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_DecimalPlaces"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Calculation"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Calculation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Value_Default"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Value_Default"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Value_Minimum"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Value_Minimum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Value_Maximum"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Value_Maximum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Value_Length"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Value_Length"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_DisplayLength"
            param.DbType = System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_DisplayLength"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_AllowNull"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_AllowNull"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Visible"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Visible"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_Description"
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_Description"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_DataLevel_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_DataLevel_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@SampleAtt_LimitToList"
            param.DbType = System.Data.DbType.Boolean
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_LimitToList"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_SampleAtt_GUID"
            param.DbType = System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "SampleAtt_GUID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = "Data Source=\My Documents\PELTALIN\PELTALIN_Empty.sdf"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT SampleAtt_GUID, SampleAtt_Method_GUID, SampleAtt_FieldName, SampleAtt_Capt"& _
                "ion, SampleAtt_Order, SampleAtt_ReadOnly, SampleAtt_Unit_GUID, SampleAtt_DataTyp"& _
                "e_GUID, SampleAtt_DecimalPlaces, SampleAtt_Calculation, SampleAtt_Value_Default,"& _
                " SampleAtt_Value_Minimum, SampleAtt_Value_Maximum, SampleAtt_Value_Length, Sample"& _
                "Att_DisplayLength, SampleAtt_AllowNull, SampleAtt_Visible, SampleAtt_Description,"& _
                " SampleAtt_DataLevel_GUID, SampleAtt_LimitToList FROM SampleAttribute"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.SampleAttributeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.SampleAttributeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.SampleAttributeDataTable = New PELTALINDataSet.SampleAttributeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.SampleAttributeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "SampleAttribute")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_SampleAtt_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_SampleAtt_GUID,System.Guid)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SampleAtt_GUID As System.Guid, ByVal SampleAtt_Method_GUID As System.Guid, ByVal SampleAtt_FieldName As String, ByVal SampleAtt_Caption As String, ByVal SampleAtt_Order As System.Nullable(Of Double), ByVal SampleAtt_ReadOnly As Boolean, ByVal SampleAtt_Unit_GUID As System.Guid, ByVal SampleAtt_DataType_GUID As System.Guid, ByVal SampleAtt_DecimalPlaces As System.Nullable(Of Integer), ByVal SampleAtt_Calculation As String, ByVal SampleAtt_Value_Default As String, ByVal SampleAtt_Value_Minimum As String, ByVal SampleAtt_Value_Maximum As String, ByVal SampleAtt_Value_Length As System.Nullable(Of Integer), ByVal SampleAtt_DisplayLength As System.Nullable(Of Integer), ByVal SampleAtt_AllowNull As Boolean, ByVal SampleAtt_Visible As Boolean, ByVal SampleAtt_Description As String, ByVal SampleAtt_DataLevel_GUID As System.Guid, ByVal SampleAtt_LimitToList As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(SampleAtt_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(SampleAtt_Method_GUID,System.Guid)
            If (SampleAtt_FieldName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SampleAtt_FieldName,String)
            End If
            If (SampleAtt_Caption Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(SampleAtt_Caption,String)
            End If
            If (SampleAtt_Order.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SampleAtt_Order.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(SampleAtt_ReadOnly,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(SampleAtt_Unit_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(SampleAtt_DataType_GUID,System.Guid)
            If (SampleAtt_DecimalPlaces.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SampleAtt_DecimalPlaces.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (SampleAtt_Calculation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SampleAtt_Calculation,String)
            End If
            If (SampleAtt_Value_Default Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SampleAtt_Value_Default,String)
            End If
            If (SampleAtt_Value_Minimum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SampleAtt_Value_Minimum,String)
            End If
            If (SampleAtt_Value_Maximum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(SampleAtt_Value_Maximum,String)
            End If
            If (SampleAtt_Value_Length.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SampleAtt_Value_Length.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (SampleAtt_DisplayLength.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SampleAtt_DisplayLength.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(SampleAtt_AllowNull,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(SampleAtt_Visible,Boolean)
            If (SampleAtt_Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(SampleAtt_Description,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(SampleAtt_DataLevel_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(SampleAtt_LimitToList,Boolean)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal SampleAtt_GUID As System.Guid, ByVal SampleAtt_Method_GUID As System.Guid, ByVal SampleAtt_FieldName As String, ByVal SampleAtt_Caption As String, ByVal SampleAtt_Order As System.Nullable(Of Double), ByVal SampleAtt_ReadOnly As Boolean, ByVal SampleAtt_Unit_GUID As System.Guid, ByVal SampleAtt_DataType_GUID As System.Guid, ByVal SampleAtt_DecimalPlaces As System.Nullable(Of Integer), ByVal SampleAtt_Calculation As String, ByVal SampleAtt_Value_Default As String, ByVal SampleAtt_Value_Minimum As String, ByVal SampleAtt_Value_Maximum As String, ByVal SampleAtt_Value_Length As System.Nullable(Of Integer), ByVal SampleAtt_DisplayLength As System.Nullable(Of Integer), ByVal SampleAtt_AllowNull As Boolean, ByVal SampleAtt_Visible As Boolean, ByVal SampleAtt_Description As String, ByVal SampleAtt_DataLevel_GUID As System.Guid, ByVal SampleAtt_LimitToList As Boolean, ByVal Original_SampleAtt_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SampleAtt_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SampleAtt_Method_GUID,System.Guid)
            If (SampleAtt_FieldName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SampleAtt_FieldName,String)
            End If
            If (SampleAtt_Caption Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SampleAtt_Caption,String)
            End If
            If (SampleAtt_Order.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SampleAtt_Order.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SampleAtt_ReadOnly,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SampleAtt_Unit_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SampleAtt_DataType_GUID,System.Guid)
            If (SampleAtt_DecimalPlaces.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SampleAtt_DecimalPlaces.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (SampleAtt_Calculation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SampleAtt_Calculation,String)
            End If
            If (SampleAtt_Value_Default Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SampleAtt_Value_Default,String)
            End If
            If (SampleAtt_Value_Minimum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SampleAtt_Value_Minimum,String)
            End If
            If (SampleAtt_Value_Maximum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(SampleAtt_Value_Maximum,String)
            End If
            If (SampleAtt_Value_Length.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SampleAtt_Value_Length.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (SampleAtt_DisplayLength.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SampleAtt_DisplayLength.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SampleAtt_AllowNull,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SampleAtt_Visible,Boolean)
            If (SampleAtt_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(SampleAtt_Description,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(SampleAtt_DataLevel_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(SampleAtt_LimitToList,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_SampleAtt_GUID,System.Guid)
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
