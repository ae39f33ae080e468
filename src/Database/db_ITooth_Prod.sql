-- Database db_ITooth_Prod (My.Settings.conClaims): posted claims, batches, members, practices, tariffs,
-- orthodontic and pre-authorisations. Tables, views and procedures first, the rows a fresh install needs at the end.

CREATE TABLE tblClaimHeader (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, tBatchNo nvarchar(50), tClaimNo nvarchar(50), tMemberNo nvarchar(13),
    tPracticeNo nvarchar(13), tRefPracNo nvarchar(13), dServIn smalldatetime, dServOut smalldatetime, tRefNo nvarchar(50),
    nTotAmt decimal(18,2), nLineAmtTot decimal(18,2), tInBalance char(1), tLastUser nvarchar(50), dLastUpdate smalldatetime,
    tPayInd char(1), tTariffStructure char(3), tPriceStructure char(3), tProvPlan nchar(4), tOption nvarchar(8),
    tStatus nchar(10), [tClaimRef#] nvarchar(50), ImportBatchDescriptor nvarchar(50), FK_SchemeID bigint,
    tTreatingPracNo nvarchar(13), FK_MemberID int)
GO
CREATE TABLE tblClaimDetail (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, FK_HeaderID bigint NOT NULL, nLineNo bigint, tDepNo smallint,
    tDepName nvarchar(50), dServIn datetime, dServOut datetime, tTariffCode nvarchar(8), nUnits decimal(18,2),
    tOperator nvarchar(5), tFlagModifier nvarchar(1), tModifier nvarchar(10), tFlagHosp nvarchar(1), tICDCode nvarchar(1),
    tICD nvarchar(50), TCPTCode nvarchar(1), tAuthCode nvarchar(15), tRefNo nvarchar(50), tToothNo nvarchar(max),
    tLineAmt decimal(18,2), tFlagPMB nvarchar(1), tStatus nvarchar(10), tFlagMed nvarchar(1), tUser nvarchar(max),
    dUpdateDate datetime, bErr smallint, ImportBatchDescriptor nvarchar(50), nLineAmt_Member decimal(18,2),
    nLineAmt_Benefit decimal(18,2), nDepAge smallint, dDepBirthdate datetime, tError_Clinical nvarchar(255),
    FK_MemberDetailID int)
GO
CREATE TABLE tblClaimErr (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, FK_ClaimHeaderID bigint, FK_ClaimDetailID bigint, tErrCode nvarchar(6),
    tErrReason nvarchar(255), tErrMsg nvarchar(255))
GO
CREATE TABLE tblBatchSummary (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, tBatchType nvarchar(3), tBatchUse nvarchar(10), nBatchYear bigint,
    nBatchNo bigint, tBatchNo nvarchar(50), tStartClaim nvarchar(13), tEndClaim nvarchar(13), dBatchRegistered smalldatetime,
    dBatchReceive smalldatetime, dProcessed smalldatetime, tStatus nvarchar(50), tLogUser nvarchar(50), tLogDate datetime,
    tFileName nvarchar(50))
GO
CREATE TABLE tblBatchDetails (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, FK_tblBatchSummary bigint NOT NULL, tBatchNo nvarchar(50), tClaimNo nvarchar(50),
    tMemberNo nvarchar(50), nDepID bigint, nPracNo nvarchar(7))
GO
-- Column order is fixed by RENMEZAImports (Values lists and positional reads): tFund is column 12.
CREATE TABLE tblMemScheme (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, FK_SchemeID int, tMemNumber nvarchar(20), tMM_Surname nvarchar(50),
    tMM_Name nvarchar(100), tMM_Initials nvarchar(10), tMM_Title nvarchar(10), txtImportFile nvarchar(300), dLogDate datetime,
    tStatus nvarchar(10), dtePolicyStart datetime, dteSuspensionStart datetime, tFund nvarchar(20))
GO
-- Column order is fixed by the 20-value Insert (RENMEZAImports.5) and the positional reads (4-7, 11, 12, 18-20).
CREATE TABLE tblMemDetails (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, FK_MemberID int, nDepID int, tMemType nvarchar(20), tSurname nvarchar(50),
    tNames nvarchar(100), tInitials nvarchar(10), dDOB datetime, dSuspensionDate datetime, dSchemeJoin datetime,
    dSchemeBen datetime, dSchemeExit datetime, tSchemeStatus nvarchar(20), tFlag1 nvarchar(5), tRelation nvarchar(20),
    tFlag2 nvarchar(5), tFlag3 nvarchar(5), tTitle nvarchar(10), tIDNo nvarchar(20), tLogDate datetime, tLogUser nvarchar(50))
GO
-- The member file (CON466B*.dat) as bulk-copied by column position; [Fund Number] and FundNumber get tblSchemeTable.id.
CREATE TABLE tmpMemberList (
    [Fund Number] nvarchar(255), [Fund Name] nvarchar(255), Policy nvarchar(255), [Branch] nvarchar(255),
    [Membership Number] nvarchar(255), [Dependant Number] nvarchar(255), [Dependant Title] nvarchar(255),
    [Dependant Off Date] nvarchar(255), [Dependant First Name] nvarchar(255), [Dependant Second Names] nvarchar(255),
    [Dependant Surname] nvarchar(255), [Dependant Birth Date] nvarchar(255), [Dependant Initials] nvarchar(255),
    [Dependant ID Number] nvarchar(255), [Dependant Language] nvarchar(255), [Dependant Sex] nvarchar(255),
    [Dependant Type] nvarchar(255), [Dependant Relation] nvarchar(255), [Dependant Join Date] nvarchar(255),
    [Dependant On Date] nvarchar(255), Status nvarchar(255), [Status Date] nvarchar(255), [Policy Start Date] nvarchar(255),
    [Suspension StartDate] nvarchar(255), FundNumber nvarchar(255))
GO
CREATE TABLE tblSchemeTable (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, tSchemeCode nvarchar(10), tSchemeName nvarchar(50), tOption nvarchar(20),
    dDateFrom datetime, dDateTo datetime, tSchemeClaimFilePrefix nvarchar(20), tXrefCode nvarchar(20))
GO
CREATE TABLE tblMHCP (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, nPracNo bigint, nGrpPracNo bigint, nSAMDONo nvarchar(max),
    FK_Values_Dicipline nvarchar(3), tTitle nvarchar(12), tInitials nvarchar(12), tSurname nvarchar(30),
    tPracticeName nvarchar(255), tStatus nvarchar(15), tPayStatus nvarchar(20), tPosAd1 nvarchar(50), tPosAd2 nvarchar(50),
    tPosAd3 nvarchar(50), tPosAd4 nvarchar(50), tPosCode nvarchar(10))
GO
CREATE TABLE tblModifier (id int IDENTITY(1,1) NOT NULL PRIMARY KEY, tModifierCode nvarchar(10), tDescription nvarchar(255))
GO
-- Tariff amounts per code, discipline and period; tNetworkStatus '' is the standard row (TariffCalcs).
CREATE TABLE tblTariff (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, tTariffCode nvarchar(35), tDescription nvarchar(255), FK_Values_Dicipline int,
    tNetworkStatus nvarchar(20) NOT NULL DEFAULT '', dStartDate datetime, dEndDate datetime, nAmount decimal(18,2))
GO
CREATE TABLE tblNetworkPractice (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, nPracNo nvarchar(7), FK_SchemeID int, tNetworkStatus nvarchar(20),
    dStartDate datetime, dEndDate datetime)
GO
CREATE TABLE tblErrCodeAdditional (id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, tErrCode nvarchar(6) NOT NULL UNIQUE, tErrDesc nvarchar(max))
GO
-- 22 values (RENMEZAImports.2 PostOrtho).
CREATE TABLE tblMemOrthodontics (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, FK_MemberID int, FK_DependantID int, FK_PracticeID int, tAuth nvarchar(50),
    tStatus nvarchar(20), tAddInfo nvarchar(255), tTariff nvarchar(10), nAccFull decimal(18,2), nAccInitial decimal(18,2),
    nAccMonthly decimal(18,2), nNoPayments int, nPaymentsMade int, nAmountPaid decimal(18,2), tUser nvarchar(50),
    dLogDate datetime, tFileName nvarchar(255), dQuoteDate datetime, nClaimed decimal(18,2), nBalance decimal(18,2),
    bClosed bit, dStartDate datetime, dEndDate datetime)
GO
-- 32 values (RENMEZAImports.3 PostAuth).
CREATE TABLE tblAuthority (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, FK_MemberID int, FK_DependantID int, tAuthNo nvarchar(50),
    tPracPrimary nvarchar(20), tPracSecondary nvarchar(20), tICDPrimary nvarchar(20), tICDSecondary nvarchar(20),
    tICDOther nvarchar(255), tCPTPrimary nvarchar(20), tCPTSecondary nvarchar(20), tCPTOther nvarchar(255), tTariff nvarchar(20),
    dStartDate datetime, dEndDate datetime, tWard nvarchar(20), tAuthType nvarchar(20), nDays int, nUnits decimal(18,2),
    nAmtRequested decimal(18,2), nAmtAuthorised decimal(18,2), nAmtPaid decimal(18,2), nLOS int, nRevision int,
    nCoPayment decimal(18,2), nBenefitMax decimal(18,2), tNotes nvarchar(255), tStatus nvarchar(20), bPrinted bit,
    tUser nvarchar(50), dLogDate datetime, tComputer nvarchar(50), tFileName nvarchar(255))
GO
-- 9 values: 'Sup' rows (practice, partner, role) and 'Ben' rows (tariff from, tariff to).
CREATE TABLE tblAuthAdd (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, FK_AuthorityID int, tType nvarchar(3), tPracNo nvarchar(20), tPartner nvarchar(20),
    tRole nvarchar(5), nUnits decimal(18,2), nAmount decimal(18,2), tTariffFrom nvarchar(20), tTariffTo nvarchar(20))
GO
CREATE TABLE tblPADetail (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, PA_Number int, tBatchNo nvarchar(50), tMemberNo nvarchar(20),
    tPracticeNo nvarchar(13), FK_SchemeID int, nLineNo int, tDepNo smallint, tDepName nvarchar(50), dServIn datetime,
    tTariffCode nvarchar(8), tToothNo nvarchar(50), nUnits decimal(18,2), tICD nvarchar(50), tLineAmt decimal(18,2),
    nLineAmt_Benefit decimal(18,2), bErr smallint)
GO
CREATE TABLE tblPAErr (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, FK_PADetailID int, tErrCode nvarchar(6), tErrReason nvarchar(255), tErrMsg nvarchar(255))
GO

-- Members with their dependants and scheme (tMemNumber, dDOB, nDepID, tNames stay the first four columns).
CREATE VIEW lstMemberDependant AS
SELECT s.tMemNumber, d.dDOB, d.nDepID, d.tNames, d.tIDNo, d.id AS MemberDetailsID, s.id AS MemberSchemeID, d.tSurname,
       d.tInitials, d.tSchemeStatus, s.FK_SchemeID, t.tSchemeCode, s.tStatus, CONCAT(d.tNames, ' ', d.tSurname) AS tFullName,
       s.tMemNumber AS [Member No], d.nDepID AS [Dependant No], s.tMM_Surname AS [Main Member Surname],
       s.tMM_Initials AS [Main Member Initials], d.tSurname AS [Dependant Surname], d.tNames AS [Dependand Name],
       s.FK_SchemeID AS [Scheme ID], d.dDOB AS [Date of Birth], d.tLogDate AS Dep_LogDate
FROM tblMemDetails d INNER JOIN tblMemScheme s ON s.id = d.FK_MemberID
     LEFT JOIN tblSchemeTable t ON t.id = s.FK_SchemeID
GO
-- Posted claim lines with their header (duplicate check, EDIFunctions.CheckDup).
CREATE VIEW lstClaimHeaderDetails AS
SELECT h.id AS Headerid, h.tBatchNo, h.tClaimNo, h.tMemberNo, h.tPracticeNo, d.id AS DetailID, d.dServIn, d.tDepNo,
       d.tTariffCode, d.nUnits, d.tLineAmt, d.tToothNo
FROM tblClaimHeader h INNER JOIN tblClaimDetail d ON d.FK_HeaderID = h.id
GO
-- The same lines under the name that CheckDup's near-match checks (codes 8 and 7) read.
CREATE VIEW tblClaimHeaderDetails AS
SELECT * FROM lstClaimHeaderDetails
GO
-- One row per claim line of a batch for the claim output file (SendClaimFile).
CREATE VIEW lstClaimOutput AS
SELECT d.id, h.id AS HeaderID, h.tBatchNo, h.tClaimNo, h.tMemberNo, d.tDepNo,
       COALESCE(m.tNames, d.tDepName) AS NewName, COALESCE(m.tSurname, s.tMM_Surname) AS NewSurname,
       COALESCE(m.tInitials, s.tMM_Initials) AS NewInitials, COALESCE(m.dDOB, d.dDepBirthdate) AS NewDOB,
       h.tPracticeNo, h.tRefPracNo, h.tTreatingPracNo, h.tRefNo, d.nUnits, d.tTariffCode, d.tModifier, d.dServIn,
       d.tLineAmt, d.tLineAmt AS NewLineAmt, d.nLineAmt_Benefit, COALESCE(d.nLineAmt_Benefit, 0) AS NewBenefitAmt,
       e.ErrorCode, t.tSchemeCode, t.tSchemeName, t.tXrefCode, d.tAuthCode, d.tToothNo, d.TCPTCode AS tCPTCode, d.tICD, h.tPayInd
FROM tblClaimDetail d INNER JOIN tblClaimHeader h ON h.id = d.FK_HeaderID
     LEFT JOIN tblMemDetails m ON m.id = d.FK_MemberDetailID
     LEFT JOIN tblMemScheme s ON s.id = h.FK_MemberID
     LEFT JOIN tblSchemeTable t ON t.id = h.FK_SchemeID
     LEFT JOIN (SELECT FK_ClaimDetailID, MIN(tErrCode) AS ErrorCode FROM tblClaimErr GROUP BY FK_ClaimDetailID) e
          ON e.FK_ClaimDetailID = d.id
GO
-- Claims with rule errors, for the provider letters.
CREATE VIEW lstClinErrors AS
SELECT DISTINCT h.id AS FK_HeaderID, h.tBatchNo, h.tClaimNo, h.tMemberNo, h.tPracticeNo, d.tDepNo, d.tDepName
FROM tblClaimErr e INNER JOIN tblClaimDetail d ON d.id = e.FK_ClaimDetailID
     INNER JOIN tblClaimHeader h ON h.id = d.FK_HeaderID
GO
CREATE VIEW lstHCPAddress AS
SELECT id, COALESCE(tTitle, '') AS tTitle, CONCAT(tInitials, ' ', tSurname) AS NameofPractice, nPracNo, tPosAd1, tPosAd2,
       tPosAd3, tPosAd4, tPosCode, tPracticeName
FROM tblMHCP
GO
CREATE VIEW lstPADetails AS
SELECT DISTINCT p.PA_Number, p.tBatchNo, p.tMemberNo, p.tPracticeNo, p.tDepNo, p.tDepName, t.tSchemeCode
FROM tblPADetail p LEFT JOIN tblSchemeTable t ON t.id = p.FK_SchemeID
GO
-- Error rows written more than once for the same claim line and code.
CREATE VIEW FixClaimErr AS
SELECT FK_ClaimHeaderID, FK_ClaimDetailID, tErrCode, COUNT(*) AS nCount
FROM tblClaimErr GROUP BY FK_ClaimHeaderID, FK_ClaimDetailID, tErrCode HAVING COUNT(*) > 1
GO

CREATE PROCEDURE InsertClaimHeader
    @tBatchNo nvarchar(50), @tClaimNo nvarchar(50), @tMemberNo nvarchar(50), @tPracticeNo nvarchar(50), @tRefPracNo nvarchar(50),
    @dServIn smalldatetime, @dServOut nvarchar(50), @tRefNo nvarchar(50), @nTotAmt decimal(18,2), @nLineAmtTot decimal(18,2),
    @tInBalance char(1), @tLastUser nvarchar(50), @dLastUpdate smalldatetime, @tPayInd char(1), @tTariffStructure nvarchar(50),
    @tPriceStructure nvarchar(50), @tProvPlan nvarchar(50), @tOption nvarchar(50), @tStatus nvarchar(50), @tClaimRef# nvarchar(50),
    @ImportBatchDescriptor nvarchar(50), @FK_SchemeID int, @tTreatingPracNo nvarchar(50), @FK_MemberID nvarchar(50),
    @ID int OUTPUT
AS
INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tRefPracNo, dServIn, dServOut, tRefNo, nTotAmt,
    nLineAmtTot, tInBalance, tLastUser, dLastUpdate, tPayInd, tTariffStructure, tPriceStructure, tProvPlan, tOption, tStatus,
    [tClaimRef#], ImportBatchDescriptor, FK_SchemeID, tTreatingPracNo, FK_MemberID)
VALUES (@tBatchNo, @tClaimNo, @tMemberNo, @tPracticeNo, @tRefPracNo, @dServIn, @dServOut, @tRefNo, @nTotAmt,
    @nLineAmtTot, @tInBalance, @tLastUser, @dLastUpdate, @tPayInd, @tTariffStructure, @tPriceStructure, @tProvPlan, @tOption, @tStatus,
    @tClaimRef#, @ImportBatchDescriptor, @FK_SchemeID, @tTreatingPracNo, @FK_MemberID);
SET @ID = SCOPE_IDENTITY();
GO
CREATE PROCEDURE procInsertMemberHeader
    @FK_SchemeID int, @tMemNumber nvarchar(50), @tMM_Surname nvarchar(50), @tMM_Name nvarchar(50), @tMM_Initials nvarchar(50),
    @tMM_Title nchar(10), @ID int OUTPUT
AS
INSERT INTO tblMemScheme (FK_SchemeID, tMemNumber, tMM_Surname, tMM_Name, tMM_Initials, tMM_Title)
VALUES (@FK_SchemeID, @tMemNumber, @tMM_Surname, @tMM_Name, @tMM_Initials, @tMM_Title);
SET @ID = SCOPE_IDENTITY();
GO

-- Seed rows: descriptions of the scheme rule codes that SendClaimFile checks (letters read them).
INSERT INTO tblErrCodeAdditional (tErrCode, tErrDesc) VALUES
('526', 'Claimed amount is above the scheme tariff; benefit paid at tariff'),
('585', 'Claimed amount is above the scheme tariff; benefit paid at tariff')
GO
