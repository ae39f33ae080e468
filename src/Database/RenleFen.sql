-- Database RenleFen (My.Settings.conSTR): EDIFACT intake, error views, mail/switch/FTP settings, users.
-- Tables, views and procedures first, the rows a fresh install needs at the end.

CREATE TABLE EDIClaimInput (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, txtFileName nvarchar(50), txtBatchNo nvarchar(50),
    Interchange_Number nvarchar(14), Interchange_Sender nvarchar(50), Interchange_Recipient nvarchar(50),
    Msg_Date datetime, Msg_BatchNo nvarchar(25), DCR_DocReq nvarchar(1), DCR_DocType nvarchar(3),
    DCR_OriginalClaimNo nvarchar(10), DTM_DateAdmitted datetime, DTM_DateDischarged datetime,
    NAD_MedicalPlanNo nvarchar(17), NAD_AdmittingDR nvarchar(17), NAD_EmployerName nvarchar(17),
    NAD_RAMSNo nvarchar(17), NAD_HMO nvarchar(17), NAD_LabTech nvarchar(17), NAD_MedAdmin nvarchar(17),
    NAD_MemberIn nvarchar(35), NAD_MemberSurname nvarchar(35), NAD_MemberNo nvarchar(17),
    NAD_PreferedDR nvarchar(17), NAD_ReferredDR nvarchar(17), NAD_SAMDCNo nvarchar(17),
    NAD_MemberSchemeNo nvarchar(17), NAD_SupplierNo nvarchar(17), NAD_TreatingDR nvarchar(17),
    RFF_AddRefNo nvarchar(35), RFF_AccountNo nvarchar(35), RFF_AuthNo nvarchar(35),
    RFF_BasicLifeSupport nvarchar(35), RFF_AdvancedLifeSupport nvarchar(35), RFF_BenefitType nvarchar(35),
    RFF_CodeList nvarchar(35), RFF_ComplaintCode nvarchar(35), RFF_CurrentProcedTerm nvarchar(35),
    RFF_Contract nvarchar(35), RFF_DiagnosesCode nvarchar(35), RFF_EDCard nvarchar(35),
    RFF_DischargeStatus nvarchar(35), RFF_EmpID nvarchar(35), RFF_FixedFee nvarchar(35), RFF_ICDCode nvarchar(35),
    RFF_InjuredOnDuty nvarchar(35), RFF_LocationFrom nvarchar(35), RFF_LocationTo nvarchar(35),
    RFF_Maternity nvarchar(35), RFF_ThirdParty nvarchar(35), RFF_OutPatient nvarchar(35),
    RFF_PlaceOfService nvarchar(35), RFF_PrescriptionNo nvarchar(35), RFF_ProcedureCode nvarchar(35),
    RFF_ReceiptClaims nvarchar(35), RFF_ScaleOfBenefit nvarchar(35), RFF_SupplierRefNo nvarchar(35),
    RFF_WCI nvarchar(35), RFF_CaseNo nvarchar(35), FTX_CompCodeDesc nvarchar(70), FTX_CPTCodeDesc nvarchar(70),
    FTX_DiagnosisCodeDesc nvarchar(70), FTX_DischargeStatus nvarchar(70), FTX_ICD10Desc nvarchar(70),
    FTX_LocFromDesc nvarchar(70), FTX_LocToDesc nvarchar(70), FTX_ProcDesc nvarchar(70), PAT_PaidAmt decimal(18,2),
    PAT_PenaltyAmt decimal(18,2), PAT_DiscountAmt decimal(18,2), PAT_PhamLevy decimal(18,2),
    PAT_ProfCheckingFee decimal(18,2), PAT_MemberLEvy decimal(18,2), PAT_MMAPAmt decimal(18,2),
    PAT_CallFee decimal(18,2), PAT_LateFee decimal(18,2), PAT_ConsultFee decimal(18,2), PAT_DelFee decimal(18,2),
    TAX_Normal decimal(18,2), TAX_Pharmacy decimal(18,2), DTM_AccPerStartDate datetime, DTM_AccPerEndDate datetime,
    DTM_AccidentDate datetime, DTM_ServiceDate datetime, DTM_DispensingDate datetime, NAD_MedPlanNo nvarchar(17),
    NAD_ReferredToDR nvarchar(17), RFF_Anaesthetist nvarchar(35), RFF_AssSpecialist nvarchar(35),
    RFF_DependantNo nvarchar(35), RFF_EndOfServiceDate datetime, RFF_ID nvarchar(35), RFF_LAB nvarchar(35),
    RFF_LOS nvarchar(35), RFF_PHY nvarchar(35), RFF_PatIn nvarchar(35), RFF_PatName nvarchar(35),
    RFF_PatSurname nvarchar(35), RFF_TestInHosp nvarchar(35), RFF_RAD nvarchar(35), RFF_ReferringDR nvarchar(35),
    RFF_RadRefNo nvarchar(35), RFF_RegNo nvarchar(35), RFF_Relationship nvarchar(35), RFF_SM2 nvarchar(35),
    RFF_SM3 nvarchar(35), RFF_Specialist nvarchar(35), RFF_Sex nvarchar(35), RFF_TreatingDR nvarchar(35),
    RFF_TimeOutTheatre time, RFF_TN nvarchar(35), RFF_TR nvarchar(35), FTX_AnaesName nvarchar(70),
    FTX_AssSpesName nvarchar(70), FTX_FreeFormat nvarchar(70), FTX_ReferringDRName nvarchar(70),
    FTX_SM2 nvarchar(70), FTX_SM3 nvarchar(70), FTX_SpesName nvarchar(70), FTX_Item nvarchar(70),
    PAT_CPOSurcharge decimal(18,2), txtClaimNo nvarchar(50), txtStatus nvarchar(10), txtErrCode nvarchar(3),
    txtPrevBatchNo nvarchar(50), dteUpdateDate datetime, txtUpdateUser nvarchar(50)
)
GO
CREATE TABLE tblEDILineItems (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, FK_EDIClaimInputID bigint NOT NULL, txtBatchNo nvarchar(50),
    txtClaimNo nvarchar(50), nLineNo smallint, tTariffCode nvarchar(35), tModifierCode nvarchar(35),
    tSurchargeCode nvarchar(35), tNoCharge nvarchar(35), tLabCode nvarchar(35), tFixFee nvarchar(35),
    tICD10 nvarchar(35), tICPC nvarchar(35), tCPT nvarchar(35), tCDT nvarchar(35), tOptomCode nvarchar(35),
    tNappiCode nvarchar(35), dAmtDueScheme decimal(18,2), dAmtClaimed decimal(18,2), dGrossPrice decimal(18,2),
    dNetPrice decimal(18,2), dNoofDays decimal(18,2), dNoofHours decimal(18,2), dNoofKms decimal(18,2),
    dNoofMinutes decimal(18,2), dNoofSeconds decimal(18,2), dNoofUnits decimal(18,2), Tax_Perc decimal(18,2),
    TAX_Normal decimal(18,2), PAT_DiscountPerc decimal(18,2), PAT_DiscountAmt decimal(18,2), FTX_Item nvarchar(70),
    FTX_ReferringDRName nvarchar(70), FTX_ProcDesc nvarchar(70), FTX_ICPCDesc nvarchar(70),
    FTX_ICD10Desc nvarchar(70), FTX_DiagnosisCodeDesc nvarchar(70), FTX_CPTCodeDesc nvarchar(70),
    FTX_CompCodeDesc nvarchar(70), RFF_ToothNo nvarchar(35), RFF_TR nvarchar(35), RFF_TN nvarchar(35),
    RFF_TreatInHosp nvarchar(35), RFF_RegNo nvarchar(35), RFF_RadRefNo nvarchar(35), RFF_ReferringDR nvarchar(35),
    RFF_ProcedureCode nvarchar(35), RFF_PlaceOfService nvarchar(35), RFF_ThirdParty nvarchar(35),
    RFF_Maternity nvarchar(35), RFF_DentLab nvarchar(35), RFF_LAB nvarchar(35), RFF_InvoiceNo nvarchar(35),
    RFF_SportInj nvarchar(35), RFF_InjuredOnDuty nvarchar(35), RFF_ICPC nvarchar(35), RFF_ICDCode nvarchar(35),
    RFF_DiagnosesCode nvarchar(35), RFF_CurrentProcedTerm nvarchar(35), RFF_ComplaintCode nvarchar(35),
    RFF_CodeList nvarchar(35), RFF_AcuteCronic nvarchar(35), RFF_AuthNo nvarchar(35), txtErrCode nvarchar(3),
    DTM_ServiceDate datetime, RFF_DependantNo nvarchar(35), RFF_PatName nvarchar(35), RFF_PatSurname nvarchar(35),
    RFF_PatIn nvarchar(35), RFF_BirthDate nvarchar(35), RFF_EndOfServiceDate datetime,
    RFF_TechnicianCode nvarchar(35), RFF_TreatingDR nvarchar(35), txtPrevBatchNo nvarchar(50), dteUpdateDate date,
    txtUpdateUser nvarchar(50)
)
GO
CREATE TABLE tblQualiMapping (id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, txtSegment nvarchar(3), txtQualifier nvarchar(10), txtLogField nvarchar(50))
GO
CREATE TABLE tblErrCodes (txtErrCode nvarchar(3) NOT NULL PRIMARY KEY, txtErrDesc nvarchar(50))
GO
CREATE TABLE tblEmailSettings (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, txtMailType nvarchar(50), txtSMTPServer nvarchar(50), txtPOP3Server nvarchar(50),
    txtUser nvarchar(50), txtPwd nvarchar(50), txtSSLState nvarchar(10), txtDefaultCredentials nvarchar(10),
    txtFromAddress nvarchar(255), txtCopyAddress nvarchar(255), txtToAddress nvarchar(255), txtMailProcess nvarchar(50))
GO
CREATE TABLE tblSwitchInfo (
    id bigint IDENTITY(1,1) NOT NULL PRIMARY KEY, tSwitchID nvarchar(50) NOT NULL, tSwitchName nvarchar(50) NOT NULL, blnMail bit,
    tMailTo nvarchar(max) NOT NULL, tMailCC nvarchar(max), fMailFormat nvarchar(10) NOT NULL, txtAttachmentFormat nvarchar(10) NOT NULL)
GO
CREATE TABLE tblSplitClaim (dteSplitClaim datetime NOT NULL)
GO
CREATE TABLE tblCheckFields (id int IDENTITY(1,1) NOT NULL PRIMARY KEY, txtCheckType nvarchar(10), txtFieldName nvarchar(50))
GO
CREATE TABLE tblEDIOutputLog (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, txtFileName nvarchar(255), txtBatchNo nvarchar(50), intSeqNo int,
    dFileDate datetime, txtFileType nvarchar(50))
GO
CREATE TABLE tblFTPDetails (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, Type nvarchar(20), System nvarchar(50), FTPServer nvarchar(100), FTPPort int,
    FTPUser nvarchar(50), FTPPassword nvarchar(50), FTPFolder nvarchar(255), FTPOutFolder nvarchar(255),
    SaveFolder nvarchar(255), BackupFolder nvarchar(255), Email bit NOT NULL DEFAULT 0,
    emailTo nvarchar(255), emailFrom nvarchar(255), emailCC nvarchar(255))
GO
CREATE TABLE Users (id int IDENTITY(1,1) NOT NULL PRIMARY KEY, name nvarchar(50) NOT NULL, Pwd nvarchar(100), Role nvarchar(10), NewPwd bit NOT NULL DEFAULT 1)
GO
CREATE TABLE tblUserLog (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY, tApplication nvarchar(100), tUserName nvarchar(50), tAction nvarchar(50),
    dLogDate datetime DEFAULT getdate(), tComputer nvarchar(50))
GO

-- Claims with a header error (frmEDIErrors, frmResubmit, Form1.GetErrors); 'RD' marks claims already resubmitted.
CREATE VIEW lstErrorsHeader AS
SELECT e.id, e.txtFileName, e.txtBatchNo, e.txtClaimNo, e.txtStatus, e.txtErrCode, e.Interchange_Sender, e.DTM_ServiceDate,
       e.NAD_MedicalPlanNo, e.NAD_MemberIn, e.NAD_MemberSurname, e.NAD_MedPlanNo, e.NAD_MemberNo, e.NAD_MemberSchemeNo,
       e.NAD_SupplierNo, e.RFF_AccountNo, c.txtErrDesc, e.Msg_Date, e.Msg_BatchNo, e.Interchange_Number
FROM EDIClaimInput e LEFT JOIN tblErrCodes c ON c.txtErrCode = e.txtErrCode
WHERE e.txtErrCode IS NOT NULL AND e.txtErrCode <> 'RD'
GO
-- Claim lines with an error.
CREATE VIEW lstErrorDetails AS
SELECT l.id, l.FK_EDIClaimInputID, l.txtBatchNo, l.txtClaimNo, l.DTM_ServiceDate, l.txtErrCode, l.nLineNo, l.tTariffCode,
       l.tModifierCode, l.dAmtClaimed, l.dAmtDueScheme, l.dGrossPrice, l.dNetPrice, l.RFF_DependantNo, l.RFF_PatSurname,
       l.RFF_PatIn, l.RFF_BirthDate, e.RFF_AccountNo, c.txtErrDesc
FROM tblEDILineItems l INNER JOIN EDIClaimInput e ON e.id = l.FK_EDIClaimInputID
     LEFT JOIN tblErrCodes c ON c.txtErrCode = l.txtErrCode
WHERE l.txtErrCode IS NOT NULL AND COALESCE(e.txtErrCode, '') <> 'RD'
GO
-- Line errors of claims whose header has no error (the detail part of a switch's error attachment).
CREATE VIEW lstDetailErrorsOnly AS
SELECT l.id, e.txtFileName, e.Interchange_Number, l.txtBatchNo, l.txtClaimNo, l.nLineNo, l.tTariffCode, l.RFF_DependantNo,
       l.RFF_PatName, l.dAmtClaimed, l.txtErrCode, c.txtErrDesc
FROM tblEDILineItems l INNER JOIN EDIClaimInput e ON e.id = l.FK_EDIClaimInputID
     LEFT JOIN tblErrCodes c ON c.txtErrCode = l.txtErrCode
WHERE l.txtErrCode IS NOT NULL AND e.txtErrCode IS NULL
GO
CREATE VIEW lstUnionClaimErrors AS
SELECT txtBatchNo, txtClaimNo, 'Header' AS txtType FROM lstErrorsHeader
UNION
SELECT txtBatchNo, txtClaimNo, 'Detail' AS txtType FROM lstErrorDetails
GO
-- Claims of a batch that came in more than once with the same file, member, supplier and interchange number.
CREATE VIEW lstImportDuplications AS
SELECT e.id, e.txtBatchNo, e.txtFileName, e.NAD_MemberNo, e.NAD_SupplierNo, e.Interchange_Number
FROM EDIClaimInput e INNER JOIN
     (SELECT txtBatchNo, txtFileName, NAD_MemberNo, NAD_SupplierNo, Interchange_Number FROM EDIClaimInput
      GROUP BY txtBatchNo, txtFileName, NAD_MemberNo, NAD_SupplierNo, Interchange_Number HAVING COUNT(*) > 1) d
     ON d.txtBatchNo = e.txtBatchNo AND d.txtFileName = e.txtFileName AND d.NAD_MemberNo = e.NAD_MemberNo
        AND d.NAD_SupplierNo = e.NAD_SupplierNo AND d.Interchange_Number = e.Interchange_Number
GO
-- One row per unchecked claim line with its member (CheckLineErr reads it row for row beside the lines).
CREATE VIEW lstMemDep AS
SELECT l.id, l.txtBatchNo, l.FK_EDIClaimInputID, e.NAD_MemberNo, l.RFF_DependantNo, l.RFF_PatName, l.RFF_BirthDate
FROM tblEDILineItems l LEFT JOIN EDIClaimInput e ON e.id = l.FK_EDIClaimInputID
WHERE l.txtErrCode IS NULL
GO

-- Seed rows. Segment + qualifier -> column of EDIClaimInput (header) or tblEDILineItems (lines), as
-- ReadGroup1/2/3 look them up. LIN: element 4 'qual:code', element 7 'qual:amount', element 8 'code:qual'.
-- Header only: DTM 135/206/267, NAD, RFF ACC/RCT, FTX FRE, PAT PAI/CPO, TAX PHA. Lines only: RFF TTH/HOS/INV/TEC,
-- FTX ICP, PAT DSP, TAX PER, QTY, MOA, LIN. RFF DEP may carry the birth date: RFF+DEP:01+285:19800131:102.
INSERT INTO tblQualiMapping (txtSegment, txtQualifier, txtLogField) VALUES
('DTM', '194', 'DTM_ServiceDate'), ('DTM', '135', 'DTM_DateAdmitted'), ('DTM', '206', 'DTM_DateDischarged'), ('DTM', '267', 'DTM_AccidentDate'),
('NAD', 'MN', 'NAD_MemberSurname'), ('NAD', 'MIN', 'NAD_MemberIn'), ('NAD', 'MEM', 'NAD_MemberNo'), ('NAD', 'MP', 'NAD_MedPlanNo'),
('NAD', 'MPN', 'NAD_MedicalPlanNo'), ('NAD', 'MSN', 'NAD_MemberSchemeNo'), ('NAD', 'SUP', 'NAD_SupplierNo'), ('NAD', 'TDN', 'NAD_TreatingDR'),
('NAD', 'RDN', 'NAD_ReferredDR'), ('NAD', 'ADN', 'NAD_AdmittingDR'), ('NAD', 'EMP', 'NAD_EmployerName'),
('RFF', 'ACC', 'RFF_AccountNo'), ('RFF', 'RCT', 'RFF_ReceiptClaims'), ('RFF', 'DEP', 'RFF_DependantNo'), ('RFF', 'PTN', 'RFF_PatName'),
('RFF', 'PTS', 'RFF_PatSurname'), ('RFF', 'PTI', 'RFF_PatIn'), ('RFF', 'AUT', 'RFF_AuthNo'), ('RFF', 'ICD', 'RFF_ICDCode'),
('RFF', 'AE', 'RFF_TreatingDR'), ('RFF', 'REF', 'RFF_ReferringDR'), ('RFF', 'PLS', 'RFF_PlaceOfService'), ('RFF', 'LAB', 'RFF_LAB'),
('RFF', 'TTH', 'RFF_ToothNo'), ('RFF', 'HOS', 'RFF_TreatInHosp'), ('RFF', 'INV', 'RFF_InvoiceNo'), ('RFF', 'TEC', 'RFF_TechnicianCode'),
('FTX', 'ITM', 'FTX_Item'), ('FTX', 'PRD', 'FTX_ProcDesc'), ('FTX', 'ICD', 'FTX_ICD10Desc'), ('FTX', 'ICP', 'FTX_ICPCDesc'),
('FTX', 'RDN', 'FTX_ReferringDRName'), ('FTX', 'DGN', 'FTX_DiagnosisCodeDesc'), ('FTX', 'CPT', 'FTX_CPTCodeDesc'),
('FTX', 'CMP', 'FTX_CompCodeDesc'), ('FTX', 'FRE', 'FTX_FreeFormat'),
('PAT', 'DSA', 'PAT_DiscountAmt'), ('PAT', 'DSP', 'PAT_DiscountPerc'), ('PAT', 'PAI', 'PAT_PaidAmt'), ('PAT', 'CPO', 'PAT_CPOSurcharge'),
('TAX', 'VAT', 'TAX_Normal'), ('TAX', 'PER', 'Tax_Perc'), ('TAX', 'PHA', 'TAX_Pharmacy'),
('QTY', '47', 'dNoofUnits'), ('QTY', 'DAY', 'dNoofDays'), ('QTY', 'HRS', 'dNoofHours'), ('QTY', 'KMS', 'dNoofKms'),
('QTY', 'MIN', 'dNoofMinutes'), ('QTY', 'SEC', 'dNoofSeconds'),
('MOA', '203', 'dAmtClaimed'), ('MOA', '9', 'dAmtDueScheme'), ('MOA', 'GRS', 'dGrossPrice'), ('MOA', 'NET', 'dNetPrice'),
('LIN', 'TAR', 'tTariffCode'), ('LIN', 'NAP', 'tNappiCode'), ('LIN', 'LAB', 'tLabCode'), ('LIN', 'MOD', 'tModifierCode'),
('LIN', 'AMT', 'dAmtClaimed'), ('LIN', 'FEE', 'tFixFee'), ('LIN', 'SUR', 'tSurchargeCode')
GO
INSERT INTO tblErrCodes (txtErrCode, txtErrDesc) VALUES
('900', 'Mandatory header field missing'), ('902', 'Dependant not found (no dependant number)'),
('903', 'Dependant not found for member and birth date'), ('904', 'More than one dependant matches'),
('905', 'No tariff, lab or modifier code'), ('906', 'Tariff code not found'), ('909', 'Patient birth date missing'),
('910', 'Duplicate claim in the same import'), ('911', 'Modifier code not found'), ('916', 'Number of units too large'),
('917', 'Claim lines have different service dates'), ('949', 'Scheme not valid (expired)'), ('950', 'Member has no scheme'),
('951', 'Member number not found'), ('952', 'Group practice number not found'), ('953', 'Treating practice number not found')
GO
-- SendClaimFile: 'Man' fields of lstClaimOutput must not be empty, 'Num' fields must be digits only.
INSERT INTO tblCheckFields (txtCheckType, txtFieldName) VALUES
('Man', 'id'), ('Man', 'tMemberNo'), ('Man', 'tDepNo'), ('Man', 'NewSurname'), ('Man', 'tPracticeNo'), ('Man', 'tTariffCode'),
('Man', 'dServIn'), ('Man', 'NewLineAmt'), ('Num', 'tMemberNo'), ('Num', 'tDepNo'), ('Num', 'tPracticeNo')
GO
-- My.Settings.AppMailType 'ServerMail': the local SMTP server (port 2525 from App.config mailSettings).
INSERT INTO tblEmailSettings (txtMailType, txtSMTPServer, txtPOP3Server, txtUser, txtPwd, txtSSLState, txtDefaultCredentials,
    txtFromAddress, txtCopyAddress, txtToAddress, txtMailProcess)
VALUES ('ServerMail', '127.0.0.1', '127.0.0.1', 'renlefen', 'renlefen', 'False', 'False',
    'edi@renlefen.example', '', 'edi@renlefen.example', 'Confirmations')
GO
INSERT INTO tblSwitchInfo (tSwitchID, tSwitchName, blnMail, tMailTo, tMailCC, fMailFormat, txtAttachmentFormat)
VALUES ('TESTSWITCH', 'Test Switch', 1, 'switch@renlefen.example', '', 'Norm', 'Text')
GO
INSERT INTO tblFTPDetails (Type, System, FTPServer, FTPPort, FTPUser, FTPPassword, FTPFolder, FTPOutFolder, SaveFolder, BackupFolder,
    Email, emailTo, emailFrom, emailCC) VALUES
('Switch', 'DATABASESERVER', '127.0.0.1', 2121, 'renlefen', 'renlefen', '/switch', '/claims', '/tmp/renlefen/EDIFACT-Files/',
    '/tmp/renlefen/EDIFACT-Backup/', 0, 'edi@renlefen.example', 'edi@renlefen.example', ''),
('BHF', 'DATABASESERVER', '127.0.0.1', 2121, 'renlefen', 'renlefen', '/bhf', NULL, '/tmp/renlefen/BHF/',
    '/tmp/renlefen/BHF/Backup/', 0, 'edi@renlefen.example', 'edi@renlefen.example', ''),
('Mem', 'DATABASESERVER', '127.0.0.1', 2121, 'renlefen', 'renlefen', NULL, NULL, '/tmp/renlefen/RENMEZAIncoming/',
    '/tmp/renlefen/RENMEZAIncoming/Backup/', 0, 'edi@renlefen.example', 'edi@renlefen.example', '')
GO
-- First user: admin, password renlefen (upper-case hex SHA1 of its UTF-8 bytes), must set a new one at first
-- login; role 99 shows every menu.
INSERT INTO Users (name, Pwd, Role, NewPwd) VALUES ('admin', '523DB63EA8FE83FC844F9061307017499396A0A5', '99', 1)
GO
