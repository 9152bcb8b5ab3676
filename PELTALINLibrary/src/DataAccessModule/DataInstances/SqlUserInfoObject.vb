Imports System.ComponentModel
Imports System.Data.SqlClient

Namespace DataAccessModule.PELTALINDataAccess.SQLServerTools

    ''' <summary>
    ''' One user of a database: its login, default schema and roles, read with sp_helpuser when the
    ''' object is made. The administration tool shows these properties in its grid.
    ''' </summary>
    Public Class SqlUserInfoObject

        Private _Name As String
        Private _DatabaseName As String
        Private _ServerName As String
        ''' <summary>
        ''' These start as empty strings, so the properties return "" rather than Nothing when
        ''' sp_helpuser returns no row or a NULL value.
        ''' </summary>
        Private _LoginName As String = ""
        Private _DefaultDatabase As String = ""
        Private _DefaultSchema As String = ""
        ''' <summary>
        ''' Holds each role name once, in the order the rows arrive; Roles joins them for display.
        ''' </summary>
        Private ReadOnly _Roles As New List(Of String)

        ''' <param name="name">The user's name in the database.</param>
        ''' <param name="csb">A connection to the database.</param>
        Public Sub New(ByVal name As String, ByVal csb As SqlConnectionStringBuilder)
            ' The database and server names come from the builder's InitialCatalog and DataSource,
            ' not from the server.
            _Name = name
            _DatabaseName = csb.InitialCatalog
            _ServerName = csb.DataSource
            Using conn As New SqlConnection(csb.ConnectionString)
                conn.Open()
                ' The user name is passed as an nvarchar(128) parameter, not joined into the
                ' statement text. Nothing is caught, so a connection or server error escapes from
                ' the constructor.
                Using cmd As New SqlCommand("EXEC sp_helpuser @name_in_db = @UserName", conn)
                    cmd.Parameters.Add("@UserName", SqlDbType.NVarChar, 128).Value = name
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        ' sp_helpuser gives one row per role membership, so the login, default
                        ' database and schema repeat on each row and the last non-null value is
                        ' kept. For example, a user in db_datareader and db_datawriter gives two
                        ' rows, and Roles becomes "db_datareader, db_datawriter".
                        While reader.Read()
                            If Not IsDBNull(reader("LoginName")) Then _LoginName = reader("LoginName").ToString()
                            If Not IsDBNull(reader("DefDBName")) Then _DefaultDatabase = reader("DefDBName").ToString()
                            If Not IsDBNull(reader("DefSchemaName")) Then _DefaultSchema = reader("DefSchemaName").ToString()
                            If Not IsDBNull(reader("RoleName")) AndAlso Not _Roles.Contains(reader("RoleName").ToString()) Then
                                _Roles.Add(reader("RoleName").ToString())
                            End If
                        End While
                    End Using
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' Category and Description group and label the property when it is shown in a
        ''' PropertyGrid.
        ''' </summary>
        <Category("User"), Description("The user's name in the database.")> _
        Public ReadOnly Property Name() As String
            Get
                Return _Name
            End Get
        End Property

        <Category("User"), Description("The server login the user belongs to.")> _
        Public ReadOnly Property LoginName() As String
            Get
                Return _LoginName
            End Get
        End Property

        <Category("User"), Description("The database roles the user is a member of.")> _
        Public ReadOnly Property Roles() As String
            Get
                ' This is empty when no row had a RoleName.
                Return String.Join(", ", _Roles.ToArray())
            End Get
        End Property

        <Category("User"), Description("The login's default database.")> _
        Public ReadOnly Property DefaultDatabase() As String
            Get
                Return _DefaultDatabase
            End Get
        End Property

        <Category("User"), Description("The user's default schema.")> _
        Public ReadOnly Property DefaultSchema() As String
            Get
                Return _DefaultSchema
            End Get
        End Property

        <Category("Location")> _
        Public ReadOnly Property DatabaseName() As String
            Get
                Return _DatabaseName
            End Get
        End Property

        <Category("Location")> _
        Public ReadOnly Property ServerName() As String
            Get
                Return _ServerName
            End Get
        End Property

        ''' <summary>
        ''' Lists and combo boxes display the user's name.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return _Name
        End Function

    End Class

End Namespace
