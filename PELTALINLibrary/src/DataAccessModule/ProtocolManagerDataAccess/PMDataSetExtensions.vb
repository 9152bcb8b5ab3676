Imports System.Runtime.CompilerServices
Imports PMDataSet = PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet

''' <summary>
''' Typed members the Protocol Manager calls on PMDataSet's tables that the shared typed dataset
''' (003's PELTALINDataSet) does not declare. The module is in the PELTALIN namespace, which
''' encloses all of the Protocol Manager's code, so the members are found without an Imports.
''' </summary>
Public Module PMDataSetExtensions

    ''' <summary>
    ''' The code table's *_ID column (PMDataSet adds it).
    ''' </summary>
    <Extension()> _
    Public Function MethodAttributeCode_MethodAttribute_IDColumn(ByVal table As PMDataSet.MethodAttributeCodeDataTable) As DataColumn
        Return table.Columns(PMDataSet.MethodAttributeCode_MethodAttribute_IDColumnName)
    End Function

    <Extension()> _
    Public Function SampleAttributeCode_SampleAttribute_IDColumn(ByVal table As PMDataSet.SampleAttributeCodeDataTable) As DataColumn
        Return table.Columns(PMDataSet.SampleAttributeCode_SampleAttribute_IDColumnName)
    End Function

    ''' <summary>
    ''' Links a method to a protocol. The third argument is passed as 0 by every caller; the link
    ''' table has only its two keys, so it is not stored.
    ''' </summary>
    <Extension()> _
    Public Function AddMM_Protocol_MethodRow(ByVal table As PMDataSet.MM_Protocol_MethodDataTable, ByVal parentProtocolRow As PMDataSet.ProtocolRow, _
                                             ByVal parentMethodRow As PMDataSet.MethodRow, ByVal unused As Integer) As PMDataSet.MM_Protocol_MethodRow
        Return table.AddMM_Protocol_MethodRow(parentProtocolRow, parentMethodRow)
    End Function

    ''' <summary>
    ''' Links a method to an organization. The third argument is passed as 0 by every caller; the
    ''' link table has only its two keys, so it is not stored.
    ''' </summary>
    <Extension()> _
    Public Function AddMM_Organization_MethodRow(ByVal table As PMDataSet.MM_Organization_MethodDataTable, ByVal parentOrganizationRow As PMDataSet.OrganizationRow, _
                                                 ByVal parentMethodRow As PMDataSet.MethodRow, ByVal unused As Integer) As PMDataSet.MM_Organization_MethodRow
        Return table.AddMM_Organization_MethodRow(parentOrganizationRow, parentMethodRow)
    End Function

End Module
