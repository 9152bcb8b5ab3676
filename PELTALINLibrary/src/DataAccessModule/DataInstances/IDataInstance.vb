Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess

Namespace DataAccessModule.PELTALINDataAccess

    ''' <summary>
    ''' A PELTALIN (Data Capture) database: its protocol definitions and the data tables that are
    ''' built from them, one pair per method.
    ''' </summary>
    Public Interface IDataInstance

        ''' <summary>
        ''' The database this instance works on.
        ''' </summary>
        ReadOnly Property DatabaseInfo() As IDatabaseInfoObject

        ''' <summary>
        ''' The protocol tables of the database (programs, protocols, methods, attributes...).
        ''' </summary>
        ReadOnly Property ProtocolDataInstance() As PMDataInstance

        ''' <summary>
        ''' Creates the data tables of every method that lacks them; with AddMissingColumns also
        ''' adds the columns of attributes that were added to a method after its tables were made.
        ''' </summary>
        Sub InitializeDatabaseProtocolStructure(ByVal AddMissingColumns As Boolean)

        ''' <summary>
        ''' The whole database (every table, including the method data tables) in one export set.
        ''' </summary>
        Function GetExport(ByVal ConnectionString As String, ByVal Reserved1 As Object, ByVal Reserved2 As Object, ByVal Reserved3 As Object, ByVal Reserved4 As Object) As PELTALINExportImport

    End Interface

End Namespace
