Imports System.ComponentModel
Imports System.Data.SqlClient

Namespace DataAccessModule.PELTALINDataAccess.SQLServerTools

    ''' <summary>
    ''' A SQL Server instance and the SQL login used on it. The server's version and names are read
    ''' when the object is made, so a login the server refuses fails here (SqlException).
    ''' </summary>
    Public Class SqlServerInfoObject

        Private _ServerName As String
        Private _UserID As String
        Private _Password As String
        Private _ServerVersion As String
        Private _ServiceName As String
        Private _MachineName As String

        ''' <param name="serverName">As typed by the user: host, host\instance or host,port.</param>
        Public Sub New(ByVal serverName As String, ByVal userID As String, ByVal password As String)
            _ServerName = serverName
            _UserID = userID
            _Password = password
            Using conn As New SqlConnection(ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("SELECT CONVERT(nvarchar(128), SERVERPROPERTY('ProductVersion')), @@SERVICENAME, @@SERVERNAME", conn)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        If reader.Read() Then
                            If Not reader.IsDBNull(0) Then _ServerVersion = reader.GetString(0)
                            If Not reader.IsDBNull(1) Then _ServiceName = reader.GetString(1)
                            If Not reader.IsDBNull(2) Then _MachineName = reader.GetString(2)
                        End If
                    End Using
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' The server as the login dialog named it (the connection's Data Source).
        ''' </summary>
        Public ReadOnly Property ServerName() As String
            Get
                Return _ServerName
            End Get
        End Property

        ''' <summary>
        ''' The server's own name (@@SERVERNAME).
        ''' </summary>
        Public ReadOnly Property MachineName() As String
            Get
                Return _MachineName
            End Get
        End Property

        ''' <summary>
        ''' The instance's service name (@@SERVICENAME).
        ''' </summary>
        Public ReadOnly Property ServiceName() As String
            Get
                Return _ServiceName
            End Get
        End Property

        ''' <summary>
        ''' SERVERPROPERTY('ProductVersion').
        ''' </summary>
        Public ReadOnly Property ServerVersion() As String
            Get
                Return _ServerVersion
            End Get
        End Property

        Public Property UserID() As String
            Get
                Return _UserID
            End Get
            Set(ByVal value As String)
                _UserID = value
            End Set
        End Property

        <Browsable(False)> _
        Public Property Password() As String
            Get
                Return _Password
            End Get
            Set(ByVal value As String)
                _Password = value
            End Set
        End Property

        ''' <summary>
        ''' A connection to the server's master database.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property ConnectionString() As String
            Get
                Return ConnectionStringForDatabase("master")
            End Get
        End Property

        ''' <summary>
        ''' A connection to one database of this server with this login (SQL authentication).
        ''' </summary>
        Public Function ConnectionStringForDatabase(ByVal databaseName As String) As String
            Dim csb As New SqlConnectionStringBuilder()
            csb.DataSource = _ServerName
            csb.InitialCatalog = databaseName
            csb.IntegratedSecurity = False
            csb.UserID = _UserID
            csb.Password = _Password
            csb.Pooling = False
            Return csb.ConnectionString
        End Function

        ''' <summary>
        ''' The databases of the server that carry a Schema_Version table and that the login may
        ''' open: an MT database (marker row DatabaseTools.MTSchemaName) as SqlMTDatabaseInfoObject,
        ''' any other as SqlDatabaseInfoObject. A Reader or None level gets no databases.
        ''' </summary>
        Public Function GetDatabasesForAdministration(ByVal userName As String, ByVal level As UserAccessLevel) As List(Of IDatabaseInfoObject)
            Dim result As New List(Of IDatabaseInfoObject)
            If level > UserAccessLevel.Manager Then Return result
            For Each databaseName As String In GetDatabaseNames()
                Select Case DatabaseTools.GetSchemaKind(Me, databaseName)
                    Case DatabaseTools.SchemaKind.MT
                        result.Add(New SqlMTDatabaseInfoObject(Me, databaseName))
                    Case DatabaseTools.SchemaKind.Plain
                        result.Add(New SqlDatabaseInfoObject(Me, databaseName))
                End Select
            Next
            Return result
        End Function

        ''' <summary>
        ''' The user databases of the server that this login can open, by name.
        ''' </summary>
        Public Function GetDatabaseNames() As List(Of String)
            Dim names As New List(Of String)
            Using conn As New SqlConnection(ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("SELECT name FROM sys.databases WHERE database_id > 4 AND HAS_DBACCESS(name) = 1 ORDER BY name", conn)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            names.Add(reader.GetString(0))
                        End While
                    End Using
                End Using
            End Using
            Return names
        End Function

        Public Overrides Function ToString() As String
            Return _ServerName
        End Function

    End Class

End Namespace
