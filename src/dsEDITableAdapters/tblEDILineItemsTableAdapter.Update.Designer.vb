Option Strict Off
Option Explicit On

Namespace dsEDITableAdapters
    
    Partial Public Class tblEDILineItemsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal FK_EDIClaimInputID As Long, _
                    ByVal txtBatchNo As String, _
                    ByVal txtClaimNo As String, _
                    ByVal nLineNo As Global.System.Nullable(Of Short), _
                    ByVal tTariffCode As String, _
                    ByVal tModifierCode As String, _
                    ByVal tSurchargeCode As String, _
                    ByVal tNoCharge As String, _
                    ByVal tLabCode As String, _
                    ByVal tFixFee As String, _
                    ByVal tICD10 As String, _
                    ByVal tICPC As String, _
                    ByVal tCPT As String, _
                    ByVal tCDT As String, _
                    ByVal tOptomCode As String, _
                    ByVal tNappiCode As String, _
                    ByVal dAmtDueScheme As Global.System.Nullable(Of Decimal), _
                    ByVal dAmtClaimed As Global.System.Nullable(Of Decimal), _
                    ByVal dGrossPrice As Global.System.Nullable(Of Decimal), _
                    ByVal dNetPrice As Global.System.Nullable(Of Decimal), _
                    ByVal dNoofDays As Global.System.Nullable(Of Decimal), _
                    ByVal dNoofHours As Global.System.Nullable(Of Decimal), _
                    ByVal dNoofKms As Global.System.Nullable(Of Decimal), _
                    ByVal dNoofMinutes As Global.System.Nullable(Of Decimal), _
                    ByVal dNoofSeconds As Global.System.Nullable(Of Decimal), _
                    ByVal dNoofUnits As Global.System.Nullable(Of Decimal), _
                    ByVal Tax_Perc As Global.System.Nullable(Of Decimal), _
                    ByVal TAX_Normal As Global.System.Nullable(Of Decimal), _
                    ByVal PAT_DiscountPerc As Global.System.Nullable(Of Decimal), _
                    ByVal PAT_DiscountAmt As Global.System.Nullable(Of Decimal), _
                    ByVal FTX_Item As String, _
                    ByVal FTX_ReferringDRName As String, _
                    ByVal FTX_ProcDesc As String, _
                    ByVal FTX_ICPCDesc As String, _
                    ByVal FTX_ICD10Desc As String, _
                    ByVal FTX_DiagnosisCodeDesc As String, _
                    ByVal FTX_CPTCodeDesc As String, _
                    ByVal FTX_CompCodeDesc As String, _
                    ByVal RFF_ToothNo As String, _
                    ByVal RFF_TR As String, _
                    ByVal RFF_TN As String, _
                    ByVal RFF_TreatInHosp As String, _
                    ByVal RFF_RegNo As String, _
                    ByVal RFF_RadRefNo As String, _
                    ByVal RFF_ReferringDR As String, _
                    ByVal RFF_ProcedureCode As String, _
                    ByVal RFF_PlaceOfService As String, _
                    ByVal RFF_ThirdParty As String, _
                    ByVal RFF_Maternity As String, _
                    ByVal RFF_DentLab As String, _
                    ByVal RFF_LAB As String, _
                    ByVal RFF_InvoiceNo As String, _
                    ByVal RFF_SportInj As String, _
                    ByVal RFF_InjuredOnDuty As String, _
                    ByVal RFF_ICPC As String, _
                    ByVal RFF_ICDCode As String, _
                    ByVal RFF_DiagnosesCode As String, _
                    ByVal RFF_CurrentProcedTerm As String, _
                    ByVal RFF_ComplaintCode As String, _
                    ByVal RFF_CodeList As String, _
                    ByVal RFF_AcuteCronic As String, _
                    ByVal RFF_AuthNo As String, _
                    ByVal txtPrevBatchNo As String, _
                    ByVal dteUpdateDate As Global.System.Nullable(Of Date), _
                    ByVal txtUpdateUser As String, _
                    ByVal Original_id As Long, _
                    ByVal Original_FK_EDIClaimInputID As Long, _
                    ByVal Original_txtBatchNo As String, _
                    ByVal Original_txtClaimNo As String, _
                    ByVal Original_nLineNo As Global.System.Nullable(Of Short), _
                    ByVal Original_tTariffCode As String, _
                    ByVal Original_tModifierCode As String, _
                    ByVal Original_tSurchargeCode As String, _
                    ByVal Original_tNoCharge As String, _
                    ByVal Original_tLabCode As String, _
                    ByVal Original_tFixFee As String, _
                    ByVal Original_tICD10 As String, _
                    ByVal Original_tICPC As String, _
                    ByVal Original_tCPT As String, _
                    ByVal Original_tCDT As String, _
                    ByVal Original_tOptomCode As String, _
                    ByVal Original_tNappiCode As String, _
                    ByVal Original_dAmtDueScheme As Global.System.Nullable(Of Decimal), _
                    ByVal Original_dAmtClaimed As Global.System.Nullable(Of Decimal), _
                    ByVal Original_dGrossPrice As Global.System.Nullable(Of Decimal), _
                    ByVal Original_dNetPrice As Global.System.Nullable(Of Decimal), _
                    ByVal Original_dNoofDays As Global.System.Nullable(Of Decimal), _
                    ByVal Original_dNoofHours As Global.System.Nullable(Of Decimal), _
                    ByVal Original_dNoofKms As Global.System.Nullable(Of Decimal), _
                    ByVal Original_dNoofMinutes As Global.System.Nullable(Of Decimal), _
                    ByVal Original_dNoofSeconds As Global.System.Nullable(Of Decimal), _
                    ByVal Original_dNoofUnits As Global.System.Nullable(Of Decimal), _
                    ByVal Original_Tax_Perc As Global.System.Nullable(Of Decimal), _
                    ByVal Original_TAX_Normal As Global.System.Nullable(Of Decimal), _
                    ByVal Original_PAT_DiscountPerc As Global.System.Nullable(Of Decimal), _
                    ByVal Original_PAT_DiscountAmt As Global.System.Nullable(Of Decimal), _
                    ByVal Original_FTX_Item As String, _
                    ByVal Original_FTX_ReferringDRName As String, _
                    ByVal Original_FTX_ProcDesc As String, _
                    ByVal Original_FTX_ICPCDesc As String, _
                    ByVal Original_FTX_ICD10Desc As String, _
                    ByVal Original_FTX_DiagnosisCodeDesc As String, _
                    ByVal Original_FTX_CPTCodeDesc As String, _
                    ByVal Original_FTX_CompCodeDesc As String, _
                    ByVal Original_RFF_ToothNo As String, _
                    ByVal Original_RFF_TR As String, _
                    ByVal Original_RFF_TN As String, _
                    ByVal Original_RFF_TreatInHosp As String, _
                    ByVal Original_RFF_RegNo As String, _
                    ByVal Original_RFF_RadRefNo As String, _
                    ByVal Original_RFF_ReferringDR As String, _
                    ByVal Original_RFF_ProcedureCode As String, _
                    ByVal Original_RFF_PlaceOfService As String, _
                    ByVal Original_RFF_ThirdParty As String, _
                    ByVal Original_RFF_Maternity As String, _
                    ByVal Original_RFF_DentLab As String, _
                    ByVal Original_RFF_LAB As String, _
                    ByVal Original_RFF_InvoiceNo As String, _
                    ByVal Original_RFF_SportInj As String, _
                    ByVal Original_RFF_InjuredOnDuty As String, _
                    ByVal Original_RFF_ICPC As String, _
                    ByVal Original_RFF_ICDCode As String, _
                    ByVal Original_RFF_DiagnosesCode As String, _
                    ByVal Original_RFF_CurrentProcedTerm As String, _
                    ByVal Original_RFF_ComplaintCode As String, _
                    ByVal Original_RFF_CodeList As String, _
                    ByVal Original_RFF_AcuteCronic As String, _
                    ByVal Original_RFF_AuthNo As String, _
                    ByVal Original_txtPrevBatchNo As String, _
                    ByVal Original_dteUpdateDate As Global.System.Nullable(Of Date), _
                    ByVal Original_txtUpdateUser As String, _
                    ByVal id As Long) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FK_EDIClaimInputID,Long)
            If (txtBatchNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(txtBatchNo,String)
            End If
            If (txtClaimNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(txtClaimNo,String)
            End If
            If (nLineNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(nLineNo.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (tTariffCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(tTariffCode,String)
            End If
            If (tModifierCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(tModifierCode,String)
            End If
            If (tSurchargeCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(tSurchargeCode,String)
            End If
            If (tNoCharge Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(tNoCharge,String)
            End If
            If (tLabCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(tLabCode,String)
            End If
            If (tFixFee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(tFixFee,String)
            End If
            If (tICD10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(tICD10,String)
            End If
            If (tICPC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(tICPC,String)
            End If
            If (tCPT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(tCPT,String)
            End If
            If (tCDT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(tCDT,String)
            End If
            If (tOptomCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(tOptomCode,String)
            End If
            If (tNappiCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(tNappiCode,String)
            End If
            If (dAmtDueScheme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(dAmtDueScheme.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (dAmtClaimed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(dAmtClaimed.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (dGrossPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(dGrossPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (dNetPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(dNetPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (dNoofDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(dNoofDays.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (dNoofHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(dNoofHours.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (dNoofKms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(dNoofKms.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (dNoofMinutes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(dNoofMinutes.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (dNoofSeconds.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(dNoofSeconds.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (dNoofUnits.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(dNoofUnits.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Tax_Perc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Tax_Perc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TAX_Normal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TAX_Normal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (PAT_DiscountPerc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PAT_DiscountPerc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PAT_DiscountAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PAT_DiscountAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (FTX_Item Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(FTX_Item,String)
            End If
            If (FTX_ReferringDRName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(FTX_ReferringDRName,String)
            End If
            If (FTX_ProcDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(FTX_ProcDesc,String)
            End If
            If (FTX_ICPCDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(FTX_ICPCDesc,String)
            End If
            If (FTX_ICD10Desc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(FTX_ICD10Desc,String)
            End If
            If (FTX_DiagnosisCodeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(FTX_DiagnosisCodeDesc,String)
            End If
            If (FTX_CPTCodeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(FTX_CPTCodeDesc,String)
            End If
            If (FTX_CompCodeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(FTX_CompCodeDesc,String)
            End If
            If (RFF_ToothNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(RFF_ToothNo,String)
            End If
            If (RFF_TR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(RFF_TR,String)
            End If
            If (RFF_TN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(RFF_TN,String)
            End If
            If (RFF_TreatInHosp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(RFF_TreatInHosp,String)
            End If
            If (RFF_RegNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(RFF_RegNo,String)
            End If
            If (RFF_RadRefNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(RFF_RadRefNo,String)
            End If
            If (RFF_ReferringDR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(RFF_ReferringDR,String)
            End If
            If (RFF_ProcedureCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(RFF_ProcedureCode,String)
            End If
            If (RFF_PlaceOfService Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(RFF_PlaceOfService,String)
            End If
            If (RFF_ThirdParty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(RFF_ThirdParty,String)
            End If
            If (RFF_Maternity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(RFF_Maternity,String)
            End If
            If (RFF_DentLab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(RFF_DentLab,String)
            End If
            If (RFF_LAB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(RFF_LAB,String)
            End If
            If (RFF_InvoiceNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(RFF_InvoiceNo,String)
            End If
            If (RFF_SportInj Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(RFF_SportInj,String)
            End If
            If (RFF_InjuredOnDuty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(RFF_InjuredOnDuty,String)
            End If
            If (RFF_ICPC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(RFF_ICPC,String)
            End If
            If (RFF_ICDCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(RFF_ICDCode,String)
            End If
            If (RFF_DiagnosesCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(RFF_DiagnosesCode,String)
            End If
            If (RFF_CurrentProcedTerm Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(RFF_CurrentProcedTerm,String)
            End If
            If (RFF_ComplaintCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(RFF_ComplaintCode,String)
            End If
            If (RFF_CodeList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(RFF_CodeList,String)
            End If
            If (RFF_AcuteCronic Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(RFF_AcuteCronic,String)
            End If
            If (RFF_AuthNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(RFF_AuthNo,String)
            End If
            If (txtPrevBatchNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(txtPrevBatchNo,String)
            End If
            If (dteUpdateDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(dteUpdateDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (txtUpdateUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(txtUpdateUser,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_id,Long)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_FK_EDIClaimInputID,Long)
            If (Original_txtBatchNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_txtBatchNo,String)
            End If
            If (Original_txtClaimNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_txtClaimNo,String)
            End If
            If (Original_nLineNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_nLineNo.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_tTariffCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_tTariffCode,String)
            End If
            If (Original_tModifierCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_tModifierCode,String)
            End If
            If (Original_tSurchargeCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_tSurchargeCode,String)
            End If
            If (Original_tNoCharge Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_tNoCharge,String)
            End If
            If (Original_tLabCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_tLabCode,String)
            End If
            If (Original_tFixFee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_tFixFee,String)
            End If
            If (Original_tICD10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_tICD10,String)
            End If
            If (Original_tICPC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_tICPC,String)
            End If
            If (Original_tCPT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_tCPT,String)
            End If
            If (Original_tCDT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_tCDT,String)
            End If
            If (Original_tOptomCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_tOptomCode,String)
            End If
            If (Original_tNappiCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_tNappiCode,String)
            End If
            If (Original_dAmtDueScheme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_dAmtDueScheme.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_dAmtClaimed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_dAmtClaimed.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_dGrossPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_dGrossPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_dNetPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_dNetPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_dNoofDays.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_dNoofDays.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_dNoofHours.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_dNoofHours.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_dNoofKms.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_dNoofKms.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_dNoofMinutes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_dNoofMinutes.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_dNoofSeconds.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_dNoofSeconds.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_dNoofUnits.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_dNoofUnits.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Tax_Perc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Tax_Perc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_TAX_Normal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_TAX_Normal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_PAT_DiscountPerc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_PAT_DiscountPerc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_PAT_DiscountAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_PAT_DiscountAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_FTX_Item Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_FTX_Item,String)
            End If
            If (Original_FTX_ReferringDRName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_FTX_ReferringDRName,String)
            End If
            If (Original_FTX_ProcDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_FTX_ProcDesc,String)
            End If
            If (Original_FTX_ICPCDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_FTX_ICPCDesc,String)
            End If
            If (Original_FTX_ICD10Desc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_FTX_ICD10Desc,String)
            End If
            If (Original_FTX_DiagnosisCodeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_FTX_DiagnosisCodeDesc,String)
            End If
            If (Original_FTX_CPTCodeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_FTX_CPTCodeDesc,String)
            End If
            If (Original_FTX_CompCodeDesc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_FTX_CompCodeDesc,String)
            End If
            If (Original_RFF_ToothNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_RFF_ToothNo,String)
            End If
            If (Original_RFF_TR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_RFF_TR,String)
            End If
            If (Original_RFF_TN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_RFF_TN,String)
            End If
            If (Original_RFF_TreatInHosp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_RFF_TreatInHosp,String)
            End If
            If (Original_RFF_RegNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_RFF_RegNo,String)
            End If
            If (Original_RFF_RadRefNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_RFF_RadRefNo,String)
            End If
            If (Original_RFF_ReferringDR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_RFF_ReferringDR,String)
            End If
            If (Original_RFF_ProcedureCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_RFF_ProcedureCode,String)
            End If
            If (Original_RFF_PlaceOfService Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_RFF_PlaceOfService,String)
            End If
            If (Original_RFF_ThirdParty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_RFF_ThirdParty,String)
            End If
            If (Original_RFF_Maternity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_RFF_Maternity,String)
            End If
            If (Original_RFF_DentLab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_RFF_DentLab,String)
            End If
            If (Original_RFF_LAB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_RFF_LAB,String)
            End If
            If (Original_RFF_InvoiceNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_RFF_InvoiceNo,String)
            End If
            If (Original_RFF_SportInj Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_RFF_SportInj,String)
            End If
            If (Original_RFF_InjuredOnDuty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_RFF_InjuredOnDuty,String)
            End If
            If (Original_RFF_ICPC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_RFF_ICPC,String)
            End If
            If (Original_RFF_ICDCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_RFF_ICDCode,String)
            End If
            If (Original_RFF_DiagnosesCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_RFF_DiagnosesCode,String)
            End If
            If (Original_RFF_CurrentProcedTerm Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_RFF_CurrentProcedTerm,String)
            End If
            If (Original_RFF_ComplaintCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_RFF_ComplaintCode,String)
            End If
            If (Original_RFF_CodeList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_RFF_CodeList,String)
            End If
            If (Original_RFF_AcuteCronic Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_RFF_AcuteCronic,String)
            End If
            If (Original_RFF_AuthNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_RFF_AuthNo,String)
            End If
            If (Original_txtPrevBatchNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_txtPrevBatchNo,String)
            End If
            If (Original_dteUpdateDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_dteUpdateDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_txtUpdateUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_txtUpdateUser,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(id,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
