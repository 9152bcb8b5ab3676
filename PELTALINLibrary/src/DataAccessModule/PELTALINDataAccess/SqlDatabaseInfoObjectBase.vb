Imports System.ComponentModel
Imports System.Data.SqlClient
Imports PELTALIN.DataAccessModule.PELTALINDataAccess.SQLServerTools

Namespace DataAccessModule.PELTALINDataAccess

    ''' <summary>
    ''' What a SQL Server database's info object reads from the server: the Schema_Version row and
    ''' the auditing flag (one row in dbo.AuditingSetting).
    ''' </summary>
    Public MustInherit Class SqlDatabaseInfoObjectBase
        Implements IDatabaseInfoObject

        ''' <summary>
        ''' Set only by the constructor. Each connection string is built from this object on every
        ''' call, so a later change to the server object's UserID or Password applies to the next
        ''' connection this database opens.
        ''' </summary>
        Private _Server As SqlServerInfoObject
        Private _DatabaseName As String
        Private _SchemaModuleName As String
        Private _SchemaVersion As String

        ''' <summary>
        ''' The fields must be assigned before ReadSchemaVersion runs, because it connects through
        ''' ConnectionString, which needs _Server and _DatabaseName. The constructor opens a
        ''' connection right away, so an unreachable database or a refused login throws here rather
        ''' than on first use.
        ''' </summary>
        Protected Sub New(ByVal server As SqlServerInfoObject, ByVal databaseName As String)
            _Server = server
            _DatabaseName = databaseName
            ReadSchemaVersion()
        End Sub

        ''' <summary>
        ''' The server the database lives on.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property Server() As SqlServerInfoObject
            Get
                Return _Server
            End Get
        End Property

        Public ReadOnly Property DatabaseName() As String Implements IDatabaseInfoObject.DatabaseName
            Get
                Return _DatabaseName
            End Get
        End Property

        Public ReadOnly Property ServerName() As String Implements IDatabaseInfoObject.ServerName
            Get
                Return _Server.ServerName
            End Get
        End Property

        Public ReadOnly Property SchemaModuleName() As String Implements IDatabaseInfoObject.SchemaModuleName
            Get
                Return _SchemaModuleName
            End Get
        End Property

        Public ReadOnly Property SchemaVersion() As String Implements IDatabaseInfoObject.SchemaVersion
            Get
                Return _SchemaVersion
            End Get
        End Property

        <Browsable(False)> _
        Public ReadOnly Property ConnectionString() As String Implements IDatabaseInfoObject.ConnectionString
            Get
                ' Built again on each call, not cached. The database name becomes the Initial
                ' Catalog of the server's SQL-login connection.
                Return _Server.ConnectionStringForDatabase(_DatabaseName)
            End Get
        End Property

        Public Property AuditingEnabled() As Nullable(Of Boolean) Implements IDatabaseInfoObject.AuditingEnabled
            Get
                ' Each get opens its own connection and queries again, so the value is never
                ' cached and always reflects the database at that moment.
                Using conn As New SqlConnection(ConnectionString)
                    conn.Open()
                    ' When the table is missing, the IF produces no result set and ExecuteScalar
                    ' returns Nothing. An empty table also returns Nothing. When there are several
                    ' rows, ExecuteScalar uses the first column of the first row.
                    Using cmd As New SqlCommand("IF OBJECT_ID('dbo.AuditingSetting') IS NOT NULL SELECT Auditing_Enabled FROM dbo.AuditingSetting", conn)
                        Dim result As Object = cmd.ExecuteScalar()
                        ' The three cases (no table, no row, NULL value) all come back as Nothing.
                        If result Is Nothing OrElse IsDBNull(result) Then Return Nothing
                        Return CBool(result)
                    End Using
                End Using
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                Using conn As New SqlConnection(ConnectionString)
                    conn.Open()
                    ' The setter runs three statements on one command: it creates the table if
                    ' needed, empties it, and inserts one row. This keeps exactly one row, which
                    ' is what the getter's single-value read expects. The statements run without a
                    ' transaction.
                    Using cmd As New SqlCommand("IF OBJECT_ID('dbo.AuditingSetting') IS NULL CREATE TABLE dbo.AuditingSetting (Auditing_Enabled bit NULL)", conn)
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "DELETE FROM dbo.AuditingSetting"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "INSERT INTO dbo.AuditingSetting (Auditing_Enabled) VALUES (@Auditing_Enabled)"
                        ' CObj gives If a common Object type for a Boolean and DBNull. Setting
                        ' Nothing stores a NULL row, which the getter reports as Nothing, just
                        ' like a table that was never written.
                        cmd.Parameters.Add("@Auditing_Enabled", SqlDbType.Bit).Value = If(value.HasValue, CObj(value.Value), DBNull.Value)
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            End Set
        End Property

        ''' <summary>
        ''' Reads the module name and version from the database's Schema_Version row (not the
        ''' MT marker row); a database without that table keeps both empty.
        ''' </summary>
        Private Sub ReadSchemaVersion()
            ' Resetting to "" first means a missing table, a missing row or a NULL column all
            ' yield "" rather than Nothing. SqlDatabaseInfoObject.DatabaseType then maps "" to
            ' Unknown.
            _SchemaModuleName = ""
            _SchemaVersion = ""
            Using conn As New SqlConnection(ConnectionString)
                conn.Open()
                ' The marker row is excluded so that an MT database reports its real module. Only
                ' the first remaining row is read, and there is no ORDER BY, so with several such
                ' rows the one used is not fixed.
                Using cmd As New SqlCommand("IF OBJECT_ID('dbo.Schema_Version') IS NOT NULL SELECT Schema_Name, Schema_Version FROM dbo.Schema_Version WHERE Schema_Name <> @MTSchemaName", conn)
                    cmd.Parameters.Add("@MTSchemaName", SqlDbType.NVarChar, 255).Value = DatabaseTools.MTSchemaName
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        If reader.Read() Then
                            If Not reader.IsDBNull(0) Then _SchemaModuleName = reader.GetString(0)
                            If Not reader.IsDBNull(1) Then _SchemaVersion = reader.GetString(1)
                        End If
                    End Using
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' Gives only the database name. The server is not included.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return _DatabaseName
        End Function

    End Class

    ''' <summary>
    ''' A Protocol Manager or PELTALIN ("Data Capture") database.
    ''' </summary>
    Public Class SqlDatabaseInfoObject
        Inherits SqlDatabaseInfoObjectBase

        Public Sub New(ByVal server As SqlServerInfoObject, ByVal databaseName As String)
            MyBase.New(server, databaseName)
        End Sub

        Public ReadOnly Property DatabaseType() As DatabaseTools.DataBaseType
            Get
                ' A database without a readable Schema_Version row has SchemaModuleName "" and
                ' falls to Unknown.
                Select Case SchemaModuleName
                    Case DatabaseTools.ProtocolManagerModuleName
                        Return DatabaseTools.DataBaseType.ProtocolManagerDatabase
                    Case DatabaseTools.DataCaptureModuleName
                        Return DatabaseTools.DataBaseType.PELTALINDatabase
                    Case Else
                        Return DatabaseTools.DataBaseType.Unknown
                End Select
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A PELTALIN MT database: a "Data Capture" database whose Schema_Version row carries the MT
    ''' marker (DatabaseTools.MTSchemaName). It is a PELTALIN database to the tools.
    ''' </summary>
    Public Class SqlMTDatabaseInfoObject
        Inherits SqlDatabaseInfoObjectBase

        Public Sub New(ByVal server As SqlServerInfoObject, ByVal databaseName As String)
            MyBase.New(server, databaseName)
        End Sub

        Public ReadOnly Property DatabaseType() As DatabaseTools.DataBaseType
            Get
                ' Fixed regardless of SchemaModuleName, because the MT marker row has already
                ' classified the database.
                Return DatabaseTools.DataBaseType.PELTALINDatabase
            End Get
        End Property

    End Class

End Namespace
