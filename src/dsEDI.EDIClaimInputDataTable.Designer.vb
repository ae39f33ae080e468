Partial Public Class dsEDI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDIClaimInputDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntxtFileName As Global.System.Data.DataColumn
        
        Private columntxtBatchNo As Global.System.Data.DataColumn
        
        Private columnInterchange_Number As Global.System.Data.DataColumn
        
        Private columnInterchange_Sender As Global.System.Data.DataColumn
        
        Private columnInterchange_Recipient As Global.System.Data.DataColumn
        
        Private columnMsg_Date As Global.System.Data.DataColumn
        
        Private columnMsg_BatchNo As Global.System.Data.DataColumn
        
        Private columnDCR_DocReq As Global.System.Data.DataColumn
        
        Private columnDCR_DocType As Global.System.Data.DataColumn
        
        Private columnDCR_OriginalClaimNo As Global.System.Data.DataColumn
        
        Private columnDTM_DateAdmitted As Global.System.Data.DataColumn
        
        Private columnDTM_DateDischarged As Global.System.Data.DataColumn
        
        Private columnNAD_MedicalPlanNo As Global.System.Data.DataColumn
        
        Private columnNAD_AdmittingDR As Global.System.Data.DataColumn
        
        Private columnNAD_EmployerName As Global.System.Data.DataColumn
        
        Private columnNAD_RAMSNo As Global.System.Data.DataColumn
        
        Private columnNAD_HMO As Global.System.Data.DataColumn
        
        Private columnNAD_LabTech As Global.System.Data.DataColumn
        
        Private columnNAD_MedAdmin As Global.System.Data.DataColumn
        
        Private columnNAD_MemberIn As Global.System.Data.DataColumn
        
        Private columnNAD_MemberSurname As Global.System.Data.DataColumn
        
        Private columnNAD_MemberNo As Global.System.Data.DataColumn
        
        Private columnNAD_PreferedDR As Global.System.Data.DataColumn
        
        Private columnNAD_ReferredDR As Global.System.Data.DataColumn
        
        Private columnNAD_SAMDCNo As Global.System.Data.DataColumn
        
        Private columnNAD_MemberSchemeNo As Global.System.Data.DataColumn
        
        Private columnNAD_SupplierNo As Global.System.Data.DataColumn
        
        Private columnNAD_TreatingDR As Global.System.Data.DataColumn
        
        Private columnRFF_AddRefNo As Global.System.Data.DataColumn
        
        Private columnRFF_AccountNo As Global.System.Data.DataColumn
        
        Private columnRFF_AuthNo As Global.System.Data.DataColumn
        
        Private columnRFF_BasicLifeSupport As Global.System.Data.DataColumn
        
        Private columnRFF_AdvancedLifeSupport As Global.System.Data.DataColumn
        
        Private columnRFF_BenefitType As Global.System.Data.DataColumn
        
        Private columnRFF_CodeList As Global.System.Data.DataColumn
        
        Private columnRFF_ComplaintCode As Global.System.Data.DataColumn
        
        Private columnRFF_CurrentProcedTerm As Global.System.Data.DataColumn
        
        Private columnRFF_Contract As Global.System.Data.DataColumn
        
        Private columnRFF_DiagnosesCode As Global.System.Data.DataColumn
        
        Private columnRFF_EDCard As Global.System.Data.DataColumn
        
        Private columnRFF_DischargeStatus As Global.System.Data.DataColumn
        
        Private columnRFF_EmpID As Global.System.Data.DataColumn
        
        Private columnRFF_FixedFee As Global.System.Data.DataColumn
        
        Private columnRFF_ICDCode As Global.System.Data.DataColumn
        
        Private columnRFF_InjuredOnDuty As Global.System.Data.DataColumn
        
        Private columnRFF_LocationFrom As Global.System.Data.DataColumn
        
        Private columnRFF_LocationTo As Global.System.Data.DataColumn
        
        Private columnRFF_Maternity As Global.System.Data.DataColumn
        
        Private columnRFF_ThirdParty As Global.System.Data.DataColumn
        
        Private columnRFF_OutPatient As Global.System.Data.DataColumn
        
        Private columnRFF_PlaceOfService As Global.System.Data.DataColumn
        
        Private columnRFF_PrescriptionNo As Global.System.Data.DataColumn
        
        Private columnRFF_ProcedureCode As Global.System.Data.DataColumn
        
        Private columnRFF_ReceiptClaims As Global.System.Data.DataColumn
        
        Private columnRFF_ScaleOfBenefit As Global.System.Data.DataColumn
        
        Private columnRFF_SupplierRefNo As Global.System.Data.DataColumn
        
        Private columnRFF_WCI As Global.System.Data.DataColumn
        
        Private columnRFF_CaseNo As Global.System.Data.DataColumn
        
        Private columnFTX_CompCodeDesc As Global.System.Data.DataColumn
        
        Private columnFTX_CPTCodeDesc As Global.System.Data.DataColumn
        
        Private columnFTX_DiagnosisCodeDesc As Global.System.Data.DataColumn
        
        Private columnFTX_DischargeStatus As Global.System.Data.DataColumn
        
        Private columnFTX_ICD10Desc As Global.System.Data.DataColumn
        
        Private columnFTX_LocFromDesc As Global.System.Data.DataColumn
        
        Private columnFTX_LocToDesc As Global.System.Data.DataColumn
        
        Private columnFTX_ProcDesc As Global.System.Data.DataColumn
        
        Private columnPAT_PaidAmt As Global.System.Data.DataColumn
        
        Private columnPAT_PenaltyAmt As Global.System.Data.DataColumn
        
        Private columnPAT_DiscountAmt As Global.System.Data.DataColumn
        
        Private columnPAT_PhamLevy As Global.System.Data.DataColumn
        
        Private columnPAT_ProfCheckingFee As Global.System.Data.DataColumn
        
        Private columnPAT_MemberLEvy As Global.System.Data.DataColumn
        
        Private columnPAT_MMAPAmt As Global.System.Data.DataColumn
        
        Private columnPAT_CallFee As Global.System.Data.DataColumn
        
        Private columnPAT_LateFee As Global.System.Data.DataColumn
        
        Private columnPAT_ConsultFee As Global.System.Data.DataColumn
        
        Private columnPAT_DelFee As Global.System.Data.DataColumn
        
        Private columnTAX_Normal As Global.System.Data.DataColumn
        
        Private columnTAX_Pharmacy As Global.System.Data.DataColumn
        
        Private columnDTM_AccPerStartDate As Global.System.Data.DataColumn
        
        Private columnDTM_AccPerEndDate As Global.System.Data.DataColumn
        
        Private columnDTM_AccidentDate As Global.System.Data.DataColumn
        
        Private columnDTM_ServiceDate As Global.System.Data.DataColumn
        
        Private columnDTM_DispensingDate As Global.System.Data.DataColumn
        
        Private columnNAD_MedPlanNo As Global.System.Data.DataColumn
        
        Private columnNAD_ReferredToDR As Global.System.Data.DataColumn
        
        Private columnRFF_Anaesthetist As Global.System.Data.DataColumn
        
        Private columnRFF_AssSpecialist As Global.System.Data.DataColumn
        
        Private columnRFF_DependantNo As Global.System.Data.DataColumn
        
        Private columnRFF_EndOfServiceDate As Global.System.Data.DataColumn
        
        Private columnRFF_ID As Global.System.Data.DataColumn
        
        Private columnRFF_LAB As Global.System.Data.DataColumn
        
        Private columnRFF_LOS As Global.System.Data.DataColumn
        
        Private columnRFF_PHY As Global.System.Data.DataColumn
        
        Private columnRFF_PatIn As Global.System.Data.DataColumn
        
        Private columnRFF_PatName As Global.System.Data.DataColumn
        
        Private columnRFF_PatSurname As Global.System.Data.DataColumn
        
        Private columnRFF_TestInHosp As Global.System.Data.DataColumn
        
        Private columnRFF_RAD As Global.System.Data.DataColumn
        
        Private columnRFF_ReferringDR As Global.System.Data.DataColumn
        
        Private columnRFF_RadRefNo As Global.System.Data.DataColumn
        
        Private columnRFF_RegNo As Global.System.Data.DataColumn
        
        Private columnRFF_Relationship As Global.System.Data.DataColumn
        
        Private columnRFF_SM2 As Global.System.Data.DataColumn
        
        Private columnRFF_SM3 As Global.System.Data.DataColumn
        
        Private columnRFF_Specialist As Global.System.Data.DataColumn
        
        Private columnRFF_Sex As Global.System.Data.DataColumn
        
        Private columnRFF_TreatingDR As Global.System.Data.DataColumn
        
        Private columnRFF_TimeOutTheatre As Global.System.Data.DataColumn
        
        Private columnRFF_TN As Global.System.Data.DataColumn
        
        Private columnRFF_TR As Global.System.Data.DataColumn
        
        Private columnFTX_AnaesName As Global.System.Data.DataColumn
        
        Private columnFTX_AssSpesName As Global.System.Data.DataColumn
        
        Private columnFTX_FreeFormat As Global.System.Data.DataColumn
        
        Private columnFTX_ReferringDRName As Global.System.Data.DataColumn
        
        Private columnFTX_SM2 As Global.System.Data.DataColumn
        
        Private columnFTX_SM3 As Global.System.Data.DataColumn
        
        Private columnFTX_SpesName As Global.System.Data.DataColumn
        
        Private columnFTX_Item As Global.System.Data.DataColumn
        
        Private columnPAT_CPOSurcharge As Global.System.Data.DataColumn
        
        Private columntxtClaimNo As Global.System.Data.DataColumn
        
        Private columntxtStatus As Global.System.Data.DataColumn
        
        Private columntxtPrevBatchNo As Global.System.Data.DataColumn
        
        Private columndteUpdateDate As Global.System.Data.DataColumn
        
        Private columntxtUpdateUser As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEDIClaimInputRow( _
                    ByVal txtFileName As String,  _
                    ByVal txtBatchNo As String,  _
                    ByVal Interchange_Number As String,  _
                    ByVal Interchange_Sender As String,  _
                    ByVal Interchange_Recipient As String,  _
                    ByVal Msg_Date As Date,  _
                    ByVal Msg_BatchNo As String,  _
                    ByVal DCR_DocReq As String,  _
                    ByVal DCR_DocType As String,  _
                    ByVal DCR_OriginalClaimNo As String,  _
                    ByVal DTM_DateAdmitted As Date,  _
                    ByVal DTM_DateDischarged As Date,  _
                    ByVal NAD_MedicalPlanNo As String,  _
                    ByVal NAD_AdmittingDR As String,  _
                    ByVal NAD_EmployerName As String,  _
                    ByVal NAD_RAMSNo As String,  _
                    ByVal NAD_HMO As String,  _
                    ByVal NAD_LabTech As String,  _
                    ByVal NAD_MedAdmin As String,  _
                    ByVal NAD_MemberIn As String,  _
                    ByVal NAD_MemberSurname As String,  _
                    ByVal NAD_MemberNo As String,  _
                    ByVal NAD_PreferedDR As String,  _
                    ByVal NAD_ReferredDR As String,  _
                    ByVal NAD_SAMDCNo As String,  _
                    ByVal NAD_MemberSchemeNo As String,  _
                    ByVal NAD_SupplierNo As String,  _
                    ByVal NAD_TreatingDR As String,  _
                    ByVal RFF_AddRefNo As String,  _
                    ByVal RFF_AccountNo As String,  _
                    ByVal RFF_AuthNo As String,  _
                    ByVal RFF_BasicLifeSupport As String,  _
                    ByVal RFF_AdvancedLifeSupport As String,  _
                    ByVal RFF_BenefitType As String,  _
                    ByVal RFF_CodeList As String,  _
                    ByVal RFF_ComplaintCode As String,  _
                    ByVal RFF_CurrentProcedTerm As String,  _
                    ByVal RFF_Contract As String,  _
                    ByVal RFF_DiagnosesCode As String,  _
                    ByVal RFF_EDCard As String,  _
                    ByVal RFF_DischargeStatus As String,  _
                    ByVal RFF_EmpID As String,  _
                    ByVal RFF_FixedFee As String,  _
                    ByVal RFF_ICDCode As String,  _
                    ByVal RFF_InjuredOnDuty As String,  _
                    ByVal RFF_LocationFrom As String,  _
                    ByVal RFF_LocationTo As String,  _
                    ByVal RFF_Maternity As String,  _
                    ByVal RFF_ThirdParty As String,  _
                    ByVal RFF_OutPatient As String,  _
                    ByVal RFF_PlaceOfService As String,  _
                    ByVal RFF_PrescriptionNo As String,  _
                    ByVal RFF_ProcedureCode As String,  _
                    ByVal RFF_ReceiptClaims As String,  _
                    ByVal RFF_ScaleOfBenefit As String,  _
                    ByVal RFF_SupplierRefNo As String,  _
                    ByVal RFF_WCI As String,  _
                    ByVal RFF_CaseNo As String,  _
                    ByVal FTX_CompCodeDesc As String,  _
                    ByVal FTX_CPTCodeDesc As String,  _
                    ByVal FTX_DiagnosisCodeDesc As String,  _
                    ByVal FTX_DischargeStatus As String,  _
                    ByVal FTX_ICD10Desc As String,  _
                    ByVal FTX_LocFromDesc As String,  _
                    ByVal FTX_LocToDesc As String,  _
                    ByVal FTX_ProcDesc As String,  _
                    ByVal PAT_PaidAmt As Decimal,  _
                    ByVal PAT_PenaltyAmt As Decimal,  _
                    ByVal PAT_DiscountAmt As Decimal,  _
                    ByVal PAT_PhamLevy As Decimal,  _
                    ByVal PAT_ProfCheckingFee As Decimal,  _
                    ByVal PAT_MemberLEvy As Decimal,  _
                    ByVal PAT_MMAPAmt As Decimal,  _
                    ByVal PAT_CallFee As Decimal,  _
                    ByVal PAT_LateFee As Decimal,  _
                    ByVal PAT_ConsultFee As Decimal,  _
                    ByVal PAT_DelFee As Decimal,  _
                    ByVal TAX_Normal As Decimal,  _
                    ByVal TAX_Pharmacy As Decimal,  _
                    ByVal DTM_AccPerStartDate As Date,  _
                    ByVal DTM_AccPerEndDate As Date,  _
                    ByVal DTM_AccidentDate As Date,  _
                    ByVal DTM_ServiceDate As Date,  _
                    ByVal DTM_DispensingDate As Date,  _
                    ByVal NAD_MedPlanNo As String,  _
                    ByVal NAD_ReferredToDR As String,  _
                    ByVal RFF_Anaesthetist As String,  _
                    ByVal RFF_AssSpecialist As String,  _
                    ByVal RFF_DependantNo As String,  _
                    ByVal RFF_EndOfServiceDate As Date,  _
                    ByVal RFF_ID As String,  _
                    ByVal RFF_LAB As String,  _
                    ByVal RFF_LOS As String,  _
                    ByVal RFF_PHY As String,  _
                    ByVal RFF_PatIn As String,  _
                    ByVal RFF_PatName As String,  _
                    ByVal RFF_PatSurname As String,  _
                    ByVal RFF_TestInHosp As String,  _
                    ByVal RFF_RAD As String,  _
                    ByVal RFF_ReferringDR As String,  _
                    ByVal RFF_RadRefNo As String,  _
                    ByVal RFF_RegNo As String,  _
                    ByVal RFF_Relationship As String,  _
                    ByVal RFF_SM2 As String,  _
                    ByVal RFF_SM3 As String,  _
                    ByVal RFF_Specialist As String,  _
                    ByVal RFF_Sex As String,  _
                    ByVal RFF_TreatingDR As String,  _
                    ByVal RFF_TimeOutTheatre As System.TimeSpan,  _
                    ByVal RFF_TN As String,  _
                    ByVal RFF_TR As String,  _
                    ByVal FTX_AnaesName As String,  _
                    ByVal FTX_AssSpesName As String,  _
                    ByVal FTX_FreeFormat As String,  _
                    ByVal FTX_ReferringDRName As String,  _
                    ByVal FTX_SM2 As String,  _
                    ByVal FTX_SM3 As String,  _
                    ByVal FTX_SpesName As String,  _
                    ByVal FTX_Item As String,  _
                    ByVal PAT_CPOSurcharge As Decimal,  _
                    ByVal txtClaimNo As String,  _
                    ByVal txtStatus As String,  _
                    ByVal txtPrevBatchNo As String,  _
                    ByVal dteUpdateDate As Date,  _
                    ByVal txtUpdateUser As String) As EDIClaimInputRow
            Dim rowEDIClaimInputRow As EDIClaimInputRow = CType(Me.NewRow,EDIClaimInputRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, txtFileName, txtBatchNo, Interchange_Number, Interchange_Sender, Interchange_Recipient, Msg_Date, Msg_BatchNo, DCR_DocReq, DCR_DocType, DCR_OriginalClaimNo, DTM_DateAdmitted, DTM_DateDischarged, NAD_MedicalPlanNo, NAD_AdmittingDR, NAD_EmployerName, NAD_RAMSNo, NAD_HMO, NAD_LabTech, NAD_MedAdmin, NAD_MemberIn, NAD_MemberSurname, NAD_MemberNo, NAD_PreferedDR, NAD_ReferredDR, NAD_SAMDCNo, NAD_MemberSchemeNo, NAD_SupplierNo, NAD_TreatingDR, RFF_AddRefNo, RFF_AccountNo, RFF_AuthNo, RFF_BasicLifeSupport, RFF_AdvancedLifeSupport, RFF_BenefitType, RFF_CodeList, RFF_ComplaintCode, RFF_CurrentProcedTerm, RFF_Contract, RFF_DiagnosesCode, RFF_EDCard, RFF_DischargeStatus, RFF_EmpID, RFF_FixedFee, RFF_ICDCode, RFF_InjuredOnDuty, RFF_LocationFrom, RFF_LocationTo, RFF_Maternity, RFF_ThirdParty, RFF_OutPatient, RFF_PlaceOfService, RFF_PrescriptionNo, RFF_ProcedureCode, RFF_ReceiptClaims, RFF_ScaleOfBenefit, RFF_SupplierRefNo, RFF_WCI, RFF_CaseNo, FTX_CompCodeDesc, FTX_CPTCodeDesc, FTX_DiagnosisCodeDesc, FTX_DischargeStatus, FTX_ICD10Desc, FTX_LocFromDesc, FTX_LocToDesc, FTX_ProcDesc, PAT_PaidAmt, PAT_PenaltyAmt, PAT_DiscountAmt, PAT_PhamLevy, PAT_ProfCheckingFee, PAT_MemberLEvy, PAT_MMAPAmt, PAT_CallFee, PAT_LateFee, PAT_ConsultFee, PAT_DelFee, TAX_Normal, TAX_Pharmacy, DTM_AccPerStartDate, DTM_AccPerEndDate, DTM_AccidentDate, DTM_ServiceDate, DTM_DispensingDate, NAD_MedPlanNo, NAD_ReferredToDR, RFF_Anaesthetist, RFF_AssSpecialist, RFF_DependantNo, RFF_EndOfServiceDate, RFF_ID, RFF_LAB, RFF_LOS, RFF_PHY, RFF_PatIn, RFF_PatName, RFF_PatSurname, RFF_TestInHosp, RFF_RAD, RFF_ReferringDR, RFF_RadRefNo, RFF_RegNo, RFF_Relationship, RFF_SM2, RFF_SM3, RFF_Specialist, RFF_Sex, RFF_TreatingDR, RFF_TimeOutTheatre, RFF_TN, RFF_TR, FTX_AnaesName, FTX_AssSpesName, FTX_FreeFormat, FTX_ReferringDRName, FTX_SM2, FTX_SM3, FTX_SpesName, FTX_Item, PAT_CPOSurcharge, txtClaimNo, txtStatus, txtPrevBatchNo, dteUpdateDate, txtUpdateUser}
            rowEDIClaimInputRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEDIClaimInputRow)
            Return rowEDIClaimInputRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Long) As EDIClaimInputRow
            Return CType(Me.Rows.Find(New Object() {id}),EDIClaimInputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EDIClaimInputDataTable = CType(MyBase.Clone,EDIClaimInputDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EDIClaimInputDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntxtFileName = MyBase.Columns("txtFileName")
            Me.columntxtBatchNo = MyBase.Columns("txtBatchNo")
            Me.columnInterchange_Number = MyBase.Columns("Interchange_Number")
            Me.columnInterchange_Sender = MyBase.Columns("Interchange_Sender")
            Me.columnInterchange_Recipient = MyBase.Columns("Interchange_Recipient")
            Me.columnMsg_Date = MyBase.Columns("Msg_Date")
            Me.columnMsg_BatchNo = MyBase.Columns("Msg_BatchNo")
            Me.columnDCR_DocReq = MyBase.Columns("DCR_DocReq")
            Me.columnDCR_DocType = MyBase.Columns("DCR_DocType")
            Me.columnDCR_OriginalClaimNo = MyBase.Columns("DCR_OriginalClaimNo")
            Me.columnDTM_DateAdmitted = MyBase.Columns("DTM_DateAdmitted")
            Me.columnDTM_DateDischarged = MyBase.Columns("DTM_DateDischarged")
            Me.columnNAD_MedicalPlanNo = MyBase.Columns("NAD_MedicalPlanNo")
            Me.columnNAD_AdmittingDR = MyBase.Columns("NAD_AdmittingDR")
            Me.columnNAD_EmployerName = MyBase.Columns("NAD_EmployerName")
            Me.columnNAD_RAMSNo = MyBase.Columns("NAD_RAMSNo")
            Me.columnNAD_HMO = MyBase.Columns("NAD_HMO")
            Me.columnNAD_LabTech = MyBase.Columns("NAD_LabTech")
            Me.columnNAD_MedAdmin = MyBase.Columns("NAD_MedAdmin")
            Me.columnNAD_MemberIn = MyBase.Columns("NAD_MemberIn")
            Me.columnNAD_MemberSurname = MyBase.Columns("NAD_MemberSurname")
            Me.columnNAD_MemberNo = MyBase.Columns("NAD_MemberNo")
            Me.columnNAD_PreferedDR = MyBase.Columns("NAD_PreferedDR")
            Me.columnNAD_ReferredDR = MyBase.Columns("NAD_ReferredDR")
            Me.columnNAD_SAMDCNo = MyBase.Columns("NAD_SAMDCNo")
            Me.columnNAD_MemberSchemeNo = MyBase.Columns("NAD_MemberSchemeNo")
            Me.columnNAD_SupplierNo = MyBase.Columns("NAD_SupplierNo")
            Me.columnNAD_TreatingDR = MyBase.Columns("NAD_TreatingDR")
            Me.columnRFF_AddRefNo = MyBase.Columns("RFF_AddRefNo")
            Me.columnRFF_AccountNo = MyBase.Columns("RFF_AccountNo")
            Me.columnRFF_AuthNo = MyBase.Columns("RFF_AuthNo")
            Me.columnRFF_BasicLifeSupport = MyBase.Columns("RFF_BasicLifeSupport")
            Me.columnRFF_AdvancedLifeSupport = MyBase.Columns("RFF_AdvancedLifeSupport")
            Me.columnRFF_BenefitType = MyBase.Columns("RFF_BenefitType")
            Me.columnRFF_CodeList = MyBase.Columns("RFF_CodeList")
            Me.columnRFF_ComplaintCode = MyBase.Columns("RFF_ComplaintCode")
            Me.columnRFF_CurrentProcedTerm = MyBase.Columns("RFF_CurrentProcedTerm")
            Me.columnRFF_Contract = MyBase.Columns("RFF_Contract")
            Me.columnRFF_DiagnosesCode = MyBase.Columns("RFF_DiagnosesCode")
            Me.columnRFF_EDCard = MyBase.Columns("RFF_EDCard")
            Me.columnRFF_DischargeStatus = MyBase.Columns("RFF_DischargeStatus")
            Me.columnRFF_EmpID = MyBase.Columns("RFF_EmpID")
            Me.columnRFF_FixedFee = MyBase.Columns("RFF_FixedFee")
            Me.columnRFF_ICDCode = MyBase.Columns("RFF_ICDCode")
            Me.columnRFF_InjuredOnDuty = MyBase.Columns("RFF_InjuredOnDuty")
            Me.columnRFF_LocationFrom = MyBase.Columns("RFF_LocationFrom")
            Me.columnRFF_LocationTo = MyBase.Columns("RFF_LocationTo")
            Me.columnRFF_Maternity = MyBase.Columns("RFF_Maternity")
            Me.columnRFF_ThirdParty = MyBase.Columns("RFF_ThirdParty")
            Me.columnRFF_OutPatient = MyBase.Columns("RFF_OutPatient")
            Me.columnRFF_PlaceOfService = MyBase.Columns("RFF_PlaceOfService")
            Me.columnRFF_PrescriptionNo = MyBase.Columns("RFF_PrescriptionNo")
            Me.columnRFF_ProcedureCode = MyBase.Columns("RFF_ProcedureCode")
            Me.columnRFF_ReceiptClaims = MyBase.Columns("RFF_ReceiptClaims")
            Me.columnRFF_ScaleOfBenefit = MyBase.Columns("RFF_ScaleOfBenefit")
            Me.columnRFF_SupplierRefNo = MyBase.Columns("RFF_SupplierRefNo")
            Me.columnRFF_WCI = MyBase.Columns("RFF_WCI")
            Me.columnRFF_CaseNo = MyBase.Columns("RFF_CaseNo")
            Me.columnFTX_CompCodeDesc = MyBase.Columns("FTX_CompCodeDesc")
            Me.columnFTX_CPTCodeDesc = MyBase.Columns("FTX_CPTCodeDesc")
            Me.columnFTX_DiagnosisCodeDesc = MyBase.Columns("FTX_DiagnosisCodeDesc")
            Me.columnFTX_DischargeStatus = MyBase.Columns("FTX_DischargeStatus")
            Me.columnFTX_ICD10Desc = MyBase.Columns("FTX_ICD10Desc")
            Me.columnFTX_LocFromDesc = MyBase.Columns("FTX_LocFromDesc")
            Me.columnFTX_LocToDesc = MyBase.Columns("FTX_LocToDesc")
            Me.columnFTX_ProcDesc = MyBase.Columns("FTX_ProcDesc")
            Me.columnPAT_PaidAmt = MyBase.Columns("PAT_PaidAmt")
            Me.columnPAT_PenaltyAmt = MyBase.Columns("PAT_PenaltyAmt")
            Me.columnPAT_DiscountAmt = MyBase.Columns("PAT_DiscountAmt")
            Me.columnPAT_PhamLevy = MyBase.Columns("PAT_PhamLevy")
            Me.columnPAT_ProfCheckingFee = MyBase.Columns("PAT_ProfCheckingFee")
            Me.columnPAT_MemberLEvy = MyBase.Columns("PAT_MemberLEvy")
            Me.columnPAT_MMAPAmt = MyBase.Columns("PAT_MMAPAmt")
            Me.columnPAT_CallFee = MyBase.Columns("PAT_CallFee")
            Me.columnPAT_LateFee = MyBase.Columns("PAT_LateFee")
            Me.columnPAT_ConsultFee = MyBase.Columns("PAT_ConsultFee")
            Me.columnPAT_DelFee = MyBase.Columns("PAT_DelFee")
            Me.columnTAX_Normal = MyBase.Columns("TAX_Normal")
            Me.columnTAX_Pharmacy = MyBase.Columns("TAX_Pharmacy")
            Me.columnDTM_AccPerStartDate = MyBase.Columns("DTM_AccPerStartDate")
            Me.columnDTM_AccPerEndDate = MyBase.Columns("DTM_AccPerEndDate")
            Me.columnDTM_AccidentDate = MyBase.Columns("DTM_AccidentDate")
            Me.columnDTM_ServiceDate = MyBase.Columns("DTM_ServiceDate")
            Me.columnDTM_DispensingDate = MyBase.Columns("DTM_DispensingDate")
            Me.columnNAD_MedPlanNo = MyBase.Columns("NAD_MedPlanNo")
            Me.columnNAD_ReferredToDR = MyBase.Columns("NAD_ReferredToDR")
            Me.columnRFF_Anaesthetist = MyBase.Columns("RFF_Anaesthetist")
            Me.columnRFF_AssSpecialist = MyBase.Columns("RFF_AssSpecialist")
            Me.columnRFF_DependantNo = MyBase.Columns("RFF_DependantNo")
            Me.columnRFF_EndOfServiceDate = MyBase.Columns("RFF_EndOfServiceDate")
            Me.columnRFF_ID = MyBase.Columns("RFF_ID")
            Me.columnRFF_LAB = MyBase.Columns("RFF_LAB")
            Me.columnRFF_LOS = MyBase.Columns("RFF_LOS")
            Me.columnRFF_PHY = MyBase.Columns("RFF_PHY")
            Me.columnRFF_PatIn = MyBase.Columns("RFF_PatIn")
            Me.columnRFF_PatName = MyBase.Columns("RFF_PatName")
            Me.columnRFF_PatSurname = MyBase.Columns("RFF_PatSurname")
            Me.columnRFF_TestInHosp = MyBase.Columns("RFF_TestInHosp")
            Me.columnRFF_RAD = MyBase.Columns("RFF_RAD")
            Me.columnRFF_ReferringDR = MyBase.Columns("RFF_ReferringDR")
            Me.columnRFF_RadRefNo = MyBase.Columns("RFF_RadRefNo")
            Me.columnRFF_RegNo = MyBase.Columns("RFF_RegNo")
            Me.columnRFF_Relationship = MyBase.Columns("RFF_Relationship")
            Me.columnRFF_SM2 = MyBase.Columns("RFF_SM2")
            Me.columnRFF_SM3 = MyBase.Columns("RFF_SM3")
            Me.columnRFF_Specialist = MyBase.Columns("RFF_Specialist")
            Me.columnRFF_Sex = MyBase.Columns("RFF_Sex")
            Me.columnRFF_TreatingDR = MyBase.Columns("RFF_TreatingDR")
            Me.columnRFF_TimeOutTheatre = MyBase.Columns("RFF_TimeOutTheatre")
            Me.columnRFF_TN = MyBase.Columns("RFF_TN")
            Me.columnRFF_TR = MyBase.Columns("RFF_TR")
            Me.columnFTX_AnaesName = MyBase.Columns("FTX_AnaesName")
            Me.columnFTX_AssSpesName = MyBase.Columns("FTX_AssSpesName")
            Me.columnFTX_FreeFormat = MyBase.Columns("FTX_FreeFormat")
            Me.columnFTX_ReferringDRName = MyBase.Columns("FTX_ReferringDRName")
            Me.columnFTX_SM2 = MyBase.Columns("FTX_SM2")
            Me.columnFTX_SM3 = MyBase.Columns("FTX_SM3")
            Me.columnFTX_SpesName = MyBase.Columns("FTX_SpesName")
            Me.columnFTX_Item = MyBase.Columns("FTX_Item")
            Me.columnPAT_CPOSurcharge = MyBase.Columns("PAT_CPOSurcharge")
            Me.columntxtClaimNo = MyBase.Columns("txtClaimNo")
            Me.columntxtStatus = MyBase.Columns("txtStatus")
            Me.columntxtPrevBatchNo = MyBase.Columns("txtPrevBatchNo")
            Me.columndteUpdateDate = MyBase.Columns("dteUpdateDate")
            Me.columntxtUpdateUser = MyBase.Columns("txtUpdateUser")
        End Sub
        
    End Class
    
End Class
