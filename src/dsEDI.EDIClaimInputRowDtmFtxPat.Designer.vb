Option Strict Off
Option Explicit On

Partial Public Class dsEDI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDIClaimInputRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ThirdParty() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_ThirdPartyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ThirdParty' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_ThirdPartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_OutPatient() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_OutPatientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_OutPatient' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_OutPatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_PlaceOfService() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_PlaceOfServiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_PlaceOfService' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_PlaceOfServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_PrescriptionNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_PrescriptionNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_PrescriptionNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_PrescriptionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ProcedureCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_ProcedureCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ProcedureCode' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_ProcedureCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ReceiptClaims() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_ReceiptClaimsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ReceiptClaims' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_ReceiptClaimsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ScaleOfBenefit() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_ScaleOfBenefitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ScaleOfBenefit' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_ScaleOfBenefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_SupplierRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_SupplierRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_SupplierRefNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_SupplierRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_WCI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_WCIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_WCI' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_WCIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_CaseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_CaseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_CaseNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_CaseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_CompCodeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_CompCodeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_CompCodeDesc' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_CompCodeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_CPTCodeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_CPTCodeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_CPTCodeDesc' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_CPTCodeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_DiagnosisCodeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_DiagnosisCodeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_DiagnosisCodeDesc' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_DiagnosisCodeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_DischargeStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_DischargeStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_DischargeStatus' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_DischargeStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_ICD10Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_ICD10DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_ICD10Desc' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_ICD10DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_LocFromDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_LocFromDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_LocFromDesc' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_LocFromDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_LocToDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_LocToDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_LocToDesc' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_LocToDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_ProcDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_ProcDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_ProcDesc' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_ProcDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_PaidAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_PaidAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_PaidAmt' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_PaidAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_PenaltyAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_PenaltyAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_PenaltyAmt' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_PenaltyAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_DiscountAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_DiscountAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_DiscountAmt' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_DiscountAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_PhamLevy() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_PhamLevyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_PhamLevy' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_PhamLevyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_ProfCheckingFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_ProfCheckingFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_ProfCheckingFee' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_ProfCheckingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_MemberLEvy() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_MemberLEvyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_MemberLEvy' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_MemberLEvyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_MMAPAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_MMAPAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_MMAPAmt' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_MMAPAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_CallFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_CallFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_CallFee' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_CallFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_LateFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_LateFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_LateFee' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_LateFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_ConsultFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_ConsultFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_ConsultFee' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_ConsultFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_DelFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.PAT_DelFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_DelFee' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.PAT_DelFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TAX_Normal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.TAX_NormalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_Normal' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.TAX_NormalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TAX_Pharmacy() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.TAX_PharmacyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_Pharmacy' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.TAX_PharmacyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DTM_AccPerStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.DTM_AccPerStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTM_AccPerStartDate' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.DTM_AccPerStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DTM_AccPerEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.DTM_AccPerEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTM_AccPerEndDate' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.DTM_AccPerEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DTM_AccidentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.DTM_AccidentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTM_AccidentDate' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.DTM_AccidentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DTM_ServiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.DTM_ServiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTM_ServiceDate' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.DTM_ServiceDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
