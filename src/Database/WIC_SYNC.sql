-- Catalog WIC_SYNC: the synchronization tables that the library's adapters and helpers use.

-- An agency's disconnected server (FFClinicID NULL) or a clinic's NDT server.
CREATE TABLE [dbo].[SyncGroup] (
    [ID] UNIQUEIDENTIFIER NOT NULL UNIQUE,
    [GroupID] SMALLINT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [FFLocalAgencyID] SMALLINT NOT NULL,
    [FFClinicID] INT NULL,
    [Status] CHAR(1) NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[Laptop] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [SG_ID] UNIQUEIDENTIFIER NOT NULL REFERENCES [SyncGroup] ([ID]),
    [MSDEInstanceNm] VARCHAR(15) NOT NULL,
    [Active] INT NOT NULL,
    [ScheduleOffset] SMALLINT NOT NULL,
    [LocalAccntNm] VARCHAR(50) NOT NULL,
    [LocalAccntID] VARCHAR(50) NOT NULL,
    [LocalAccntPW] VARCHAR(50) NOT NULL,
    [SAAccntPW] VARCHAR(50) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [Status] CHAR(1) NOT NULL
);

CREATE TABLE [dbo].[LaptopInitialization] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [LAP_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_LaptopInitialization_Laptop] REFERENCES [Laptop] ([ID]),
    [InitialValidationKey] CHAR(10) NOT NULL,
    [ExpireDt] SMALLDATETIME NOT NULL,
    [ValidationDt] SMALLDATETIME NULL,
    [ResetKeys] BIT NULL,
    [EnvVariables] TEXT NULL,
    [AuthorizationKey] CHAR(4) NULL,
    [FFFamilyID] INT NOT NULL,
    [FFMemberID] INT NOT NULL,
    [FINr] INT NOT NULL,
    [FFErrorID] INT NOT NULL,
    [Status] CHAR(1) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

-- One synchronization session of a laptop.
CREATE TABLE [dbo].[SynchronizationLog] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [LAP_ID] UNIQUEIDENTIFIER NOT NULL REFERENCES [Laptop] ([ID]),
    [UserID] VARCHAR(50) NULL,
    [SynchStartDt] DATETIME NOT NULL,
    [StartUploadDt] DATETIME NULL,
    [EndUploadDt] DATETIME NULL,
    [StartDownloadDt] DATETIME NULL,
    [EndDownloadDt] DATETIME NULL
);

CREATE TABLE [dbo].[SynchronizationLogDetail] (
    [LS_ID] UNIQUEIDENTIFIER NOT NULL REFERENCES [SynchronizationLog] ([ID]),
    [Dt] DATETIME NOT NULL,
    [EventMessage] VARCHAR(1000) NULL
);

CREATE TABLE [dbo].[SynchronizationLogError] (
    [LS_ID] UNIQUEIDENTIFIER NOT NULL REFERENCES [SynchronizationLog] ([ID]),
    [Dt] DATETIME NOT NULL,
    [ErrorMessage] VARCHAR(1000) NULL
);

-- A dataset's changes uploaded from a laptop; ProcessedDt stays NULL until they are applied.
CREATE TABLE [dbo].[LaptopDiffgram] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [DatasetNm] VARCHAR(100) NOT NULL,
    [DatasetVersion] VARCHAR(20) NOT NULL,
    [Diffgram] VARBINARY(MAX) NOT NULL,
    [LaptopMachNm] VARCHAR(50) NULL,
    [FFIDGrouping] INT NULL,
    [LS_ID] UNIQUEIDENTIFIER NULL,
    [InsertDt] DATETIME NOT NULL,
    [ProcessedDt] DATETIME NULL,
    [UpdateDt] DATETIME NOT NULL
);
