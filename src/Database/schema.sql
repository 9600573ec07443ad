-- galbeRio database schema (T-SQL, SQL Server).
-- Every table and view that the program's SQL text, TableAdapters and designer bindings use.
-- On the real server tblEDIOutputLog belongs to the IToothEDI database (connection conEDI) and
-- everything else to db_ITOOTH_Prod (conEMED); here one database holds all of them.
-- Statements are separated by lines holding only GO.

CREATE TABLE dbo.tblSchemeTable (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tSchemeCode nvarchar(10) NULL,
    tSchemeName nvarchar(100) NULL,
    tOption nvarchar(20) NULL,
    tOtionName nvarchar(100) NULL,
    tPickList nvarchar(150) NULL,
    tOverPriceCode nvarchar(10) NULL,
    tStatus nvarchar(10) NULL
)
GO

CREATE TABLE dbo.tblMemScheme (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tMemNumber nvarchar(50) NULL,
    tMM_Surname nvarchar(50) NULL,
    tMM_Name nvarchar(50) NULL,
    tMM_Initials nvarchar(10) NULL,
    tMM_Title nchar(10) NULL,
    FK_SchemeID bigint NULL,
    tFund nvarchar(100) NULL,
    tStatus nvarchar(10) NULL,
    dSchemeJoin datetime NULL,
    dSuspensionDate datetime NULL,
    dtePolicyStart datetime NULL,
    dteSuspensionStart datetime NULL,
    txtImportFile nvarchar(255) NULL,
    dLogDate datetime NULL,
    tLogUser nvarchar(50) NULL
)
GO

CREATE TABLE dbo.tblMemDetails (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    fk_MemberID bigint NULL,
    nDepID bigint NULL,
    tSurname nvarchar(50) NULL,
    tNames nvarchar(100) NULL,
    tInitials nvarchar(10) NULL,
    tIDNo nvarchar(20) NULL,
    dDOB datetime NULL,
    dDOD datetime NULL,
    dSchemeBen datetime NULL,
    dSchemeExit datetime NULL,
    dLogDate datetime NULL,
    tLogUser nvarchar(50) NULL
)
GO

CREATE TABLE dbo.tblMemOrthodontics (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    FK_MemberID bigint NOT NULL,
    FK_DependantID bigint NOT NULL,
    FK_MHCPID bigint NOT NULL,
    tAuth nvarchar(50) NULL,
    dDateFrom smalldatetime NULL,
    dDateTo smalldatetime NULL,
    tTariffCode nvarchar(8) NULL,
    mAmount money NULL,
    mDeposit money NULL,
    mInstalment money NULL,
    nNoOfInstalements decimal(18,2) NULL,
    mQuoteAmt money NULL,
    mQuoteDep money NULL,
    tLogUser nvarchar(50) NULL,
    dLogDate datetime NULL,
    tSource nvarchar(50) NULL
)
GO

CREATE TABLE dbo.tblAddress (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tPosAd1 nvarchar(100) NULL,
    tPosAd2 nvarchar(100) NULL,
    tPosAd3 nvarchar(100) NULL,
    tPosAd4 nvarchar(100) NULL,
    tPosCode nvarchar(10) NULL
)
GO

CREATE TABLE dbo.tblMHCP (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    nGrpPracNo nvarchar(13) NULL,
    nPracNo nvarchar(13) NULL,
    nPartnerNo nvarchar(13) NULL,
    nSAMDONo nvarchar(20) NULL,
    fk_Values_Dicipline nvarchar(10) NULL,
    tTitle nvarchar(10) NULL,
    tPracticeName nvarchar(100) NULL,
    tSurname nvarchar(50) NULL,
    tInitials nvarchar(10) NULL,
    tLanguage nvarchar(20) NULL,
    tID nvarchar(20) NULL,
    tIDType nvarchar(10) NULL,
    tCountry nvarchar(50) NULL,
    tProvince nvarchar(50) NULL,
    tPlanCode nvarchar(10) NULL,
    tPayMethod nvarchar(20) NULL,
    tBank nvarchar(50) NULL,
    tBnkAccName nvarchar(100) NULL,
    tBnkBranch nvarchar(50) NULL,
    tBnkBranchCode nvarchar(10) NULL,
    tBnkAccNo nvarchar(20) NULL,
    tBnkAccType nvarchar(20) NULL,
    dRegStartDate datetime NULL,
    dRegEndDate datetime NULL,
    dSusStartDate datetime NULL,
    DSusEndDate datetime NULL,
    tStatus nvarchar(1) NULL,
    tLUPUser nvarchar(50) NULL,
    tLUPDate datetime NULL,
    FK_AddressID bigint NULL,
    tVATNo nvarchar(20) NULL,
    tPayStatus nvarchar(20) NULL
)
GO

CREATE TABLE dbo.tblNetwork (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    txtNetworkName nvarchar(100) NULL,
    tSchemeCode nvarchar(10) NULL
)
GO

CREATE TABLE dbo.tblNetworkDR (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    FK_NetworkID bigint NULL,
    nGrpPracNo nvarchar(13) NULL,
    nPracNo nvarchar(13) NULL,
    NetworkStatus nvarchar(10) NULL,
    dActiveDate datetime NULL,
    dInactiveDate datetime NULL
)
GO

CREATE TABLE dbo.tblTariff (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tTariffCode nvarchar(8) NULL,
    tDescription nvarchar(255) NULL,
    tSchemeCode nvarchar(10) NULL,
    FK_ID_Dicipline nvarchar(10) NULL,
    dActiveDate datetime NULL,
    dInActiveDate datetime NULL,
    nTariffNHRPLAmt decimal(18,2) NULL,
    fCharge nvarchar(1) NULL,
    fUnits nvarchar(1) NULL,
    fTooth nvarchar(1) NULL,
    fMOD nvarchar(1) NULL
)
GO

CREATE TABLE dbo.tblModifier (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tModifierCode nvarchar(10) NULL,
    tTariffCode nvarchar(8) NULL,
    dActiveDate datetime NULL,
    dInactiveDate datetime NULL,
    fValueInd nvarchar(10) NULL,
    fPercentageInd nvarchar(1) NULL,
    nPercentage decimal(18,2) NULL,
    nNHRPLamt decimal(18,2) NULL,
    nNHRPLMax decimal(18,2) NULL,
    nNHRPLMin decimal(18,2) NULL,
    nSADAAmt decimal(18,2) NULL,
    nSADAMax decimal(18,2) NULL,
    nSADAMin decimal(18,2) NULL,
    tLogUser nvarchar(50) NULL,
    dLogDate datetime NULL,
    tLogActivity nvarchar(20) NULL,
    tSchemeCode nvarchar(10) NULL,
    tPracType nvarchar(10) NULL
)
GO

CREATE TABLE dbo.tblValueList (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tDescriptor nvarchar(100) NULL,
    tValue nvarchar(255) NULL,
    tDes1 nvarchar(50) NULL,
    tDes2 nvarchar(50) NULL
)
GO

CREATE TABLE dbo.tblICDCodes (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ICD_Code nvarchar(10) NULL,
    tDescription nvarchar(255) NULL
)
GO

CREATE TABLE dbo.tblErrCodeAdditional (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tErrCode nvarchar(10) NULL,
    tErrDesc nvarchar(max) NULL
)
GO

-- Positional INSERT (frmBatchAdd QuickSaveBatchNo) fixes the order: 14 columns after id,
-- 2 tBatchUse, 3 nBatchYear, 4 nBatchNo, 11 tStatus, 12 tLogUser, 13 tLogDate.
CREATE TABLE dbo.tblBatchSummary (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tBatchNo nvarchar(50) NULL,
    tBatchUse nvarchar(1) NULL,
    nBatchYear int NULL,
    nBatchNo int NULL,
    tStartClaim nvarchar(50) NULL,
    tEndClaim nvarchar(50) NULL,
    dBatchReceive datetime NULL,
    dProcessed datetime NULL,
    dBatchRegistered datetime NULL,
    tBatchType nvarchar(10) NULL,
    tStatus nvarchar(20) NULL,
    tLogUser nvarchar(100) NULL,
    tLogDate datetime NULL,
    tComment nvarchar(255) NULL
)
GO

CREATE TABLE dbo.tblBatchDetails (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    FK_tblBatchSummary bigint NULL,
    tBatchNo nvarchar(50) NULL,
    tClaimNo nvarchar(50) NULL,
    tMemberNo nvarchar(50) NULL,
    nDepID int NULL,
    nPracNo nvarchar(13) NULL
)
GO

CREATE TABLE dbo.tblClaimHeader (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tBatchNo nvarchar(50) NULL,
    tClaimNo nvarchar(50) NULL,
    tMemberNo nvarchar(13) NULL,
    tPracticeNo nvarchar(13) NULL,
    tRefPracNo nvarchar(13) NULL,
    dServIn datetime NULL,
    dServOut datetime NULL,
    tRefNo nvarchar(50) NULL,
    nTotAmt decimal(18,2) NULL,
    nLineAmtTot decimal(18,2) NULL,
    tInBalance nvarchar(1) NULL,
    tLastUser nvarchar(50) NULL,
    dLastUpdate datetime NULL,
    tPayInd nvarchar(1) NULL,
    tTariffStructure nvarchar(3) NULL,
    tPriceStructure nvarchar(3) NULL,
    tProvPlan nvarchar(4) NULL,
    tOption nvarchar(8) NULL,
    tStatus nvarchar(10) NULL,
    [tClaimRef#] nvarchar(15) NULL,
    ImportBatchDescriptor nvarchar(50) NULL,
    FK_SchemeID bigint NULL,
    tTreatingPracNo nvarchar(13) NULL,
    FK_MemberID bigint NULL
)
GO

CREATE TABLE dbo.tblClaimDetail (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    FK_HeaderID bigint NULL,
    nLineNo bigint NULL,
    tDepNo smallint NULL,
    tDepName nvarchar(50) NULL,
    dServIn datetime NULL,
    dServOut datetime NULL,
    tTariffCode nvarchar(8) NULL,
    nUnits decimal(18,2) NULL,
    tOperator nvarchar(5) NULL,
    tFlagModifier nvarchar(1) NULL,
    tModifier nvarchar(50) NULL,
    tFlagHosp nvarchar(1) NULL,
    tICDCode nvarchar(1) NULL,
    tICD nvarchar(50) NULL,
    TCPTCode nvarchar(1) NULL,
    tAuthCode nvarchar(15) NULL,
    tRefNo nvarchar(50) NULL,
    tToothNo nvarchar(max) NULL,
    tLineAmt decimal(18,2) NULL,
    tFlagPMB nvarchar(1) NULL,
    tStatus nvarchar(10) NULL,
    tFlagMed nvarchar(1) NULL,
    tUser nvarchar(max) NULL,
    dUpdateDate datetime NULL,
    bErr smallint NULL,
    ImportBatchDescriptor nvarchar(50) NULL,
    nLineAmt_Member decimal(18,2) NULL,
    nLineAmt_Benefit decimal(18,2) NULL,
    nDepAge smallint NULL,
    dDepBirthdate datetime NULL,
    tError_Clinical nvarchar(255) NULL,
    FK_MemberDetailID bigint NULL,
    FK_tblModifierID bigint NULL,
    blnReverseRequest bit NULL
)
GO

-- Positional INSERT (frmClaimEdit) fixes the order: 11 columns after id.
CREATE TABLE dbo.tblClaimErr (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    FK_ClaimHeaderID bigint NULL,
    FK_CLaimDetailID bigint NULL,
    FK_ErrorID bigint NULL,
    tErrCode nvarchar(10) NULL,
    nCount bigint NULL,
    tErrReason nvarchar(max) NULL,
    tErrMsg nvarchar(50) NULL,
    dLogDate datetime NULL,
    tLogUser nvarchar(50) NULL,
    tLogMachine nvarchar(50) NULL,
    tErrType nvarchar(2) NULL
)
GO

CREATE TABLE dbo.tblPAHeader (
    PA_Number bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tBatchNo nvarchar(50) NULL,
    tClaimNo nvarchar(50) NULL,
    tMemberNo nvarchar(13) NULL,
    tPracticeNo nvarchar(13) NULL,
    tRefPracNo nvarchar(13) NULL,
    tRefNo nvarchar(50) NULL,
    nTotAmt decimal(18,2) NULL,
    nLineAmtTot decimal(18,2) NULL,
    tInBalance nvarchar(1) NULL,
    tLastUser nvarchar(50) NULL,
    dLastUpdate datetime NULL,
    tPayInd nvarchar(1) NULL,
    tTariffStructure nvarchar(3) NULL,
    tPriceStructure nvarchar(3) NULL,
    tProvPlan nvarchar(4) NULL,
    tOption nvarchar(8) NULL,
    tStatus nvarchar(10) NULL,
    [tClaimRef#] nvarchar(15) NULL,
    ImportBatchDescriptor nvarchar(50) NULL,
    FK_SchemeID bigint NULL,
    tTreatingPracNo nvarchar(13) NULL,
    FK_MemberID bigint NULL
)
GO

CREATE TABLE dbo.tblPADetail (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PA_Number bigint NOT NULL,
    nLineNo bigint NULL,
    tDepNo smallint NULL,
    tDepName nvarchar(50) NULL,
    dServIn datetime NULL,
    dServOut datetime NULL,
    tTariffCode nvarchar(8) NULL,
    nUnits decimal(18,2) NULL,
    tOperator nvarchar(5) NULL,
    tFlagModifier nvarchar(1) NULL,
    tModifier nvarchar(50) NULL,
    tFlagHosp nvarchar(1) NULL,
    tICDCode nvarchar(1) NULL,
    tICD nvarchar(50) NULL,
    TCPTCode nvarchar(1) NULL,
    tAuthCode nvarchar(15) NULL,
    tRefNo nvarchar(50) NULL,
    tToothNo nvarchar(max) NULL,
    tLineAmt decimal(18,2) NULL,
    tFlagPMB nvarchar(1) NULL,
    tStatus nvarchar(10) NULL,
    tFlagMed nvarchar(1) NULL,
    tUser nvarchar(max) NULL,
    dUpdateDate datetime NULL,
    bErr smallint NULL,
    ImportBatchDescriptor nvarchar(50) NULL,
    nLineAmt_Member decimal(18,2) NULL,
    nLineAmt_Benefit decimal(18,2) NULL,
    nDepAge smallint NULL,
    dDepBirthdate datetime NULL,
    tError_Clinical nvarchar(255) NULL,
    FK_MemberDetailID bigint NULL
)
GO

CREATE TABLE dbo.tblPAErr (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PA_Number bigint NOT NULL,
    FK_PADetailID bigint NOT NULL,
    FK_ErrorID bigint NULL,
    tErrCode nvarchar(3) NULL,
    nCount bigint NULL,
    tErrReason nvarchar(max) NULL,
    tErrMsg nvarchar(50) NULL,
    dLogDate datetime NULL,
    tLogUser nvarchar(50) NULL,
    tLogMachine nvarchar(50) NULL,
    tErrType nvarchar(2) NULL
)
GO

-- IToothEDI database on the real server (connection conEDI).
CREATE TABLE dbo.tblEDIOutputLog (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    txtBatchNo nvarchar(50) NULL,
    txtFileName nvarchar(255) NULL,
    dLogDate datetime NULL
)
GO

-- ---------------------------------------------------------------- views

CREATE VIEW dbo.lstMemberDependant AS
SELECT s.tMemNumber, d.nDepID AS nDepId, s.tMM_Surname, s.tMM_Initials, d.tSurname, d.tNames,
       s.FK_SchemeID, d.dDOB, d.dDOD, s.id AS MemberSchemeID, d.id AS MemberDetailsID,
       s.tStatus, sc.tStatus AS tSchemeStatus, d.tInitials,
       CONCAT(d.tNames, ' ', d.tSurname) AS tFullName,
       sc.tSchemeCode, sc.tOption, sc.tSchemeName, sc.tOtionName,
       s.dSchemeJoin, d.dSchemeExit, s.txtImportFile, s.dLogDate, d.tIDNo,
       d.dLogDate AS Dep_LogDate, s.tLogUser, s.dSuspensionDate, d.dSchemeBen,
       s.dtePolicyStart, s.dteSuspensionStart
FROM dbo.tblMemScheme s
INNER JOIN dbo.tblMemDetails d ON d.fk_MemberID = s.id
LEFT OUTER JOIN dbo.tblSchemeTable sc ON sc.id = s.FK_SchemeID
GO

CREATE VIEW dbo.lstLookupHCP AS
SELECT id, nGrpPracNo, nPracNo, tTitle, tInitials, tSurname, tPracticeName,
       fk_Values_Dicipline, tStatus
FROM dbo.tblMHCP
GO

CREATE VIEW dbo.lstViewHCP AS
SELECT id, nGrpPracNo, nPracNo, tTitle, tInitials, tSurname, tPracticeName,
       fk_Values_Dicipline, tStatus
FROM dbo.tblMHCP
GO

CREATE VIEW dbo.lstHCPTypes AS
SELECT id, tDes1 AS Des1, CONCAT(tDes1, ' - ', tValue) AS tPickList
FROM dbo.tblValueList
WHERE tDescriptor = 'Dicipline'
GO

CREATE VIEW dbo.listTariff AS
SELECT id, tTariffCode, tDescription, tSchemeCode, FK_ID_Dicipline, dActiveDate, dInActiveDate,
       nTariffNHRPLAmt, fCharge, fUnits, fTooth, fMOD
FROM dbo.tblTariff
GO

CREATE VIEW dbo.lstDistinctTariff AS
SELECT DISTINCT tTariffCode, tDescription
FROM dbo.tblTariff
GO

CREATE VIEW dbo.lstErrors AS
SELECT e.id AS ErrID, e.FK_ClaimHeaderID AS HeaderID, e.FK_ClaimHeaderID AS FK_HeaderID,
       e.FK_CLaimDetailID AS DetailsID, d.nLineNo, d.tDepNo, d.tDepName, d.tTariffCode, d.nUnits,
       e.tErrCode, e.tErrReason, e.tErrMsg, e.tErrType, e.dLogDate, e.tLogUser
FROM dbo.tblClaimErr e
LEFT OUTER JOIN dbo.tblClaimDetail d ON d.id = e.FK_CLaimDetailID
GO

-- Clinical-rule errors (tErrType 'CR') of claim lines, for the provider letters.
CREATE VIEW dbo.lstClinErrors AS
SELECT e.id, e.FK_ClaimHeaderID AS FK_HeaderID, e.FK_CLaimDetailID, h.tBatchNo, h.tClaimNo,
       h.tPracticeNo, h.tTreatingPracNo, h.tMemberNo, d.nLineNo, d.tDepNo, d.tDepName,
       d.dServIn, d.tTariffCode, e.tErrCode, e.tErrReason, e.tErrMsg, e.tErrType
FROM dbo.tblClaimErr e
INNER JOIN dbo.tblClaimHeader h ON h.id = e.FK_ClaimHeaderID
INNER JOIN dbo.tblClaimDetail d ON d.id = e.FK_CLaimDetailID
WHERE e.tErrType = 'CR'
GO

CREATE VIEW dbo.lstHCPAddress AS
SELECT m.id, m.nPracNo, m.nGrpPracNo, m.tTitle, m.tPracticeName AS NameofPractice,
       a.tPosAd1, a.tPosAd2, a.tPosAd3, a.tPosAd4, a.tPosCode
FROM dbo.tblMHCP m
LEFT OUTER JOIN dbo.tblAddress a ON a.id = m.FK_AddressID
GO

CREATE VIEW dbo.lstNetworkDR AS
SELECT p.id, n.id AS NetworkID, n.txtNetworkName, n.tSchemeCode, p.NetworkStatus, p.nPracNo,
       p.nGrpPracNo, p.dActiveDate, p.dInactiveDate
FROM dbo.tblNetworkDR p
INNER JOIN dbo.tblNetwork n ON n.id = p.FK_NetworkID
GO

CREATE VIEW dbo.lstBatchNoWithLastClaim AS
SELECT id, tBatchNo, CONCAT(tBatchNo, ' - ', tEndClaim) AS tPickList, tEndClaim, tBatchUse,
       tBatchType, tStatus
FROM dbo.tblBatchSummary
WHERE tStatus = 'Open'
GO

CREATE VIEW dbo.lstClaimHeaderperBatch AS
SELECT id, tBatchNo, tClaimNo, CONVERT(int, tClaimNo) AS ClaimSorter, LEN(tClaimNo) AS ClaimLen
FROM dbo.tblClaimHeader
GO

CREATE VIEW dbo.lstPAHeaderperBatch AS
SELECT PA_Number, tBatchNo, tClaimNo, CONVERT(int, tClaimNo) AS ClaimSorter,
       LEN(tClaimNo) AS ClaimLen
FROM dbo.tblPAHeader
GO

CREATE VIEW dbo.lstMemOrthoDetails AS
SELECT o.id, o.FK_MemberID, o.FK_DependantID, o.FK_MHCPID, o.tAuth, o.dDateFrom, o.dDateTo,
       o.tTariffCode, o.mAmount, o.mDeposit, o.mInstalment, o.nNoOfInstalements, o.mQuoteAmt,
       o.mQuoteDep, o.tLogUser, o.dLogDate, o.tSource, d.tSurname, d.tNames, d.dDOB
FROM dbo.tblMemOrthodontics o
LEFT OUTER JOIN dbo.tblMemDetails d ON d.id = o.FK_DependantID
GO

CREATE VIEW dbo.lstPADetails AS
SELECT d.id, d.PA_Number, h.tMemberNo, d.tDepNo, d.tDepName, h.tBatchNo, h.tClaimNo,
       h.tPracticeNo, h.tRefNo, d.tTariffCode, d.dServIn, d.tICD, d.tToothNo, d.bErr, d.nUnits,
       d.tLineAmt, d.nLineAmt_Benefit, d.nLineAmt_Member, h.dLastUpdate,
       e.tErrCode, e.tErrReason, e.tErrMsg, e.tErrType, x.tErrDesc,
       s.tSchemeCode, s.tSchemeName, s.tOtionName,
       CASE WHEN d.tFlagHosp = 'Y' THEN 1 ELSE 0 END AS InHospital
FROM dbo.tblPADetail d
INNER JOIN dbo.tblPAHeader h ON h.PA_Number = d.PA_Number
LEFT OUTER JOIN dbo.tblPAErr e ON e.FK_PADetailID = d.id
LEFT OUTER JOIN dbo.tblErrCodeAdditional x ON x.tErrCode = e.tErrCode
LEFT OUTER JOIN dbo.tblSchemeTable s ON s.id = h.FK_SchemeID
GO

CREATE VIEW dbo.lstClaimHeaderDetails AS
SELECT h.id AS Headerid, d.id AS DetailID, h.tBatchNo, h.tClaimNo, h.tMemberNo, h.tPracticeNo,
       h.tTreatingPracNo, d.dServIn, d.tDepNo, d.tTariffCode, d.nUnits, d.tLineAmt, d.tToothNo
FROM dbo.tblClaimHeader h
INNER JOIN dbo.tblClaimDetail d ON d.FK_HeaderID = h.id
GO

CREATE VIEW dbo.tblClaimHeaderDetails AS
SELECT h.id AS Headerid, d.id AS DetailID, h.tBatchNo, h.tClaimNo, h.tMemberNo, h.tPracticeNo,
       h.tTreatingPracNo, d.dServIn, d.tDepNo, d.tTariffCode, d.nUnits, d.tLineAmt, d.tToothNo
FROM dbo.tblClaimHeader h
INNER JOIN dbo.tblClaimDetail d ON d.FK_HeaderID = h.id
GO
