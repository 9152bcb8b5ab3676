Namespace DataAccessModule.PELTALINDataAccess

    ''' <summary>
    ''' What a login may do with the suite's databases. The numbers are those of the administration
    ''' tool's own enum (DatabaseManager.UserAccessLevel), which converts to and from this one.
    ''' </summary>
    Public Enum UserAccessLevel
        Administrator = 0
        Manager = 1
        Reader = 3
        None = 4
    End Enum

End Namespace
