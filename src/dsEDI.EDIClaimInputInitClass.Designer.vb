Option Strict Off
Option Explicit On

Partial Public Class dsEDI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDIClaimInputDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntxtFileName = New Global.System.Data.DataColumn("txtFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtFileName)
            Me.columntxtBatchNo = New Global.System.Data.DataColumn("txtBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtBatchNo)
            Me.columnInterchange_Number = New Global.System.Data.DataColumn("Interchange_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterchange_Number)
            Me.columnInterchange_Sender = New Global.System.Data.DataColumn("Interchange_Sender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterchange_Sender)
            Me.columnInterchange_Recipient = New Global.System.Data.DataColumn("Interchange_Recipient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterchange_Recipient)
            Me.columnMsg_Date = New Global.System.Data.DataColumn("Msg_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_Date)
            Me.columnMsg_BatchNo = New Global.System.Data.DataColumn("Msg_BatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_BatchNo)
            Me.columnDCR_DocReq = New Global.System.Data.DataColumn("DCR_DocReq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCR_DocReq)
            Me.columnDCR_DocType = New Global.System.Data.DataColumn("DCR_DocType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCR_DocType)
            Me.columnDCR_OriginalClaimNo = New Global.System.Data.DataColumn("DCR_OriginalClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCR_OriginalClaimNo)
            Me.columnDTM_DateAdmitted = New Global.System.Data.DataColumn("DTM_DateAdmitted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTM_DateAdmitted)
            Me.columnDTM_DateDischarged = New Global.System.Data.DataColumn("DTM_DateDischarged", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTM_DateDischarged)
            Me.columnNAD_MedicalPlanNo = New Global.System.Data.DataColumn("NAD_MedicalPlanNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MedicalPlanNo)
            Me.columnNAD_AdmittingDR = New Global.System.Data.DataColumn("NAD_AdmittingDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_AdmittingDR)
            Me.columnNAD_EmployerName = New Global.System.Data.DataColumn("NAD_EmployerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_EmployerName)
            Me.columnNAD_RAMSNo = New Global.System.Data.DataColumn("NAD_RAMSNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_RAMSNo)
            Me.columnNAD_HMO = New Global.System.Data.DataColumn("NAD_HMO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_HMO)
            Me.columnNAD_LabTech = New Global.System.Data.DataColumn("NAD_LabTech", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_LabTech)
            Me.columnNAD_MedAdmin = New Global.System.Data.DataColumn("NAD_MedAdmin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MedAdmin)
            Me.columnNAD_MemberIn = New Global.System.Data.DataColumn("NAD_MemberIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MemberIn)
            Me.columnNAD_MemberSurname = New Global.System.Data.DataColumn("NAD_MemberSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MemberSurname)
            Me.columnNAD_MemberNo = New Global.System.Data.DataColumn("NAD_MemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MemberNo)
            Me.columnNAD_PreferedDR = New Global.System.Data.DataColumn("NAD_PreferedDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_PreferedDR)
            Me.columnNAD_ReferredDR = New Global.System.Data.DataColumn("NAD_ReferredDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_ReferredDR)
            Me.columnNAD_SAMDCNo = New Global.System.Data.DataColumn("NAD_SAMDCNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_SAMDCNo)
            Me.columnNAD_MemberSchemeNo = New Global.System.Data.DataColumn("NAD_MemberSchemeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MemberSchemeNo)
            Me.columnNAD_SupplierNo = New Global.System.Data.DataColumn("NAD_SupplierNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_SupplierNo)
            Me.columnNAD_TreatingDR = New Global.System.Data.DataColumn("NAD_TreatingDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_TreatingDR)
            Me.columnRFF_AddRefNo = New Global.System.Data.DataColumn("RFF_AddRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_AddRefNo)
            Me.columnRFF_AccountNo = New Global.System.Data.DataColumn("RFF_AccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_AccountNo)
            Me.columnRFF_AuthNo = New Global.System.Data.DataColumn("RFF_AuthNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_AuthNo)
            Me.columnRFF_BasicLifeSupport = New Global.System.Data.DataColumn("RFF_BasicLifeSupport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_BasicLifeSupport)
            Me.columnRFF_AdvancedLifeSupport = New Global.System.Data.DataColumn("RFF_AdvancedLifeSupport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_AdvancedLifeSupport)
            Me.columnRFF_BenefitType = New Global.System.Data.DataColumn("RFF_BenefitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_BenefitType)
            Me.columnRFF_CodeList = New Global.System.Data.DataColumn("RFF_CodeList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_CodeList)
            Me.columnRFF_ComplaintCode = New Global.System.Data.DataColumn("RFF_ComplaintCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ComplaintCode)
            Me.columnRFF_CurrentProcedTerm = New Global.System.Data.DataColumn("RFF_CurrentProcedTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_CurrentProcedTerm)
            Me.columnRFF_Contract = New Global.System.Data.DataColumn("RFF_Contract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_Contract)
            Me.columnRFF_DiagnosesCode = New Global.System.Data.DataColumn("RFF_DiagnosesCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_DiagnosesCode)
            Me.columnRFF_EDCard = New Global.System.Data.DataColumn("RFF_EDCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_EDCard)
            Me.columnRFF_DischargeStatus = New Global.System.Data.DataColumn("RFF_DischargeStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_DischargeStatus)
            Me.columnRFF_EmpID = New Global.System.Data.DataColumn("RFF_EmpID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_EmpID)
            Me.columnRFF_FixedFee = New Global.System.Data.DataColumn("RFF_FixedFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_FixedFee)
            Me.columnRFF_ICDCode = New Global.System.Data.DataColumn("RFF_ICDCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ICDCode)
            Me.columnRFF_InjuredOnDuty = New Global.System.Data.DataColumn("RFF_InjuredOnDuty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_InjuredOnDuty)
            Me.columnRFF_LocationFrom = New Global.System.Data.DataColumn("RFF_LocationFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_LocationFrom)
            Me.columnRFF_LocationTo = New Global.System.Data.DataColumn("RFF_LocationTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_LocationTo)
            Me.columnRFF_Maternity = New Global.System.Data.DataColumn("RFF_Maternity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_Maternity)
            Me.columnRFF_ThirdParty = New Global.System.Data.DataColumn("RFF_ThirdParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ThirdParty)
            Me.columnRFF_OutPatient = New Global.System.Data.DataColumn("RFF_OutPatient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_OutPatient)
            Me.columnRFF_PlaceOfService = New Global.System.Data.DataColumn("RFF_PlaceOfService", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_PlaceOfService)
            Me.columnRFF_PrescriptionNo = New Global.System.Data.DataColumn("RFF_PrescriptionNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_PrescriptionNo)
            Me.columnRFF_ProcedureCode = New Global.System.Data.DataColumn("RFF_ProcedureCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ProcedureCode)
            Me.columnRFF_ReceiptClaims = New Global.System.Data.DataColumn("RFF_ReceiptClaims", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ReceiptClaims)
            Me.columnRFF_ScaleOfBenefit = New Global.System.Data.DataColumn("RFF_ScaleOfBenefit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ScaleOfBenefit)
            Me.columnRFF_SupplierRefNo = New Global.System.Data.DataColumn("RFF_SupplierRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_SupplierRefNo)
            Me.columnRFF_WCI = New Global.System.Data.DataColumn("RFF_WCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_WCI)
            Me.columnRFF_CaseNo = New Global.System.Data.DataColumn("RFF_CaseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_CaseNo)
            Me.columnFTX_CompCodeDesc = New Global.System.Data.DataColumn("FTX_CompCodeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_CompCodeDesc)
            Me.columnFTX_CPTCodeDesc = New Global.System.Data.DataColumn("FTX_CPTCodeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_CPTCodeDesc)
            Me.columnFTX_DiagnosisCodeDesc = New Global.System.Data.DataColumn("FTX_DiagnosisCodeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_DiagnosisCodeDesc)
            Me.columnFTX_DischargeStatus = New Global.System.Data.DataColumn("FTX_DischargeStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_DischargeStatus)
            Me.columnFTX_ICD10Desc = New Global.System.Data.DataColumn("FTX_ICD10Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_ICD10Desc)
            Me.columnFTX_LocFromDesc = New Global.System.Data.DataColumn("FTX_LocFromDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_LocFromDesc)
            Me.columnFTX_LocToDesc = New Global.System.Data.DataColumn("FTX_LocToDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_LocToDesc)
            Me.columnFTX_ProcDesc = New Global.System.Data.DataColumn("FTX_ProcDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_ProcDesc)
            Me.columnPAT_PaidAmt = New Global.System.Data.DataColumn("PAT_PaidAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_PaidAmt)
            Me.columnPAT_PenaltyAmt = New Global.System.Data.DataColumn("PAT_PenaltyAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_PenaltyAmt)
            Me.columnPAT_DiscountAmt = New Global.System.Data.DataColumn("PAT_DiscountAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_DiscountAmt)
            Me.columnPAT_PhamLevy = New Global.System.Data.DataColumn("PAT_PhamLevy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_PhamLevy)
            Me.columnPAT_ProfCheckingFee = New Global.System.Data.DataColumn("PAT_ProfCheckingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_ProfCheckingFee)
            Me.columnPAT_MemberLEvy = New Global.System.Data.DataColumn("PAT_MemberLEvy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_MemberLEvy)
            Me.columnPAT_MMAPAmt = New Global.System.Data.DataColumn("PAT_MMAPAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_MMAPAmt)
            Me.columnPAT_CallFee = New Global.System.Data.DataColumn("PAT_CallFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_CallFee)
            Me.columnPAT_LateFee = New Global.System.Data.DataColumn("PAT_LateFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_LateFee)
            Me.columnPAT_ConsultFee = New Global.System.Data.DataColumn("PAT_ConsultFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_ConsultFee)
            Me.columnPAT_DelFee = New Global.System.Data.DataColumn("PAT_DelFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_DelFee)
            Me.columnTAX_Normal = New Global.System.Data.DataColumn("TAX_Normal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_Normal)
            Me.columnTAX_Pharmacy = New Global.System.Data.DataColumn("TAX_Pharmacy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_Pharmacy)
            Me.columnDTM_AccPerStartDate = New Global.System.Data.DataColumn("DTM_AccPerStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTM_AccPerStartDate)
            Me.columnDTM_AccPerEndDate = New Global.System.Data.DataColumn("DTM_AccPerEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTM_AccPerEndDate)
            Me.columnDTM_AccidentDate = New Global.System.Data.DataColumn("DTM_AccidentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTM_AccidentDate)
            Me.columnDTM_ServiceDate = New Global.System.Data.DataColumn("DTM_ServiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTM_ServiceDate)
            Me.columnDTM_DispensingDate = New Global.System.Data.DataColumn("DTM_DispensingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTM_DispensingDate)
            Me.columnNAD_MedPlanNo = New Global.System.Data.DataColumn("NAD_MedPlanNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MedPlanNo)
            Me.columnNAD_ReferredToDR = New Global.System.Data.DataColumn("NAD_ReferredToDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_ReferredToDR)
            Me.columnRFF_Anaesthetist = New Global.System.Data.DataColumn("RFF_Anaesthetist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_Anaesthetist)
            Me.columnRFF_AssSpecialist = New Global.System.Data.DataColumn("RFF_AssSpecialist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_AssSpecialist)
            Me.columnRFF_DependantNo = New Global.System.Data.DataColumn("RFF_DependantNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_DependantNo)
            Me.columnRFF_EndOfServiceDate = New Global.System.Data.DataColumn("RFF_EndOfServiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_EndOfServiceDate)
            Me.columnRFF_ID = New Global.System.Data.DataColumn("RFF_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ID)
            Me.columnRFF_LAB = New Global.System.Data.DataColumn("RFF_LAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_LAB)
            Me.columnRFF_LOS = New Global.System.Data.DataColumn("RFF_LOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_LOS)
            Me.columnRFF_PHY = New Global.System.Data.DataColumn("RFF_PHY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_PHY)
            Me.columnRFF_PatIn = New Global.System.Data.DataColumn("RFF_PatIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_PatIn)
            Me.columnRFF_PatName = New Global.System.Data.DataColumn("RFF_PatName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_PatName)
            Me.columnRFF_PatSurname = New Global.System.Data.DataColumn("RFF_PatSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_PatSurname)
            Me.columnRFF_TestInHosp = New Global.System.Data.DataColumn("RFF_TestInHosp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_TestInHosp)
            Me.columnRFF_RAD = New Global.System.Data.DataColumn("RFF_RAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_RAD)
            Me.columnRFF_ReferringDR = New Global.System.Data.DataColumn("RFF_ReferringDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ReferringDR)
            Me.columnRFF_RadRefNo = New Global.System.Data.DataColumn("RFF_RadRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_RadRefNo)
            Me.columnRFF_RegNo = New Global.System.Data.DataColumn("RFF_RegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_RegNo)
            Me.columnRFF_Relationship = New Global.System.Data.DataColumn("RFF_Relationship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_Relationship)
            Me.columnRFF_SM2 = New Global.System.Data.DataColumn("RFF_SM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_SM2)
            Me.columnRFF_SM3 = New Global.System.Data.DataColumn("RFF_SM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_SM3)
            Me.columnRFF_Specialist = New Global.System.Data.DataColumn("RFF_Specialist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_Specialist)
            Me.columnRFF_Sex = New Global.System.Data.DataColumn("RFF_Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_Sex)
            Me.columnRFF_TreatingDR = New Global.System.Data.DataColumn("RFF_TreatingDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_TreatingDR)
            Me.columnRFF_TimeOutTheatre = New Global.System.Data.DataColumn("RFF_TimeOutTheatre", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_TimeOutTheatre)
            Me.columnRFF_TN = New Global.System.Data.DataColumn("RFF_TN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_TN)
            Me.columnRFF_TR = New Global.System.Data.DataColumn("RFF_TR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_TR)
            Me.columnFTX_AnaesName = New Global.System.Data.DataColumn("FTX_AnaesName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_AnaesName)
            Me.columnFTX_AssSpesName = New Global.System.Data.DataColumn("FTX_AssSpesName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_AssSpesName)
            Me.columnFTX_FreeFormat = New Global.System.Data.DataColumn("FTX_FreeFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_FreeFormat)
            Me.columnFTX_ReferringDRName = New Global.System.Data.DataColumn("FTX_ReferringDRName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_ReferringDRName)
            Me.columnFTX_SM2 = New Global.System.Data.DataColumn("FTX_SM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_SM2)
            Me.columnFTX_SM3 = New Global.System.Data.DataColumn("FTX_SM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_SM3)
            Me.columnFTX_SpesName = New Global.System.Data.DataColumn("FTX_SpesName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_SpesName)
            Me.columnFTX_Item = New Global.System.Data.DataColumn("FTX_Item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_Item)
            Me.columnPAT_CPOSurcharge = New Global.System.Data.DataColumn("PAT_CPOSurcharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_CPOSurcharge)
            Me.columntxtClaimNo = New Global.System.Data.DataColumn("txtClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtClaimNo)
            Me.columntxtStatus = New Global.System.Data.DataColumn("txtStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtStatus)
            Me.columntxtPrevBatchNo = New Global.System.Data.DataColumn("txtPrevBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtPrevBatchNo)
            Me.columndteUpdateDate = New Global.System.Data.DataColumn("dteUpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteUpdateDate)
            Me.columntxtUpdateUser = New Global.System.Data.DataColumn("txtUpdateUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtUpdateUser)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, True))
            Me.columnid.AutoIncrement = True
            Me.columnid.AllowDBNull = False
            Me.columnid.ReadOnly = True
            Me.columnid.Unique = True
            Me.columntxtFileName.MaxLength = 50
            Me.columntxtBatchNo.MaxLength = 50
            Me.columnInterchange_Number.MaxLength = 14
            Me.columnInterchange_Sender.MaxLength = 50
            Me.columnInterchange_Recipient.MaxLength = 50
            Me.columnMsg_BatchNo.MaxLength = 25
            Me.columnDCR_DocReq.MaxLength = 1
            Me.columnDCR_DocType.MaxLength = 3
            Me.columnDCR_OriginalClaimNo.MaxLength = 10
            Me.columnNAD_MedicalPlanNo.MaxLength = 17
            Me.columnNAD_AdmittingDR.MaxLength = 17
            Me.columnNAD_EmployerName.MaxLength = 17
            Me.columnNAD_RAMSNo.MaxLength = 17
            Me.columnNAD_HMO.MaxLength = 17
            Me.columnNAD_LabTech.MaxLength = 17
            Me.columnNAD_MedAdmin.MaxLength = 17
            Me.columnNAD_MemberIn.MaxLength = 35
            Me.columnNAD_MemberSurname.MaxLength = 35
            Me.columnNAD_MemberNo.MaxLength = 17
            Me.columnNAD_PreferedDR.MaxLength = 17
            Me.columnNAD_ReferredDR.MaxLength = 17
            Me.columnNAD_SAMDCNo.MaxLength = 17
            Me.columnNAD_MemberSchemeNo.MaxLength = 17
            Me.columnNAD_SupplierNo.MaxLength = 17
            Me.columnNAD_TreatingDR.MaxLength = 17
            Me.columnRFF_AddRefNo.MaxLength = 35
            Me.columnRFF_AccountNo.MaxLength = 35
            Me.columnRFF_AuthNo.MaxLength = 35
            Me.columnRFF_BasicLifeSupport.MaxLength = 35
            Me.columnRFF_AdvancedLifeSupport.MaxLength = 35
            Me.columnRFF_BenefitType.MaxLength = 35
            Me.columnRFF_CodeList.MaxLength = 35
            Me.columnRFF_ComplaintCode.MaxLength = 35
            Me.columnRFF_CurrentProcedTerm.MaxLength = 35
            Me.columnRFF_Contract.MaxLength = 35
            Me.columnRFF_DiagnosesCode.MaxLength = 35
            Me.columnRFF_EDCard.MaxLength = 35
            Me.columnRFF_DischargeStatus.MaxLength = 35
            Me.columnRFF_EmpID.MaxLength = 35
            Me.columnRFF_FixedFee.MaxLength = 35
            Me.columnRFF_ICDCode.MaxLength = 35
            Me.columnRFF_InjuredOnDuty.MaxLength = 35
            Me.columnRFF_LocationFrom.MaxLength = 35
            Me.columnRFF_LocationTo.MaxLength = 35
            Me.columnRFF_Maternity.MaxLength = 35
            Me.columnRFF_ThirdParty.MaxLength = 35
            Me.columnRFF_OutPatient.MaxLength = 35
            Me.columnRFF_PlaceOfService.MaxLength = 35
            Me.columnRFF_PrescriptionNo.MaxLength = 35
            Me.columnRFF_ProcedureCode.MaxLength = 35
            Me.columnRFF_ReceiptClaims.MaxLength = 35
            Me.columnRFF_ScaleOfBenefit.MaxLength = 35
            Me.columnRFF_SupplierRefNo.MaxLength = 35
            Me.columnRFF_WCI.MaxLength = 35
            Me.columnRFF_CaseNo.MaxLength = 35
            Me.columnFTX_CompCodeDesc.MaxLength = 70
            Me.columnFTX_CPTCodeDesc.MaxLength = 70
            Me.columnFTX_DiagnosisCodeDesc.MaxLength = 70
            Me.columnFTX_DischargeStatus.MaxLength = 70
            Me.columnFTX_ICD10Desc.MaxLength = 70
            Me.columnFTX_LocFromDesc.MaxLength = 70
            Me.columnFTX_LocToDesc.MaxLength = 70
            Me.columnFTX_ProcDesc.MaxLength = 70
            Me.columnNAD_MedPlanNo.MaxLength = 17
            Me.columnNAD_ReferredToDR.MaxLength = 17
            Me.columnRFF_Anaesthetist.MaxLength = 35
            Me.columnRFF_AssSpecialist.MaxLength = 35
            Me.columnRFF_DependantNo.MaxLength = 35
            Me.columnRFF_ID.MaxLength = 35
            Me.columnRFF_LAB.MaxLength = 35
            Me.columnRFF_LOS.MaxLength = 35
            Me.columnRFF_PHY.MaxLength = 35
            Me.columnRFF_PatIn.MaxLength = 35
            Me.columnRFF_PatName.MaxLength = 35
            Me.columnRFF_PatSurname.MaxLength = 35
            Me.columnRFF_TestInHosp.MaxLength = 35
            Me.columnRFF_RAD.MaxLength = 35
            Me.columnRFF_ReferringDR.MaxLength = 35
            Me.columnRFF_RadRefNo.MaxLength = 35
            Me.columnRFF_RegNo.MaxLength = 35
            Me.columnRFF_Relationship.MaxLength = 35
            Me.columnRFF_SM2.MaxLength = 35
            Me.columnRFF_SM3.MaxLength = 35
            Me.columnRFF_Specialist.MaxLength = 35
            Me.columnRFF_Sex.MaxLength = 35
            Me.columnRFF_TreatingDR.MaxLength = 35
            Me.columnRFF_TN.MaxLength = 35
            Me.columnRFF_TR.MaxLength = 35
            Me.columnFTX_AnaesName.MaxLength = 70
            Me.columnFTX_AssSpesName.MaxLength = 70
            Me.columnFTX_FreeFormat.MaxLength = 70
            Me.columnFTX_ReferringDRName.MaxLength = 70
            Me.columnFTX_SM2.MaxLength = 70
            Me.columnFTX_SM3.MaxLength = 70
            Me.columnFTX_SpesName.MaxLength = 70
            Me.columnFTX_Item.MaxLength = 70
            Me.columntxtClaimNo.MaxLength = 50
            Me.columntxtStatus.MaxLength = 10
            Me.columntxtPrevBatchNo.MaxLength = 50
            Me.columntxtUpdateUser.MaxLength = 50
        End Sub
        
    End Class
    
End Class
