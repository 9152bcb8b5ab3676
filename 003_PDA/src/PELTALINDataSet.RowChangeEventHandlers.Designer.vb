Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub MetaDataRowChangeEventHandler(ByVal sender As Object, ByVal e As MetaDataRowChangeEvent)
    
    Public Delegate Sub MethodAttributeCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As MethodAttributeCodeRowChangeEvent)
    
    Public Delegate Sub MethodAttributeRowChangeEventHandler(ByVal sender As Object, ByVal e As MethodAttributeRowChangeEvent)
    
    Public Delegate Sub MethodRowChangeEventHandler(ByVal sender As Object, ByVal e As MethodRowChangeEvent)
    
    Public Delegate Sub MethodVersionRowChangeEventHandler(ByVal sender As Object, ByVal e As MethodVersionRowChangeEvent)
    
    Public Delegate Sub MonitoringStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As MonitoringStatusRowChangeEvent)
    
    Public Delegate Sub OrganizationGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As OrganizationGroupRowChangeEvent)
    
    Public Delegate Sub OrganizationRowChangeEventHandler(ByVal sender As Object, ByVal e As OrganizationRowChangeEvent)
    
    Public Delegate Sub ProgramRowChangeEventHandler(ByVal sender As Object, ByVal e As ProgramRowChangeEvent)
    
    Public Delegate Sub ProjectRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectRowChangeEvent)
    
    Public Delegate Sub ProjectUnitRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectUnitRowChangeEvent)
    
    Public Delegate Sub ProtocolRowChangeEventHandler(ByVal sender As Object, ByVal e As ProtocolRowChangeEvent)
    
    Public Delegate Sub ProtocolVersionRowChangeEventHandler(ByVal sender As Object, ByVal e As ProtocolVersionRowChangeEvent)
    
    Public Delegate Sub Reference_BookRowChangeEventHandler(ByVal sender As Object, ByVal e As Reference_BookRowChangeEvent)
    
    Public Delegate Sub Reference_JournalRowChangeEventHandler(ByVal sender As Object, ByVal e As Reference_JournalRowChangeEvent)
    
    Public Delegate Sub Reference_WebSiteRowChangeEventHandler(ByVal sender As Object, ByVal e As Reference_WebSiteRowChangeEvent)
    
    Public Delegate Sub RegistrationUnitRowChangeEventHandler(ByVal sender As Object, ByVal e As RegistrationUnitRowChangeEvent)
    
    Public Delegate Sub SampleAttributeCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As SampleAttributeCodeRowChangeEvent)
    
    Public Delegate Sub SampleAttributeRowChangeEventHandler(ByVal sender As Object, ByVal e As SampleAttributeRowChangeEvent)
    
    Public Delegate Sub SampleEventRowChangeEventHandler(ByVal sender As Object, ByVal e As SampleEventRowChangeEvent)
    
    Public Delegate Sub Schema_VersionRowChangeEventHandler(ByVal sender As Object, ByVal e As Schema_VersionRowChangeEvent)
    
    Public Delegate Sub SpeciesPickListRowChangeEventHandler(ByVal sender As Object, ByVal e As SpeciesPickListRowChangeEvent)
    
End Class
