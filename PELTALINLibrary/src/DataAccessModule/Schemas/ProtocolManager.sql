-- Protocol Manager database schema (PELTALIN suite 1.05.14): its tables and lookup rows, which a Data Capture database
-- holds too. Run by DatabaseTools.CreateDatabase on a new, empty database, which then writes the Schema_Version row.
-- Tables and columns are those of the typed dataset PMDataSet (003's PELTALINDataSet plus the two *_ID code columns).
-- Batches are separated by lines holding only GO.
CREATE TABLE dbo.LU_Contact (
    [LU_Contact_GUID] uniqueidentifier NOT NULL,
    [LU_Contact_Name] nvarchar(200) NULL,
    [LU_Contact_Title] nvarchar(100) NULL,
    [LU_Contact_Email] nvarchar(100) NULL,
    [LU_Contact_Phone] nvarchar(50) NULL,
    [LU_Contact_Address] nvarchar(200) NULL,
    [LU_Contact_URL] nvarchar(500) NULL,
    CONSTRAINT [PK_LU_Contact] PRIMARY KEY ([LU_Contact_GUID])
)
GO
CREATE TABLE dbo.LU_DataLevel (
    [LU_DataLevel_GUID] uniqueidentifier NOT NULL,
    [LU_DataLevel_Name] nvarchar(50) NULL,
    [LU_DataLevel_Description] nvarchar(255) NULL,
    CONSTRAINT [PK_LU_DataLevel] PRIMARY KEY ([LU_DataLevel_GUID])
)
GO
CREATE TABLE dbo.LU_DataType (
    [LU_DataType_GUID] uniqueidentifier NOT NULL,
    [LU_DataType_Name] nvarchar(50) NULL,
    [LU_DataType_Description] nvarchar(255) NULL,
    [LU_DataType_Precision] bit NOT NULL,
    [LU_DataType_DefaultValue] bit NOT NULL,
    [LU_DataType_MinimumValue] bit NOT NULL,
    [LU_DataType_MaximumValue] bit NOT NULL,
    [LU_DataType_ValueLength] bit NOT NULL,
    CONSTRAINT [PK_LU_DataType] PRIMARY KEY ([LU_DataType_GUID])
)
GO
CREATE TABLE dbo.LU_Shape (
    [LU_Shape_GUID] uniqueidentifier NOT NULL,
    [LU_Shape_Name] nvarchar(50) NOT NULL,
    [LU_Shape_Shape] nvarchar(50) NULL,
    [LU_Shape_bLength] bit NOT NULL,
    [LU_Shape_bWidth] bit NOT NULL,
    [LU_Shape_bRadius] bit NOT NULL,
    [LU_Shape_bHeight] bit NOT NULL,
    [LU_Shape_Description] nvarchar(500) NULL,
    CONSTRAINT [PK_LU_Shape] PRIMARY KEY ([LU_Shape_GUID])
)
GO
CREATE TABLE dbo.LU_Unit (
    [LU_Unit_GUID] uniqueidentifier NOT NULL,
    [LU_Unit_Name] nvarchar(50) NULL,
    [LU_Unit_Symbol] nvarchar(50) NULL,
    [LU_Unit_System] nvarchar(50) NULL,
    [LU_Unit_Description] nvarchar(255) NULL,
    [LU_Unit_Format] nvarchar(50) NULL,
    [LU_Unit_Type] nvarchar(50) NULL,
    CONSTRAINT [PK_LU_Unit] PRIMARY KEY ([LU_Unit_GUID])
)
GO
CREATE TABLE dbo.Program (
    [Program_GUID] uniqueidentifier NOT NULL,
    [Program_Name] nvarchar(50) NOT NULL,
    [Program_Objective] nvarchar(4000) NULL,
    [Program_Description] nvarchar(4000) NULL,
    [Program_Contact_GUID] uniqueidentifier NULL,
    CONSTRAINT [PK_Program] PRIMARY KEY ([Program_GUID])
)
GO
CREATE TABLE dbo.Project (
    [Project_GUID] uniqueidentifier NOT NULL,
    [Project_Program_GUID] uniqueidentifier NOT NULL,
    [Project_Name] nvarchar(50) NOT NULL,
    [Project_Description] nvarchar(4000) NULL,
    [Project_Objective] nvarchar(4000) NULL,
    [Project_Contact_GUID] uniqueidentifier NULL,
    CONSTRAINT [PK_Project] PRIMARY KEY ([Project_GUID])
)
GO
CREATE TABLE dbo.Protocol (
    [Protocol_GUID] uniqueidentifier NOT NULL,
    [Protocol_Name] nvarchar(50) NOT NULL,
    [Protocol_Description] nvarchar(4000) NULL,
    [Protocol_Production] bit NULL,
    [Protocol_Contact_GUID] uniqueidentifier NULL,
    [Protocol_Retired] bit NOT NULL,
    CONSTRAINT [PK_Protocol] PRIMARY KEY ([Protocol_GUID])
)
GO
CREATE TABLE dbo.ProtocolVersion (
    [ProtocolVersion_GUID] uniqueidentifier NOT NULL,
    [ProtocolVersion_Family_GUID] uniqueidentifier NULL,
    [ProtocolVersion_Protocol_GUID] uniqueidentifier NULL,
    [ProtocolVersion_Description] nvarchar(4000) NULL,
    [ProtocolVersion_TimeStamp] datetime NULL,
    CONSTRAINT [PK_ProtocolVersion] PRIMARY KEY ([ProtocolVersion_GUID])
)
GO
CREATE TABLE dbo.Method (
    [Method_GUID] uniqueidentifier NOT NULL,
    [Method_Shape_GUID] uniqueidentifier NOT NULL,
    [Method_Name] nvarchar(50) NOT NULL,
    [Method_Description] nvarchar(4000) NULL,
    [Method_SingleRecord] bit NULL,
    [Method_RecordCount] int NULL,
    [Method_UnitSystem] nvarchar(50) NULL,
    [Method_Production] bit NOT NULL,
    [Method_Retired] bit NOT NULL,
    CONSTRAINT [PK_Method] PRIMARY KEY ([Method_GUID])
)
GO
CREATE TABLE dbo.MethodVersion (
    [MethodVersion_GUID] uniqueidentifier NOT NULL,
    [MethodVersion_Family_GUID] uniqueidentifier NULL,
    [MethodVersion_Method_GUID] uniqueidentifier NULL,
    [MethodVersion_Description] nvarchar(4000) NULL,
    [MethodVersion_TimeStamp] datetime NULL,
    CONSTRAINT [PK_MethodVersion] PRIMARY KEY ([MethodVersion_GUID])
)
GO
CREATE TABLE dbo.MethodAttribute (
    [MethodAtt_GUID] uniqueidentifier NOT NULL,
    [MethodAtt_Method_GUID] uniqueidentifier NOT NULL,
    [MethodAtt_FieldName] nvarchar(50) NULL,
    [MethodAtt_Caption] nvarchar(255) NULL,
    [MethodAtt_Order] float NULL,
    [MethodAtt_Unit_GUID] uniqueidentifier NOT NULL,
    [MethodAtt_DataType_GUID] uniqueidentifier NOT NULL,
    [MethodAtt_DecimalPlaces] int NULL,
    [MethodAtt_Calculation] nvarchar(max) NULL,
    [MethodAtt_Rolldown] bit NOT NULL,
    [MethodAtt_Value_Default] nvarchar(256) NULL,
    [MethodAtt_Value_Minimum] nvarchar(50) NULL,
    [MethodAtt_Value_Maximum] nvarchar(50) NULL,
    [MethodAtt_Value_Length] int NULL,
    [MethodAtt_DisplayLength] int NULL,
    [MethodAtt_AllowNull] bit NOT NULL,
    [MethodAtt_Visible] bit NOT NULL,
    [MethodAtt_Description] nvarchar(4000) NULL,
    [MethodAtt_DataLevel_GUID] uniqueidentifier NOT NULL,
    [MethodAtt_LimitToList] bit NOT NULL,
    CONSTRAINT [PK_MethodAttribute] PRIMARY KEY ([MethodAtt_GUID])
)
GO
CREATE TABLE dbo.MethodAttributeCode (
    [MethodAttributeCode_GUID] uniqueidentifier NOT NULL,
    [MethodAttributeCode_MethodAttribute_GUID] uniqueidentifier NOT NULL,
    [MethodAttributeCode_Code] nvarchar(50) NULL,
    [MethodAttributeCode_Text] nvarchar(50) NULL,
    [MethodAttributeCode_Active] bit NOT NULL,
    [MethodAttributeCode_Order] float NULL,
    [MethodAttributeCode_Description] nvarchar(255) NULL,
    [MethodAttributeCode_MethodAttribute_ID] int NULL,
    CONSTRAINT [PK_MethodAttributeCode] PRIMARY KEY ([MethodAttributeCode_GUID])
)
GO
CREATE TABLE dbo.SampleAttribute (
    [SampleAtt_GUID] uniqueidentifier NOT NULL,
    [SampleAtt_Method_GUID] uniqueidentifier NOT NULL,
    [SampleAtt_FieldName] nvarchar(50) NULL,
    [SampleAtt_Caption] nvarchar(100) NULL,
    [SampleAtt_Order] float NULL,
    [SampleAtt_ReadOnly] bit NOT NULL,
    [SampleAtt_Unit_GUID] uniqueidentifier NOT NULL,
    [SampleAtt_DataType_GUID] uniqueidentifier NOT NULL,
    [SampleAtt_DecimalPlaces] int NULL,
    [SampleAtt_Calculation] nvarchar(max) NULL,
    [SampleAtt_Value_Default] nvarchar(50) NULL,
    [SampleAtt_Value_Minimum] nvarchar(50) NULL,
    [SampleAtt_Value_Maximum] nvarchar(50) NULL,
    [SampleAtt_Value_Length] int NULL,
    [SampleAtt_DisplayLength] int NULL,
    [SampleAtt_AllowNull] bit NOT NULL,
    [SampleAtt_Visible] bit NOT NULL,
    [SampleAtt_Description] nvarchar(255) NULL,
    [SampleAtt_DataLevel_GUID] uniqueidentifier NOT NULL,
    [SampleAtt_LimitToList] bit NOT NULL,
    CONSTRAINT [PK_SampleAttribute] PRIMARY KEY ([SampleAtt_GUID])
)
GO
CREATE TABLE dbo.SampleAttributeCode (
    [SampleAttributeCode_GUID] uniqueidentifier NOT NULL,
    [SampleAttributeCode_SampleAttribute_GUID] uniqueidentifier NOT NULL,
    [SampleAttributeCode_Code] nvarchar(50) NULL,
    [SampleAttributeCode_Text] nvarchar(255) NULL,
    [SampleAttributeCode_Active] bit NOT NULL,
    [SampleAttributeCode_Order] float NULL,
    [SampleAttributeCode_Description] nvarchar(255) NULL,
    [SampleAttributeCode_SampleAttribute_ID] int NULL,
    CONSTRAINT [PK_SampleAttributeCode] PRIMARY KEY ([SampleAttributeCode_GUID])
)
GO
CREATE TABLE dbo.Organization (
    [Organization_GUID] uniqueidentifier NOT NULL,
    [Organization_OrganizationGroup_GUID] uniqueidentifier NULL,
    [Organization_Name] nvarchar(100) NULL,
    [Organization_Description] nvarchar(4000) NULL,
    CONSTRAINT [PK_Organization] PRIMARY KEY ([Organization_GUID])
)
GO
CREATE TABLE dbo.OrganizationGroup (
    [OrganizationGroup_GUID] uniqueidentifier NOT NULL,
    [OrganizationGroup_Name] nvarchar(50) NULL,
    [OrganizationGroup_Description] nvarchar(4000) NULL,
    CONSTRAINT [PK_OrganizationGroup] PRIMARY KEY ([OrganizationGroup_GUID])
)
GO
CREATE TABLE dbo.Reference_Book (
    [Book_GUID] uniqueidentifier NOT NULL,
    [Book_ShortName] nvarchar(50) NULL,
    [Book_Authors] nvarchar(500) NULL,
    [Book_Title] nvarchar(500) NULL,
    [Book_Edition] nvarchar(50) NULL,
    [Book_PublisherLocation] nvarchar(200) NULL,
    [Book_PublisherName] nvarchar(200) NULL,
    [Book_PublicationYear] int NULL,
    [Book_Notes] nvarchar(4000) NULL,
    CONSTRAINT [PK_Reference_Book] PRIMARY KEY ([Book_GUID])
)
GO
CREATE TABLE dbo.Reference_Journal (
    [Journal_GUID] uniqueidentifier NOT NULL,
    [Journal_ShortName] nvarchar(50) NULL,
    [Journal_Authors] nvarchar(500) NULL,
    [Journal_ArticleTitle] nvarchar(500) NULL,
    [Journal_Title] nvarchar(500) NULL,
    [Journal_PublicationDate] datetime NULL,
    [Journal_VolumeNumber] nvarchar(50) NULL,
    [Journal_Pages] nvarchar(50) NULL,
    [Journal_Notes] nvarchar(4000) NULL,
    CONSTRAINT [PK_Reference_Journal] PRIMARY KEY ([Journal_GUID])
)
GO
CREATE TABLE dbo.Reference_WebSite (
    [WebSite_GUID] uniqueidentifier NOT NULL,
    [WebSite_ShortName] nvarchar(50) NULL,
    [WebSite_Name] nvarchar(500) NULL,
    [WebSite_Organization] nvarchar(1000) NULL,
    [WebSite_DateViewed] datetime NULL,
    [WebSite_URL] nvarchar(4000) NULL,
    [WebSite_Authors] nvarchar(1000) NULL,
    [WebSite_Date] datetime NULL,
    [WebSite_Notes] nvarchar(4000) NULL,
    CONSTRAINT [PK_Reference_WebSite] PRIMARY KEY ([WebSite_GUID])
)
GO
CREATE TABLE dbo.MM_Method_Reference (
    [MM_Reference_GUID] uniqueidentifier NOT NULL,
    [MM_Method_GUID] uniqueidentifier NOT NULL,
    [MM_Primary] bit NOT NULL,
    CONSTRAINT [PK_MM_Method_Reference] PRIMARY KEY ([MM_Reference_GUID], [MM_Method_GUID])
)
GO
CREATE TABLE dbo.MM_Organization_Method (
    [MM_Organization_GUID] uniqueidentifier NOT NULL,
    [MM_Method_GUID] uniqueidentifier NOT NULL,
    CONSTRAINT [PK_MM_Organization_Method] PRIMARY KEY ([MM_Organization_GUID], [MM_Method_GUID])
)
GO
CREATE TABLE dbo.MM_Project_Protocol (
    [MM_Project_GUID] uniqueidentifier NOT NULL,
    [MM_Protocol_GUID] uniqueidentifier NOT NULL,
    CONSTRAINT [PK_MM_Project_Protocol] PRIMARY KEY ([MM_Project_GUID], [MM_Protocol_GUID])
)
GO
CREATE TABLE dbo.MM_Protocol_Method (
    [MM_Protocol_GUID] uniqueidentifier NOT NULL,
    [MM_Method_GUID] uniqueidentifier NOT NULL,
    CONSTRAINT [PK_MM_Protocol_Method] PRIMARY KEY ([MM_Protocol_GUID], [MM_Method_GUID])
)
GO
CREATE TABLE dbo.Schema_Version (
    [Schema_GUID] uniqueidentifier NOT NULL,
    [Schema_Name] nvarchar(255) NULL,
    [Schema_Version] nvarchar(255) NULL,
    CONSTRAINT [PK_Schema_Version] PRIMARY KEY ([Schema_GUID])
)
GO
INSERT INTO dbo.LU_DataType ([LU_DataType_GUID], [LU_DataType_Name], [LU_DataType_Description], [LU_DataType_Precision], [LU_DataType_DefaultValue], [LU_DataType_MinimumValue], [LU_DataType_MaximumValue], [LU_DataType_ValueLength]) VALUES ('575C7C4C-A734-4FB7-BC5B-84344741B9F2', N'Text', N'Text of a given length', 0, 1, 0, 0, 1)
INSERT INTO dbo.LU_DataType ([LU_DataType_GUID], [LU_DataType_Name], [LU_DataType_Description], [LU_DataType_Precision], [LU_DataType_DefaultValue], [LU_DataType_MinimumValue], [LU_DataType_MaximumValue], [LU_DataType_ValueLength]) VALUES ('6D218207-F099-4061-B051-6E30108F0E70', N'Index', N'Index of the record within its sample (built-in "Index" attribute)', 0, 0, 0, 0, 0)
INSERT INTO dbo.LU_DataType ([LU_DataType_GUID], [LU_DataType_Name], [LU_DataType_Description], [LU_DataType_Precision], [LU_DataType_DefaultValue], [LU_DataType_MinimumValue], [LU_DataType_MaximumValue], [LU_DataType_ValueLength]) VALUES ('3F1C2A6E-5B0D-4C44-9E21-7D0A8B6C1E01', N'Long', N'Whole number', 0, 1, 1, 1, 0)
INSERT INTO dbo.LU_DataType ([LU_DataType_GUID], [LU_DataType_Name], [LU_DataType_Description], [LU_DataType_Precision], [LU_DataType_DefaultValue], [LU_DataType_MinimumValue], [LU_DataType_MaximumValue], [LU_DataType_ValueLength]) VALUES ('8AFA371F-6E79-44E2-AA53-A07D8C4E4BC9', N'Float', N'Decimal number', 1, 1, 1, 1, 0)
INSERT INTO dbo.LU_DataType ([LU_DataType_GUID], [LU_DataType_Name], [LU_DataType_Description], [LU_DataType_Precision], [LU_DataType_DefaultValue], [LU_DataType_MinimumValue], [LU_DataType_MaximumValue], [LU_DataType_ValueLength]) VALUES ('429A3DD5-FFC9-48A9-9598-0A6ABBC37E1C', N'Boolean', N'Yes or no', 0, 1, 0, 0, 0)
INSERT INTO dbo.LU_DataType ([LU_DataType_GUID], [LU_DataType_Name], [LU_DataType_Description], [LU_DataType_Precision], [LU_DataType_DefaultValue], [LU_DataType_MinimumValue], [LU_DataType_MaximumValue], [LU_DataType_ValueLength]) VALUES ('D3BFEB32-F487-4912-A02C-700AFE579F45', N'Date/Time', N'Date and time', 0, 1, 1, 1, 0)
INSERT INTO dbo.LU_DataType ([LU_DataType_GUID], [LU_DataType_Name], [LU_DataType_Description], [LU_DataType_Precision], [LU_DataType_DefaultValue], [LU_DataType_MinimumValue], [LU_DataType_MaximumValue], [LU_DataType_ValueLength]) VALUES ('C9BFCC8A-A245-433D-9476-DC1A67843197', N'Memo', N'Long text', 0, 1, 0, 0, 0)
INSERT INTO dbo.LU_DataType ([LU_DataType_GUID], [LU_DataType_Name], [LU_DataType_Description], [LU_DataType_Precision], [LU_DataType_DefaultValue], [LU_DataType_MinimumValue], [LU_DataType_MaximumValue], [LU_DataType_ValueLength]) VALUES ('3F1C2A6E-5B0D-4C44-9E21-7D0A8B6C1E06', N'GUID', N'Unique identifier', 0, 0, 0, 0, 0)
INSERT INTO dbo.LU_DataType ([LU_DataType_GUID], [LU_DataType_Name], [LU_DataType_Description], [LU_DataType_Precision], [LU_DataType_DefaultValue], [LU_DataType_MinimumValue], [LU_DataType_MaximumValue], [LU_DataType_ValueLength]) VALUES ('80859F74-8B8D-4D47-9110-BF154E06F5F1', N'Species', N'Species code from the species lists', 0, 0, 0, 0, 0)
GO
INSERT INTO dbo.LU_Unit ([LU_Unit_GUID], [LU_Unit_Name], [LU_Unit_Symbol], [LU_Unit_System], [LU_Unit_Description], [LU_Unit_Format], [LU_Unit_Type]) VALUES ('61A6F083-3512-459A-9A1E-54A6E7C3CC84', N'NOT DEFINED', N'', NULL, N'No unit', NULL, NULL)
GO
INSERT INTO dbo.LU_DataLevel ([LU_DataLevel_GUID], [LU_DataLevel_Name], [LU_DataLevel_Description]) VALUES ('DE2BD740-4469-417D-8DA9-B0615F0E14EE', N'NOT DEFINED', N'No data level')
GO
INSERT INTO dbo.LU_Shape ([LU_Shape_GUID], [LU_Shape_Name], [LU_Shape_Shape], [LU_Shape_bLength], [LU_Shape_bWidth], [LU_Shape_bRadius], [LU_Shape_bHeight], [LU_Shape_Description]) VALUES ('3F1C2A6E-5B0D-4C44-9E21-7D0A8B6C1E10', N'NOT DEFINED', NULL, 0, 0, 0, 0, N'No plot shape')
GO
