Namespace dsEDITableAdapters
    
    Partial Public Class tblEDILineItemsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal FK_EDIClaimInputID As Long, ByVal txtBatchNo As String, ByVal txtClaimNo As String, ByVal nLineNo As Global.System.Nullable(Of Short), ByVal tTariffCode As String, ByVal tModifierCode As String, ByVal tSurchargeCode As String, ByVal tNoCharge As String, ByVal tLabCode As String, ByVal tFixFee As String, ByVal tICD10 As String, ByVal tICPC As String, ByVal tCPT As String, ByVal tCDT As String, ByVal tOptomCode As String, ByVal tNappiCode As String, ByVal dAmtDueScheme As Global.System.Nullable(Of Decimal), ByVal dAmtClaimed As Global.System.Nullable(Of Decimal), ByVal dGrossPrice As Global.System.Nullable(Of Decimal), ByVal dNetPrice As Global.System.Nullable(Of Decimal), ByVal dNoofDays As Global.System.Nullable(Of Decimal), ByVal dNoofHours As Global.System.Nullable(Of Decimal), ByVal dNoofKms As Global.System.Nullable(Of Decimal), ByVal dNoofMinutes As Global.System.Nullable(Of Decimal), ByVal dNoofSeconds As Global.System.Nullable(Of Decimal), ByVal dNoofUnits As Global.System.Nullable(Of Decimal), ByVal Tax_Perc As Global.System.Nullable(Of Decimal), ByVal TAX_Normal As Global.System.Nullable(Of Decimal), ByVal PAT_DiscountPerc As Global.System.Nullable(Of Decimal), ByVal PAT_DiscountAmt As Global.System.Nullable(Of Decimal), ByVal FTX_Item As String, ByVal FTX_ReferringDRName As String, ByVal FTX_ProcDesc As String, ByVal FTX_ICPCDesc As String, ByVal FTX_ICD10Desc As String, ByVal FTX_DiagnosisCodeDesc As String, ByVal FTX_CPTCodeDesc As String, ByVal FTX_CompCodeDesc As String, ByVal RFF_ToothNo As String, ByVal RFF_TR As String, ByVal RFF_TN As String, ByVal RFF_TreatInHosp As String, ByVal RFF_RegNo As String, ByVal RFF_RadRefNo As String, ByVal RFF_ReferringDR As String, ByVal RFF_ProcedureCode As String, ByVal RFF_PlaceOfService As String, ByVal RFF_ThirdParty As String, ByVal RFF_Maternity As String, ByVal RFF_DentLab As String, ByVal RFF_LAB As String, ByVal RFF_InvoiceNo As String, ByVal RFF_SportInj As String, ByVal RFF_InjuredOnDuty As String, ByVal RFF_ICPC As String, ByVal RFF_ICDCode As String, ByVal RFF_DiagnosesCode As String, ByVal RFF_CurrentProcedTerm As String, ByVal RFF_ComplaintCode As String, ByVal RFF_CodeList As String, ByVal RFF_AcuteCronic As String, ByVal RFF_AuthNo As String, ByVal txtPrevBatchNo As String, ByVal dteUpdateDate As Global.System.Nullable(Of Date), ByVal txtUpdateUser As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(FK_EDIClaimInputID,Long)
            If (txtBatchNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(txtBatchNo,String)
            End If
            If (txtClaimNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(txtClaimNo,String)
            End If
            If (nLineNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(nLineNo.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (tTariffCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(tTariffCode,String)
            End If
            If (tModifierCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(tModifierCode,String)
            End If
            If (tSurchargeCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(tSurchargeCode,String)
            End If
            If (tNoCharge Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(tNoCharge,String)
            End If
            If (tLabCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(tLabCode,String)
            End If
            If (tFixFee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(tFixFee,String)
            End If
            If (tICD10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(tICD10,String)
            End If
            If (tICPC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(tICPC,String)
            End If
            If (tCPT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(tCPT,String)
            End If
            If (tCDT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(tCDT,String)
            End If
            If (tOptomCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(tOptomCode,String)
            End If
            If (tNappiCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(tNappiCode,String)
            End If
            If (dAmtDueScheme.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(dAmtDueScheme.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (dAmtClaimed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(dAmtClaimed.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (dGrossPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(dGrossPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (dNetPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(dNetPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (dNoofDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(dNoofDays.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (dNoofHours.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(dNoofHours.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (dNoofKms.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(dNoofKms.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (dNoofMinutes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(dNoofMinutes.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (dNoofSeconds.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(dNoofSeconds.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (dNoofUnits.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(dNoofUnits.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Tax_Perc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Tax_Perc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TAX_Normal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(TAX_Normal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (PAT_DiscountPerc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(PAT_DiscountPerc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PAT_DiscountAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PAT_DiscountAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (FTX_Item Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(FTX_Item,String)
            End If
            If (FTX_ReferringDRName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(FTX_ReferringDRName,String)
            End If
            If (FTX_ProcDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(FTX_ProcDesc,String)
            End If
            If (FTX_ICPCDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(FTX_ICPCDesc,String)
            End If
            If (FTX_ICD10Desc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(FTX_ICD10Desc,String)
            End If
            If (FTX_DiagnosisCodeDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(FTX_DiagnosisCodeDesc,String)
            End If
            If (FTX_CPTCodeDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(FTX_CPTCodeDesc,String)
            End If
            If (FTX_CompCodeDesc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(FTX_CompCodeDesc,String)
            End If
            If (RFF_ToothNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(RFF_ToothNo,String)
            End If
            If (RFF_TR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(RFF_TR,String)
            End If
            If (RFF_TN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(RFF_TN,String)
            End If
            If (RFF_TreatInHosp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(RFF_TreatInHosp,String)
            End If
            If (RFF_RegNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(RFF_RegNo,String)
            End If
            If (RFF_RadRefNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(RFF_RadRefNo,String)
            End If
            If (RFF_ReferringDR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(RFF_ReferringDR,String)
            End If
            If (RFF_ProcedureCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(RFF_ProcedureCode,String)
            End If
            If (RFF_PlaceOfService Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(RFF_PlaceOfService,String)
            End If
            If (RFF_ThirdParty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(RFF_ThirdParty,String)
            End If
            If (RFF_Maternity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(RFF_Maternity,String)
            End If
            If (RFF_DentLab Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(RFF_DentLab,String)
            End If
            If (RFF_LAB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(RFF_LAB,String)
            End If
            If (RFF_InvoiceNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(RFF_InvoiceNo,String)
            End If
            If (RFF_SportInj Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(RFF_SportInj,String)
            End If
            If (RFF_InjuredOnDuty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(RFF_InjuredOnDuty,String)
            End If
            If (RFF_ICPC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(RFF_ICPC,String)
            End If
            If (RFF_ICDCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(RFF_ICDCode,String)
            End If
            If (RFF_DiagnosesCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(RFF_DiagnosesCode,String)
            End If
            If (RFF_CurrentProcedTerm Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(RFF_CurrentProcedTerm,String)
            End If
            If (RFF_ComplaintCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(RFF_ComplaintCode,String)
            End If
            If (RFF_CodeList Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(RFF_CodeList,String)
            End If
            If (RFF_AcuteCronic Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(RFF_AcuteCronic,String)
            End If
            If (RFF_AuthNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(RFF_AuthNo,String)
            End If
            If (txtPrevBatchNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(txtPrevBatchNo,String)
            End If
            If (dteUpdateDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(dteUpdateDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (txtUpdateUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(txtUpdateUser,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
