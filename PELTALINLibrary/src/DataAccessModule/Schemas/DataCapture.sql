-- PELTALIN "Data Capture" database schema (PELTALIN suite 1.05.14): the tables beyond those of ProtocolManager.sql.
-- Run by DatabaseTools.CreateDatabase after ProtocolManager.sql; it then writes the Schema_Version row.
-- Tables and columns are those of 003's typed dataset PELTALINDataSet (plus the two *_ID code columns of PMDataSet).
-- Batches are separated by lines holding only GO.
CREATE TABLE dbo.SpeciesPickList (
    [SpeciesPickList_GUID] uniqueidentifier NOT NULL,
    [SpeciesPickList_RegistrationUnitGUID] uniqueidentifier NOT NULL,
    [SpeciesPickList_Name] nvarchar(50) NOT NULL,
    [SpeciesPickList_Describe] nvarchar(255) NULL,
    [SpeciesPickList_UV1] nvarchar(255) NULL,
    [SpeciesPickList_UV2] nvarchar(255) NULL,
    [SpeciesPickList_UV3] nvarchar(255) NULL,
    CONSTRAINT [PK_SpeciesPickList] PRIMARY KEY ([SpeciesPickList_GUID])
)
GO
CREATE TABLE dbo.AuxSpecies (
    [AuxSpecies_GUID] uniqueidentifier NOT NULL,
    [AuxSpecies_RegistrationUnitGUID] uniqueidentifier NOT NULL,
    [AuxSpecies_DefaultLifeFormGUID] uniqueidentifier NOT NULL,
    [AuxSpecies_Symbol] nvarchar(10) NULL,
    [AuxSpecies_ScientificName] nvarchar(255) NULL,
    [AuxSpecies_ITIS_TSN] float NULL,
    [AuxSpecies_Family] nvarchar(255) NULL,
    [AuxSpecies_Genus] nvarchar(255) NULL,
    [AuxSpecies_IsUnknown] bit NOT NULL,
    [AuxSpecies_IsUnlisted] bit NOT NULL,
    [AuxSpecies_NotBiological] bit NOT NULL,
    CONSTRAINT [PK_AuxSpecies] PRIMARY KEY ([AuxSpecies_GUID])
)
GO
CREATE TABLE dbo.CandidatePlot (
    [CandidatePlot_GUID] uniqueidentifier NOT NULL,
    [CandidatePlot_RegistrationUnitGUID] uniqueidentifier NOT NULL,
    [CandidatePlot_ProjectUnit_GUID] uniqueidentifier NOT NULL,
    [CandidatePlot_Name] nvarchar(50) NOT NULL,
    [CandidatePlot_UTM_X] float NOT NULL,
    [CandidatePlot_UTM_Y] float NOT NULL,
    [CandidatePlot_UTMzone] int NULL,
    [CandidatePlot_CreateDate] datetime NULL,
    [CandidatePlot_DNBRpoint] float NULL,
    [CandidatePlot_DNBRmean] float NULL,
    [CandidatePlot_DBNRmin] float NULL,
    [CandidatePlot_DNBRmax] float NULL,
    [CandidatePlot_Accept] bit NOT NULL,
    [CandidatePlot_Reject] bit NOT NULL,
    [CandidatePlot_RejectWhy] nvarchar(255) NULL,
    [CandidatePlot_Comment] nvarchar(4000) NULL,
    [CandidatePlot_UV1] nvarchar(255) NULL,
    [CandidatePlot_UV2] nvarchar(255) NULL,
    [CandidatePlot_UV3] nvarchar(255) NULL,
    CONSTRAINT [PK_CandidatePlot] PRIMARY KEY ([CandidatePlot_GUID])
)
GO
CREATE TABLE dbo.FuelConstants_FWD (
    [FWDFuConSt] nvarchar(50) NOT NULL,
    [QMD1] float NOT NULL,
    [QMD10] float NOT NULL,
    [QMD100] float NOT NULL,
    [NHC1] float NOT NULL,
    [NHC10] float NOT NULL,
    [NHC100] float NOT NULL,
    [SG1] float NOT NULL,
    [SG10] float NOT NULL,
    [SG100] float NOT NULL,
    CONSTRAINT [PK_FuelConstants_FWD] PRIMARY KEY ([FWDFuConSt])
)
GO
CREATE TABLE dbo.FuelConstants_Veg (
    [VegFuCon] nvarchar(50) NOT NULL,
    [VegBD] float NOT NULL,
    CONSTRAINT [PK_FuelConstants_Veg] PRIMARY KEY ([VegFuCon])
)
GO
CREATE TABLE dbo.LocalSpecies (
    [LocalSpecies_GUID] uniqueidentifier NOT NULL,
    [LocalSpecies_RegistrationUnitGUID] uniqueidentifier NOT NULL,
    [LocalSpecies_MasterSpeciesGUID] uniqueidentifier NULL,
    [LocalSpecies_AuxSpeciesGUID] uniqueidentifier NULL,
    [LocalSpecies_Symbol] nvarchar(10) NULL,
    [LocalSpecies_Description] nvarchar(255) NULL,
    [LocalSpecies_PreferedLifeForm_GUID] uniqueidentifier NULL,
    [LocalSpecies_CommonName] nvarchar(255) NULL,
    [LocalSpecies_LifeCycle] nvarchar(50) NULL,
    [LocalSpecies_UserAdded] bit NOT NULL,
    [LocalSpecies_Nativity] bit NOT NULL,
    [LocalSpecies_Invasive] bit NOT NULL,
    [LocalSpecies_Cultural] bit NOT NULL,
    [LocalSpecies_Concern] bit NOT NULL,
    [LocalSpecies_Retired] bit NOT NULL,
    [LocalSpecies_Comment] nvarchar(4000) NULL,
    [LocalSpecies_UV1] nvarchar(255) NULL,
    [LocalSpecies_UV2] nvarchar(255) NULL,
    [LocalSpecies_UV3] nvarchar(255) NULL,
    CONSTRAINT [PK_LocalSpecies] PRIMARY KEY ([LocalSpecies_GUID])
)
GO
CREATE TABLE dbo.LU_LifeCycle (
    [LU_LifeCycle_GUID] uniqueidentifier NOT NULL,
    [LU_LifeCycle_Name] nvarchar(255) NOT NULL,
    [LU_LifeCycle_Descritpion] nvarchar(255) NOT NULL,
    CONSTRAINT [PK_LU_LifeCycle] PRIMARY KEY ([LU_LifeCycle_GUID])
)
GO
CREATE TABLE dbo.LU_LifeForm (
    [LU_LifeForm_GUID] uniqueidentifier NOT NULL,
    [LU_LifeForm_Name] nvarchar(50) NOT NULL,
    [LU_LifeForm_Description] nvarchar(255) NOT NULL,
    CONSTRAINT [PK_LU_LifeForm] PRIMARY KEY ([LU_LifeForm_GUID])
)
GO
CREATE TABLE dbo.LU_MacroPlot_Type (
    [LU_MacroPlotType_GUID] uniqueidentifier NOT NULL,
    [LU_MacroPlotType_Name] nvarchar(50) NOT NULL,
    [LU_MacroPlotType_Description] nvarchar(255) NULL,
    CONSTRAINT [PK_LU_MacroPlot_Type] PRIMARY KEY ([LU_MacroPlotType_GUID])
)
GO
CREATE TABLE dbo.MacroPlot (
    [MacroPlot_GUID] uniqueidentifier NOT NULL,
    [MacroPlot_RegistrationUnit_GUID] uniqueidentifier NOT NULL,
    [MacroPlot_Name] nvarchar(50) NOT NULL,
    [MacroPlot_Purpose] nvarchar(50) NULL,
    [MacroPlot_LocatedBy] nvarchar(50) NULL,
    [MacroPlot_Type] nvarchar(50) NULL,
    [MacroPlot_DD_Lat] float NULL,
    [MacroPlot_DD_Long] float NULL,
    [MacroPlot_UTM_X] float NULL,
    [MacroPlot_UTM_Y] float NULL,
    [MacroPlot_UTMzone] int NULL,
    [MacroPlot_PDOP] float NULL,
    [MacroPlot_Precision] float NULL,
    [MacroPlot_DateIn] datetime NULL,
    [MacroPlot_DateOut] datetime NULL,
    [MacroPlot_Elevation] float NULL,
    [MacroPlot_Azimuth] float NULL,
    [MacroPlot_Aspect] float NULL,
    [MacroPlot_SlopeHill] float NULL,
    [MacroPlot_SlopeTransect] float NULL,
    [MacroPlot_StartPoint] nvarchar(4000) NULL,
    [MacroPlot_Directions] nvarchar(4000) NULL,
    [MacroPlot_Comment] nvarchar(4000) NULL,
    [MacroPlot_UV1] nvarchar(255) NULL,
    [MacroPlot_UV2] nvarchar(255) NULL,
    [MacroPlot_UV3] nvarchar(255) NULL,
    [MacroPlot_UV4] nvarchar(255) NULL,
    [MacroPlot_UV5] nvarchar(255) NULL,
    [MacroPlot_UV6] nvarchar(255) NULL,
    [MacroPlot_UV7] nvarchar(255) NULL,
    [MacroPlot_UV8] nvarchar(255) NULL,
    CONSTRAINT [PK_MacroPlot] PRIMARY KEY ([MacroPlot_GUID])
)
GO
CREATE TABLE dbo.MasterSpecies (
    [MasterSpecies_GUID] uniqueidentifier NOT NULL,
    [MasterSpecies_PLANTS_GUID] uniqueidentifier NOT NULL,
    [MasterSpecies_SymbolKey] nvarchar(10) NULL,
    [MasterSpecies_Synonym_SymbolKey] nvarchar(10) NULL,
    [MasterSpecies_Symbol] nvarchar(10) NULL,
    [MasterSpecies_DefaultLifeFormGUID] uniqueidentifier NULL,
    [MasterSpecies_ScientificName] nvarchar(255) NULL,
    [MasterSpecies_CommonName] nvarchar(255) NULL,
    [MasterSpecies_ITIS_TSN] float NULL,
    [MasterSpecies_Genus] nvarchar(255) NULL,
    [MasterSpecies_Family] nvarchar(255) NULL,
    [MasterSpecies_LifeForm1GUID] uniqueidentifier NULL,
    [MasterSpecies_LifeForm2GUID] uniqueidentifier NULL,
    [MasterSpecies_LifeForm3GUID] uniqueidentifier NULL,
    [MasterSpecies_NotBiological] bit NOT NULL,
    [MasterSpecies_Nativity] bit NOT NULL,
    [MasterSpecies_Lifecycle] nvarchar(50) NULL,
    [MasterSpecies_PreferredName] bit NOT NULL,
    CONSTRAINT [PK_MasterSpecies] PRIMARY KEY ([MasterSpecies_GUID])
)
GO
CREATE TABLE dbo.MetaData (
    [MetaData_GUID] uniqueidentifier NOT NULL,
    [MetaData_ProjectUnit_GUID] uniqueidentifier NOT NULL,
    [MetaData_Code] nvarchar(255) NULL,
    [MetaData_Name] nvarchar(50) NULL,
    [MetaData_BurnPrescribe] nvarchar(max) NULL,
    [MetaData_ManageObj] nvarchar(max) NULL,
    [MetaData_MonitoringObj] nvarchar(max) NULL,
    [MetaData_ObjVar] nvarchar(max) NULL,
    [MetaData_PysDesc] nvarchar(max) NULL,
    [MetaData_BioDesc] nvarchar(max) NULL,
    [MetaData_RejectCriteria] nvarchar(max) NULL,
    [MetaData_FieldInst] nvarchar(max) NULL,
    [MetaData_Date] datetime NULL,
    [MetaData_Comment] nvarchar(max) NULL,
    [MetaData_lock] bit NULL,
    CONSTRAINT [PK_MetaData] PRIMARY KEY ([MetaData_GUID])
)
GO
CREATE TABLE dbo.MM_LocalSpecies_SpeciesPickList (
    [MM_SpeciesPickList_GUID] uniqueidentifier NOT NULL,
    [MM_LocalSpecies_GUID] uniqueidentifier NOT NULL,
    CONSTRAINT [PK_MM_LocalSpecies_SpeciesPickList] PRIMARY KEY ([MM_SpeciesPickList_GUID], [MM_LocalSpecies_GUID])
)
GO
CREATE TABLE dbo.MM_MonitoringStatus_SampleEvent (
    [MM_MonitoringStatus_GUID] uniqueidentifier NOT NULL,
    [MM_SampleEvent_GUID] uniqueidentifier NOT NULL,
    CONSTRAINT [PK_MM_MonitoringStatus_SampleEvent] PRIMARY KEY ([MM_MonitoringStatus_GUID], [MM_SampleEvent_GUID])
)
GO
CREATE TABLE dbo.MM_ProjectUnit_MacroPlot (
    [MM_ProjectUnit_GUID] uniqueidentifier NOT NULL,
    [MM_MacroPlot_GUID] uniqueidentifier NOT NULL,
    CONSTRAINT [PK_MM_ProjectUnit_MacroPlot] PRIMARY KEY ([MM_ProjectUnit_GUID], [MM_MacroPlot_GUID])
)
GO
CREATE TABLE dbo.MM_SampleEvent_Protocol (
    [MM_SampleEvent_GUID] uniqueidentifier NOT NULL,
    [MM_Protocol_GUID] uniqueidentifier NOT NULL,
    CONSTRAINT [PK_MM_SampleEvent_Protocol] PRIMARY KEY ([MM_SampleEvent_GUID], [MM_Protocol_GUID])
)
GO
CREATE TABLE dbo.MonitoringStatus (
    [MonitoringStatus_GUID] uniqueidentifier NOT NULL,
    [MonitoringStatus_ProjectUnit_GUID] uniqueidentifier NOT NULL,
    [MonitoringStatus_Prefix] nvarchar(50) NULL,
    [MonitoringStatus_Base] nvarchar(50) NULL,
    [MonitoringStatus_Suffix] nvarchar(50) NULL,
    [MonitoringStatus_Order] int NULL,
    [MonitoringStatus_Comment] nvarchar(4000) NULL,
    [MonitoringStatus_UV1] nvarchar(255) NULL,
    [MonitoringStatus_UV2] nvarchar(255) NULL,
    [MonitoringStatus_UV3] nvarchar(255) NULL,
    CONSTRAINT [PK_MonitoringStatus] PRIMARY KEY ([MonitoringStatus_GUID])
)
GO
CREATE TABLE dbo.ProjectUnit (
    [ProjectUnit_GUID] uniqueidentifier NOT NULL,
    [ProjectUnit_RegistrationUnitGUID] uniqueidentifier NOT NULL,
    [ProjectUnit_Name] nvarchar(50) NOT NULL,
    [ProjectUnit_Agency] nvarchar(50) NULL,
    [ProjectUnit_Area] float NULL,
    [ProjectUnit_AreaUnits] nvarchar(50) NULL,
    [ProjectUnit_DateIn] datetime NULL,
    [ProjectUnit_DateOut] datetime NULL,
    [ProjectUnit_Grid] nvarchar(255) NULL,
    [ProjectUnit_Objective] nvarchar(max) NULL,
    [ProjectUnit_Description] nvarchar(max) NULL,
    [ProjectUnit_CreateCode] nvarchar(max) NULL,
    [ProjectUnit_Comment] nvarchar(max) NULL,
    [ProjectUnit_UV1] nvarchar(255) NULL,
    [ProjectUnit_UV2] nvarchar(255) NULL,
    [ProjectUnit_UV3] nvarchar(255) NULL,
    CONSTRAINT [PK_ProjectUnit] PRIMARY KEY ([ProjectUnit_GUID])
)
GO
CREATE TABLE dbo.RegistrationUnit (
    [RegistrationUnit_GUID] uniqueidentifier NOT NULL,
    [RegistrationUnit_Name] nvarchar(50) NOT NULL,
    [RegistrationUnit_Comment] nvarchar(4000) NULL,
    [RegistrationUnit_UV1] nvarchar(255) NULL,
    [RegistrationUnit_UV2] nvarchar(255) NULL,
    [RegistrationUnit_UV3] nvarchar(255) NULL,
    CONSTRAINT [PK_RegistrationUnit] PRIMARY KEY ([RegistrationUnit_GUID])
)
GO
CREATE TABLE dbo.SampleEvent (
    [SampleEvent_GUID] uniqueidentifier NOT NULL,
    [SampleEvent_Plot_GUID] uniqueidentifier NOT NULL,
    [SampleEvent_Date] datetime NOT NULL,
    [SampleEvent_Who] nvarchar(500) NULL,
    [SampleEvent_Comment] nvarchar(4000) NULL,
    [SampleEvent_UV1] nvarchar(255) NULL,
    [SampleEvent_UV2] nvarchar(255) NULL,
    [SampleEvent_UV3] nvarchar(255) NULL,
    CONSTRAINT [PK_SampleEvent] PRIMARY KEY ([SampleEvent_GUID])
)
GO
CREATE TABLE dbo.FuelConstants_DL (
    [DLFuConSt] nvarchar(50) NOT NULL,
    [LittBD] float NOT NULL,
    [DuffBD] float NOT NULL,
    CONSTRAINT [PK_FuelConstants_DL] PRIMARY KEY ([DLFuConSt])
)
GO
CREATE TABLE dbo.FuelConstants_CWD (
    [CWDFuConSt] nvarchar(50) NOT NULL,
    [SGTh1] float NOT NULL,
    [SGTh2] float NOT NULL,
    [SGTh3] float NOT NULL,
    [SGTh4] float NOT NULL,
    [SGTh5] float NOT NULL,
    CONSTRAINT [PK_FuelConstants_CWD] PRIMARY KEY ([CWDFuConSt])
)
GO
CREATE TABLE dbo.FuelConstants_ExpDL (
    [ExpDLFuConSt] nvarchar(50) NOT NULL,
    [LittBD] float NOT NULL,
    [LiveMossBD] float NOT NULL,
    [DeadMossBD] float NOT NULL,
    [UpperDuffBD] float NOT NULL,
    [LowerDuffBD] float NOT NULL,
    [LichenBD] float NOT NULL,
    CONSTRAINT [PK_FuelConstants_ExpDL] PRIMARY KEY ([ExpDLFuConSt])
)
GO
