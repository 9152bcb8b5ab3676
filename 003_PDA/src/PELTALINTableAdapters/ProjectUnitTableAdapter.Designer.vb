Option Strict Off
Option Explicit On

Namespace PELTALINTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.DataObjectAttribute(True)> _
    Public Class ProjectUnitTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter

        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection

        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlServerCe.SqlCeConnection)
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
                        CType(Me.CommandCollection(i), Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ProjectUnit"
            tableMapping.ColumnMappings.Add("ProjectUnit_GUID", "ProjectUnit_GUID")
            tableMapping.ColumnMappings.Add("ProjectUnit_RegistrationUnitGUID", "ProjectUnit_RegistrationUnitGUID")
            tableMapping.ColumnMappings.Add("ProjectUnit_Name", "ProjectUnit_Name")
            tableMapping.ColumnMappings.Add("ProjectUnit_Agency", "ProjectUnit_Agency")
            tableMapping.ColumnMappings.Add("ProjectUnit_Area", "ProjectUnit_Area")
            tableMapping.ColumnMappings.Add("ProjectUnit_AreaUnits", "ProjectUnit_AreaUnits")
            tableMapping.ColumnMappings.Add("ProjectUnit_DateIn", "ProjectUnit_DateIn")
            tableMapping.ColumnMappings.Add("ProjectUnit_DateOut", "ProjectUnit_DateOut")
            tableMapping.ColumnMappings.Add("ProjectUnit_Grid", "ProjectUnit_Grid")
            tableMapping.ColumnMappings.Add("ProjectUnit_Objective", "ProjectUnit_Objective")
            tableMapping.ColumnMappings.Add("ProjectUnit_Description", "ProjectUnit_Description")
            tableMapping.ColumnMappings.Add("ProjectUnit_CreateCode", "ProjectUnit_CreateCode")
            tableMapping.ColumnMappings.Add("ProjectUnit_Comment", "ProjectUnit_Comment")
            tableMapping.ColumnMappings.Add("ProjectUnit_UV1", "ProjectUnit_UV1")
            tableMapping.ColumnMappings.Add("ProjectUnit_UV2", "ProjectUnit_UV2")
            tableMapping.ColumnMappings.Add("ProjectUnit_UV3", "ProjectUnit_UV3")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ProjectUnit] WHERE (([ProjectUnit_GUID] = @Original_ProjectUni" & _
                "t_GUID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_ProjectUnit_GUID"
            param.DbType = Global.System.Data.DbType.[Guid]
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ProjectUnit] ([ProjectUnit_GUID], [ProjectUnit_RegistrationUni" & _
                "tGUID], [ProjectUnit_Name], [ProjectUnit_Agency], [ProjectUnit_Area], [ProjectUn" & _
                "it_AreaUnits], [ProjectUnit_DateIn], [ProjectUnit_DateOut], [ProjectUnit_Grid], " & _
                "[ProjectUnit_Objective], [ProjectUnit_Description], [ProjectUnit_CreateCode], [P" & _
                "rojectUnit_Comment], [ProjectUnit_UV1], [ProjectUnit_UV2], [ProjectUnit_UV3]) VA" & _
                "LUES (@ProjectUnit_GUID, @ProjectUnit_RegistrationUnitGUID, @ProjectUnit_Name, @" & _
                "ProjectUnit_Agency, @ProjectUnit_Area, @ProjectUnit_AreaUnits, @ProjectUnit_Date" & _
                "In, @ProjectUnit_DateOut, @ProjectUnit_Grid, @ProjectUnit_Objective, @ProjectUni" & _
                "t_Description, @ProjectUnit_CreateCode, @ProjectUnit_Comment, @ProjectUnit_UV1, " & _
                "@ProjectUnit_UV2, @ProjectUnit_UV3)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_GUID"
            param.DbType = Global.System.Data.DbType.[Guid]
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_GUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_RegistrationUnitGUID"
            param.DbType = Global.System.Data.DbType.[Guid]
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_RegistrationUnitGUID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Name"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Agency"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Agency"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Area"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Area"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_AreaUnits"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_AreaUnits"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_DateIn"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_DateIn"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_DateOut"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_DateOut"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Grid"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Grid"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Objective"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Objective"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Description"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Description"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_CreateCode"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_CreateCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Comment"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Comment"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_UV1"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_UV1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_UV2"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_UV2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_UV3"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_UV3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ProjectUnit] SET [ProjectUnit_GUID] = @ProjectUnit_GUID, [ProjectUni" & _
                "t_RegistrationUnitGUID] = @ProjectUnit_RegistrationUnitGUID, [ProjectUnit_Name] " & _
                "= @ProjectUnit_Name, [ProjectUnit_Agency] = @ProjectUnit_Agency, [ProjectUnit_Ar" & _
                "ea] = @ProjectUnit_Area, [ProjectUnit_AreaUnits] = @ProjectUnit_AreaUnits, [Proj" & _
                "ectUnit_DateIn] = @ProjectUnit_DateIn, [ProjectUnit_DateOut] = @ProjectUnit_Date" & _
                "Out, [ProjectUnit_Grid] = @ProjectUnit_Grid, [ProjectUnit_Objective] = @ProjectUn" & _
                "it_Objective, [ProjectUnit_Description] = @ProjectUnit_Description, [ProjectUnit" & _
                "_CreateCode] = @ProjectUnit_CreateCode, [ProjectUnit_Comment] = @ProjectUnit_Comm" & _
                "ent, [ProjectUnit_UV1] = @ProjectUnit_UV1, [ProjectUnit_UV2] = @ProjectUnit_UV2," & _
                " [ProjectUnit_UV3] = @ProjectUnit_UV3 WHERE (([ProjectUnit_GUID] = @Original_Proj" & _
                "ectUnit_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_GUID"
            param.DbType = Global.System.Data.DbType.[Guid]
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_RegistrationUnitGUID"
            param.DbType = Global.System.Data.DbType.[Guid]
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_RegistrationUnitGUID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Name"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Agency"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Agency"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Area"
            param.DbType = Global.System.Data.DbType.Double
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Area"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_AreaUnits"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_AreaUnits"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_DateIn"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_DateIn"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_DateOut"
            param.DbType = Global.System.Data.DbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_DateOut"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Grid"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Grid"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Objective"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Objective"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Description"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Description"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_CreateCode"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_CreateCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_Comment"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_Comment"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_UV1"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_UV1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_UV2"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_UV2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@ProjectUnit_UV3"
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_UV3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SqlServerCe.SqlCeParameter
            param.ParameterName = "@Original_ProjectUnit_GUID"
            param.DbType = Global.System.Data.DbType.[Guid]
            param.IsNullable = True
            param.SourceColumn = "ProjectUnit_GUID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection
            Me._connection.ConnectionString = "Data Source=\My Documents\PELTALIN\PELTALIN_Empty.sdf"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ProjectUnit_GUID, ProjectUnit_RegistrationUnitGUID, ProjectUnit_Name, Pro" & _
                "jectUnit_Agency, ProjectUnit_Area, ProjectUnit_AreaUnits, ProjectUnit_DateIn, Pr" & _
                "ojectUnit_DateOut, ProjectUnit_Grid, ProjectUnit_Objective, ProjectUnit_Descripti" & _
                "on, ProjectUnit_CreateCode, ProjectUnit_Comment, ProjectUnit_UV1, ProjectUnit_UV" & _
                "2, ProjectUnit_UV3 FROM ProjectUnit"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.ProjectUnitDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.ProjectUnitDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.ProjectUnitDataTable = New PELTALINDataSet.ProjectUnitDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.ProjectUnitDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "ProjectUnit")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal Original_ProjectUnit_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ProjectUnit_GUID, System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal ProjectUnit_GUID As System.Guid, ByVal ProjectUnit_RegistrationUnitGUID As System.Guid, ByVal ProjectUnit_Name As String, ByVal ProjectUnit_Agency As String, ByVal ProjectUnit_Area As Global.System.Nullable(Of Double), ByVal ProjectUnit_AreaUnits As String, ByVal ProjectUnit_DateIn As Global.System.Nullable(Of Date), ByVal ProjectUnit_DateOut As Global.System.Nullable(Of Date), ByVal ProjectUnit_Grid As String, ByVal ProjectUnit_Objective As String, ByVal ProjectUnit_Description As String, ByVal ProjectUnit_CreateCode As String, ByVal ProjectUnit_Comment As String, ByVal ProjectUnit_UV1 As String, ByVal ProjectUnit_UV2 As String, ByVal ProjectUnit_UV3 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ProjectUnit_GUID, System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ProjectUnit_RegistrationUnitGUID, System.Guid)
            If (ProjectUnit_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProjectUnit_Name")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ProjectUnit_Name, String)
            End If
            If (ProjectUnit_Agency Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ProjectUnit_Agency, String)
            End If
            If (ProjectUnit_Area.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ProjectUnit_Area.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ProjectUnit_AreaUnits Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ProjectUnit_AreaUnits, String)
            End If
            If (ProjectUnit_DateIn.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ProjectUnit_DateIn.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ProjectUnit_DateOut.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ProjectUnit_DateOut.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ProjectUnit_Grid Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ProjectUnit_Grid, String)
            End If
            If (ProjectUnit_Objective Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ProjectUnit_Objective, String)
            End If
            If (ProjectUnit_Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ProjectUnit_Description, String)
            End If
            If (ProjectUnit_CreateCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ProjectUnit_CreateCode, String)
            End If
            If (ProjectUnit_Comment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ProjectUnit_Comment, String)
            End If
            If (ProjectUnit_UV1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ProjectUnit_UV1, String)
            End If
            If (ProjectUnit_UV2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ProjectUnit_UV2, String)
            End If
            If (ProjectUnit_UV3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ProjectUnit_UV3, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal ProjectUnit_GUID As System.Guid, ByVal ProjectUnit_RegistrationUnitGUID As System.Guid, ByVal ProjectUnit_Name As String, ByVal ProjectUnit_Agency As String, ByVal ProjectUnit_Area As Global.System.Nullable(Of Double), ByVal ProjectUnit_AreaUnits As String, ByVal ProjectUnit_DateIn As Global.System.Nullable(Of Date), ByVal ProjectUnit_DateOut As Global.System.Nullable(Of Date), ByVal ProjectUnit_Grid As String, ByVal ProjectUnit_Objective As String, ByVal ProjectUnit_Description As String, ByVal ProjectUnit_CreateCode As String, ByVal ProjectUnit_Comment As String, ByVal ProjectUnit_UV1 As String, ByVal ProjectUnit_UV2 As String, ByVal ProjectUnit_UV3 As String, ByVal Original_ProjectUnit_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ProjectUnit_GUID, System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ProjectUnit_RegistrationUnitGUID, System.Guid)
            If (ProjectUnit_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProjectUnit_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ProjectUnit_Name, String)
            End If
            If (ProjectUnit_Agency Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ProjectUnit_Agency, String)
            End If
            If (ProjectUnit_Area.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ProjectUnit_Area.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ProjectUnit_AreaUnits Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ProjectUnit_AreaUnits, String)
            End If
            If (ProjectUnit_DateIn.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ProjectUnit_DateIn.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ProjectUnit_DateOut.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ProjectUnit_DateOut.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ProjectUnit_Grid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ProjectUnit_Grid, String)
            End If
            If (ProjectUnit_Objective Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ProjectUnit_Objective, String)
            End If
            If (ProjectUnit_Description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ProjectUnit_Description, String)
            End If
            If (ProjectUnit_CreateCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ProjectUnit_CreateCode, String)
            End If
            If (ProjectUnit_Comment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ProjectUnit_Comment, String)
            End If
            If (ProjectUnit_UV1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ProjectUnit_UV1, String)
            End If
            If (ProjectUnit_UV2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ProjectUnit_UV2, String)
            End If
            If (ProjectUnit_UV3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ProjectUnit_UV3, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ProjectUnit_GUID, System.Guid)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
    End Class

End Namespace
