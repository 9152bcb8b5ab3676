Option Strict Off
Option Explicit On

Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class MacroPlotTableAdapter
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
            tableMapping.DataSetTable = "MacroPlot"
            tableMapping.ColumnMappings.Add("MacroPlot_GUID", "MacroPlot_GUID")
            tableMapping.ColumnMappings.Add("MacroPlot_RegistrationUnit_GUID", "MacroPlot_RegistrationUnit_GUID")
            tableMapping.ColumnMappings.Add("MacroPlot_Name", "MacroPlot_Name")
            tableMapping.ColumnMappings.Add("MacroPlot_Purpose", "MacroPlot_Purpose")
            tableMapping.ColumnMappings.Add("MacroPlot_LocatedBy", "MacroPlot_LocatedBy")
            tableMapping.ColumnMappings.Add("MacroPlot_Type", "MacroPlot_Type")
            tableMapping.ColumnMappings.Add("MacroPlot_DD_Lat", "MacroPlot_DD_Lat")
            tableMapping.ColumnMappings.Add("MacroPlot_DD_Long", "MacroPlot_DD_Long")
            tableMapping.ColumnMappings.Add("MacroPlot_UTM_X", "MacroPlot_UTM_X")
            tableMapping.ColumnMappings.Add("MacroPlot_UTM_Y", "MacroPlot_UTM_Y")
            tableMapping.ColumnMappings.Add("MacroPlot_UTMzone", "MacroPlot_UTMzone")
            tableMapping.ColumnMappings.Add("MacroPlot_PDOP", "MacroPlot_PDOP")
            tableMapping.ColumnMappings.Add("MacroPlot_Precision", "MacroPlot_Precision")
            tableMapping.ColumnMappings.Add("MacroPlot_DateIn", "MacroPlot_DateIn")
            tableMapping.ColumnMappings.Add("MacroPlot_DateOut", "MacroPlot_DateOut")
            tableMapping.ColumnMappings.Add("MacroPlot_Elevation", "MacroPlot_Elevation")
            tableMapping.ColumnMappings.Add("MacroPlot_Azimuth", "MacroPlot_Azimuth")
            tableMapping.ColumnMappings.Add("MacroPlot_Aspect", "MacroPlot_Aspect")
            tableMapping.ColumnMappings.Add("MacroPlot_SlopeHill", "MacroPlot_SlopeHill")
            tableMapping.ColumnMappings.Add("MacroPlot_SlopeTransect", "MacroPlot_SlopeTransect")
            tableMapping.ColumnMappings.Add("MacroPlot_StartPoint", "MacroPlot_StartPoint")
            tableMapping.ColumnMappings.Add("MacroPlot_Directions", "MacroPlot_Directions")
            tableMapping.ColumnMappings.Add("MacroPlot_Comment", "MacroPlot_Comment")
            tableMapping.ColumnMappings.Add("MacroPlot_UV1", "MacroPlot_UV1")
            tableMapping.ColumnMappings.Add("MacroPlot_UV2", "MacroPlot_UV2")
            tableMapping.ColumnMappings.Add("MacroPlot_UV3", "MacroPlot_UV3")
            tableMapping.ColumnMappings.Add("MacroPlot_UV4", "MacroPlot_UV4")
            tableMapping.ColumnMappings.Add("MacroPlot_UV5", "MacroPlot_UV5")
            tableMapping.ColumnMappings.Add("MacroPlot_UV6", "MacroPlot_UV6")
            tableMapping.ColumnMappings.Add("MacroPlot_UV7", "MacroPlot_UV7")
            tableMapping.ColumnMappings.Add("MacroPlot_UV8", "MacroPlot_UV8")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [MacroPlot] WHERE (([MacroPlot_GUID] = @Original_MacroPlot_GUID"& _ 
                "))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_MacroPlot_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [MacroPlot] ([MacroPlot_GUID], [MacroPlot_RegistrationUnit_GUID]"& _ 
                ", [MacroPlot_Name], [MacroPlot_Purpose], [MacroPlot_LocatedBy], [MacroPlot_Type]"& _ 
                ", [MacroPlot_DD_Lat], [MacroPlot_DD_Long], [MacroPlot_UTM_X], [MacroPlot_UTM_Y],"& _ 
                " [MacroPlot_UTMzone], [MacroPlot_PDOP], [MacroPlot_Precision], [MacroPlot_DateIn"& _ 
                "], [MacroPlot_DateOut], [MacroPlot_Elevation], [MacroPlot_Azimuth], [MacroPlot_A"& _ 
                "spect], [MacroPlot_SlopeHill], [MacroPlot_SlopeTransect], [MacroPlot_StartPoint]"& _ 
                ", [MacroPlot_Directions], [MacroPlot_Comment], [MacroPlot_UV1], [MacroPlot_UV2],"& _ 
                " [MacroPlot_UV3], [MacroPlot_UV4], [MacroPlot_UV5], [MacroPlot_UV6], [MacroPlot_"& _ 
                "UV7], [MacroPlot_UV8]) VALUES (@MacroPlot_GUID, @MacroPlot_RegistrationUnit_GUID,"& _ 
                " @MacroPlot_Name, @MacroPlot_Purpose, @MacroPlot_LocatedBy, @MacroPlot_Type, @Ma"& _ 
                "croPlot_DD_Lat, @MacroPlot_DD_Long, @MacroPlot_UTM_X, @MacroPlot_UTM_Y, @MacroPl"& _ 
                "ot_UTMzone, @MacroPlot_PDOP, @MacroPlot_Precision, @MacroPlot_DateIn, @MacroPlot"& _ 
                "_DateOut, @MacroPlot_Elevation, @MacroPlot_Azimuth, @MacroPlot_Aspect, @MacroPlo"& _ 
                "t_SlopeHill, @MacroPlot_SlopeTransect, @MacroPlot_StartPoint, @MacroPlot_Directi"& _ 
                "ons, @MacroPlot_Comment, @MacroPlot_UV1, @MacroPlot_UV2, @MacroPlot_UV3, @MacroPl"& _ 
                "ot_UV4, @MacroPlot_UV5, @MacroPlot_UV6, @MacroPlot_UV7, @MacroPlot_UV8)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_RegistrationUnit_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_RegistrationUnit_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Name"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Purpose"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Purpose"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_LocatedBy"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_LocatedBy"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Type"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Type"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_DD_Lat"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_DD_Lat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_DD_Long"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_DD_Long"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UTM_X"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UTM_X"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UTM_Y"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UTM_Y"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UTMzone"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UTMzone"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_PDOP"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_PDOP"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Precision"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Precision"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_DateIn"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_DateIn"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_DateOut"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_DateOut"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Elevation"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Elevation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Azimuth"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Azimuth"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Aspect"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Aspect"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_SlopeHill"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_SlopeHill"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_SlopeTransect"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_SlopeTransect"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_StartPoint"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_StartPoint"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Directions"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Directions"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Comment"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Comment"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV1"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV2"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV3"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV4"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV5"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV6"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV6"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV7"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV7"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV8"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV8"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [MacroPlot] SET [MacroPlot_GUID] = @MacroPlot_GUID, [MacroPlot_Regi"& _ 
                "strationUnit_GUID] = @MacroPlot_RegistrationUnit_GUID, [MacroPlot_Name] = @Macro"& _ 
                "Plot_Name, [MacroPlot_Purpose] = @MacroPlot_Purpose, [MacroPlot_LocatedBy] = @Ma"& _ 
                "croPlot_LocatedBy, [MacroPlot_Type] = @MacroPlot_Type, [MacroPlot_DD_Lat] = @Macr"& _ 
                "oPlot_DD_Lat, [MacroPlot_DD_Long] = @MacroPlot_DD_Long, [MacroPlot_UTM_X] = @Macr"& _ 
                "oPlot_UTM_X, [MacroPlot_UTM_Y] = @MacroPlot_UTM_Y, [MacroPlot_UTMzone] = @MacroPl"& _ 
                "ot_UTMzone, [MacroPlot_PDOP] = @MacroPlot_PDOP, [MacroPlot_Precision] = @MacroPlo"& _ 
                "t_Precision, [MacroPlot_DateIn] = @MacroPlot_DateIn, [MacroPlot_DateOut] = @Macro"& _ 
                "Plot_DateOut, [MacroPlot_Elevation] = @MacroPlot_Elevation, [MacroPlot_Azimuth] ="& _ 
                " @MacroPlot_Azimuth, [MacroPlot_Aspect] = @MacroPlot_Aspect, [MacroPlot_SlopeHill"& _ 
                "] = @MacroPlot_SlopeHill, [MacroPlot_SlopeTransect] = @MacroPlot_SlopeTransect, "& _ 
                "[MacroPlot_StartPoint] = @MacroPlot_StartPoint, [MacroPlot_Directions] = @MacroP"& _ 
                "lot_Directions, [MacroPlot_Comment] = @MacroPlot_Comment, [MacroPlot_UV1] = @Mac"& _ 
                "roPlot_UV1, [MacroPlot_UV2] = @MacroPlot_UV2, [MacroPlot_UV3] = @MacroPlot_UV3, "& _ 
                "[MacroPlot_UV4] = @MacroPlot_UV4, [MacroPlot_UV5] = @MacroPlot_UV5, [MacroPlot_UV"& _ 
                "6] = @MacroPlot_UV6, [MacroPlot_UV7] = @MacroPlot_UV7, [MacroPlot_UV8] = @MacroPl"& _ 
                "ot_UV8 WHERE (([MacroPlot_GUID] = @Original_MacroPlot_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_RegistrationUnit_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_RegistrationUnit_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Name"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Purpose"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Purpose"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_LocatedBy"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_LocatedBy"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Type"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Type"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_DD_Lat"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_DD_Lat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_DD_Long"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_DD_Long"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UTM_X"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UTM_X"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UTM_Y"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UTM_Y"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UTMzone"
            param.DbType = Global.System.Data.DbType.Int32
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UTMzone"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_PDOP"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_PDOP"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Precision"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Precision"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_DateIn"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_DateIn"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_DateOut"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_DateOut"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Elevation"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Elevation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Azimuth"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Azimuth"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Aspect"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Aspect"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_SlopeHill"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_SlopeHill"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_SlopeTransect"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_SlopeTransect"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_StartPoint"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_StartPoint"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Directions"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Directions"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_Comment"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_Comment"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV1"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV2"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV3"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV4"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV5"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV6"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV6"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV7"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV7"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@MacroPlot_UV8"
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_UV8"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@Original_MacroPlot_GUID"
            param.DbType = Global.System.Data.DbType.Guid
            param.IsNullable = true
            param.SourceColumn = "MacroPlot_GUID"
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
            Me._commandCollection(0).CommandText = "SELECT MacroPlot_GUID, MacroPlot_RegistrationUnit_GUID, MacroPlot_Name, MacroPlo"& _ 
                "t_Purpose, MacroPlot_LocatedBy, MacroPlot_Type, MacroPlot_DD_Lat, MacroPlot_DD_Lo"& _ 
                "ng, MacroPlot_UTM_X, MacroPlot_UTM_Y, MacroPlot_UTMzone, MacroPlot_PDOP, MacroPlo"& _ 
                "t_Precision, MacroPlot_DateIn, MacroPlot_DateOut, MacroPlot_Elevation, MacroPlot_"& _ 
                "Azimuth, MacroPlot_Aspect, MacroPlot_SlopeHill, MacroPlot_SlopeTransect, MacroPlo"& _ 
                "t_StartPoint, MacroPlot_Directions, MacroPlot_Comment, MacroPlot_UV1, MacroPlot_U"& _ 
                "V2, MacroPlot_UV3, MacroPlot_UV4, MacroPlot_UV5, MacroPlot_UV6, MacroPlot_UV7, Ma"& _ 
                "croPlot_UV8 FROM MacroPlot"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.MacroPlotDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.MacroPlotDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.MacroPlotDataTable = New PELTALINDataSet.MacroPlotDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.MacroPlotDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "MacroPlot")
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
        Public Overloads Overridable Function Delete(ByVal Original_MacroPlot_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_MacroPlot_GUID, System.Guid)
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
        Public Overloads Overridable Function Insert(ByVal MacroPlot_GUID As System.Guid, ByVal MacroPlot_RegistrationUnit_GUID As System.Guid, ByVal MacroPlot_Name As String, ByVal MacroPlot_Purpose As String, ByVal MacroPlot_LocatedBy As String, ByVal MacroPlot_Type As String, ByVal MacroPlot_DD_Lat As  System.Nullable(Of Double), ByVal MacroPlot_DD_Long As  System.Nullable(Of Double), ByVal MacroPlot_UTM_X As  System.Nullable(Of Double), ByVal MacroPlot_UTM_Y As  System.Nullable(Of Double), ByVal MacroPlot_UTMzone As  System.Nullable(Of Integer), ByVal MacroPlot_PDOP As  System.Nullable(Of Double), ByVal MacroPlot_Precision As  System.Nullable(Of Double), ByVal MacroPlot_DateIn As  System.Nullable(Of Date), ByVal MacroPlot_DateOut As  System.Nullable(Of Date), ByVal MacroPlot_Elevation As  System.Nullable(Of Double), ByVal MacroPlot_Azimuth As  System.Nullable(Of Double), ByVal MacroPlot_Aspect As  System.Nullable(Of Double), ByVal MacroPlot_SlopeHill As  System.Nullable(Of Double), ByVal MacroPlot_SlopeTransect As  System.Nullable(Of Double), ByVal MacroPlot_StartPoint As String, ByVal MacroPlot_Directions As String, ByVal MacroPlot_Comment As String, ByVal MacroPlot_UV1 As String, ByVal MacroPlot_UV2 As String, ByVal MacroPlot_UV3 As String, ByVal MacroPlot_UV4 As String, ByVal MacroPlot_UV5 As String, ByVal MacroPlot_UV6 As String, ByVal MacroPlot_UV7 As String, ByVal MacroPlot_UV8 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(MacroPlot_GUID, System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(MacroPlot_RegistrationUnit_GUID, System.Guid)
            If (MacroPlot_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MacroPlot_Name")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MacroPlot_Name, String)
            End If
            If (MacroPlot_Purpose Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MacroPlot_Purpose, String)
            End If
            If (MacroPlot_LocatedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MacroPlot_LocatedBy, String)
            End If
            If (MacroPlot_Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MacroPlot_Type, String)
            End If
            If (MacroPlot_DD_Lat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MacroPlot_DD_Lat.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_DD_Long.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MacroPlot_DD_Long.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_UTM_X.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MacroPlot_UTM_X.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_UTM_Y.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MacroPlot_UTM_Y.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_UTMzone.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MacroPlot_UTMzone.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_PDOP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MacroPlot_PDOP.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_Precision.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MacroPlot_Precision.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_DateIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MacroPlot_DateIn.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_DateOut.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MacroPlot_DateOut.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_Elevation.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MacroPlot_Elevation.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_Azimuth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MacroPlot_Azimuth.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_Aspect.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MacroPlot_Aspect.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_SlopeHill.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MacroPlot_SlopeHill.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_SlopeTransect.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MacroPlot_SlopeTransect.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_StartPoint Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(MacroPlot_StartPoint, String)
            End If
            If (MacroPlot_Directions Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MacroPlot_Directions, String)
            End If
            If (MacroPlot_Comment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MacroPlot_Comment, String)
            End If
            If (MacroPlot_UV1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MacroPlot_UV1, String)
            End If
            If (MacroPlot_UV2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MacroPlot_UV2, String)
            End If
            If (MacroPlot_UV3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MacroPlot_UV3, String)
            End If
            If (MacroPlot_UV4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MacroPlot_UV4, String)
            End If
            If (MacroPlot_UV5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MacroPlot_UV5, String)
            End If
            If (MacroPlot_UV6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(MacroPlot_UV6, String)
            End If
            If (MacroPlot_UV7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(MacroPlot_UV7, String)
            End If
            If (MacroPlot_UV8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(MacroPlot_UV8, String)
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
        Public Overloads Overridable Function Update(ByVal MacroPlot_GUID As System.Guid, ByVal MacroPlot_RegistrationUnit_GUID As System.Guid, ByVal MacroPlot_Name As String, ByVal MacroPlot_Purpose As String, ByVal MacroPlot_LocatedBy As String, ByVal MacroPlot_Type As String, ByVal MacroPlot_DD_Lat As  System.Nullable(Of Double), ByVal MacroPlot_DD_Long As  System.Nullable(Of Double), ByVal MacroPlot_UTM_X As  System.Nullable(Of Double), ByVal MacroPlot_UTM_Y As  System.Nullable(Of Double), ByVal MacroPlot_UTMzone As  System.Nullable(Of Integer), ByVal MacroPlot_PDOP As  System.Nullable(Of Double), ByVal MacroPlot_Precision As  System.Nullable(Of Double), ByVal MacroPlot_DateIn As  System.Nullable(Of Date), ByVal MacroPlot_DateOut As  System.Nullable(Of Date), ByVal MacroPlot_Elevation As  System.Nullable(Of Double), ByVal MacroPlot_Azimuth As  System.Nullable(Of Double), ByVal MacroPlot_Aspect As  System.Nullable(Of Double), ByVal MacroPlot_SlopeHill As  System.Nullable(Of Double), ByVal MacroPlot_SlopeTransect As  System.Nullable(Of Double), ByVal MacroPlot_StartPoint As String, ByVal MacroPlot_Directions As String, ByVal MacroPlot_Comment As String, ByVal MacroPlot_UV1 As String, ByVal MacroPlot_UV2 As String, ByVal MacroPlot_UV3 As String, ByVal MacroPlot_UV4 As String, ByVal MacroPlot_UV5 As String, ByVal MacroPlot_UV6 As String, ByVal MacroPlot_UV7 As String, ByVal MacroPlot_UV8 As String, ByVal Original_MacroPlot_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(MacroPlot_GUID, System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MacroPlot_RegistrationUnit_GUID, System.Guid)
            If (MacroPlot_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MacroPlot_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MacroPlot_Name, String)
            End If
            If (MacroPlot_Purpose Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MacroPlot_Purpose, String)
            End If
            If (MacroPlot_LocatedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MacroPlot_LocatedBy, String)
            End If
            If (MacroPlot_Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MacroPlot_Type, String)
            End If
            If (MacroPlot_DD_Lat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MacroPlot_DD_Lat.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_DD_Long.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MacroPlot_DD_Long.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_UTM_X.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MacroPlot_UTM_X.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_UTM_Y.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MacroPlot_UTM_Y.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_UTMzone.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MacroPlot_UTMzone.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_PDOP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MacroPlot_PDOP.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_Precision.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MacroPlot_Precision.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_DateIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MacroPlot_DateIn.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_DateOut.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MacroPlot_DateOut.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_Elevation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MacroPlot_Elevation.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_Azimuth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MacroPlot_Azimuth.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_Aspect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MacroPlot_Aspect.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_SlopeHill.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MacroPlot_SlopeHill.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_SlopeTransect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(MacroPlot_SlopeTransect.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (MacroPlot_StartPoint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(MacroPlot_StartPoint, String)
            End If
            If (MacroPlot_Directions Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(MacroPlot_Directions, String)
            End If
            If (MacroPlot_Comment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(MacroPlot_Comment, String)
            End If
            If (MacroPlot_UV1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(MacroPlot_UV1, String)
            End If
            If (MacroPlot_UV2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(MacroPlot_UV2, String)
            End If
            If (MacroPlot_UV3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(MacroPlot_UV3, String)
            End If
            If (MacroPlot_UV4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(MacroPlot_UV4, String)
            End If
            If (MacroPlot_UV5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(MacroPlot_UV5, String)
            End If
            If (MacroPlot_UV6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(MacroPlot_UV6, String)
            End If
            If (MacroPlot_UV7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(MacroPlot_UV7, String)
            End If
            If (MacroPlot_UV8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(MacroPlot_UV8, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_MacroPlot_GUID, System.Guid)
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
