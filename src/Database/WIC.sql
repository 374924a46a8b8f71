-- WIC: the tables and columns that the library's SQL names, with the types, lengths and
-- nullability of the typed datasets' columns (for ActiveSession, of its adapter's parameters), and the
-- procedure usp_UpdateStaffPersonCache.

CREATE TABLE dbo.SystemParameter (
    Name varchar(50) NOT NULL,
    integerValue int NULL,
    characterValue varchar(255) NULL
)
GO
CREATE TABLE dbo.StaffPerson (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    UserID varchar(255) NOT NULL,
    FirstName varchar(30) NOT NULL,
    MiddleInitial char(1) NULL,
    LastName varchar(30) NOT NULL,
    LastNameSuffix char(4) NULL,
    EmailAddress varchar(50) NULL,
    JobTitleCd char(4) NULL,
    StaffTypeCd char(4) NULL,
    EncrAppPassword nvarchar(100) NOT NULL,
    PWLockedIn bit NOT NULL,
    LogonAttemptsNr smallint NOT NULL,
    PrevPassword1 nvarchar(100) NULL,
    PrevPassword2 nvarchar(100) NULL,
    PrevPassword3 nvarchar(100) NULL,
    PWResetIn bit NULL,
    CacheNr tinyint NOT NULL,
    Status char(1) NOT NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    PWExpirationDt datetimeoffset NOT NULL,
    LastLogonDt datetimeoffset NOT NULL,
    LastPWChgDt datetimeoffset NULL
)
GO
CREATE TABLE dbo.LocalAgency (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Name varchar(50) NOT NULL,
    Status char(1) NOT NULL
)
GO
CREATE TABLE dbo.Clinic (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    LA_ID uniqueidentifier NOT NULL,
    FFClinicID int NOT NULL,
    FFLocalAgencyID smallint NOT NULL,
    Name varchar(50) NOT NULL,
    EmailAddress varchar(50) NULL,
    PhoneAreaCode char(3) NULL,
    PhoneNr char(7) NULL,
    PhoneExt char(5) NULL,
    FaxAreaCode char(3) NULL,
    FaxPhoneNumber char(7) NULL,
    SeparateSnapshotIn bit NOT NULL,
    AttentionNm varchar(40) NULL,
    ScheduleIntervalNr smallint NULL,
    DisconnectedClinicIn bit NULL,
    InventoryPointIn bit NULL,
    AutoDialerIn bit NOT NULL,
    ADMissedApptIn bit NOT NULL,
    ADFutureApptIn bit NOT NULL,
    ADDaysNr tinyint NULL,
    ScalesUsedCd char(4) NULL,
    AltitudeCd char(4) NULL,
    PhysicalStreetAddrLine1 varchar(30) NULL,
    PhysicalStreetAddrLine2 varchar(30) NULL,
    PhysicalSuite char(5) NULL,
    PhysicalCity varchar(30) NULL,
    PhysicalState char(2) NULL,
    PhysicalZipCode char(5) NULL,
    PhysicalZipPlus4 char(4) NULL,
    PhysicalCountyNm varchar(13) NULL,
    NDTComputerNm varchar(100) NULL,
    NDTInstanceNm varchar(100) NULL,
    AllowLogonIn bit NOT NULL,
    FiIssuedNr int NULL,
    AuthorizationKey char(4) NULL,
    InsertStfpID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyStfpID uniqueidentifier NOT NULL,
    ModifyDt datetime NOT NULL,
    NDTLastSyncDate datetimeoffset NULL,
    StatusEffectiveDt datetimeoffset NOT NULL,
    StatusEndDt datetimeoffset NULL
)
GO
CREATE TABLE dbo.ClinicStaff (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    StfP_ID uniqueidentifier NOT NULL,
    Cln_ID uniqueidentifier NOT NULL
)
GO
CREATE TABLE dbo.Role (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Name varchar(50) NOT NULL,
    Status char(1) NOT NULL
)
GO
CREATE TABLE dbo.ClinicStaffRole (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    ClnStfp_ID uniqueidentifier NOT NULL,
    Role_ID uniqueidentifier NOT NULL,
    Status char(1) NOT NULL
)
GO
CREATE TABLE dbo.Unit (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Name varchar(50) NOT NULL,
    BusinessServiceCd char(4) NOT NULL,
    TodayIn bit NOT NULL,
    DisconnectedIn bit NOT NULL,
    TaskIn bit NOT NULL,
    StateIn bit NULL,
    LAIn bit NULL,
    ClinicIn bit NULL
)
GO
CREATE TABLE dbo.UnitPermission (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Unit_ID uniqueidentifier NULL,
    Role_ID uniqueidentifier NULL,
    StateNewIn bit NULL,
    StateEditIn bit NULL,
    StateEditTodayIn bit NULL,
    StateDeleteIn bit NULL,
    StateDeleteTodayIn bit NULL,
    StateViewIn bit NULL,
    StateExecuteIn bit NULL,
    LANewIn bit NULL,
    LAEditIn bit NULL,
    LAEditTodayIn bit NULL,
    LADeleteIn bit NULL,
    LADeleteTodayIn bit NULL,
    LAViewIn bit NULL,
    LAExecuteIn bit NULL,
    ClinicNewIn bit NULL,
    ClinicEditIn bit NULL,
    ClinicEditTodayIn bit NULL,
    ClinicDeleteIn bit NULL,
    ClinicDeleteTodayIn bit NULL,
    ClinicViewIn bit NULL,
    ClinicExecuteIn bit NULL
)
GO
CREATE TABLE dbo.ActiveSession (
    ID uniqueidentifier NOT NULL PRIMARY KEY,
    Status char(1) NOT NULL,
    StfP_ID uniqueidentifier NOT NULL,
    Cln_ID uniqueidentifier NOT NULL,
    InsertDt datetime NOT NULL,
    ModifyDt datetime NOT NULL,
    PreventTimeoutIn bit NOT NULL
)
GO
-- Marks the cached staff data of a clinic as changed: every StaffPerson linked to the clinic
-- through ClinicStaff gets CacheNr raised by one, from 255 (a tinyint's largest) back to 0.
CREATE PROCEDURE dbo.usp_UpdateStaffPersonCache
    @LA_FFID int = NULL,
    @LA_GUID uniqueidentifier,
    @Clinic_FFID int = NULL,
    @Clinic_GUID uniqueidentifier
AS
    UPDATE dbo.StaffPerson SET CacheNr = (CacheNr + 1) % 256
    WHERE ID IN (SELECT StfP_ID FROM dbo.ClinicStaff WHERE Cln_ID = @Clinic_GUID)
GO
