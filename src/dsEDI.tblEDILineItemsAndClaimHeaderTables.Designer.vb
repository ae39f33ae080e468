Partial Public Class dsEDI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEDILineItemsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEDILineItemsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_EDIClaimInputID = MyBase.Columns("FK_EDIClaimInputID")
            Me.columntxtBatchNo = MyBase.Columns("txtBatchNo")
            Me.columntxtClaimNo = MyBase.Columns("txtClaimNo")
            Me.columnnLineNo = MyBase.Columns("nLineNo")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columntModifierCode = MyBase.Columns("tModifierCode")
            Me.columntSurchargeCode = MyBase.Columns("tSurchargeCode")
            Me.columntNoCharge = MyBase.Columns("tNoCharge")
            Me.columntLabCode = MyBase.Columns("tLabCode")
            Me.columntFixFee = MyBase.Columns("tFixFee")
            Me.columntICD10 = MyBase.Columns("tICD10")
            Me.columntICPC = MyBase.Columns("tICPC")
            Me.columntCPT = MyBase.Columns("tCPT")
            Me.columntCDT = MyBase.Columns("tCDT")
            Me.columntOptomCode = MyBase.Columns("tOptomCode")
            Me.columntNappiCode = MyBase.Columns("tNappiCode")
            Me.columndAmtDueScheme = MyBase.Columns("dAmtDueScheme")
            Me.columndAmtClaimed = MyBase.Columns("dAmtClaimed")
            Me.columndGrossPrice = MyBase.Columns("dGrossPrice")
            Me.columndNetPrice = MyBase.Columns("dNetPrice")
            Me.columndNoofDays = MyBase.Columns("dNoofDays")
            Me.columndNoofHours = MyBase.Columns("dNoofHours")
            Me.columndNoofKms = MyBase.Columns("dNoofKms")
            Me.columndNoofMinutes = MyBase.Columns("dNoofMinutes")
            Me.columndNoofSeconds = MyBase.Columns("dNoofSeconds")
            Me.columndNoofUnits = MyBase.Columns("dNoofUnits")
            Me.columnTax_Perc = MyBase.Columns("Tax_Perc")
            Me.columnTAX_Normal = MyBase.Columns("TAX_Normal")
            Me.columnPAT_DiscountPerc = MyBase.Columns("PAT_DiscountPerc")
            Me.columnPAT_DiscountAmt = MyBase.Columns("PAT_DiscountAmt")
            Me.columnFTX_Item = MyBase.Columns("FTX_Item")
            Me.columnFTX_ReferringDRName = MyBase.Columns("FTX_ReferringDRName")
            Me.columnFTX_ProcDesc = MyBase.Columns("FTX_ProcDesc")
            Me.columnFTX_ICPCDesc = MyBase.Columns("FTX_ICPCDesc")
            Me.columnFTX_ICD10Desc = MyBase.Columns("FTX_ICD10Desc")
            Me.columnFTX_DiagnosisCodeDesc = MyBase.Columns("FTX_DiagnosisCodeDesc")
            Me.columnFTX_CPTCodeDesc = MyBase.Columns("FTX_CPTCodeDesc")
            Me.columnFTX_CompCodeDesc = MyBase.Columns("FTX_CompCodeDesc")
            Me.columnRFF_ToothNo = MyBase.Columns("RFF_ToothNo")
            Me.columnRFF_TR = MyBase.Columns("RFF_TR")
            Me.columnRFF_TN = MyBase.Columns("RFF_TN")
            Me.columnRFF_TreatInHosp = MyBase.Columns("RFF_TreatInHosp")
            Me.columnRFF_RegNo = MyBase.Columns("RFF_RegNo")
            Me.columnRFF_RadRefNo = MyBase.Columns("RFF_RadRefNo")
            Me.columnRFF_ReferringDR = MyBase.Columns("RFF_ReferringDR")
            Me.columnRFF_ProcedureCode = MyBase.Columns("RFF_ProcedureCode")
            Me.columnRFF_PlaceOfService = MyBase.Columns("RFF_PlaceOfService")
            Me.columnRFF_ThirdParty = MyBase.Columns("RFF_ThirdParty")
            Me.columnRFF_Maternity = MyBase.Columns("RFF_Maternity")
            Me.columnRFF_DentLab = MyBase.Columns("RFF_DentLab")
            Me.columnRFF_LAB = MyBase.Columns("RFF_LAB")
            Me.columnRFF_InvoiceNo = MyBase.Columns("RFF_InvoiceNo")
            Me.columnRFF_SportInj = MyBase.Columns("RFF_SportInj")
            Me.columnRFF_InjuredOnDuty = MyBase.Columns("RFF_InjuredOnDuty")
            Me.columnRFF_ICPC = MyBase.Columns("RFF_ICPC")
            Me.columnRFF_ICDCode = MyBase.Columns("RFF_ICDCode")
            Me.columnRFF_DiagnosesCode = MyBase.Columns("RFF_DiagnosesCode")
            Me.columnRFF_CurrentProcedTerm = MyBase.Columns("RFF_CurrentProcedTerm")
            Me.columnRFF_ComplaintCode = MyBase.Columns("RFF_ComplaintCode")
            Me.columnRFF_CodeList = MyBase.Columns("RFF_CodeList")
            Me.columnRFF_AcuteCronic = MyBase.Columns("RFF_AcuteCronic")
            Me.columnRFF_AuthNo = MyBase.Columns("RFF_AuthNo")
            Me.columntxtPrevBatchNo = MyBase.Columns("txtPrevBatchNo")
            Me.columndteUpdateDate = MyBase.Columns("dteUpdateDate")
            Me.columntxtUpdateUser = MyBase.Columns("txtUpdateUser")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_EDIClaimInputID = New Global.System.Data.DataColumn("FK_EDIClaimInputID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_EDIClaimInputID)
            Me.columntxtBatchNo = New Global.System.Data.DataColumn("txtBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtBatchNo)
            Me.columntxtClaimNo = New Global.System.Data.DataColumn("txtClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtClaimNo)
            Me.columnnLineNo = New Global.System.Data.DataColumn("nLineNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineNo)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columntModifierCode = New Global.System.Data.DataColumn("tModifierCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntModifierCode)
            Me.columntSurchargeCode = New Global.System.Data.DataColumn("tSurchargeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurchargeCode)
            Me.columntNoCharge = New Global.System.Data.DataColumn("tNoCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntNoCharge)
            Me.columntLabCode = New Global.System.Data.DataColumn("tLabCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLabCode)
            Me.columntFixFee = New Global.System.Data.DataColumn("tFixFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFixFee)
            Me.columntICD10 = New Global.System.Data.DataColumn("tICD10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICD10)
            Me.columntICPC = New Global.System.Data.DataColumn("tICPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICPC)
            Me.columntCPT = New Global.System.Data.DataColumn("tCPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntCPT)
            Me.columntCDT = New Global.System.Data.DataColumn("tCDT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntCDT)
            Me.columntOptomCode = New Global.System.Data.DataColumn("tOptomCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOptomCode)
            Me.columntNappiCode = New Global.System.Data.DataColumn("tNappiCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntNappiCode)
            Me.columndAmtDueScheme = New Global.System.Data.DataColumn("dAmtDueScheme", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndAmtDueScheme)
            Me.columndAmtClaimed = New Global.System.Data.DataColumn("dAmtClaimed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndAmtClaimed)
            Me.columndGrossPrice = New Global.System.Data.DataColumn("dGrossPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndGrossPrice)
            Me.columndNetPrice = New Global.System.Data.DataColumn("dNetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndNetPrice)
            Me.columndNoofDays = New Global.System.Data.DataColumn("dNoofDays", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndNoofDays)
            Me.columndNoofHours = New Global.System.Data.DataColumn("dNoofHours", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndNoofHours)
            Me.columndNoofKms = New Global.System.Data.DataColumn("dNoofKms", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndNoofKms)
            Me.columndNoofMinutes = New Global.System.Data.DataColumn("dNoofMinutes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndNoofMinutes)
            Me.columndNoofSeconds = New Global.System.Data.DataColumn("dNoofSeconds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndNoofSeconds)
            Me.columndNoofUnits = New Global.System.Data.DataColumn("dNoofUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndNoofUnits)
            Me.columnTax_Perc = New Global.System.Data.DataColumn("Tax_Perc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax_Perc)
            Me.columnTAX_Normal = New Global.System.Data.DataColumn("TAX_Normal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_Normal)
            Me.columnPAT_DiscountPerc = New Global.System.Data.DataColumn("PAT_DiscountPerc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_DiscountPerc)
            Me.columnPAT_DiscountAmt = New Global.System.Data.DataColumn("PAT_DiscountAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAT_DiscountAmt)
            Me.columnFTX_Item = New Global.System.Data.DataColumn("FTX_Item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_Item)
            Me.columnFTX_ReferringDRName = New Global.System.Data.DataColumn("FTX_ReferringDRName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_ReferringDRName)
            Me.columnFTX_ProcDesc = New Global.System.Data.DataColumn("FTX_ProcDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_ProcDesc)
            Me.columnFTX_ICPCDesc = New Global.System.Data.DataColumn("FTX_ICPCDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_ICPCDesc)
            Me.columnFTX_ICD10Desc = New Global.System.Data.DataColumn("FTX_ICD10Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_ICD10Desc)
            Me.columnFTX_DiagnosisCodeDesc = New Global.System.Data.DataColumn("FTX_DiagnosisCodeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_DiagnosisCodeDesc)
            Me.columnFTX_CPTCodeDesc = New Global.System.Data.DataColumn("FTX_CPTCodeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_CPTCodeDesc)
            Me.columnFTX_CompCodeDesc = New Global.System.Data.DataColumn("FTX_CompCodeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTX_CompCodeDesc)
            Me.columnRFF_ToothNo = New Global.System.Data.DataColumn("RFF_ToothNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ToothNo)
            Me.columnRFF_TR = New Global.System.Data.DataColumn("RFF_TR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_TR)
            Me.columnRFF_TN = New Global.System.Data.DataColumn("RFF_TN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_TN)
            Me.columnRFF_TreatInHosp = New Global.System.Data.DataColumn("RFF_TreatInHosp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_TreatInHosp)
            Me.columnRFF_RegNo = New Global.System.Data.DataColumn("RFF_RegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_RegNo)
            Me.columnRFF_RadRefNo = New Global.System.Data.DataColumn("RFF_RadRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_RadRefNo)
            Me.columnRFF_ReferringDR = New Global.System.Data.DataColumn("RFF_ReferringDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ReferringDR)
            Me.columnRFF_ProcedureCode = New Global.System.Data.DataColumn("RFF_ProcedureCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ProcedureCode)
            Me.columnRFF_PlaceOfService = New Global.System.Data.DataColumn("RFF_PlaceOfService", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_PlaceOfService)
            Me.columnRFF_ThirdParty = New Global.System.Data.DataColumn("RFF_ThirdParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ThirdParty)
            Me.columnRFF_Maternity = New Global.System.Data.DataColumn("RFF_Maternity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_Maternity)
            Me.columnRFF_DentLab = New Global.System.Data.DataColumn("RFF_DentLab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_DentLab)
            Me.columnRFF_LAB = New Global.System.Data.DataColumn("RFF_LAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_LAB)
            Me.columnRFF_InvoiceNo = New Global.System.Data.DataColumn("RFF_InvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_InvoiceNo)
            Me.columnRFF_SportInj = New Global.System.Data.DataColumn("RFF_SportInj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_SportInj)
            Me.columnRFF_InjuredOnDuty = New Global.System.Data.DataColumn("RFF_InjuredOnDuty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_InjuredOnDuty)
            Me.columnRFF_ICPC = New Global.System.Data.DataColumn("RFF_ICPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ICPC)
            Me.columnRFF_ICDCode = New Global.System.Data.DataColumn("RFF_ICDCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ICDCode)
            Me.columnRFF_DiagnosesCode = New Global.System.Data.DataColumn("RFF_DiagnosesCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_DiagnosesCode)
            Me.columnRFF_CurrentProcedTerm = New Global.System.Data.DataColumn("RFF_CurrentProcedTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_CurrentProcedTerm)
            Me.columnRFF_ComplaintCode = New Global.System.Data.DataColumn("RFF_ComplaintCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_ComplaintCode)
            Me.columnRFF_CodeList = New Global.System.Data.DataColumn("RFF_CodeList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_CodeList)
            Me.columnRFF_AcuteCronic = New Global.System.Data.DataColumn("RFF_AcuteCronic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_AcuteCronic)
            Me.columnRFF_AuthNo = New Global.System.Data.DataColumn("RFF_AuthNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_AuthNo)
            Me.columntxtPrevBatchNo = New Global.System.Data.DataColumn("txtPrevBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtPrevBatchNo)
            Me.columndteUpdateDate = New Global.System.Data.DataColumn("dteUpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteUpdateDate)
            Me.columntxtUpdateUser = New Global.System.Data.DataColumn("txtUpdateUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtUpdateUser)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnFK_EDIClaimInputID.AllowDBNull = false
            Me.columntxtBatchNo.MaxLength = 50
            Me.columntxtClaimNo.MaxLength = 50
            Me.columntTariffCode.MaxLength = 35
            Me.columntModifierCode.MaxLength = 35
            Me.columntSurchargeCode.MaxLength = 35
            Me.columntNoCharge.MaxLength = 35
            Me.columntLabCode.MaxLength = 35
            Me.columntFixFee.MaxLength = 35
            Me.columntICD10.MaxLength = 35
            Me.columntICPC.MaxLength = 35
            Me.columntCPT.MaxLength = 35
            Me.columntCDT.MaxLength = 35
            Me.columntOptomCode.MaxLength = 35
            Me.columntNappiCode.MaxLength = 35
            Me.columnFTX_Item.MaxLength = 70
            Me.columnFTX_ReferringDRName.MaxLength = 70
            Me.columnFTX_ProcDesc.MaxLength = 70
            Me.columnFTX_ICPCDesc.MaxLength = 70
            Me.columnFTX_ICD10Desc.MaxLength = 70
            Me.columnFTX_DiagnosisCodeDesc.MaxLength = 70
            Me.columnFTX_CPTCodeDesc.MaxLength = 70
            Me.columnFTX_CompCodeDesc.MaxLength = 70
            Me.columnRFF_ToothNo.MaxLength = 35
            Me.columnRFF_TR.MaxLength = 35
            Me.columnRFF_TN.MaxLength = 35
            Me.columnRFF_TreatInHosp.MaxLength = 35
            Me.columnRFF_RegNo.MaxLength = 35
            Me.columnRFF_RadRefNo.MaxLength = 35
            Me.columnRFF_ReferringDR.MaxLength = 35
            Me.columnRFF_ProcedureCode.MaxLength = 35
            Me.columnRFF_PlaceOfService.MaxLength = 35
            Me.columnRFF_ThirdParty.MaxLength = 35
            Me.columnRFF_Maternity.MaxLength = 35
            Me.columnRFF_DentLab.MaxLength = 35
            Me.columnRFF_LAB.MaxLength = 35
            Me.columnRFF_InvoiceNo.MaxLength = 35
            Me.columnRFF_SportInj.MaxLength = 35
            Me.columnRFF_InjuredOnDuty.MaxLength = 35
            Me.columnRFF_ICPC.MaxLength = 35
            Me.columnRFF_ICDCode.MaxLength = 35
            Me.columnRFF_DiagnosesCode.MaxLength = 35
            Me.columnRFF_CurrentProcedTerm.MaxLength = 35
            Me.columnRFF_ComplaintCode.MaxLength = 35
            Me.columnRFF_CodeList.MaxLength = 35
            Me.columnRFF_AcuteCronic.MaxLength = 35
            Me.columnRFF_AuthNo.MaxLength = 35
            Me.columntxtPrevBatchNo.MaxLength = 50
            Me.columntxtUpdateUser.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblEDILineItemsRow() As tblEDILineItemsRow
            Return CType(Me.NewRow,tblEDILineItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEDILineItemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEDILineItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEDILineItemsRowChanged(Me, New tblEDILineItemsRowChangeEvent(CType(e.Row,tblEDILineItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEDILineItemsRowChanging(Me, New tblEDILineItemsRowChangeEvent(CType(e.Row,tblEDILineItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEDILineItemsRowDeleted(Me, New tblEDILineItemsRowChangeEvent(CType(e.Row,tblEDILineItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEDILineItemsRowDeleting(Me, New tblEDILineItemsRowChangeEvent(CType(e.Row,tblEDILineItemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblEDILineItemsRow(ByVal row As tblEDILineItemsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsEDI = New dsEDI()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblEDILineItemsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblClaimHeaderDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntClaimNo As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columntRefPracNo As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columndServOut As Global.System.Data.DataColumn
        
        Private columntRefNo As Global.System.Data.DataColumn
        
        Private columnnTotAmt As Global.System.Data.DataColumn
        
        Private columnnLineAmtTot As Global.System.Data.DataColumn
        
        Private columntInBalance As Global.System.Data.DataColumn
        
        Private columntLastUser As Global.System.Data.DataColumn
        
        Private columndLastUpdate As Global.System.Data.DataColumn
        
        Private columntPayInd As Global.System.Data.DataColumn
        
        Private columntTariffStructure As Global.System.Data.DataColumn
        
        Private columntPriceStructure As Global.System.Data.DataColumn
        
        Private columntProvPlan As Global.System.Data.DataColumn
        
        Private columntOption As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private _columntClaimRef_ As Global.System.Data.DataColumn
        
        Private columnImportBatchDescriptor As Global.System.Data.DataColumn
        
        Private columnFK_SchemeID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClaimHeader"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClaimHeaderRowChanging As tblClaimHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClaimHeaderRowChanged As tblClaimHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClaimHeaderRowDeleting As tblClaimHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClaimHeaderRowDeleted As tblClaimHeaderRowChangeEventHandler
        
    End Class
    
End Class
