Option Strict Off
Option Explicit On

Partial Public Class dsEDI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEDILineItemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_DiscountAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.PAT_DiscountAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_DiscountAmt' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.PAT_DiscountAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_Item() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.FTX_ItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_Item' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.FTX_ItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_ReferringDRName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.FTX_ReferringDRNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_ReferringDRName' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.FTX_ReferringDRNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_ProcDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.FTX_ProcDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_ProcDesc' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.FTX_ProcDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_ICPCDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.FTX_ICPCDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_ICPCDesc' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.FTX_ICPCDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_ICD10Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.FTX_ICD10DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_ICD10Desc' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.FTX_ICD10DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_DiagnosisCodeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.FTX_DiagnosisCodeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_DiagnosisCodeDesc' in table 'tblEDILineItems' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.FTX_DiagnosisCodeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_CPTCodeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.FTX_CPTCodeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_CPTCodeDesc' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.FTX_CPTCodeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_CompCodeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.FTX_CompCodeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_CompCodeDesc' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.FTX_CompCodeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ToothNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_ToothNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ToothNo' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_ToothNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_TR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_TRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_TR' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_TRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_TN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_TNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_TN' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_TNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_TreatInHosp() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_TreatInHospColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_TreatInHosp' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_TreatInHospColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_RegNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_RegNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_RegNo' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_RegNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_RadRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_RadRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_RadRefNo' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_RadRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ReferringDR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_ReferringDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ReferringDR' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_ReferringDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ProcedureCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_ProcedureCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ProcedureCode' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_ProcedureCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_PlaceOfService() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_PlaceOfServiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_PlaceOfService' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_PlaceOfServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ThirdParty() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_ThirdPartyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ThirdParty' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_ThirdPartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_Maternity() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_MaternityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_Maternity' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_MaternityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_DentLab() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_DentLabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_DentLab' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_DentLabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_LAB() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_LABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_LAB' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_LABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_InvoiceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_InvoiceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_InvoiceNo' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_InvoiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_SportInj() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_SportInjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_SportInj' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_SportInjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_InjuredOnDuty() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_InjuredOnDutyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_InjuredOnDuty' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_InjuredOnDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ICPC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_ICPCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ICPC' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_ICPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ICDCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_ICDCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ICDCode' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_ICDCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_DiagnosesCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_DiagnosesCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_DiagnosesCode' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_DiagnosesCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_CurrentProcedTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_CurrentProcedTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_CurrentProcedTerm' in table 'tblEDILineItems' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_CurrentProcedTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ComplaintCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_ComplaintCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ComplaintCode' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_ComplaintCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_CodeList() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_CodeListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_CodeList' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_CodeListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_AcuteCronic() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_AcuteCronicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_AcuteCronic' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_AcuteCronicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_AuthNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.RFF_AuthNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_AuthNo' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.RFF_AuthNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property txtPrevBatchNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.txtPrevBatchNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtPrevBatchNo' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.txtPrevBatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dteUpdateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dteUpdateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteUpdateDate' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dteUpdateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property txtUpdateUser() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.txtUpdateUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtUpdateUser' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.txtUpdateUserColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
