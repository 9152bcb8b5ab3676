Namespace DataAccessModule.PELTALINDataAccess

    ''' <summary>
    ''' One database of a server as the administration tool and the protocol manager see it: where
    ''' it is, how to connect, and which schema (module name and version) its Schema_Version row names.
    ''' </summary>
    Public Interface IDatabaseInfoObject

        ReadOnly Property DatabaseName() As String
        ReadOnly Property ServerName() As String
        ReadOnly Property SchemaModuleName() As String
        ReadOnly Property SchemaVersion() As String
        ReadOnly Property ConnectionString() As String

        ''' <summary>
        ''' Nothing while auditing was never switched on or off for the database. Setting it stores
        ''' the flag in the database.
        ''' </summary>
        Property AuditingEnabled() As Nullable(Of Boolean)

    End Interface

End Namespace
