-- PUB.sql: schema and starting data of catalog PUB, the program's shared catalog on SQL Server.
-- It holds the users, the companies (accounts), the user options that drive the navigator,
-- the tasks of AltaTec/UCTasks, the PUB-side HP3000 mirror tables (ALNETO_VENDOR, NABASE_NA)
-- and the DALREREL_Import_* tables, with every stored procedure the parts call on PUB.
-- Run it inside an empty catalog named PUB (no USE / CREATE DATABASE here).
-- Starting login: user admin, password admin (administrator), company HS61 (HP at 127.0.0.1).

SET NOCOUNT ON
GO

CREATE TABLE dbo.Users (
    UserID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    UserName varchar(50) NOT NULL,
    UserPassword varchar(50) NOT NULL,
    UserFullName varchar(50) NOT NULL,
    UserEmail varchar(50) NOT NULL DEFAULT '',
    IsAccountLocked bit NOT NULL DEFAULT 0,
    IsAdministrator bit NOT NULL DEFAULT 0,
    DateCreated datetime NOT NULL DEFAULT (GETDATE()),
    CurrentCompany varchar(10) NOT NULL,
    CurrentCatalog varchar(10) NOT NULL,
    HPSessionName varchar(10) NOT NULL DEFAULT ''
)
GO

CREATE TABLE dbo.Company (
    Account varchar(10) NOT NULL PRIMARY KEY,
    [Company Name] varchar(50) NULL,
    Address1 varchar(30) NULL,
    address2 varchar(30) NULL,
    CITY varchar(20) NULL,
    STATE varchar(10) NULL,
    ZIP varchar(10) NULL,
    PHONE varchar(20) NULL,
    FAX varchar(20) NULL,
    EMAIL varchar(20) NULL,
    WEBSITE varchar(20) NULL,
    LOGO varbinary(max) NULL,
    HPAddress varchar(50) NULL,
    HPUser varchar(8) NULL,
    HPUserPassword varchar(8) NULL,
    HPAccount varchar(8) NULL,
    HPAccountPassword varchar(8) NULL,
    HPGroup varchar(8) NULL,
    HPGroupPassword varchar(8) NULL,
    HPFtpUser varchar(8) NULL,
    HPFtpPassword varchar(8) NULL,
    HPODBCType varchar(20) NULL
)
GO

CREATE TABLE dbo.UserOptions (
    Account varchar(10) NOT NULL,
    UserID int NOT NULL,
    OptionGroup varchar(20) NOT NULL,
    [Option] varchar(50) NOT NULL,
    Description varchar(50) NOT NULL,
    CommandString varchar(50) NOT NULL,
    IsGroup bit NOT NULL,
    IsProgram bit NOT NULL,
    IsView bit NOT NULL,
    IsReport bit NOT NULL,
    IsCustom bit NOT NULL,
    IsCrystal bit NOT NULL,
    IsAvailable bit NOT NULL,
    PRIMARY KEY (Account, UserID, OptionGroup, [Option])
)
GO

CREATE TABLE dbo.Projects (
    ProjectID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ProjectName varchar(100) NOT NULL,
    ProjectDescription varchar(255) NOT NULL
)
GO

CREATE TABLE dbo.Statuses (
    StatusID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    StatusText varchar(50) NOT NULL
)
GO

CREATE TABLE dbo.Priorities (
    PriorityID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PriorityText varchar(50) NOT NULL
)
GO

CREATE TABLE dbo.Tasks (
    TaskID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ProjectID int NOT NULL,
    ModifiedBy int NOT NULL,
    AssignedTo int NOT NULL,
    TaskSummary varchar(100) NOT NULL,
    TaskDescription varchar(1000) NOT NULL,
    PriorityID int NOT NULL,
    StatusID int NOT NULL,
    Progress int NOT NULL,
    IsDeleted bit NOT NULL,
    DateDue datetime NOT NULL,
    DateModified datetime NOT NULL,
    DateCreated datetime NOT NULL,
    Remind bit NULL,
    RemindDateTime datetime NULL
)
GO

CREATE TABLE dbo.DALREREL_Import_QuotaGroups (
    QUOTAID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [MATERIAL QUALITY] varchar(20) NULL,
    GARMENT nchar(20) NULL,
    CLASS varchar(12) NULL,
    CATEGORY smallint NULL,
    RATE decimal(18,2) NULL
)
GO

CREATE TABLE dbo.DALREREL_Import_BusinessContacts (
    [ACCOUNT-NO] varchar(6) NOT NULL PRIMARY KEY,
    [Rating ID] int NOT NULL
)
GO

CREATE TABLE dbo.CountriesFlag (
    Country varchar(50) NOT NULL PRIMARY KEY,
    Flag varbinary(max) NULL
)
GO

-- HP3000 mirror of ALNETO VENDOR (vendors, contractors, agents); type M = material vendor, C = contractor.
CREATE TABLE dbo.ALNETO_VENDOR (
    [ACCOUNT-NO] varchar(6) NOT NULL,
    [VENDOR-TYPE] varchar(4) NOT NULL,
    [FACTOR-NO] varchar(6) NOT NULL,
    [NAME] varchar(30) NOT NULL,
    [ADDRESS-1] varchar(30) NOT NULL,
    [ADDRESS-2] varchar(30) NOT NULL,
    [CITY] varchar(18) NOT NULL,
    [STATE] varchar(2) NOT NULL,
    [ZIP-CODE] varchar(10) NOT NULL,
    [COUNTRY] varchar(16) NOT NULL,
    [CONTACT-NAME] varchar(20) NOT NULL,
    [TELEPHONE] varchar(12) NOT NULL,
    [MOBIL] varchar(12) NOT NULL,
    [FAX] varchar(12) NOT NULL,
    [GARMENT-REG] varchar(10) NOT NULL,
    [GR-EXP-DATE] varchar(8) NOT NULL,
    [PROCESS-CODE] varchar(2) NOT NULL,
    [DATE-LAST-ORDER] varchar(8) NOT NULL,
    [STATUS] varchar(2) NOT NULL,
    [NOTES] varchar(40) NOT NULL,
    [REGULAR-TERMS] varchar(10) NOT NULL,
    [DATE-CREATED] varchar(8) NOT NULL,
    [DATE-LAST-CHANGD] varchar(8) NOT NULL,
    [WORKERS-COMP-NO] varchar(30) NOT NULL,
    [POLICY-NO] varchar(20) NOT NULL,
    [POLICY-EXP-DATE] varchar(8) NOT NULL,
    [EMAIL] varchar(36) NOT NULL,
    [WEBSITE] varchar(62) NOT NULL,
    [FILLER20] varchar(20) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE,
    PRIMARY KEY ([ACCOUNT-NO], [VENDOR-TYPE])
)
GO

-- Record counter of the PUB-side HP mirror sets (ALNETO VENDOR), like [AMS2_RECORD-LOC] of a
-- company catalog: read [RECORD-LOC], add one, write it back WHERE [REC-LOC-KEY] = '00'.
CREATE TABLE dbo.[ALNETO_RECORD-LOC] (
    [REC-LOC-KEY] varchar(2) NOT NULL PRIMARY KEY,
    [RECORD-LOC] bigint NOT NULL
)
GO

-- HP3000 mirror of NABASE NA (customers and contacts).
CREATE TABLE dbo.NABASE_NA (
    [CUST-NO] varchar(6) NOT NULL PRIMARY KEY,
    [NAME] varchar(20) NOT NULL,
    [ADDRESS-1] varchar(20) NOT NULL,
    [ADDRESS-2] varchar(20) NOT NULL,
    [CITY] varchar(18) NOT NULL,
    [STATE] varchar(4) NOT NULL,
    [ZIP-CODE] varchar(10) NOT NULL,
    [COUNTRY] varchar(2) NOT NULL,
    [PHONE] decimal(12,0) NOT NULL,
    [REGION] varchar(2) NOT NULL,
    [BILL-TO-NO] varchar(6) NOT NULL,
    [PAY-FROM-NO] varchar(6) NOT NULL,
    [SHIP-TO-NO] varchar(6) NOT NULL,
    [CORP-NO] varchar(6) NOT NULL,
    [TERMS] varchar(2) NOT NULL,
    [CREDIT-LIMIT] int NOT NULL,
    [STATUS] varchar(2) NOT NULL,
    [DATE-OPEN] varchar(8) NOT NULL,
    [DUNS-NO] varchar(9) NOT NULL,
    [FACTORED] varchar(1) NOT NULL,
    [FACTOR-NO] varchar(6) NOT NULL,
    [SLSM-NO] varchar(4) NOT NULL,
    [BUYER] varchar(20) NOT NULL,
    [PRIORITY] varchar(2) NOT NULL,
    [SHIP-VIA] varchar(10) NOT NULL,
    [CATEGORY] varchar(2) NOT NULL,
    [VENDOR-NO] varchar(10) NOT NULL,
    [RECORD-LOC] bigint NOT NULL UNIQUE
)
GO

-- ---------------------------------------------------------------- users and companies

-- Login (LoginFormDALREREL, CommandType.StoredProcedure). Column 5 IsAdministrator, 6 IsAccountLocked.
CREATE PROCEDURE dbo.GetUser @UserName varchar(50)
AS
BEGIN
    SET NOCOUNT ON
    SELECT UserID, UserName, UserPassword, UserFullName, UserEmail, IsAdministrator, IsAccountLocked,
           DateCreated, CurrentCompany, CurrentCatalog, HPSessionName
    FROM dbo.Users WHERE UserName = @UserName
END
GO

CREATE PROCEDURE dbo.GetUserID @UserID int
AS
BEGIN
    SET NOCOUNT ON
    SELECT UserID, UserName, UserPassword, UserFullName, UserEmail, IsAdministrator, IsAccountLocked,
           DateCreated, CurrentCompany, CurrentCatalog, HPSessionName
    FROM dbo.Users WHERE UserID = @UserID
END
GO

CREATE PROCEDURE dbo.GetUsers
AS
BEGIN
    SET NOCOUNT ON
    SELECT UserID, UserName, UserFullName, UserEmail, IsAdministrator, IsAccountLocked
    FROM dbo.Users ORDER BY UserID
END
GO

CREATE PROCEDURE dbo.GetCompany @Account varchar(10)
AS
BEGIN
    SET NOCOUNT ON
    SELECT Account, [Company Name], Address1, address2, CITY, STATE, ZIP, PHONE, FAX, EMAIL, WEBSITE, LOGO,
           HPAddress, HPUser, HPUserPassword, HPAccount, HPAccountPassword, HPGroup, HPGroupPassword,
           HPFtpUser, HPFtpPassword, HPODBCType
    FROM dbo.Company WHERE Account = @Account
END
GO

CREATE PROCEDURE dbo.GetCompanies
AS
BEGIN
    SET NOCOUNT ON
    SELECT Account, [Company Name], Address1, address2, CITY, STATE, ZIP, PHONE, FAX, EMAIL, WEBSITE, LOGO
    FROM dbo.Company ORDER BY Account
END
GO

-- ---------------------------------------------------------------- user options
-- Columns of GetUserOptions/GetUserOption: 0 Account, 1 OptionGroup, 2 Option, 3 IsAvailable,
-- 4 UserID, 5 Description, 6 IsGroup, 7 IsProgram, 8 IsView, 9 IsReport, 10 IsCustom,
-- 11 IsCrystal, 12 CommandString.
CREATE PROCEDURE dbo.GetUserOptions @UserID int, @Account varchar(10)
AS
BEGIN
    SET NOCOUNT ON
    SELECT Account, OptionGroup, [Option], IsAvailable, UserID, Description, IsGroup, IsProgram, IsView,
           IsReport, IsCustom, IsCrystal, CommandString
    FROM dbo.UserOptions WHERE UserID = @UserID AND Account = @Account
    ORDER BY OptionGroup, [Option]
END
GO

CREATE PROCEDURE dbo.GetUserOption @UserID int, @Account varchar(10), @Option varchar(50), @OptionGroup varchar(20)
AS
BEGIN
    SET NOCOUNT ON
    SELECT Account, OptionGroup, [Option], IsAvailable, UserID, Description, IsGroup, IsProgram, IsView,
           IsReport, IsCustom, IsCrystal, CommandString
    FROM dbo.UserOptions
    WHERE UserID = @UserID AND Account = @Account AND [Option] = @Option AND OptionGroup = @OptionGroup
END
GO

-- Navigator items of one option group (frmMainNet Setup<X>Group): 0 code (key), 1 name, 2 tag,
-- 3 allowed, 4 programs bar, 5 views bar, 6 reports bar, 7 new item (else toggles the designer
-- item with that key), 8 online report (else batch).
CREATE PROCEDURE dbo.GetUserOptionGroup @Account varchar(10), @UserID int, @OptionGroup varchar(20)
AS
BEGIN
    SET NOCOUNT ON
    SELECT [Option], Description, CommandString, IsAvailable, IsProgram, IsView, IsReport, IsCustom, IsCrystal
    FROM dbo.UserOptions
    WHERE Account = @Account AND UserID = @UserID AND OptionGroup = @OptionGroup AND IsGroup = 0
    ORDER BY IsView DESC, IsProgram DESC, [Option]
END
GO

CREATE PROCEDURE dbo.InsertUserOption @Account varchar(10), @UserID int, @OptionGroup varchar(20),
    @Option varchar(50), @Description varchar(50), @CommandString varchar(50), @IsGroup bit,
    @IsProgram bit, @IsView bit, @IsReport bit, @IsCustom bit, @IsCrystal bit, @IsAvailable bit
AS
BEGIN
    SET NOCOUNT ON
    INSERT INTO dbo.UserOptions (Account, UserID, OptionGroup, [Option], Description, CommandString,
        IsGroup, IsProgram, IsView, IsReport, IsCustom, IsCrystal, IsAvailable)
    VALUES (@Account, @UserID, @OptionGroup, @Option, @Description, @CommandString,
        @IsGroup, @IsProgram, @IsView, @IsReport, @IsCustom, @IsCrystal, @IsAvailable)
END
GO

-- Called with 6 arguments (Account, UserID, OptionGroup, Option, Description, flag: frmAccountSetup)
-- and with 5 (Account, UserID, OptionGroup, Option, flag: frmCopyUser); with 5 the flag arrives
-- in @Description and the description is left as it is.
CREATE PROCEDURE dbo.UpdateUserOption @Account varchar(10), @UserID int, @OptionGroup varchar(20),
    @Option varchar(50), @Description varchar(50), @IsAvailable bit = NULL
AS
BEGIN
    SET NOCOUNT ON
    IF @IsAvailable IS NULL
    BEGIN
        SET @IsAvailable = CAST(@Description AS int)
        UPDATE dbo.UserOptions SET IsAvailable = @IsAvailable
        WHERE Account = @Account AND UserID = @UserID AND OptionGroup = @OptionGroup AND [Option] = @Option
    END
    ELSE
    BEGIN
        UPDATE dbo.UserOptions SET Description = @Description, IsAvailable = @IsAvailable
        WHERE Account = @Account AND UserID = @UserID AND OptionGroup = @OptionGroup AND [Option] = @Option
    END
END
GO

-- ---------------------------------------------------------------- tasks (AltaTec, UCTasks)

CREATE PROCEDURE dbo.GetStatuses
AS
BEGIN
    SET NOCOUNT ON
    SELECT StatusID, StatusText FROM dbo.Statuses ORDER BY StatusID
END
GO

CREATE PROCEDURE dbo.GetPriorities
AS
BEGIN
    SET NOCOUNT ON
    SELECT PriorityID, PriorityText FROM dbo.Priorities ORDER BY PriorityID
END
GO

CREATE PROCEDURE dbo.GetProject @ProjectName varchar(100)
AS
BEGIN
    SET NOCOUNT ON
    SELECT ProjectID, ProjectName, ProjectDescription FROM dbo.Projects WHERE ProjectName = @ProjectName
END
GO

CREATE PROCEDURE dbo.InsertProject @ProjectName varchar(100), @ProjectDescription varchar(255)
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO dbo.Projects (ProjectName, ProjectDescription) VALUES (@ProjectName, @ProjectDescription)
    SELECT ProjectID, ProjectName, ProjectDescription FROM dbo.Projects WHERE ProjectID = SCOPE_IDENTITY()
END
GO

-- Task lists: 0 TaskID, 1 ProjectID, 2 ModifiedBy, 3 AssignedTo, 4 TaskSummary, 5 TaskDescription, ...
CREATE VIEW dbo.TaskList
AS
SELECT t.TaskID, t.ProjectID, t.ModifiedBy, t.AssignedTo, t.TaskSummary, t.TaskDescription,
       t.PriorityID, t.StatusID, t.Progress, t.IsDeleted, t.DateDue, t.DateModified, t.DateCreated,
       m.UserFullName AS ModifiedByText, a.UserFullName AS AssignedToText, p.PriorityText,
       s.StatusText, j.ProjectName
FROM dbo.Tasks t
LEFT JOIN dbo.Users m ON m.UserID = t.ModifiedBy
LEFT JOIN dbo.Users a ON a.UserID = t.AssignedTo
LEFT JOIN dbo.Priorities p ON p.PriorityID = t.PriorityID
LEFT JOIN dbo.Statuses s ON s.StatusID = t.StatusID
LEFT JOIN dbo.Projects j ON j.ProjectID = t.ProjectID
GO

CREATE PROCEDURE dbo.GetTasks @ProjectID int
AS
BEGIN
    SET NOCOUNT ON
    SELECT * FROM dbo.TaskList WHERE ProjectID = @ProjectID AND IsDeleted = 0 ORDER BY DateDue
END
GO

CREATE PROCEDURE dbo.GetTaskCalendar @UserID int
AS
BEGIN
    SET NOCOUNT ON
    SELECT * FROM dbo.TaskList WHERE AssignedTo = @UserID AND IsDeleted = 0 ORDER BY DateDue
END
GO

CREATE PROCEDURE dbo.GetTaskCreatedBY @UserID int
AS
BEGIN
    SET NOCOUNT ON
    SELECT * FROM dbo.TaskList WHERE ModifiedBy = @UserID AND IsDeleted = 0 ORDER BY DateDue
END
GO

CREATE PROCEDURE dbo.GetTaskStatusCount @UserID int
AS
BEGIN
    SET NOCOUNT ON
    SELECT s.StatusText AS STATUS, COUNT(t.TaskID) AS Tasks, s.StatusID
    FROM dbo.Tasks t INNER JOIN dbo.Statuses s ON s.StatusID = t.StatusID
    WHERE t.AssignedTo = @UserID AND t.IsDeleted = 0
    GROUP BY s.StatusText, s.StatusID
    ORDER BY s.StatusID
END
GO

-- By position: 0-12 the task, 13-16 texts, 17 Remind, 18 RemindDateTime.
CREATE PROCEDURE dbo.GetOneTask @TaskID int
AS
BEGIN
    SET NOCOUNT ON
    SELECT t.TaskID, t.ProjectID, t.ModifiedBy, t.AssignedTo, t.TaskSummary, t.TaskDescription,
           t.PriorityID, t.StatusID, t.Progress, t.IsDeleted, t.DateDue, t.DateModified, t.DateCreated,
           j.ProjectName, a.UserFullName AS AssignedToText, p.PriorityText, s.StatusText,
           t.Remind, t.RemindDateTime
    FROM dbo.Tasks t
    LEFT JOIN dbo.Users a ON a.UserID = t.AssignedTo
    LEFT JOIN dbo.Priorities p ON p.PriorityID = t.PriorityID
    LEFT JOIN dbo.Statuses s ON s.StatusID = t.StatusID
    LEFT JOIN dbo.Projects j ON j.ProjectID = t.ProjectID
    WHERE t.TaskID = @TaskID
END
GO

CREATE PROCEDURE dbo.InsertTask @ProjectID int, @ModifiedBy int, @AssignedTo int, @TaskSummary varchar(100),
    @TaskDescription varchar(1000), @PriorityID int, @StatusID int, @Progress int, @DateDue datetime,
    @Remind bit, @RemindDateTime datetime
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO dbo.Tasks (ProjectID, ModifiedBy, AssignedTo, TaskSummary, TaskDescription, PriorityID,
        StatusID, Progress, IsDeleted, DateDue, DateModified, DateCreated, Remind, RemindDateTime)
    VALUES (@ProjectID, @ModifiedBy, @AssignedTo, @TaskSummary, @TaskDescription, @PriorityID,
        @StatusID, @Progress, 0, @DateDue, GETDATE(), GETDATE(), @Remind, @RemindDateTime)
END
GO

-- EditTaskForm: @p0-@p14 the new values, @p15-@p28 the values read before the edit
-- (optimistic check on the fields the form itself keeps).
CREATE PROCEDURE dbo.Updatetask @p0 int, @p1 int, @p2 int, @p3 int, @p4 varchar(100), @p5 varchar(1000),
    @p6 int, @p7 int, @p8 int, @p9 bit, @p10 datetime, @p11 datetime, @p12 datetime, @p13 bit, @p14 datetime,
    @p15 int, @p16 int, @p17 int, @p18 varchar(100), @p19 varchar(1000), @p20 int, @p21 int, @p22 int,
    @p23 bit, @p24 datetime, @p25 datetime, @p26 datetime, @p27 bit, @p28 datetime
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE dbo.Tasks SET ProjectID = @p1, ModifiedBy = @p2, AssignedTo = @p3, TaskSummary = @p4,
        TaskDescription = @p5, PriorityID = @p6, StatusID = @p7, Progress = @p8, IsDeleted = @p9,
        DateDue = @p10, DateModified = @p11, DateCreated = @p12, Remind = @p13, RemindDateTime = @p14
    WHERE TaskID = @p0 AND ProjectID = @p15 AND AssignedTo = @p17 AND TaskSummary = @p18
        AND PriorityID = @p20 AND StatusID = @p21 AND Progress = @p22
END
GO

-- ---------------------------------------------------------------- starting rows

INSERT INTO dbo.Company (Account, [Company Name], Address1, address2, CITY, STATE, ZIP, PHONE, FAX, EMAIL,
    WEBSITE, LOGO, HPAddress, HPUser, HPUserPassword, HPAccount, HPAccountPassword, HPGroup, HPGroupPassword,
    HPFtpUser, HPFtpPassword, HPODBCType)
VALUES ('HS61', 'Example Apparel Co.', '100 Main Street', 'Suite 1', 'Los Angeles', 'CA', '90001',
    '213-555-0100', '213-555-0101', '127.0.0.1', 'www.example.com', NULL, '127.0.0.1', 'MGR', '',
    'HS61', '', 'PUB', '', 'MGR', '', 'ODBCse')
GO

INSERT INTO dbo.Users (UserName, UserPassword, UserFullName, UserEmail, IsAccountLocked, IsAdministrator,
    DateCreated, CurrentCompany, CurrentCatalog, HPSessionName)
VALUES ('admin', 'admin', 'Administrator', 'admin@example.com', 0, 1, '2024-01-02', 'HS61', 'HS61', 'MGR')
GO

INSERT INTO dbo.Statuses (StatusText) VALUES ('Not Started')
INSERT INTO dbo.Statuses (StatusText) VALUES ('In Progress')
INSERT INTO dbo.Statuses (StatusText) VALUES ('Completed')
INSERT INTO dbo.Statuses (StatusText) VALUES ('Waiting on someone else')
INSERT INTO dbo.Statuses (StatusText) VALUES ('Defered')
GO

INSERT INTO dbo.Priorities (PriorityText) VALUES ('Low')
INSERT INTO dbo.Priorities (PriorityText) VALUES ('Normal')
INSERT INTO dbo.Priorities (PriorityText) VALUES ('High')
GO

INSERT INTO dbo.Projects (ProjectName, ProjectDescription) VALUES ('Administrator', 'Administrator')
INSERT INTO dbo.Projects (ProjectName, ProjectDescription) VALUES ('A1100102T    ASH', 'A1100102T    ASH')
GO

INSERT INTO dbo.Tasks (ProjectID, ModifiedBy, AssignedTo, TaskSummary, TaskDescription, PriorityID, StatusID,
    Progress, IsDeleted, DateDue, DateModified, DateCreated, Remind, RemindDateTime)
VALUES (1, 1, 1, 'Review open orders', 'Check the orders on hold before release.', 2, 2, 50, 0,
    '2026-12-16 09:00', '2026-12-01 10:00', '2026-12-01 10:00', 0, NULL)
INSERT INTO dbo.Tasks (ProjectID, ModifiedBy, AssignedTo, TaskSummary, TaskDescription, PriorityID, StatusID,
    Progress, IsDeleted, DateDue, DateModified, DateCreated, Remind, RemindDateTime)
VALUES (1, 1, 1, 'Approve cost sheet', 'Approve the cost sheet of style 102T.', 3, 1, 0, 0,
    '2026-12-21 14:00', '2026-12-02 11:00', '2026-12-02 11:00', 1, '2026-12-18 09:00')
INSERT INTO dbo.Tasks (ProjectID, ModifiedBy, AssignedTo, TaskSummary, TaskDescription, PriorityID, StatusID,
    Progress, IsDeleted, DateDue, DateModified, DateCreated, Remind, RemindDateTime)
VALUES (2, 1, 1, 'Order new sample', 'Ask the contractor for a new sample in ash.', 1, 3, 100, 0,
    '2026-12-11 12:00', '2026-12-03 08:30', '2026-12-03 08:30', 0, NULL)
GO

INSERT INTO dbo.DALREREL_Import_QuotaGroups ([MATERIAL QUALITY], GARMENT, CLASS, CATEGORY, RATE)
VALUES ('COTTON', 'KNIT SHIRTS', 'MEN', 338, 1.25)
INSERT INTO dbo.DALREREL_Import_QuotaGroups ([MATERIAL QUALITY], GARMENT, CLASS, CATEGORY, RATE)
VALUES ('COTTON', 'TROUSERS', 'WOMEN', 348, 2.10)
GO

INSERT INTO dbo.DALREREL_Import_BusinessContacts ([ACCOUNT-NO], [Rating ID]) VALUES ('M00100', 1)
INSERT INTO dbo.DALREREL_Import_BusinessContacts ([ACCOUNT-NO], [Rating ID]) VALUES ('C00200', 2)
GO

INSERT INTO dbo.CountriesFlag (Country, Flag) VALUES ('USA', NULL)
INSERT INTO dbo.CountriesFlag (Country, Flag) VALUES ('MEXICO', NULL)
INSERT INTO dbo.CountriesFlag (Country, Flag) VALUES ('CHINA', NULL)
GO

INSERT INTO dbo.ALNETO_VENDOR VALUES ('M00100', 'M', '', 'TEXTILE MILLS INC', '200 Mill Road', '', 'CHARLOTTE',
    'NC', '28201', 'USA', 'JOHN MILL', '704-555-0120', '', '704-555-0121', '', '00000000', '', '20240415',
    'A', '', 'NET 30', '20200101', '20240415', '', '', '00000000', 'sales@mills.example', '', '', 1001)
INSERT INTO dbo.ALNETO_VENDOR VALUES ('M00110', 'M', '', 'KNIT FABRICS LTD', '15 Loom Ave', '', 'LOS ANGELES',
    'CA', '90021', 'USA', 'ANA KNIT', '213-555-0130', '', '', '', '00000000', '', '20240501', 'A', '',
    'NET 45', '20210301', '20240501', '', '', '00000000', '', '', '', 1002)
INSERT INTO dbo.ALNETO_VENDOR VALUES ('C00200', 'C', '', 'SEW RIGHT CONTRACTORS', '9 Stitch Blvd', '', 'TIJUANA',
    'BC', '22000', 'MEXICO', 'LUIS SEW', '664-555-0140', '', '', 'GR1234', '20251231', 'SW', '20240510',
    'A', '', 'NET 15', '20190601', '20240510', 'WC-77', 'POL-55', '20251231', '', '', '', 1003)
INSERT INTO dbo.ALNETO_VENDOR VALUES ('C00210', 'C', '', 'PRESS AND FOLD SA', '40 Iron St', '', 'GUADALAJARA',
    'JA', '44100', 'MEXICO', 'MARIA FOLD', '33-555-0150', '', '', 'GR5678', '20251231', 'PR', '20240512',
    'A', '', 'NET 15', '20200901', '20240512', 'WC-88', 'POL-66', '20251231', '', '', '', 1004)
GO

INSERT INTO dbo.[ALNETO_RECORD-LOC] VALUES ('00', 1100)
GO

INSERT INTO dbo.NABASE_NA VALUES ('100001', 'BIG STORE INC', '1 Retail Plaza', '', 'NEW YORK', 'NY', '10001',
    'US', 2125550160, 'NE', '100001', '100001', '100001', '100001', '01', 50000, 'A', '20180110',
    '123456789', 'N', '', '0001', 'SUE BUYER', '01', 'UPS', 'DS', 'V-1001', 2001)
INSERT INTO dbo.NABASE_NA VALUES ('100002', 'BIG STORE WEST DC', '77 Depot Way', 'Dock 4', 'RENO', 'NV', '89501',
    'US', 7755550170, 'WE', '100001', '100001', '100002', '100001', '01', 0, 'A', '20190215',
    '123456780', 'N', '', '0001', 'SUE BUYER', '01', 'FEDEX', 'DS', 'V-1001', 2002)
INSERT INTO dbo.NABASE_NA VALUES ('100010', 'BOUTIQUE ROSE', '5 Rose Lane', '', 'MIAMI', 'FL', '33101',
    'US', 3055550180, 'SE', '100010', '100010', '100010', '100010', '02', 10000, 'A', '20210720',
    '987654321', 'Y', 'F00001', '0002', 'ROSE OWNER', '02', 'UPS', 'SP', '', 2003)
GO

-- Option template (UserID 1, Account 'Default') and the options of user admin (UserID 1) for HS61.
-- Group rows (IsGroup 1) switch the navigator panels; the other rows show or hide the designer
-- items of the panel's bars by key (IsCustom 0); report rows add report items (IsReport 1).
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Apparel Management', 'Apparel Management Group', 'Apparel Management', '', 1, 0, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Apparel Management', 'Today Orders', 'Today''s Orders', 'TODAY', 0, 0, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Apparel Management', 'Today Wip', 'Today''s Work in Process', 'TODAY WIP', 0, 0, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'Products Group', 'Products', '', 1, 0, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'Commerce Group', 'Commerce', '', 1, 0, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'EDI', 'EDI Group', 'EDI', '', 1, 0, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'Production Group', 'Production', '', 1, 0, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'Billing Group', 'Billing', '', 1, 0, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'Shipping Group', 'Shipping', '', 1, 0, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Accounting', 'Accounting Group', 'Accounting', '', 1, 0, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'TELRENOR', 'Vendors', 'TELRENOR', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A6150', 'Materials', 'A6150', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A6500', 'Materials P.O.', 'A6500', 0, 0, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A6170', 'Materials Inventory', 'A6170', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A6130', 'Material Lots', 'A6130', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A1100', 'Products', 'A1100', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A1120', 'Bill Of Materials', 'A1120', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A1400', 'Cost Sheets', 'A1400', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A8110', 'A8110-Table Maintenance', 'P=A8110.NET', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A3740', 'A3740-Aux Table Maintenance', 'P=A3740.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'AINQ4', 'AINQ4-Material Inquiry', 'P=AINQ.PUB.AMS2000;PARM=4', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A6510', 'A6510-Materials Recieving', 'P=A6510.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A6570', 'A6570-Materials Roll/Lot Maintenance', 'P=A6570.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A6580', 'A6580-Materials Send Out', 'P=A6580.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A1900', 'A1900-Material Defect Lot', 'P=A1900.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A6000', 'A6000-Material Update', 'P=A6000.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A1115', 'A1115-Style Pattern Specifications', 'P=A1115.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A1300', 'A1300-Style Prepack Cross Reference', 'P=A1300.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A1500', 'A1500-Style Per Customer Pricing', 'P=A1500.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A1110', 'A1110-Style Inquiry', 'P=A1110.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A5410', 'A5410-Style Color Inquiry', 'P=A5410.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'UTL1200', 'UTL1200-Buyer Item Cross Reference', 'P=UTL1200.EDI.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'UTL832', 'UTL832-UPC Product List', 'P=UTL832.EDI.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A8320', 'A8320-Product UPC lookup and Print', 'P=A8320.EDI.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A8321', 'A8321-UPC List by Customer invoice date Select', 'P=A8321.EDI.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'A8322', 'A8322-UPC List by Customer Log Select', 'P=A8322.EDI.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Products', 'MPC242', 'ORDERS ON HOLD FILE', 'P=MPC242.EDI.AMS2000', 0, 0, 0, 1, 1, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'A4150', 'Salespeople', 'A4150', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'A2000', 'Orders', 'A2000', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'A8110', 'A8110-Table Maintenance', 'P=A8110.NET', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'A7100', 'A7100-Contact Maintenance', 'P=A7100.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'AINQ5', 'AINQ5-Contact Inquiry', 'P=AINQ.PUB.AMS2000;PARM=5', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'A1700', 'A1700-EDI Maintenance', 'P=A1700.EDI.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'AINQ3', 'AINQ3-Order Inquiry', 'P=AINQ.PUB.AMS2000;PARM=3', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'A5001', 'A5001-Customer PO Inquiry', 'P=A5001.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'A2100', 'A2100-Order Update', 'P=A2100.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'A2150', 'A2150-Customer PO Update', 'P=A2150.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'A2300', 'A2300-Mass Order Select', 'P=A2300.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'A2302', 'A2302-Mass Order Update', 'P=A2302.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Commerce', 'MPC242', 'ORDERS ON HOLD FILE', 'P=MPC242.EDI.AMS2000', 0, 0, 0, 1, 1, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A3510', 'Contractors', 'A3510', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A6240', 'WIP Required', 'A6240', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A3700', 'WIP Allocated', 'A3700', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A6130C', 'WIP Lots', 'A6130C', 0, 0, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A3070', 'Production', 'A3070', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'I3080', 'Import', 'I3080', 0, 0, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'I3580', 'Import Receipts', 'I3580', 0, 0, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A8110', 'A8110 - Table Maintenance', 'P=A8110.NET', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A3740', 'A3740-Aux Table Maintenance', 'P=A3740.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A5220', 'A5220-Allocation Preview', 'P=A5220.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A5230', 'A5230-Open To Ship Inquiry', 'P=A5230.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A5410', 'A5410-Product OTS Inquiry', 'P=A5410.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A5390', 'A5390-Open To Sell', 'P=A5390.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'TELRENOR', 'TELRENOR-Contractor Master', 'P=TELRENOR.NET', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'AINQ2', 'AINQ2-Contractor Inquiry', 'P=AINQ.PUB.AMS2000;PARM=2', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A5600', 'A5600-Cut to Order Allocation', 'P=A5600.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A9850', 'A9850-Cut to Order Allocation Maintenance', 'P=A9850.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A6130', 'A6130-Material Quality Control', 'P=A6130.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A3100', 'A3100-WIP Tracking', 'P=A3100.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'MPC351HP', 'MPC351HP-Cut Ticket', 'P=MPC351.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A1170', 'A1170-Inventory Adjust', 'P=A1170.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A3200', 'A3200-WIP Recieving', 'P=A3200.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'A3072', 'A3072-Cut Inquiry', 'P=A3072.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'AINQ1', 'AINQ1-Cut and Sold Inquiry', 'P=AINQ.PUB.AMS2000;PARM=1', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Production', 'MPC242', 'ORDERS ON HOLD FILE', 'P=MPC242.EDI.AMS2000', 0, 0, 0, 1, 1, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'TELRENOR', 'TELRENOR-Contractor Master', 'P=TELRENOR.NET', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'I3080', 'I3080-Contract Entry', 'P=I3080.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'I3480', 'I3480-Contract Note Entry', 'P=I3480.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'A5600', 'A5600-Contract Allocate to Order', 'P=A5600.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'I3380', 'I3380-Contract Projected Gross Margin', 'P=I3380.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'I3580', 'I3580-Contract Actual Cost', 'P=I3580.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'I3680', 'I3680-Contract Cost Table', 'P=I3680.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'I3485', 'I3485-Contract Inquiry and Print', 'P=I3485.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'AG3485', 'AG3485-Agent Information', 'P=AG3485.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'TMA3485', 'TMA3485-Contract Terms of Agreement', 'P=TMA3485.NET', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Imports', 'I3200', 'I3200-Contract Recieving', 'P=I3200.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'B0000', 'Not Allocated', 'B0000', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'A5220', 'Allocation', 'A5220', 0, 0, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'AINQ6', 'Invoice', 'AINQ6', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'A8900', 'Return Authorizations', 'A8900', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'AINQ7', 'Credit Memo', 'AINQ7', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'A8110', 'A8110 - Table Maintenance', 'P=A8110.NET', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'A9830', 'A9830-Picking Ticket Allocation', 'P=A9830.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'A8300', 'A8300-Pack and Hold', 'P=A8300.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'A8400', 'A8400-Invoicing', 'P=A8400.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'A8430', 'A8430-Invoice Print', 'P=A8430.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'JEINV', 'JEINV-Email Invoices', 'P=JEINV.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'A8040', 'A8040-Credit Memo', 'P=A8040.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'MPCM52', 'MPCM52-Reason Code Maintenance', 'P=MPCM52.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Billing', 'MPC242', 'ORDERS ON HOLD FILE', 'P=MPC242.EDI.AMS2000', 0, 0, 0, 1, 1, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'SMC112', 'SMC112-Distribution Center Maintenance', 'P=SMC112.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'SMC114', 'SMC114-Term-Printer Maintenance', 'P=SMC114.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'SMC101', 'SMC101-Table Maintenance', 'P=SMC101.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'SMC120', 'SMC120-Employee Maintenance', 'P=SMC120.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'SPC103', 'SPC103-Carrier Maintenance', 'P=SPC103.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'SMC600', 'SMC600-Routing Maintenance', 'P=SMC600.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'PKC200', 'PKC200-Picking Ticket Adjust', 'P=PKC200.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'TXC200', 'TXC200-Packing and Shipping', 'P=TXC200.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'PKC201', 'PKC201-Weight Station', 'P=PKC201.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'PKC203', 'PKC203-PT Inquiry', 'P=PKC203.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'SPC204', 'SPC204-Statistic Inquiry', 'P=SPC204.PROG.ADCS', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Shipping', 'MPC242', 'ORDERS ON HOLD FILE', 'P=MPC242.EDI.AMS2000', 0, 0, 0, 1, 1, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Accounting', 'AR', 'Accounts Recievable', 'AR', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Accounting', 'GL', 'General Ledger', 'GL', 0, 1, 1, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Accounting', 'AP', 'AP-Accounts Payable', 'P=SYMENU.SYEX50.AMS2;LIB=P', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Accounting', 'PR', 'PR-Payroll', 'P=SYMENU.SYEX50.AMS2;LIB=P', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Accounting', 'PARM868', 'PARM868-Projected Gross Profit', 'P=PARM868.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Accounting', 'PARM866', 'PARM866-Setup Gross Profit Report', 'P=PARM866.PUB.AMS2000', 0, 1, 0, 0, 0, 0, 1)
INSERT INTO dbo.UserOptions VALUES ('Default', 1, 'Accounting', 'MPC242', 'ORDERS ON HOLD FILE', 'P=MPC242.EDI.AMS2000', 0, 0, 0, 1, 1, 0, 1)
GO
INSERT INTO dbo.UserOptions (Account, UserID, OptionGroup, [Option], Description, CommandString, IsGroup,
    IsProgram, IsView, IsReport, IsCustom, IsCrystal, IsAvailable)
SELECT 'HS61', 1, OptionGroup, [Option], Description, CommandString, IsGroup, IsProgram, IsView, IsReport,
    IsCustom, IsCrystal, IsAvailable
FROM dbo.UserOptions WHERE Account = 'Default' AND UserID = 1
GO
