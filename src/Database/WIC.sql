-- Catalog WIC: the tables, views and keys that the library's adapters and helpers use.

CREATE TABLE [dbo].[LocalAgency] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [FFLocalAgencyID] SMALLINT NOT NULL,
    [ContactTitle] VARCHAR(30) NULL,
    [Name] VARCHAR(50) NOT NULL,
    [RetailCoordinator] VARCHAR(40) NULL,
    [EmailAddress] VARCHAR(50) NULL,
    [BusinessAreaCode] CHAR(3) NULL,
    [BusinessPhoneNr] CHAR(7) NULL,
    [BusinessPhoneExt] CHAR(5) NULL,
    [FaxAreaCode] CHAR(3) NULL,
    [FaxPhoneNumber] CHAR(7) NULL,
    [ContactNm] VARCHAR(40) NULL,
    [BFPCIn] BIT NULL,
    [AttentionNm] VARCHAR(40) NULL,
    [StreetAddrLine1] VARCHAR(30) NULL,
    [StreetAddrLine2] VARCHAR(30) NULL,
    [POBox] VARCHAR(10) NULL,
    [Suite] CHAR(5) NULL,
    [City] VARCHAR(30) NOT NULL,
    [State] CHAR(2) NOT NULL,
    [ZipCode] CHAR(5) NOT NULL,
    [ZipPlus4] CHAR(4) NULL,
    [CountyNm] VARCHAR(13) NOT NULL,
    [Status] CHAR(1) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[Clinic] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [LA_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_Clinic_LocalAgency] REFERENCES [LocalAgency] ([ID]),
    [FFClinicID] INT NOT NULL,
    [FFLocalAgencyID] SMALLINT NOT NULL,
    [Name] VARCHAR(50) NOT NULL,
    [EmailAddress] VARCHAR(50) NULL,
    [FaxAreaCode] CHAR(3) NULL,
    [FaxPhoneNumber] CHAR(7) NULL,
    [StatusEffectiveDt] DATETIMEOFFSET NOT NULL,
    [StatusEndDt] DATETIMEOFFSET NULL,
    [AttentionNm] VARCHAR(40) NULL,
    [DisconnectedClinicIn] BIT NULL,
    [InventoryPointIn] BIT NULL,
    [AutoDialerIn] BIT NOT NULL,
    [ADMissedApptIn] BIT NOT NULL,
    [ADFutureApptIn] BIT NOT NULL,
    [ADDaysNr] TINYINT NULL,
    [ScalesUsedCd] CHAR(4) NULL,
    [AltitudeCd] CHAR(4) NULL,
    [PhysicalStreetAddrLine1] VARCHAR(30) NULL,
    [PhysicalStreetAddrLine2] VARCHAR(30) NULL,
    [PhysicalSuite] CHAR(5) NULL,
    [PhysicalCity] VARCHAR(30) NULL,
    [PhysicalState] CHAR(2) NULL,
    [PhysicalZipCode] CHAR(5) NULL,
    [PhysicalZipPlus4] CHAR(4) NULL,
    [PhysicalCountyNm] VARCHAR(13) NULL,
    [NDTComputerNm] VARCHAR(100) NULL,
    [NDTInstanceNm] VARCHAR(100) NULL,
    [AllowLogonIn] BIT NOT NULL,
    [NDTLastSyncDate] DATETIMEOFFSET NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL,
    [ScheduleIntervalNr] SMALLINT NULL,
    [FiIssuedNr] INT NULL,
    [SeparateSnapshotIn] BIT NOT NULL,
    [AuthorizationKey] CHAR(4) NULL,
    [PhoneAreaCode] CHAR(3) NULL,
    [PhoneNr] CHAR(7) NULL,
    [PhoneExt] CHAR(5) NULL,
    [EBTStartDt] DATETIMEOFFSET NULL
);

CREATE TABLE [dbo].[BroadcastMessage] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Title] VARCHAR(40) NOT NULL,
    [Body] VARCHAR(8000) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL,
    [StartDtTm] DATETIMEOFFSET NOT NULL,
    [EndDtTm] DATETIMEOFFSET NULL
);

CREATE TABLE [dbo].[CodeType] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [ShortDc] VARCHAR(25) NOT NULL,
    [LongDc] VARCHAR(50) NULL,
    [CanEditCd] CHAR(4) NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[Code] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [CT_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_CodeType_Code] REFERENCES [CodeType] ([ID]),
    [AssignedCd] CHAR(4) NOT NULL,
    [DisplaySeqNr] SMALLINT NULL,
    [CanEditIn] BIT NOT NULL,
    [LongDc] VARCHAR(50) NOT NULL,
    [Status] CHAR(1) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[CodeForeignLanguage] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Code_ID] UNIQUEIDENTIFIER NOT NULL REFERENCES [Code] ([ID]),
    [OutputLanguageCd] CHAR(4) NOT NULL,
    [LongDC] VARCHAR(50) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [Insertdt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[Message] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Title] VARCHAR(40) NOT NULL,
    [CategoryCd] CHAR(4) NOT NULL,
    [HighPriorityIn] BIT NOT NULL,
    [PostedDt] DATETIMEOFFSET NOT NULL,
    [ExpirationDt] DATETIMEOFFSET NULL,
    [Body] VARCHAR(1000) NOT NULL,
    [BusinessServiceCd] CHAR(4) NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[SignatureImage] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER NOT NULL,
    [CapturedImage] VARBINARY(MAX) NULL,
    [SPP_ID] UNIQUEIDENTIFIER NULL,
    [UserText] VARCHAR(MAX) NULL,
    [NoSignatureReasonCd] CHAR(4) NULL,
    [PersonType] VARCHAR(25) NULL,
    [InsertStfpId] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [CaptureDt] DATETIMEOFFSET NULL
);

CREATE TABLE [dbo].[FamilyClinic] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Cln_ID] UNIQUEIDENTIFIER NOT NULL REFERENCES [Clinic] ([ID]),
    [BFam_ID] UNIQUEIDENTIFIER NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL,
    [EffectiveDt] DATETIMEOFFSET NOT NULL,
    [EndDt] DATETIMEOFFSET NULL
);

-- The last FI number handed out; usp_GetFINumbers reserves the numbers after it.
CREATE TABLE [dbo].[FINumber] (
    [LastFINr] INT NOT NULL
);

-- The staff persons whose logins are cached at an agency, or at one of its clinics.
CREATE TABLE [dbo].[StaffPersonCache] (
    [Stfp_ID] UNIQUEIDENTIFIER NOT NULL,
    [LA_ID] UNIQUEIDENTIFIER NOT NULL REFERENCES [LocalAgency] ([ID]),
    [Cln_ID] UNIQUEIDENTIFIER NULL REFERENCES [Clinic] ([ID]),
    [CachedDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[State] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [StateAbbreviation] CHAR(2) NOT NULL,
    [Name] VARCHAR(50) NOT NULL,
    [Status] CHAR(1) NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[Zipcode] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [ZIPCODE] INT NOT NULL,
    [State_ID] UNIQUEIDENTIFIER NOT NULL,
    [County_ID] UNIQUEIDENTIFIER NOT NULL,
    [City_ID] UNIQUEIDENTIFIER NULL,
    [Status] CHAR(1) NOT NULL
);

CREATE TABLE [dbo].[UIOutputTemplate] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Name] VARCHAR(50) NOT NULL,
    [CSListingCd] CHAR(4) NOT NULL,
    [Body] VARCHAR(MAX) NULL,
    [DisplaySeqNr] TINYINT NULL,
    [CanEditIn] BIT NOT NULL,
    [UIOutputKey] TINYINT NOT NULL,
    [RootReportIn] BIT NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[UIOutputImage] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [ImageTypeCd] CHAR(4) NOT NULL,
    [OutputImage] VARBINARY(MAX) NOT NULL,
    [InsertStfpId] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[SystemParameter] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Name] VARCHAR(50) NOT NULL,
    [IntegerValue] INT NULL,
    [DecimalValue] DECIMAL(9,2) NULL,
    [CharacterValue] VARCHAR(100) NULL,
    [PairMax] DECIMAL(9,2) NULL,
    [PairMin] DECIMAL(9,2) NULL,
    [Description] VARCHAR(250) NULL,
    [CanEditIn] BIT NOT NULL,
    [ParameterTypeCd] CHAR(4) NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[PeerGroup] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [PeerGroupNumber] TINYINT NOT NULL,
    [Status] CHAR(1) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[Error] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [PublicErrorCd] INT NOT NULL,
    [PublicErrorDc] VARCHAR(250) NOT NULL,
    [Resolution] VARCHAR(500) NULL,
    [MessageBoxType] BIGINT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[StaffPerson] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [UserID] VARCHAR(255) NOT NULL,
    [FirstName] VARCHAR(30) NOT NULL,
    [MiddleInitial] CHAR(1) NULL,
    [LastName] VARCHAR(30) NOT NULL,
    [LastNameSuffix] VARCHAR(4) NULL,
    [EmailAddress] VARCHAR(50) NULL,
    [JobTitleCd] CHAR(4) NULL,
    [StaffTypeCd] CHAR(4) NULL,
    [EncrAppPassword] VARCHAR(100) NOT NULL,
    [PWLockedIn] BIT NOT NULL,
    [LogonAttemptsNr] SMALLINT NOT NULL,
    [PrevPassword1] VARCHAR(100) NULL,
    [PrevPassword2] VARCHAR(100) NULL,
    [PrevPassword3] VARCHAR(100) NULL,
    [PWResetIn] BIT NULL,
    [Status] CHAR(1) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL,
    [CacheNr] TINYINT NOT NULL,
    [UpdateStfpId] UNIQUEIDENTIFIER NULL,
    [PWExpirationDt] DATETIMEOFFSET NOT NULL,
    [LastLogonDt] DATETIMEOFFSET NOT NULL,
    [LastPWChgDt] DATETIMEOFFSET NULL,
    [UpdateDt] DATETIMEOFFSET NULL
);

CREATE TABLE [dbo].[Role] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Name] VARCHAR(50) NOT NULL,
    [Status] CHAR(1) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[Unit] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Name] VARCHAR(50) NOT NULL,
    [BusinessServiceCd] CHAR(4) NOT NULL,
    [TodayIn] BIT NOT NULL,
    [DisconnectedIn] BIT NOT NULL,
    [TaskIn] BIT NOT NULL,
    [StateIn] BIT NULL,
    [LAIn] BIT NULL,
    [ClinicIn] BIT NULL,
    [DisplaySeqNr] TINYINT NOT NULL,
    [ParameterName] VARCHAR(100) NULL,
    [ParameterValue] VARCHAR(50) NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[UnitPermission] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Unit_ID] UNIQUEIDENTIFIER NULL REFERENCES [Unit] ([ID]),
    [Role_ID] UNIQUEIDENTIFIER NULL CONSTRAINT [FK_UnitPermission_Role] REFERENCES [Role] ([ID]),
    [StateNewIn] BIT NULL,
    [StateEditIn] BIT NULL,
    [StateEditTodayIn] BIT NULL,
    [StateDeleteIn] BIT NULL,
    [StateDeleteTodayIn] BIT NULL,
    [StateViewIn] BIT NULL,
    [StateExecuteIn] BIT NULL,
    [LANewIn] BIT NULL,
    [LAEditIn] BIT NULL,
    [LAEditTodayIn] BIT NULL,
    [LADeleteIn] BIT NULL,
    [LADeleteTodayIn] BIT NULL,
    [LAViewIn] BIT NULL,
    [LAExecuteIn] BIT NULL,
    [ClinicNewIn] BIT NULL,
    [ClinicEditIn] BIT NULL,
    [ClinicEditTodayIn] BIT NULL,
    [ClinicDeleteIn] BIT NULL,
    [ClinicDeleteTodayIn] BIT NULL,
    [ClinicViewIn] BIT NULL,
    [ClinicExecuteIn] BIT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

-- A staff person working at a clinic, and the roles they hold there.
CREATE TABLE [dbo].[ClinicStaff] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Cln_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_Clinic_ClinicStaff] REFERENCES [Clinic] ([ID]),
    [StfP_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_StaffPerson_ClinicStaff] REFERENCES [StaffPerson] ([ID]),
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[ClinicStaffRole] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [ClnStfp_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_ClinicStaffRole_ClinicStaff] REFERENCES [ClinicStaff] ([ID]),
    [Role_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_ClinicStaffRole_Role] REFERENCES [Role] ([ID]),
    [Status] CHAR(1) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[BFPeerCounselor] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Stfp_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_BFPeerCounselor_StaffPerson] REFERENCES [StaffPerson] ([ID]),
    [RecordedDt] DATETIMEOFFSET NOT NULL,
    [LanguageCd] CHAR(4) NULL,
    [EducationLevelCd] CHAR(4) NULL,
    [BreastFeedingEdCd] CHAR(4) NULL,
    [PrimaryAreaCode] CHAR(3) NULL,
    [PrimaryPhoneNr] CHAR(7) NULL,
    [PrimaryPhoneTypeCd] CHAR(4) NULL,
    [AlternateAreaCode] CHAR(3) NULL,
    [AlternatePhoneNr] CHAR(7) NULL,
    [AlternatePhoneTypeCd] CHAR(4) NULL,
    [City] VARCHAR(30) NULL,
    [ZipCode] CHAR(5) NOT NULL,
    [Notes] VARCHAR(200) NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[BFPeerCounselorDetail] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [BFPeerCounselor_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_BFPeerCounselorDetail_BFPeerCounselor] REFERENCES [BFPeerCounselor] ([ID]),
    [EffectiveDt] DATETIMEOFFSET NULL,
    [DeactivationDt] DATETIMEOFFSET NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[FoodRule] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Name] VARCHAR(50) NOT NULL,
    [MaxConstraintNr] DECIMAL(9,5) NOT NULL,
    [Partial2ConstraintNr] DECIMAL(9,5) NOT NULL,
    [Partial1ConstraintNr] DECIMAL(9,5) NOT NULL,
    [Status] CHAR(1) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[FoodRuleProd] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [FDR_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_RXRule_RXRuleProd] REFERENCES [FoodRule] ([ID]),
    [Prod_ID] UNIQUEIDENTIFIER NOT NULL,
    [NutritionalEqNr] DECIMAL(9,5) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[ParticipantProfile] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [ParticipantTypeCd] CHAR(4) NOT NULL,
    [BFExclusiveIn] BIT NOT NULL,
    [SpecialDietIn] BIT NOT NULL,
    [HomelessIn] BIT NOT NULL,
    [MultiplesIn] BIT NOT NULL,
    [MinAgeMoNr] TINYINT NULL,
    [MaxAgeMoNr] TINYINT NULL,
    [FoodPackageSwitchIn] BIT NOT NULL,
    [MRx_ID] UNIQUEIDENTIFIER NULL,
    [Status] CHAR(1) NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[FoodRulePartProfile] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [FDR_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_FoodRulePartProfile_FoodRule] REFERENCES [FoodRule] ([ID]),
    [PPro_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_FoodRulePartProfile_PartProfile] REFERENCES [ParticipantProfile] ([ID]),
    [Status] CHAR(1) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[ProductCategory] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [FC_ID] UNIQUEIDENTIFIER NOT NULL,
    [Name] VARCHAR(50) NOT NULL,
    [SubCategoryNr] SMALLINT NOT NULL,
    [CategoryNr] TINYINT NOT NULL
);

-- The log entries that batch jobs write; SortOrder is a rowversion.
CREATE TABLE [dbo].[BatchLog] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [BatchCd] VARCHAR(50) NOT NULL,
    [RecordCd] VARCHAR(50) NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [Detail] VARCHAR(500) NULL,
    [SortOrder] ROWVERSION,
    [GroupId] UNIQUEIDENTIFIER NULL
);

CREATE TABLE [dbo].[EBTMessageTypeCode] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [EBTMessageTypeCd] VARCHAR(10) NOT NULL,
    [EBTMessageTypeDc] VARCHAR(100) NOT NULL,
    [MessageQueryIn] BIT NOT NULL,
    [MessageResendIn] BIT NOT NULL,
    [DisplaySeqNr] SMALLINT NOT NULL,
    [Status] CHAR(1) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[EBTMessageLog] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [Incf_ID] UNIQUEIDENTIFIER NOT NULL,
    [EconomicUnitNr] BIGINT NOT NULL DEFAULT (0),
    [EBTMessageTypeCd] VARCHAR(10) NOT NULL,
    [EBTMessageDt] DATETIMEOFFSET NOT NULL,
    [EBTMessageContentsXML] NVARCHAR(MAX) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);

CREATE TABLE [dbo].[EBTMessageLogResponse] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [EBTML_ID] UNIQUEIDENTIFIER NOT NULL CONSTRAINT [FK_EBTMessageLogResponse_EBTMessageLog] REFERENCES [EBTMessageLog] ([ID]),
    [ResendDt] DATETIMEOFFSET NULL,
    [DispositionDt] DATETIMEOFFSET NOT NULL,
    [DispositionCd] VARCHAR(10) NOT NULL,
    [DispositionText] VARCHAR(255) NOT NULL DEFAULT (''),
    [EBTHostReturnCd] VARCHAR(10) NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [EBTMessageResponseContentsXML] NVARCHAR(MAX) NULL
);

-- Each message log with each of its responses and its type code's description.
CREATE VIEW [dbo].[vw_GetSAEBTMessageLogs] AS
SELECT l.ID, l.EBTMessageContentsXML, l.EBTMessageDt, l.EBTMessageTypeCd, l.Incf_ID, l.InsertDt, l.InsertStfpID, l.EconomicUnitNr,
       r.DispositionText, t.EBTMessageTypeDc, r.DispositionDt, r.DispositionCd, r.EBTMessageResponseContentsXML, r.ID AS EMLR_ID
FROM [dbo].[EBTMessageLog] l
INNER JOIN [dbo].[EBTMessageLogResponse] r ON r.EBTML_ID = l.ID
INNER JOIN [dbo].[EBTMessageTypeCode] t ON t.EBTMessageTypeCd = l.EBTMessageTypeCd;

CREATE TABLE [dbo].[EBTOnlineFileSequence] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [BatchCd] VARCHAR(50) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL,
    [ModifyStfpID] UNIQUEIDENTIFIER NOT NULL,
    [ModifyDt] DATETIME NOT NULL,
    [NextID] INT NOT NULL
);

CREATE TABLE [dbo].[UniqueRedemptionTransaction] (
    [ID] UNIQUEIDENTIFIER NOT NULL PRIMARY KEY,
    [IDFromHost] VARCHAR(50) NOT NULL,
    [TransactionTypeCd] VARCHAR(10) NOT NULL,
    [FileName] VARCHAR(255) NOT NULL,
    [InsertStfpID] UNIQUEIDENTIFIER NOT NULL,
    [InsertDt] DATETIME NOT NULL
);
