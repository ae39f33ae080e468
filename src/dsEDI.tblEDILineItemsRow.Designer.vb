Option Strict Off
Option Explicit On

Partial Public Class dsEDI
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EDIClaimInputRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstxtClaimNoNull() As Boolean
            Return Me.IsNull(Me.tableEDIClaimInput.txtClaimNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettxtClaimNoNull()
            Me(Me.tableEDIClaimInput.txtClaimNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstxtStatusNull() As Boolean
            Return Me.IsNull(Me.tableEDIClaimInput.txtStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettxtStatusNull()
            Me(Me.tableEDIClaimInput.txtStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstxtPrevBatchNoNull() As Boolean
            Return Me.IsNull(Me.tableEDIClaimInput.txtPrevBatchNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettxtPrevBatchNoNull()
            Me(Me.tableEDIClaimInput.txtPrevBatchNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdteUpdateDateNull() As Boolean
            Return Me.IsNull(Me.tableEDIClaimInput.dteUpdateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdteUpdateDateNull()
            Me(Me.tableEDIClaimInput.dteUpdateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstxtUpdateUserNull() As Boolean
            Return Me.IsNull(Me.tableEDIClaimInput.txtUpdateUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettxtUpdateUserNull()
            Me(Me.tableEDIClaimInput.txtUpdateUserColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblQualiMappingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblQualiMapping As tblQualiMappingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblQualiMapping = CType(Me.Table,tblQualiMappingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblQualiMapping.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblQualiMapping.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property txtSegment() As String
            Get
                Return CType(Me(Me.tabletblQualiMapping.txtSegmentColumn),String)
            End Get
            Set
                Me(Me.tabletblQualiMapping.txtSegmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property txtQualifier() As String
            Get
                Return CType(Me(Me.tabletblQualiMapping.txtQualifierColumn),String)
            End Get
            Set
                Me(Me.tabletblQualiMapping.txtQualifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property txtLogField() As String
            Get
                Return CType(Me(Me.tabletblQualiMapping.txtLogFieldColumn),String)
            End Get
            Set
                Me(Me.tabletblQualiMapping.txtLogFieldColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblEDILineItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblEDILineItems As tblEDILineItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEDILineItems = CType(Me.Table,tblEDILineItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblEDILineItems.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblEDILineItems.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_EDIClaimInputID() As Long
            Get
                Return CType(Me(Me.tabletblEDILineItems.FK_EDIClaimInputIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblEDILineItems.FK_EDIClaimInputIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property txtBatchNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.txtBatchNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtBatchNo' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.txtBatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property txtClaimNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.txtClaimNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtClaimNo' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.txtClaimNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLineNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.nLineNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLineNo' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.nLineNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tModifierCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tModifierCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tModifierCode' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tModifierCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSurchargeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tSurchargeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSurchargeCode' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tSurchargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tNoCharge() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tNoChargeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tNoCharge' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tNoChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLabCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tLabCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLabCode' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tLabCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tFixFee() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tFixFeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tFixFee' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tFixFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tICD10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tICD10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tICD10' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tICD10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tICPC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tICPCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tICPC' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tICPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tCPT() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tCPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tCPT' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tCPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tCDT() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tCDTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tCDT' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tCDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tOptomCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tOptomCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tOptomCode' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tOptomCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tNappiCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.tNappiCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tNappiCode' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.tNappiCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dAmtDueScheme() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dAmtDueSchemeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dAmtDueScheme' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dAmtDueSchemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dAmtClaimed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dAmtClaimedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dAmtClaimed' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dAmtClaimedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dGrossPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dGrossPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dGrossPrice' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dGrossPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dNetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dNetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dNetPrice' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dNetPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dNoofDays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dNoofDaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dNoofDays' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dNoofDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dNoofHours() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dNoofHoursColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dNoofHours' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dNoofHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dNoofKms() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dNoofKmsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dNoofKms' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dNoofKmsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dNoofMinutes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dNoofMinutesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dNoofMinutes' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dNoofMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dNoofSeconds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dNoofSecondsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dNoofSeconds' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dNoofSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dNoofUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.dNoofUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dNoofUnits' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.dNoofUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tax_Perc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.Tax_PercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax_Perc' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.Tax_PercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TAX_Normal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.TAX_NormalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_Normal' in table 'tblEDILineItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.TAX_NormalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAT_DiscountPerc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEDILineItems.PAT_DiscountPercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAT_DiscountPerc' in table 'tblEDILineItems' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEDILineItems.PAT_DiscountPercColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
