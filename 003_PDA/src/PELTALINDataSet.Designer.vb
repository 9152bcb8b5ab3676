'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PELTALIN")>  _
Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableSpeciesPickList As SpeciesPickListDataTable
    
    Private tableAuxSpecies As AuxSpeciesDataTable
    
    Private tableCandidatePlot As CandidatePlotDataTable
    
    Private tableFuelConstants_FWD As FuelConstants_FWDDataTable
    
    Private tableFuelConstants_Veg As FuelConstants_VegDataTable
    
    Private tableLocalSpecies As LocalSpeciesDataTable
    
    Private tableLU_Contact As LU_ContactDataTable
    
    Private tableLU_DataLevel As LU_DataLevelDataTable
    
    Private tableLU_DataType As LU_DataTypeDataTable
    
    Private tableLU_LifeCycle As LU_LifeCycleDataTable
    
    Private tableLU_LifeForm As LU_LifeFormDataTable
    
    Private tableLU_MacroPlot_Type As LU_MacroPlot_TypeDataTable
    
    Private tableLU_Shape As LU_ShapeDataTable
    
    Private tableLU_Unit As LU_UnitDataTable
    
    Private tableMacroPlot As MacroPlotDataTable
    
    Private tableMasterSpecies As MasterSpeciesDataTable
    
    Private tableMetaData As MetaDataDataTable
    
    Private tableMethod As MethodDataTable
    
    Private tableMethodAttribute As MethodAttributeDataTable
    
    Private tableMethodAttributeCode As MethodAttributeCodeDataTable
    
    Private tableMethodVersion As MethodVersionDataTable
    
    Private tableMM_LocalSpecies_SpeciesPickList As MM_LocalSpecies_SpeciesPickListDataTable
    
    Private tableMM_Method_Reference As MM_Method_ReferenceDataTable
    
    Private tableMM_MonitoringStatus_SampleEvent As MM_MonitoringStatus_SampleEventDataTable
    
    Private tableMM_Organization_Method As MM_Organization_MethodDataTable
    
    Private tableMM_Project_Protocol As MM_Project_ProtocolDataTable
    
    Private tableMM_ProjectUnit_MacroPlot As MM_ProjectUnit_MacroPlotDataTable
    
    Private tableMM_Protocol_Method As MM_Protocol_MethodDataTable
    
    Private tableMM_SampleEvent_Protocol As MM_SampleEvent_ProtocolDataTable
    
    Private tableMonitoringStatus As MonitoringStatusDataTable
    
    Private tableOrganization As OrganizationDataTable
    
    Private tableOrganizationGroup As OrganizationGroupDataTable
    
    Private tableProgram As ProgramDataTable
    
    Private tableProject As ProjectDataTable
    
    Private tableProjectUnit As ProjectUnitDataTable
    
    Private tableProtocol As ProtocolDataTable
    
    Private tableProtocolVersion As ProtocolVersionDataTable
    
    Private tableReference_Book As Reference_BookDataTable
    
    Private tableReference_Journal As Reference_JournalDataTable
    
    Private tableReference_WebSite As Reference_WebSiteDataTable
    
    Private tableRegistrationUnit As RegistrationUnitDataTable
    
    Private tableSampleAttribute As SampleAttributeDataTable
    
    Private tableSampleAttributeCode As SampleAttributeCodeDataTable
    
    Private tableSampleEvent As SampleEventDataTable
    
    Private tableSchema_Version As Schema_VersionDataTable
    
    Private tableFuelConstants_DL As FuelConstants_DLDataTable
    
    Private tableFuelConstants_CWD As FuelConstants_CWDDataTable
    
    Private tableFuelConstants_ExpDL As FuelConstants_ExpDLDataTable
    
    Private relationLU_LifeForm_AuxSpecies_FK As Global.System.Data.DataRelation
    
    Private relationProjectUnit_CandidatePlot_FK As Global.System.Data.DataRelation
    
    Private relationRegistrationUnit_CandidatePlot_FK As Global.System.Data.DataRelation
    
    Private relationAuxSpecies_LocalSpecies_FK As Global.System.Data.DataRelation
    
    Private relationLU_LifeForm_LocalSpecies_FK As Global.System.Data.DataRelation
    
    Private relationMasterSpecies_LocalSpecies_FK As Global.System.Data.DataRelation
    
    Private relationRegistrationUnit_LocalSpecies_FK As Global.System.Data.DataRelation
    
    Private relationProjectUnit_MetaData_FK As Global.System.Data.DataRelation
    
    Private relationLU_Shape_Method_FK1 As Global.System.Data.DataRelation
    
    Private relationLU_DataLevel_MethodAttribute_FK1 As Global.System.Data.DataRelation
    
    Private relationLU_DataType_MethodAttribute_FK1 As Global.System.Data.DataRelation
    
    Private relationLU_Unit_MethodAttribute_FK1 As Global.System.Data.DataRelation
    
    Private relationMethod_Method_Attribute_FK1 As Global.System.Data.DataRelation
    
    Private relationMethodAttribute_MethodAttributeCode_FK1 As Global.System.Data.DataRelation
    
    Private relationFK_Method_MethodVersion As Global.System.Data.DataRelation
    
    Private relationLocalSpecies_MM_LocalSpecies_SpeciesPickList_FK As Global.System.Data.DataRelation
    
    Private relationSpeciesPickList_MM_LocalSpecies_SpeciesPickList_FK As Global.System.Data.DataRelation
    
    Private relationMethod_MM_Method_Reference_FK1 As Global.System.Data.DataRelation
    
    Private relationMonitoringStatus_MM_MonitoringStatus_SampleEvent_FK As Global.System.Data.DataRelation
    
    Private relationSampleEvent_MM_MonitoringStatus_SampleEvent_FK As Global.System.Data.DataRelation
    
    Private relationMethod_MM_Organization_Method_FK1 As Global.System.Data.DataRelation
    
    Private relationOrganization_MM_Organization_Method_FK1 As Global.System.Data.DataRelation
    
    Private relationProject_MM_Project_Protocol_FK1 As Global.System.Data.DataRelation
    
    Private relationProtocol_MM_Project_Protocol_FK1 As Global.System.Data.DataRelation
    
    Private relationMacroPlot_MM_ProjectUnit_MacroPlot_FK As Global.System.Data.DataRelation
    
    Private relationProjectUnit_MM_ProjectUnit_MacroPlot_FK As Global.System.Data.DataRelation
    
    Private relationMethod_MM_Protocol_Method_FK1 As Global.System.Data.DataRelation
    
    Private relationProtocol_MM_Protocol_Method_FK1 As Global.System.Data.DataRelation
    
    Private relationSampleEvent_MM_SampleEvent_Protocol_FK As Global.System.Data.DataRelation
    
    Private relationProjectUnit_MonitoringStatus_FK As Global.System.Data.DataRelation
    
    Private relationOrganizationGroup_Organization_FK1 As Global.System.Data.DataRelation
    
    Private relationLU_Contact_Program_FK1 As Global.System.Data.DataRelation
    
    Private relationLU_Contact_Project_FK1 As Global.System.Data.DataRelation
    
    Private relationProgram_Project_FK1 As Global.System.Data.DataRelation
    
    Private relationRegistrationUnit_ProjectUnit_FK As Global.System.Data.DataRelation
    
    Private relationLU_Contact_Protocol_FK1 As Global.System.Data.DataRelation
    
    Private relationProtocol_ProtocolVersion_FK1 As Global.System.Data.DataRelation
    
    Private relationLU_DataLevel_SampleAttribute_FK1 As Global.System.Data.DataRelation
    
    Private relationLU_DataType_SampleAttribute_FK1 As Global.System.Data.DataRelation
    
    Private relationLU_Unit_SampleAttribute_FK1 As Global.System.Data.DataRelation
    
    Private relationMethod_Sample_Attribute_FK1 As Global.System.Data.DataRelation
    
    Private relationSampleAttribute_SampleAttributeCode_FK1 As Global.System.Data.DataRelation
    
    Private relationMacroPlot_SampleEvent_FK As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property SpeciesPickList() As SpeciesPickListDataTable
        Get
            Return Me.tableSpeciesPickList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property AuxSpecies() As AuxSpeciesDataTable
        Get
            Return Me.tableAuxSpecies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property CandidatePlot() As CandidatePlotDataTable
        Get
            Return Me.tableCandidatePlot
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property FuelConstants_FWD() As FuelConstants_FWDDataTable
        Get
            Return Me.tableFuelConstants_FWD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property FuelConstants_Veg() As FuelConstants_VegDataTable
        Get
            Return Me.tableFuelConstants_Veg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LocalSpecies() As LocalSpeciesDataTable
        Get
            Return Me.tableLocalSpecies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LU_Contact() As LU_ContactDataTable
        Get
            Return Me.tableLU_Contact
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LU_DataLevel() As LU_DataLevelDataTable
        Get
            Return Me.tableLU_DataLevel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LU_DataType() As LU_DataTypeDataTable
        Get
            Return Me.tableLU_DataType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LU_LifeCycle() As LU_LifeCycleDataTable
        Get
            Return Me.tableLU_LifeCycle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LU_LifeForm() As LU_LifeFormDataTable
        Get
            Return Me.tableLU_LifeForm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LU_MacroPlot_Type() As LU_MacroPlot_TypeDataTable
        Get
            Return Me.tableLU_MacroPlot_Type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LU_Shape() As LU_ShapeDataTable
        Get
            Return Me.tableLU_Shape
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LU_Unit() As LU_UnitDataTable
        Get
            Return Me.tableLU_Unit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MacroPlot() As MacroPlotDataTable
        Get
            Return Me.tableMacroPlot
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MasterSpecies() As MasterSpeciesDataTable
        Get
            Return Me.tableMasterSpecies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MetaData() As MetaDataDataTable
        Get
            Return Me.tableMetaData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Method() As MethodDataTable
        Get
            Return Me.tableMethod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MethodAttribute() As MethodAttributeDataTable
        Get
            Return Me.tableMethodAttribute
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MethodAttributeCode() As MethodAttributeCodeDataTable
        Get
            Return Me.tableMethodAttributeCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MethodVersion() As MethodVersionDataTable
        Get
            Return Me.tableMethodVersion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MM_LocalSpecies_SpeciesPickList() As MM_LocalSpecies_SpeciesPickListDataTable
        Get
            Return Me.tableMM_LocalSpecies_SpeciesPickList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MM_Method_Reference() As MM_Method_ReferenceDataTable
        Get
            Return Me.tableMM_Method_Reference
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MM_MonitoringStatus_SampleEvent() As MM_MonitoringStatus_SampleEventDataTable
        Get
            Return Me.tableMM_MonitoringStatus_SampleEvent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MM_Organization_Method() As MM_Organization_MethodDataTable
        Get
            Return Me.tableMM_Organization_Method
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MM_Project_Protocol() As MM_Project_ProtocolDataTable
        Get
            Return Me.tableMM_Project_Protocol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MM_ProjectUnit_MacroPlot() As MM_ProjectUnit_MacroPlotDataTable
        Get
            Return Me.tableMM_ProjectUnit_MacroPlot
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MM_Protocol_Method() As MM_Protocol_MethodDataTable
        Get
            Return Me.tableMM_Protocol_Method
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MM_SampleEvent_Protocol() As MM_SampleEvent_ProtocolDataTable
        Get
            Return Me.tableMM_SampleEvent_Protocol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MonitoringStatus() As MonitoringStatusDataTable
        Get
            Return Me.tableMonitoringStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Organization() As OrganizationDataTable
        Get
            Return Me.tableOrganization
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property OrganizationGroup() As OrganizationGroupDataTable
        Get
            Return Me.tableOrganizationGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Program() As ProgramDataTable
        Get
            Return Me.tableProgram
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Project() As ProjectDataTable
        Get
            Return Me.tableProject
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property ProjectUnit() As ProjectUnitDataTable
        Get
            Return Me.tableProjectUnit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Protocol() As ProtocolDataTable
        Get
            Return Me.tableProtocol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property ProtocolVersion() As ProtocolVersionDataTable
        Get
            Return Me.tableProtocolVersion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Reference_Book() As Reference_BookDataTable
        Get
            Return Me.tableReference_Book
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Reference_Journal() As Reference_JournalDataTable
        Get
            Return Me.tableReference_Journal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Reference_WebSite() As Reference_WebSiteDataTable
        Get
            Return Me.tableReference_WebSite
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property RegistrationUnit() As RegistrationUnitDataTable
        Get
            Return Me.tableRegistrationUnit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property SampleAttribute() As SampleAttributeDataTable
        Get
            Return Me.tableSampleAttribute
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property SampleAttributeCode() As SampleAttributeCodeDataTable
        Get
            Return Me.tableSampleAttributeCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property SampleEvent() As SampleEventDataTable
        Get
            Return Me.tableSampleEvent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Schema_Version() As Schema_VersionDataTable
        Get
            Return Me.tableSchema_Version
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property FuelConstants_DL() As FuelConstants_DLDataTable
        Get
            Return Me.tableFuelConstants_DL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property FuelConstants_CWD() As FuelConstants_CWDDataTable
        Get
            Return Me.tableFuelConstants_CWD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property FuelConstants_ExpDL() As FuelConstants_ExpDLDataTable
        Get
            Return Me.tableFuelConstants_ExpDL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PELTALINDataSet = CType(MyBase.Clone, PELTALINDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("SpeciesPickList")) Is Nothing) Then
                MyBase.Tables.Add(New SpeciesPickListDataTable(ds.Tables("SpeciesPickList")))
            End If
            If (Not (ds.Tables("AuxSpecies")) Is Nothing) Then
                MyBase.Tables.Add(New AuxSpeciesDataTable(ds.Tables("AuxSpecies")))
            End If
            If (Not (ds.Tables("CandidatePlot")) Is Nothing) Then
                MyBase.Tables.Add(New CandidatePlotDataTable(ds.Tables("CandidatePlot")))
            End If
            If (Not (ds.Tables("FuelConstants_FWD")) Is Nothing) Then
                MyBase.Tables.Add(New FuelConstants_FWDDataTable(ds.Tables("FuelConstants_FWD")))
            End If
            If (Not (ds.Tables("FuelConstants_Veg")) Is Nothing) Then
                MyBase.Tables.Add(New FuelConstants_VegDataTable(ds.Tables("FuelConstants_Veg")))
            End If
            If (Not (ds.Tables("LocalSpecies")) Is Nothing) Then
                MyBase.Tables.Add(New LocalSpeciesDataTable(ds.Tables("LocalSpecies")))
            End If
            If (Not (ds.Tables("LU_Contact")) Is Nothing) Then
                MyBase.Tables.Add(New LU_ContactDataTable(ds.Tables("LU_Contact")))
            End If
            If (Not (ds.Tables("LU_DataLevel")) Is Nothing) Then
                MyBase.Tables.Add(New LU_DataLevelDataTable(ds.Tables("LU_DataLevel")))
            End If
            If (Not (ds.Tables("LU_DataType")) Is Nothing) Then
                MyBase.Tables.Add(New LU_DataTypeDataTable(ds.Tables("LU_DataType")))
            End If
            If (Not (ds.Tables("LU_LifeCycle")) Is Nothing) Then
                MyBase.Tables.Add(New LU_LifeCycleDataTable(ds.Tables("LU_LifeCycle")))
            End If
            If (Not (ds.Tables("LU_LifeForm")) Is Nothing) Then
                MyBase.Tables.Add(New LU_LifeFormDataTable(ds.Tables("LU_LifeForm")))
            End If
            If (Not (ds.Tables("LU_MacroPlot_Type")) Is Nothing) Then
                MyBase.Tables.Add(New LU_MacroPlot_TypeDataTable(ds.Tables("LU_MacroPlot_Type")))
            End If
            If (Not (ds.Tables("LU_Shape")) Is Nothing) Then
                MyBase.Tables.Add(New LU_ShapeDataTable(ds.Tables("LU_Shape")))
            End If
            If (Not (ds.Tables("LU_Unit")) Is Nothing) Then
                MyBase.Tables.Add(New LU_UnitDataTable(ds.Tables("LU_Unit")))
            End If
            If (Not (ds.Tables("MacroPlot")) Is Nothing) Then
                MyBase.Tables.Add(New MacroPlotDataTable(ds.Tables("MacroPlot")))
            End If
            If (Not (ds.Tables("MasterSpecies")) Is Nothing) Then
                MyBase.Tables.Add(New MasterSpeciesDataTable(ds.Tables("MasterSpecies")))
            End If
            If (Not (ds.Tables("MetaData")) Is Nothing) Then
                MyBase.Tables.Add(New MetaDataDataTable(ds.Tables("MetaData")))
            End If
            If (Not (ds.Tables("Method")) Is Nothing) Then
                MyBase.Tables.Add(New MethodDataTable(ds.Tables("Method")))
            End If
            If (Not (ds.Tables("MethodAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New MethodAttributeDataTable(ds.Tables("MethodAttribute")))
            End If
            If (Not (ds.Tables("MethodAttributeCode")) Is Nothing) Then
                MyBase.Tables.Add(New MethodAttributeCodeDataTable(ds.Tables("MethodAttributeCode")))
            End If
            If (Not (ds.Tables("MethodVersion")) Is Nothing) Then
                MyBase.Tables.Add(New MethodVersionDataTable(ds.Tables("MethodVersion")))
            End If
            If (Not (ds.Tables("MM_LocalSpecies_SpeciesPickList")) Is Nothing) Then
                MyBase.Tables.Add(New MM_LocalSpecies_SpeciesPickListDataTable(ds.Tables("MM_LocalSpecies_SpeciesPickList")))
            End If
            If (Not (ds.Tables("MM_Method_Reference")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Method_ReferenceDataTable(ds.Tables("MM_Method_Reference")))
            End If
            If (Not (ds.Tables("MM_MonitoringStatus_SampleEvent")) Is Nothing) Then
                MyBase.Tables.Add(New MM_MonitoringStatus_SampleEventDataTable(ds.Tables("MM_MonitoringStatus_SampleEvent")))
            End If
            If (Not (ds.Tables("MM_Organization_Method")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Organization_MethodDataTable(ds.Tables("MM_Organization_Method")))
            End If
            If (Not (ds.Tables("MM_Project_Protocol")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Project_ProtocolDataTable(ds.Tables("MM_Project_Protocol")))
            End If
            If (Not (ds.Tables("MM_ProjectUnit_MacroPlot")) Is Nothing) Then
                MyBase.Tables.Add(New MM_ProjectUnit_MacroPlotDataTable(ds.Tables("MM_ProjectUnit_MacroPlot")))
            End If
            If (Not (ds.Tables("MM_Protocol_Method")) Is Nothing) Then
                MyBase.Tables.Add(New MM_Protocol_MethodDataTable(ds.Tables("MM_Protocol_Method")))
            End If
            If (Not (ds.Tables("MM_SampleEvent_Protocol")) Is Nothing) Then
                MyBase.Tables.Add(New MM_SampleEvent_ProtocolDataTable(ds.Tables("MM_SampleEvent_Protocol")))
            End If
            If (Not (ds.Tables("MonitoringStatus")) Is Nothing) Then
                MyBase.Tables.Add(New MonitoringStatusDataTable(ds.Tables("MonitoringStatus")))
            End If
            If (Not (ds.Tables("Organization")) Is Nothing) Then
                MyBase.Tables.Add(New OrganizationDataTable(ds.Tables("Organization")))
            End If
            If (Not (ds.Tables("OrganizationGroup")) Is Nothing) Then
                MyBase.Tables.Add(New OrganizationGroupDataTable(ds.Tables("OrganizationGroup")))
            End If
            If (Not (ds.Tables("Program")) Is Nothing) Then
                MyBase.Tables.Add(New ProgramDataTable(ds.Tables("Program")))
            End If
            If (Not (ds.Tables("Project")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectDataTable(ds.Tables("Project")))
            End If
            If (Not (ds.Tables("ProjectUnit")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectUnitDataTable(ds.Tables("ProjectUnit")))
            End If
            If (Not (ds.Tables("Protocol")) Is Nothing) Then
                MyBase.Tables.Add(New ProtocolDataTable(ds.Tables("Protocol")))
            End If
            If (Not (ds.Tables("ProtocolVersion")) Is Nothing) Then
                MyBase.Tables.Add(New ProtocolVersionDataTable(ds.Tables("ProtocolVersion")))
            End If
            If (Not (ds.Tables("Reference_Book")) Is Nothing) Then
                MyBase.Tables.Add(New Reference_BookDataTable(ds.Tables("Reference_Book")))
            End If
            If (Not (ds.Tables("Reference_Journal")) Is Nothing) Then
                MyBase.Tables.Add(New Reference_JournalDataTable(ds.Tables("Reference_Journal")))
            End If
            If (Not (ds.Tables("Reference_WebSite")) Is Nothing) Then
                MyBase.Tables.Add(New Reference_WebSiteDataTable(ds.Tables("Reference_WebSite")))
            End If
            If (Not (ds.Tables("RegistrationUnit")) Is Nothing) Then
                MyBase.Tables.Add(New RegistrationUnitDataTable(ds.Tables("RegistrationUnit")))
            End If
            If (Not (ds.Tables("SampleAttribute")) Is Nothing) Then
                MyBase.Tables.Add(New SampleAttributeDataTable(ds.Tables("SampleAttribute")))
            End If
            If (Not (ds.Tables("SampleAttributeCode")) Is Nothing) Then
                MyBase.Tables.Add(New SampleAttributeCodeDataTable(ds.Tables("SampleAttributeCode")))
            End If
            If (Not (ds.Tables("SampleEvent")) Is Nothing) Then
                MyBase.Tables.Add(New SampleEventDataTable(ds.Tables("SampleEvent")))
            End If
            If (Not (ds.Tables("Schema_Version")) Is Nothing) Then
                MyBase.Tables.Add(New Schema_VersionDataTable(ds.Tables("Schema_Version")))
            End If
            If (Not (ds.Tables("FuelConstants_DL")) Is Nothing) Then
                MyBase.Tables.Add(New FuelConstants_DLDataTable(ds.Tables("FuelConstants_DL")))
            End If
            If (Not (ds.Tables("FuelConstants_CWD")) Is Nothing) Then
                MyBase.Tables.Add(New FuelConstants_CWDDataTable(ds.Tables("FuelConstants_CWD")))
            End If
            If (Not (ds.Tables("FuelConstants_ExpDL")) Is Nothing) Then
                MyBase.Tables.Add(New FuelConstants_ExpDLDataTable(ds.Tables("FuelConstants_ExpDL")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
End Class
