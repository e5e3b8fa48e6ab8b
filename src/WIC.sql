-- The WIC tables that the datasets' table adapters read and write.
CREATE TABLE [CompetencyType] (
    [ID] uniqueidentifier NOT NULL CONSTRAINT [PK_CompetencyType] PRIMARY KEY,
    [StaffTypeCd] char(4) NOT NULL,
    [Title] varchar(40) NOT NULL,
    [Description] varchar(60) NULL,
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL
);

CREATE TABLE [TimeStudyActivityType] (
    [ID] uniqueidentifier NOT NULL CONSTRAINT [PK_TimeStudyActivityType] PRIMARY KEY,
    [StaffTypeCd] char(4) NOT NULL,
    [ShortDescription] varchar(40) NOT NULL,
    [CostCategoryCd] char(4) NOT NULL,
    [LongDescription] varchar(100) NULL,
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [NonSchActIn] bit NOT NULL
);

CREATE TABLE [NonSerializedInventoryCategory] (
    [ID] uniqueidentifier NOT NULL CONSTRAINT [PK_NonSerializedInventoryCategory] PRIMARY KEY,
    [Name] varchar(50) NOT NULL,
    [BFEquipmentIn] bit NOT NULL,
    [DisplaySeqNr] tinyint NOT NULL,
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL
);

CREATE TABLE [NonSerializedInventoryType] (
    [ID] uniqueidentifier NOT NULL CONSTRAINT [PK_NonSerializedInventoryType] PRIMARY KEY,
    [NSIC_ID] uniqueidentifier NOT NULL,
    [Description] varchar(100) NOT NULL,
    [DisplaySeqNr] smallint NOT NULL,
    [StateIn] bit NOT NULL,
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    CONSTRAINT [FK_NonSerializedInventoryType_NonSerializedInventoryCategory] FOREIGN KEY ([NSIC_ID]) REFERENCES [NonSerializedInventoryCategory] ([ID])
);

CREATE TABLE [SerializedInventoryCategory] (
    [ID] uniqueidentifier NOT NULL CONSTRAINT [PK_SerializedInventoryCategory] PRIMARY KEY,
    [Name] varchar(50) NOT NULL,
    [BFEquipmentIn] bit NOT NULL,
    [DisplaySeqNr] tinyint NOT NULL,
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL
);

CREATE TABLE [SerializedInventoryType] (
    [ID] uniqueidentifier NOT NULL CONSTRAINT [PK_SerializedInventoryType] PRIMARY KEY,
    [SIC_ID] uniqueidentifier NOT NULL,
    [Description] varchar(100) NOT NULL,
    [DisplaySeqNr] tinyint NOT NULL,
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    CONSTRAINT [FK_SerializedInventoryCategory_SerializedInventoryType] FOREIGN KEY ([SIC_ID]) REFERENCES [SerializedInventoryCategory] ([ID])
);

CREATE TABLE [SerializedInventoryItem] (
    [ID] uniqueidentifier NOT NULL CONSTRAINT [PK_SerializedInventoryItem] PRIMARY KEY,
    [LA_ID] uniqueidentifier NOT NULL,
    [Cln_ID] uniqueidentifier NULL,
    [SIT_ID] uniqueidentifier NOT NULL,
    [ProductSerialNr] varchar(50) NOT NULL,
    [InventoryNr] int NULL,
    [RentalCompany] varchar(50) NULL,
    [Description] varchar(max) NOT NULL,
    [RecordedDt] datetimeoffset NOT NULL,
    CONSTRAINT [FK_SerializedInventoryItem_SerializedInventoryType] FOREIGN KEY ([SIT_ID]) REFERENCES [SerializedInventoryType] ([ID])
);

CREATE TABLE [SerializedInventoryItemHistory] (
    [ID] uniqueidentifier NOT NULL CONSTRAINT [PK_SerializedInventoryItemHistory] PRIMARY KEY,
    [SII_ID] uniqueidentifier NOT NULL,
    [TransactionTypeCd] char(4) NOT NULL,
    [RecordedDt] datetimeoffset NOT NULL,
    CONSTRAINT [FK_SerializedInventoryItemHistory_SerializedInventoryItem] FOREIGN KEY ([SII_ID]) REFERENCES [SerializedInventoryItem] ([ID])
);

CREATE TABLE [TimeStudy] (
    [ID] uniqueidentifier NOT NULL CONSTRAINT [PK_TimeStudy] PRIMARY KEY,
    [FTEDefinitionNr] decimal(4,1) NOT NULL,
    [LA_ID] uniqueidentifier NULL,
    [Status] char(1) NOT NULL,
    [InsertStfpID] uniqueidentifier NOT NULL,
    [InsertDt] datetime NOT NULL,
    [ModifyStfpID] uniqueidentifier NOT NULL,
    [ModifyDt] datetime NOT NULL,
    [EndDt] datetimeoffset NOT NULL,
    [SubmissionDeadlineDt] datetimeoffset NOT NULL,
    [StartDt] datetimeoffset NOT NULL
);

CREATE TABLE [TimeStudyStaff] (
    [ID] uniqueidentifier NOT NULL CONSTRAINT [PK_TimeStudyStaff] PRIMARY KEY,
    [TS_ID] uniqueidentifier NOT NULL,
    CONSTRAINT [FK_TimeStudyStaff_TimeStudy] FOREIGN KEY ([TS_ID]) REFERENCES [TimeStudy] ([ID])
);
