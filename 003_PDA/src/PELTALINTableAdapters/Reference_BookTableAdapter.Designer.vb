Namespace PELTALINTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class Reference_BookTableAdapter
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
            tableMapping.DataSetTable = "Reference_Book"
            tableMapping.ColumnMappings.Add("Book_GUID", "Book_GUID")
            tableMapping.ColumnMappings.Add("Book_ShortName", "Book_ShortName")
            tableMapping.ColumnMappings.Add("Book_Authors", "Book_Authors")
            tableMapping.ColumnMappings.Add("Book_Title", "Book_Title")
            tableMapping.ColumnMappings.Add("Book_Edition", "Book_Edition")
            tableMapping.ColumnMappings.Add("Book_PublisherLocation", "Book_PublisherLocation")
            tableMapping.ColumnMappings.Add("Book_PublisherName", "Book_PublisherName")
            tableMapping.ColumnMappings.Add("Book_PublicationYear", "Book_PublicationYear")
            tableMapping.ColumnMappings.Add("Book_Notes", "Book_Notes")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Reference_Book] WHERE (([Book_GUID] = @Original_Book_GUID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim Book_GUIDParam As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_GUIDParam.ParameterName = "@Original_Book_GUID"
            Book_GUIDParam.DbType = Global.System.Data.DbType.Guid
            Book_GUIDParam.IsNullable = true
            Book_GUIDParam.SourceColumn = "Book_GUID"
            Book_GUIDParam.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(Book_GUIDParam)
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Reference_Book] ([Book_GUID], [Book_ShortName], [Book_Authors], "& _ 
                "[Book_Title], [Book_Edition], [Book_PublisherLocation], [Book_PublisherName], [Book_Pub"& _ 
                "licationYear], [Book_Notes]) VALUES (@Book_GUID, @Book_ShortName, @Book_Authors, @B"& _ 
                "ook_Title, @Book_Edition, @Book_PublisherLocation, @Book_PublisherName, @Book_Public"& _ 
                "ationYear, @Book_Notes)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Dim Book_GUIDParam1 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_GUIDParam1.ParameterName = "@Book_GUID"
            Book_GUIDParam1.DbType = Global.System.Data.DbType.Guid
            Book_GUIDParam1.IsNullable = true
            Book_GUIDParam1.SourceColumn = "Book_GUID"
            Me._adapter.InsertCommand.Parameters.Add(Book_GUIDParam1)
            Dim Book_ShortNameParam As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_ShortNameParam.ParameterName = "@Book_ShortName"
            Book_ShortNameParam.IsNullable = true
            Book_ShortNameParam.SourceColumn = "Book_ShortName"
            Me._adapter.InsertCommand.Parameters.Add(Book_ShortNameParam)
            Dim Book_AuthorsParam As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_AuthorsParam.ParameterName = "@Book_Authors"
            Book_AuthorsParam.IsNullable = true
            Book_AuthorsParam.SourceColumn = "Book_Authors"
            Me._adapter.InsertCommand.Parameters.Add(Book_AuthorsParam)
            Dim Book_TitleParam As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_TitleParam.ParameterName = "@Book_Title"
            Book_TitleParam.IsNullable = true
            Book_TitleParam.SourceColumn = "Book_Title"
            Me._adapter.InsertCommand.Parameters.Add(Book_TitleParam)
            Dim Book_EditionParam As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_EditionParam.ParameterName = "@Book_Edition"
            Book_EditionParam.IsNullable = true
            Book_EditionParam.SourceColumn = "Book_Edition"
            Me._adapter.InsertCommand.Parameters.Add(Book_EditionParam)
            Dim Book_PublisherLocationParam As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_PublisherLocationParam.ParameterName = "@Book_PublisherLocation"
            Book_PublisherLocationParam.IsNullable = true
            Book_PublisherLocationParam.SourceColumn = "Book_PublisherLocation"
            Me._adapter.InsertCommand.Parameters.Add(Book_PublisherLocationParam)
            Dim Book_PublisherNameParam As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_PublisherNameParam.ParameterName = "@Book_PublisherName"
            Book_PublisherNameParam.IsNullable = true
            Book_PublisherNameParam.SourceColumn = "Book_PublisherName"
            Me._adapter.InsertCommand.Parameters.Add(Book_PublisherNameParam)
            Dim Book_PublicationYearParam As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_PublicationYearParam.ParameterName = "@Book_PublicationYear"
            Book_PublicationYearParam.DbType = Global.System.Data.DbType.Int32
            Book_PublicationYearParam.IsNullable = true
            Book_PublicationYearParam.SourceColumn = "Book_PublicationYear"
            Me._adapter.InsertCommand.Parameters.Add(Book_PublicationYearParam)
            Dim Book_NotesParam As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_NotesParam.ParameterName = "@Book_Notes"
            Book_NotesParam.IsNullable = true
            Book_NotesParam.SourceColumn = "Book_Notes"
            Me._adapter.InsertCommand.Parameters.Add(Book_NotesParam)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Reference_Book] SET [Book_GUID] = @Book_GUID, [Book_ShortName] = @B"& _ 
                "ook_ShortName, [Book_Authors] = @Book_Authors, [Book_Title] = @Book_Title, [Book_"& _ 
                "Edition] = @Book_Edition, [Book_PublisherLocation] = @Book_PublisherLocation, [Bo"& _ 
                "ok_PublisherName] = @Book_PublisherName, [Book_PublicationYear] = @Book_Publicatio"& _ 
                "nYear, [Book_Notes] = @Book_Notes WHERE (([Book_GUID] = @Original_Book_GUID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Dim Book_GUIDParam2 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_GUIDParam2.ParameterName = "@Book_GUID"
            Book_GUIDParam2.DbType = Global.System.Data.DbType.Guid
            Book_GUIDParam2.IsNullable = true
            Book_GUIDParam2.SourceColumn = "Book_GUID"
            Me._adapter.UpdateCommand.Parameters.Add(Book_GUIDParam2)
            Dim Book_ShortNameParam1 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_ShortNameParam1.ParameterName = "@Book_ShortName"
            Book_ShortNameParam1.IsNullable = true
            Book_ShortNameParam1.SourceColumn = "Book_ShortName"
            Me._adapter.UpdateCommand.Parameters.Add(Book_ShortNameParam1)
            Dim Book_AuthorsParam1 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_AuthorsParam1.ParameterName = "@Book_Authors"
            Book_AuthorsParam1.IsNullable = true
            Book_AuthorsParam1.SourceColumn = "Book_Authors"
            Me._adapter.UpdateCommand.Parameters.Add(Book_AuthorsParam1)
            Dim Book_TitleParam1 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_TitleParam1.ParameterName = "@Book_Title"
            Book_TitleParam1.IsNullable = true
            Book_TitleParam1.SourceColumn = "Book_Title"
            Me._adapter.UpdateCommand.Parameters.Add(Book_TitleParam1)
            Dim Book_EditionParam1 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_EditionParam1.ParameterName = "@Book_Edition"
            Book_EditionParam1.IsNullable = true
            Book_EditionParam1.SourceColumn = "Book_Edition"
            Me._adapter.UpdateCommand.Parameters.Add(Book_EditionParam1)
            Dim Book_PublisherLocationParam1 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_PublisherLocationParam1.ParameterName = "@Book_PublisherLocation"
            Book_PublisherLocationParam1.IsNullable = true
            Book_PublisherLocationParam1.SourceColumn = "Book_PublisherLocation"
            Me._adapter.UpdateCommand.Parameters.Add(Book_PublisherLocationParam1)
            Dim Book_PublisherNameParam1 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_PublisherNameParam1.ParameterName = "@Book_PublisherName"
            Book_PublisherNameParam1.IsNullable = true
            Book_PublisherNameParam1.SourceColumn = "Book_PublisherName"
            Me._adapter.UpdateCommand.Parameters.Add(Book_PublisherNameParam1)
            Dim Book_PublicationYearParam1 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_PublicationYearParam1.ParameterName = "@Book_PublicationYear"
            Book_PublicationYearParam1.DbType = Global.System.Data.DbType.Int32
            Book_PublicationYearParam1.IsNullable = true
            Book_PublicationYearParam1.SourceColumn = "Book_PublicationYear"
            Me._adapter.UpdateCommand.Parameters.Add(Book_PublicationYearParam1)
            Dim Book_NotesParam1 As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Book_NotesParam1.ParameterName = "@Book_Notes"
            Book_NotesParam1.IsNullable = true
            Book_NotesParam1.SourceColumn = "Book_Notes"
            Me._adapter.UpdateCommand.Parameters.Add(Book_NotesParam1)
            Dim Original_Book_GUIDParam As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            Original_Book_GUIDParam.ParameterName = "@Original_Book_GUID"
            Original_Book_GUIDParam.DbType = Global.System.Data.DbType.Guid
            Original_Book_GUIDParam.IsNullable = true
            Original_Book_GUIDParam.SourceColumn = "Book_GUID"
            Original_Book_GUIDParam.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(Original_Book_GUIDParam)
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
            Me._commandCollection(0).CommandText = "SELECT Book_GUID, Book_ShortName, Book_Authors, Book_Title, Book_Edition, Book_Pu"& _ 
                "blisherLocation, Book_PublisherName, Book_PublicationYear, Book_Notes FROM Refere"& _ 
                "nce_Book"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PELTALINDataSet.Reference_BookDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PELTALINDataSet.Reference_BookDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PELTALINDataSet.Reference_BookDataTable = New PELTALINDataSet.Reference_BookDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PELTALINDataSet.Reference_BookDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PELTALINDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Reference_Book")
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
        Public Overloads Overridable Function Delete(ByVal Original_Book_GUID As System.Guid) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Book_GUID,System.Guid)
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
        Public Overloads Overridable Function Insert(ByVal Book_GUID As System.Guid, ByVal Book_ShortName As String, ByVal Book_Authors As String, ByVal Book_Title As String, ByVal Book_Edition As String, ByVal Book_PublisherLocation As String, ByVal Book_PublisherName As String, ByVal Book_PublicationYear As Global.System.Nullable(Of Integer), ByVal Book_Notes As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Book_GUID,System.Guid)
            If (Book_ShortName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Book_ShortName,String)
            End If
            If (Book_Authors Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Book_Authors,String)
            End If
            If (Book_Title Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Book_Title,String)
            End If
            If (Book_Edition Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Book_Edition,String)
            End If
            If (Book_PublisherLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Book_PublisherLocation,String)
            End If
            If (Book_PublisherName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Book_PublisherName,String)
            End If
            If (Book_PublicationYear.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Book_PublicationYear.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Book_Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Book_Notes,String)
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
        Public Overloads Overridable Function Update(ByVal Book_GUID As System.Guid, ByVal Book_ShortName As String, ByVal Book_Authors As String, ByVal Book_Title As String, ByVal Book_Edition As String, ByVal Book_PublisherLocation As String, ByVal Book_PublisherName As String, ByVal Book_PublicationYear As Global.System.Nullable(Of Integer), ByVal Book_Notes As String, ByVal Original_Book_GUID As System.Guid) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Book_GUID,System.Guid)
            If (Book_ShortName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Book_ShortName,String)
            End If
            If (Book_Authors Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Book_Authors,String)
            End If
            If (Book_Title Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Book_Title,String)
            End If
            If (Book_Edition Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Book_Edition,String)
            End If
            If (Book_PublisherLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Book_PublisherLocation,String)
            End If
            If (Book_PublisherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Book_PublisherName,String)
            End If
            If (Book_PublicationYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Book_PublicationYear.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Book_Notes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Book_Notes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_Book_GUID,System.Guid)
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
