Namespace DataAccessModule.ProtocolManagerDataAccess

    ''' <summary>
    ''' The Protocol Manager's typed dataset. It is the handheld part's PELTALINDataSet (003), which
    ''' holds all the protocol tables under the same names, columns, keys and relations, plus what
    ''' the Protocol Manager uses that the handheld lacks: the code tables' *_ID columns (added at
    ''' the end of their tables, so the typed Add...Row methods keep their column positions). The
    ''' 3-argument AddMM_Protocol_MethodRow / AddMM_Organization_MethodRow are in PMDataSetExtensions.
    ''' </summary>
    Public Class PMDataSet
        Inherits Global.PDA.PELTALINDataSet

        Public Const MethodAttributeCode_MethodAttribute_IDColumnName As String = "MethodAttributeCode_MethodAttribute_ID"
        Public Const SampleAttributeCode_SampleAttribute_IDColumnName As String = "SampleAttributeCode_SampleAttribute_ID"

        Public Sub New()
            MyBase.New()
            Me.MethodAttributeCode.Columns.Add(MethodAttributeCode_MethodAttribute_IDColumnName, GetType(Integer))
            Me.SampleAttributeCode.Columns.Add(SampleAttributeCode_SampleAttribute_IDColumnName, GetType(Integer))
        End Sub

        ''' <summary>
        ''' The tables of a Protocol Manager database, parents before children (inserts go in this
        ''' order, deletes in the reverse one).
        ''' </summary>
        Public Shared ReadOnly ProtocolManagerTableNames() As String = { _
            "LU_Contact", "LU_DataLevel", "LU_DataType", "LU_Shape", "LU_Unit", "Schema_Version", _
            "OrganizationGroup", "Organization", "Reference_Book", "Reference_Journal", "Reference_WebSite", _
            "Program", "Project", "Protocol", "ProtocolVersion", "Method", "MethodVersion", _
            "MethodAttribute", "MethodAttributeCode", "SampleAttribute", "SampleAttributeCode", _
            "MM_Project_Protocol", "MM_Protocol_Method", "MM_Organization_Method", "MM_Method_Reference"}

    End Class

End Namespace
