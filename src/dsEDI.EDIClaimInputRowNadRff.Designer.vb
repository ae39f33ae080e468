Partial Public Class dsEDI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDIClaimInputRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_MedicalPlanNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_MedicalPlanNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_MedicalPlanNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_MedicalPlanNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_AdmittingDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_AdmittingDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_AdmittingDR' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_AdmittingDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_EmployerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_EmployerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_EmployerName' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_EmployerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_RAMSNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_RAMSNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_RAMSNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_RAMSNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_HMO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_HMOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_HMO' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_HMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_LabTech() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_LabTechColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_LabTech' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_LabTechColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_MedAdmin() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_MedAdminColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_MedAdmin' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_MedAdminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_MemberIn() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_MemberInColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_MemberIn' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_MemberInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_MemberSurname() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_MemberSurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_MemberSurname' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_MemberSurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_MemberNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_MemberNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_MemberNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_MemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_PreferedDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_PreferedDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_PreferedDR' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_PreferedDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_ReferredDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_ReferredDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_ReferredDR' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_ReferredDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_SAMDCNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_SAMDCNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_SAMDCNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_SAMDCNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_MemberSchemeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_MemberSchemeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_MemberSchemeNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_MemberSchemeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_SupplierNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_SupplierNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_SupplierNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_SupplierNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_TreatingDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.NAD_TreatingDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_TreatingDR' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.NAD_TreatingDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_AddRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_AddRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_AddRefNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_AddRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_AccountNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_AccountNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_AccountNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_AccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_AuthNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_AuthNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_AuthNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_AuthNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_BasicLifeSupport() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_BasicLifeSupportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_BasicLifeSupport' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_BasicLifeSupportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_AdvancedLifeSupport() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_AdvancedLifeSupportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_AdvancedLifeSupport' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_AdvancedLifeSupportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_BenefitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_BenefitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_BenefitType' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_BenefitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_CodeList() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_CodeListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_CodeList' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_CodeListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ComplaintCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_ComplaintCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ComplaintCode' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_ComplaintCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_CurrentProcedTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_CurrentProcedTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_CurrentProcedTerm' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_CurrentProcedTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_Contract() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_ContractColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_Contract' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_ContractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_DiagnosesCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_DiagnosesCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_DiagnosesCode' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_DiagnosesCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_EDCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_EDCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_EDCard' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_EDCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_DischargeStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_DischargeStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_DischargeStatus' in table 'EDIClaimInput' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_DischargeStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_EmpID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_EmpIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_EmpID' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_EmpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_FixedFee() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_FixedFeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_FixedFee' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_FixedFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ICDCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_ICDCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ICDCode' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_ICDCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_InjuredOnDuty() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_InjuredOnDutyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_InjuredOnDuty' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_InjuredOnDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_LocationFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_LocationFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_LocationFrom' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_LocationFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_LocationTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_LocationToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_LocationTo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_LocationToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_Maternity() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_MaternityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_Maternity' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_MaternityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
