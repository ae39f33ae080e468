Option Strict Off
Option Explicit On

Namespace dsEDITableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class EDIClaimInputTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "EDIClaimInput"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("txtFileName", "txtFileName")
            tableMapping.ColumnMappings.Add("txtBatchNo", "txtBatchNo")
            tableMapping.ColumnMappings.Add("Interchange_Number", "Interchange_Number")
            tableMapping.ColumnMappings.Add("Interchange_Sender", "Interchange_Sender")
            tableMapping.ColumnMappings.Add("Interchange_Recipient", "Interchange_Recipient")
            tableMapping.ColumnMappings.Add("Msg_Date", "Msg_Date")
            tableMapping.ColumnMappings.Add("Msg_BatchNo", "Msg_BatchNo")
            tableMapping.ColumnMappings.Add("DCR_DocReq", "DCR_DocReq")
            tableMapping.ColumnMappings.Add("DCR_DocType", "DCR_DocType")
            tableMapping.ColumnMappings.Add("DCR_OriginalClaimNo", "DCR_OriginalClaimNo")
            tableMapping.ColumnMappings.Add("DTM_DateAdmitted", "DTM_DateAdmitted")
            tableMapping.ColumnMappings.Add("DTM_DateDischarged", "DTM_DateDischarged")
            tableMapping.ColumnMappings.Add("NAD_MedicalPlanNo", "NAD_MedicalPlanNo")
            tableMapping.ColumnMappings.Add("NAD_AdmittingDR", "NAD_AdmittingDR")
            tableMapping.ColumnMappings.Add("NAD_EmployerName", "NAD_EmployerName")
            tableMapping.ColumnMappings.Add("NAD_RAMSNo", "NAD_RAMSNo")
            tableMapping.ColumnMappings.Add("NAD_HMO", "NAD_HMO")
            tableMapping.ColumnMappings.Add("NAD_LabTech", "NAD_LabTech")
            tableMapping.ColumnMappings.Add("NAD_MedAdmin", "NAD_MedAdmin")
            tableMapping.ColumnMappings.Add("NAD_MemberIn", "NAD_MemberIn")
            tableMapping.ColumnMappings.Add("NAD_MemberSurname", "NAD_MemberSurname")
            tableMapping.ColumnMappings.Add("NAD_MemberNo", "NAD_MemberNo")
            tableMapping.ColumnMappings.Add("NAD_PreferedDR", "NAD_PreferedDR")
            tableMapping.ColumnMappings.Add("NAD_ReferredDR", "NAD_ReferredDR")
            tableMapping.ColumnMappings.Add("NAD_SAMDCNo", "NAD_SAMDCNo")
            tableMapping.ColumnMappings.Add("NAD_MemberSchemeNo", "NAD_MemberSchemeNo")
            tableMapping.ColumnMappings.Add("NAD_SupplierNo", "NAD_SupplierNo")
            tableMapping.ColumnMappings.Add("NAD_TreatingDR", "NAD_TreatingDR")
            tableMapping.ColumnMappings.Add("RFF_AddRefNo", "RFF_AddRefNo")
            tableMapping.ColumnMappings.Add("RFF_AccountNo", "RFF_AccountNo")
            tableMapping.ColumnMappings.Add("RFF_AuthNo", "RFF_AuthNo")
            tableMapping.ColumnMappings.Add("RFF_BasicLifeSupport", "RFF_BasicLifeSupport")
            tableMapping.ColumnMappings.Add("RFF_AdvancedLifeSupport", "RFF_AdvancedLifeSupport")
            tableMapping.ColumnMappings.Add("RFF_BenefitType", "RFF_BenefitType")
            tableMapping.ColumnMappings.Add("RFF_CodeList", "RFF_CodeList")
            tableMapping.ColumnMappings.Add("RFF_ComplaintCode", "RFF_ComplaintCode")
            tableMapping.ColumnMappings.Add("RFF_CurrentProcedTerm", "RFF_CurrentProcedTerm")
            tableMapping.ColumnMappings.Add("RFF_Contract", "RFF_Contract")
            tableMapping.ColumnMappings.Add("RFF_DiagnosesCode", "RFF_DiagnosesCode")
            tableMapping.ColumnMappings.Add("RFF_EDCard", "RFF_EDCard")
            tableMapping.ColumnMappings.Add("RFF_DischargeStatus", "RFF_DischargeStatus")
            tableMapping.ColumnMappings.Add("RFF_EmpID", "RFF_EmpID")
            tableMapping.ColumnMappings.Add("RFF_FixedFee", "RFF_FixedFee")
            tableMapping.ColumnMappings.Add("RFF_ICDCode", "RFF_ICDCode")
            tableMapping.ColumnMappings.Add("RFF_InjuredOnDuty", "RFF_InjuredOnDuty")
            tableMapping.ColumnMappings.Add("RFF_LocationFrom", "RFF_LocationFrom")
            tableMapping.ColumnMappings.Add("RFF_LocationTo", "RFF_LocationTo")
            tableMapping.ColumnMappings.Add("RFF_Maternity", "RFF_Maternity")
            tableMapping.ColumnMappings.Add("RFF_ThirdParty", "RFF_ThirdParty")
            tableMapping.ColumnMappings.Add("RFF_OutPatient", "RFF_OutPatient")
            tableMapping.ColumnMappings.Add("RFF_PlaceOfService", "RFF_PlaceOfService")
            tableMapping.ColumnMappings.Add("RFF_PrescriptionNo", "RFF_PrescriptionNo")
            tableMapping.ColumnMappings.Add("RFF_ProcedureCode", "RFF_ProcedureCode")
            tableMapping.ColumnMappings.Add("RFF_ReceiptClaims", "RFF_ReceiptClaims")
            tableMapping.ColumnMappings.Add("RFF_ScaleOfBenefit", "RFF_ScaleOfBenefit")
            tableMapping.ColumnMappings.Add("RFF_SupplierRefNo", "RFF_SupplierRefNo")
            tableMapping.ColumnMappings.Add("RFF_WCI", "RFF_WCI")
            tableMapping.ColumnMappings.Add("RFF_CaseNo", "RFF_CaseNo")
            tableMapping.ColumnMappings.Add("FTX_CompCodeDesc", "FTX_CompCodeDesc")
            tableMapping.ColumnMappings.Add("FTX_CPTCodeDesc", "FTX_CPTCodeDesc")
            tableMapping.ColumnMappings.Add("FTX_DiagnosisCodeDesc", "FTX_DiagnosisCodeDesc")
            tableMapping.ColumnMappings.Add("FTX_DischargeStatus", "FTX_DischargeStatus")
            tableMapping.ColumnMappings.Add("FTX_ICD10Desc", "FTX_ICD10Desc")
            tableMapping.ColumnMappings.Add("FTX_LocFromDesc", "FTX_LocFromDesc")
            tableMapping.ColumnMappings.Add("FTX_LocToDesc", "FTX_LocToDesc")
            tableMapping.ColumnMappings.Add("FTX_ProcDesc", "FTX_ProcDesc")
            tableMapping.ColumnMappings.Add("PAT_PaidAmt", "PAT_PaidAmt")
            tableMapping.ColumnMappings.Add("PAT_PenaltyAmt", "PAT_PenaltyAmt")
            tableMapping.ColumnMappings.Add("PAT_DiscountAmt", "PAT_DiscountAmt")
            tableMapping.ColumnMappings.Add("PAT_PhamLevy", "PAT_PhamLevy")
            tableMapping.ColumnMappings.Add("PAT_ProfCheckingFee", "PAT_ProfCheckingFee")
            tableMapping.ColumnMappings.Add("PAT_MemberLEvy", "PAT_MemberLEvy")
            tableMapping.ColumnMappings.Add("PAT_MMAPAmt", "PAT_MMAPAmt")
            tableMapping.ColumnMappings.Add("PAT_CallFee", "PAT_CallFee")
            tableMapping.ColumnMappings.Add("PAT_LateFee", "PAT_LateFee")
            tableMapping.ColumnMappings.Add("PAT_ConsultFee", "PAT_ConsultFee")
            tableMapping.ColumnMappings.Add("PAT_DelFee", "PAT_DelFee")
            tableMapping.ColumnMappings.Add("TAX_Normal", "TAX_Normal")
            tableMapping.ColumnMappings.Add("TAX_Pharmacy", "TAX_Pharmacy")
            tableMapping.ColumnMappings.Add("DTM_AccPerStartDate", "DTM_AccPerStartDate")
            tableMapping.ColumnMappings.Add("DTM_AccPerEndDate", "DTM_AccPerEndDate")
            tableMapping.ColumnMappings.Add("DTM_AccidentDate", "DTM_AccidentDate")
            tableMapping.ColumnMappings.Add("DTM_ServiceDate", "DTM_ServiceDate")
            tableMapping.ColumnMappings.Add("DTM_DispensingDate", "DTM_DispensingDate")
            tableMapping.ColumnMappings.Add("NAD_MedPlanNo", "NAD_MedPlanNo")
            tableMapping.ColumnMappings.Add("NAD_ReferredToDR", "NAD_ReferredToDR")
            tableMapping.ColumnMappings.Add("RFF_Anaesthetist", "RFF_Anaesthetist")
            tableMapping.ColumnMappings.Add("RFF_AssSpecialist", "RFF_AssSpecialist")
            tableMapping.ColumnMappings.Add("RFF_DependantNo", "RFF_DependantNo")
            tableMapping.ColumnMappings.Add("RFF_EndOfServiceDate", "RFF_EndOfServiceDate")
            tableMapping.ColumnMappings.Add("RFF_ID", "RFF_ID")
            tableMapping.ColumnMappings.Add("RFF_LAB", "RFF_LAB")
            tableMapping.ColumnMappings.Add("RFF_LOS", "RFF_LOS")
            tableMapping.ColumnMappings.Add("RFF_PHY", "RFF_PHY")
            tableMapping.ColumnMappings.Add("RFF_PatIn", "RFF_PatIn")
            tableMapping.ColumnMappings.Add("RFF_PatName", "RFF_PatName")
            tableMapping.ColumnMappings.Add("RFF_PatSurname", "RFF_PatSurname")
            tableMapping.ColumnMappings.Add("RFF_TestInHosp", "RFF_TestInHosp")
            tableMapping.ColumnMappings.Add("RFF_RAD", "RFF_RAD")
            tableMapping.ColumnMappings.Add("RFF_ReferringDR", "RFF_ReferringDR")
            tableMapping.ColumnMappings.Add("RFF_RadRefNo", "RFF_RadRefNo")
            tableMapping.ColumnMappings.Add("RFF_RegNo", "RFF_RegNo")
            tableMapping.ColumnMappings.Add("RFF_Relationship", "RFF_Relationship")
            tableMapping.ColumnMappings.Add("RFF_SM2", "RFF_SM2")
            tableMapping.ColumnMappings.Add("RFF_SM3", "RFF_SM3")
            tableMapping.ColumnMappings.Add("RFF_Specialist", "RFF_Specialist")
            tableMapping.ColumnMappings.Add("RFF_Sex", "RFF_Sex")
            tableMapping.ColumnMappings.Add("RFF_TreatingDR", "RFF_TreatingDR")
            tableMapping.ColumnMappings.Add("RFF_TimeOutTheatre", "RFF_TimeOutTheatre")
            tableMapping.ColumnMappings.Add("RFF_TN", "RFF_TN")
            tableMapping.ColumnMappings.Add("RFF_TR", "RFF_TR")
            tableMapping.ColumnMappings.Add("FTX_AnaesName", "FTX_AnaesName")
            tableMapping.ColumnMappings.Add("FTX_AssSpesName", "FTX_AssSpesName")
            tableMapping.ColumnMappings.Add("FTX_FreeFormat", "FTX_FreeFormat")
            tableMapping.ColumnMappings.Add("FTX_ReferringDRName", "FTX_ReferringDRName")
            tableMapping.ColumnMappings.Add("FTX_SM2", "FTX_SM2")
            tableMapping.ColumnMappings.Add("FTX_SM3", "FTX_SM3")
            tableMapping.ColumnMappings.Add("FTX_SpesName", "FTX_SpesName")
            tableMapping.ColumnMappings.Add("FTX_Item", "FTX_Item")
            tableMapping.ColumnMappings.Add("PAT_CPOSurcharge", "PAT_CPOSurcharge")
            tableMapping.ColumnMappings.Add("txtClaimNo", "txtClaimNo")
            tableMapping.ColumnMappings.Add("txtStatus", "txtStatus")
            tableMapping.ColumnMappings.Add("txtPrevBatchNo", "txtPrevBatchNo")
            tableMapping.ColumnMappings.Add("dteUpdateDate", "dteUpdateDate")
            tableMapping.ColumnMappings.Add("txtUpdateUser", "txtUpdateUser")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RenleFen.My.MySettings.Default.conSTR
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, txtFileName, txtBatchNo, Interchange_Number, Interchange_Sender, Inte"& _ 
                "rchange_Recipient, Msg_Date, Msg_BatchNo, DCR_DocReq, DCR_DocType, DCR_OriginalC"& _ 
                "laimNo, DTM_DateAdmitted, DTM_DateDischarged, NAD_MedicalPlanNo, NAD_AdmittingDR"& _ 
                ", NAD_EmployerName, NAD_RAMSNo, NAD_HMO, NAD_LabTech, NAD_MedAdmin, NAD_MemberIn"& _ 
                ", NAD_MemberSurname, NAD_MemberNo, NAD_PreferedDR, NAD_ReferredDR, NAD_SAMDCNo, "& _ 
                "NAD_MemberSchemeNo, NAD_SupplierNo, NAD_TreatingDR, RFF_AddRefNo, RFF_AccountNo,"& _ 
                " RFF_AuthNo, RFF_BasicLifeSupport, RFF_AdvancedLifeSupport, RFF_BenefitType, RFF"& _ 
                "_CodeList, RFF_ComplaintCode, RFF_CurrentProcedTerm, RFF_Contract, RFF_Diagnoses"& _ 
                "Code, RFF_EDCard, RFF_DischargeStatus, RFF_EmpID, RFF_FixedFee, RFF_ICDCode, RFF"& _ 
                "_InjuredOnDuty, RFF_LocationFrom, RFF_LocationTo, RFF_Maternity, RFF_ThirdParty,"& _ 
                " RFF_OutPatient, RFF_PlaceOfService, RFF_PrescriptionNo, RFF_ProcedureCode, RFF_"& _ 
                "ReceiptClaims, RFF_ScaleOfBenefit, RFF_SupplierRefNo, RFF_WCI, RFF_CaseNo, FTX_C"& _ 
                "ompCodeDesc, FTX_CPTCodeDesc, FTX_DiagnosisCodeDesc, FTX_DischargeStatus, FTX_IC"& _ 
                "D10Desc, FTX_LocFromDesc, FTX_LocToDesc, FTX_ProcDesc, PAT_PaidAmt, PAT_PenaltyA"& _ 
                "mt, PAT_DiscountAmt, PAT_PhamLevy, PAT_ProfCheckingFee, PAT_MemberLEvy, PAT_MMAP"& _ 
                "Amt, PAT_CallFee, PAT_LateFee, PAT_ConsultFee, PAT_DelFee, TAX_Normal, TAX_Pharm"& _ 
                "acy, DTM_AccPerStartDate, DTM_AccPerEndDate, DTM_AccidentDate, DTM_ServiceDate, "& _ 
                "DTM_DispensingDate, NAD_MedPlanNo, NAD_ReferredToDR, RFF_Anaesthetist, RFF_AssSp"& _ 
                "ecialist, RFF_DependantNo, RFF_EndOfServiceDate, RFF_ID, RFF_LAB, RFF_LOS, RFF_P"& _ 
                "HY, RFF_PatIn, RFF_PatName, RFF_PatSurname, RFF_TestInHosp, RFF_RAD, RFF_Referri"& _ 
                "ngDR, RFF_RadRefNo, RFF_RegNo, RFF_Relationship, RFF_SM2, RFF_SM3, RFF_Specialis"& _ 
                "t, RFF_Sex, RFF_TreatingDR, RFF_TimeOutTheatre, RFF_TN, RFF_TR, FTX_AnaesName, F"& _ 
                "TX_AssSpesName, FTX_FreeFormat, FTX_ReferringDRName, FTX_SM2, FTX_SM3, FTX_SpesN"& _ 
                "ame, FTX_Item, PAT_CPOSurcharge, txtClaimNo, txtStatus, txtPrevBatchNo, dteUpdat"& _ 
                "eDate, txtUpdateUser"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   EDIClaimInput"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsEDI.EDIClaimInputDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
