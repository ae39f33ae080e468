' Gives typed access to the columns of the EDIClaimInput table through the nested EDIClaimInputRow
' class, which extends DataRow inside the dsEDI DataSet. Every property follows one pattern. The
' getter reads the row's indexer with the column object held in the row's tableEDIClaimInput
' reference and casts the boxed value to the property's type, and the setter writes the value back
' through the same indexer. A column holding DBNull makes that cast fail with
' InvalidCastException, which each getter rethrows as StrongTypingException naming the column and
' table. No property caches a value, so every read and write goes straight to the DataRow's own
' storage.
Partial Public Class dsEDI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDIClaimInputRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The first attribute makes the debugger step over this member, and the second marks it as
        ''' output of System.Data.Design.TypedDataSetGenerator; the same pair precedes every
        ''' property below. DTM_DispensingDate is one of two Date-typed properties in this row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DTM_DispensingDate() As Date
            Get
                ' Only InvalidCastException is caught, so other failures from the indexer, such as
                ' DeletedRowInaccessibleException when the row has been deleted, reach the caller
                ' unchanged.
                Try 
                    ' Indexing by the DataColumn object rather than by column name skips a name
                    ' lookup. The boxed value must convert to Date, and DBNull.Value cannot, so a
                    ' column left at DBNull lands in the Catch.
                    Return CType(Me(Me.tableEDIClaimInput.DTM_DispensingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' For example, reading DTM_DispensingDate on a row whose column still holds
                    ' DBNull yields StrongTypingException with this message, and the original cast
                    ' failure kept as InnerException, instead of a bare cast error.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTM_DispensingDate' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the same column object the getter reads, so the value goes
                ' through the DataColumn's own checks (type conversion, ReadOnly, constraints) and
                ' raises the table's column-change events before it is stored.
                Me(Me.tableEDIClaimInput.DTM_DispensingDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String-typed accessor over NAD_MedPlanNoColumn; it has the same shape as
        ''' DTM_DispensingDate, but the cast target is String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_MedPlanNo() As String
            Get
                Try 
                    ' CType to String returns a stored string as is; DBNull is among the values
                    ' Visual Basic refuses to convert to String, and that refusal is the
                    ' InvalidCastException caught below.
                    Return CType(Me(Me.tableEDIClaimInput.NAD_MedPlanNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_MedPlanNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                ' The property adds no conversion or validation of its own: whatever is assigned,
                ' Nothing included, is passed directly to the DataRow indexer, and the column
                ' decides how to store it.
                Me(Me.tableEDIClaimInput.NAD_MedPlanNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for NAD_ReferredToDR. Reading it throws whenever the column is DBNull,
        ''' so callers that may meet an empty field must check the row for DBNull before using this
        ''' getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAD_ReferredToDR() As String
            Get
                Try 
                    ' Same cast as NAD_MedPlanNo; a stored empty string is a valid value here and
                    ' comes back as an empty string, unlike DBNull, which throws.
                    Return CType(Me(Me.tableEDIClaimInput.NAD_ReferredToDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAD_ReferredToDR' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                ' A successful assignment replaces DBNull, so later reads of NAD_ReferredToDR on
                ' this row return the string instead of throwing.
                Me(Me.tableEDIClaimInput.NAD_ReferredToDRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_Anaesthetist, backed by RFF_AnaesthetistColumn of the row's
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_Anaesthetist() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_AnaesthetistColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message text is fixed per property. Only the column name changes between
                    ' the getters, so a stack trace identifies which field was empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_Anaesthetist' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_AnaesthetistColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_AssSpecialist; it shares the read-cast-wrap pattern of every
        ''' other getter in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_AssSpecialist() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_AssSpecialistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_AssSpecialist' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because the setter uses the indexer, changing RFF_AssSpecialist on a row that
                ' belongs to a table marks the row as modified in its RowState.
                Me(Me.tableEDIClaimInput.RFF_AssSpecialistColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_DependantNo. The value is stored and returned as text, so
        ''' nothing here treats it as a number or pads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_DependantNo() As String
            Get
                Try 
                    ' Any leading zeros a caller stores survive, because the cast is String to
                    ' String and no numeric conversion takes place.
                    Return CType(Me(Me.tableEDIClaimInput.RFF_DependantNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_DependantNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_DependantNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second Date-typed accessor. RFF_EndOfServiceDate and DTM_DispensingDate are held
        ''' independently, and nothing in this class compares them or enforces an order between
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_EndOfServiceDate() As Date
            Get
                Try 
                    ' As with DTM_DispensingDate, a DBNull column cannot become a Date, so an
                    ' unset end-of-service value surfaces as the StrongTypingException built just
                    ' below.
                    Return CType(Me(Me.tableEDIClaimInput.RFF_EndOfServiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_EndOfServiceDate' in table 'EDIClaimInput' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                ' Assigning a Date boxes it into the row's object storage; the getter later
                ' unboxes it via CType, so reading back returns the same Date value.
                Me(Me.tableEDIClaimInput.RFF_EndOfServiceDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_ID over RFF_IDColumn. Nothing in the class treats this column as
        ''' a key or checks it for uniqueness.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ID' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                ' Duplicates across rows are not checked here; only a constraint defined on the
                ' table's column could reject a repeated value on assignment.
                Me(Me.tableEDIClaimInput.RFF_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_LAB, following the same pattern as the other RFF_ string
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_LAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_LABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_LAB' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_LABColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_LOS. The value is plain text and is returned without any numeric
        ''' interpretation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_LOS() As String
            Get
                Try 
                    ' Returns the stored text unchanged, so a value such as "3" stays the string
                    ' "3" and callers must convert it themselves if they need a number.
                    Return CType(Me(Me.tableEDIClaimInput.RFF_LOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_LOS' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_LOSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_PHY, read and written through RFF_PHYColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_PHY() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_PHYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_PHY' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_PHYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_PatIn over RFF_PatInColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_PatIn() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_PatInColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_PatIn' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_PatInColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_PatName. It is stored separately from RFF_PatSurname, and
        ''' nothing here joins or splits the two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_PatName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_PatNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_PatName' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting the name leaves RFF_PatSurname untouched; the two columns change only
                ' through their own setters.
                Me(Me.tableEDIClaimInput.RFF_PatNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_PatSurname, the companion field to RFF_PatName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_PatSurname() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_PatSurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_PatSurname' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_PatSurnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_TestInHosp. The column is typed String here, so any flag-like
        ''' value is kept as text rather than Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_TestInHosp() As String
            Get
                Try 
                    ' No Boolean conversion happens, so a stored text value is returned exactly as
                    ' written.
                    Return CType(Me(Me.tableEDIClaimInput.RFF_TestInHospColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_TestInHosp' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_TestInHospColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_RAD over RFF_RADColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_RAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_RADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_RAD' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_RADColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_ReferringDR. Its text counterpart for the name is
        ''' FTX_ReferringDRName, a separate column with its own property further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_ReferringDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_ReferringDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_ReferringDR' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_ReferringDRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_RadRefNo; the value is kept as text, as with the other
        ''' reference-style fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_RadRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_RadRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_RadRefNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_RadRefNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_RegNo over RFF_RegNoColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_RegNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_RegNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_RegNo' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_RegNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_Relationship; the stored text is not checked against any list of
        ''' allowed values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_Relationship() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_RelationshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_Relationship' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any string is accepted by this setter; only a constraint or type rule on the
                ' DataColumn itself could reject an assignment.
                Me(Me.tableEDIClaimInput.RFF_RelationshipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_SM2. FTX_SM2 below is a distinct column, so each must be set and
        ''' read on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_SM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_SM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_SM2' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_SM2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_SM3, paired in name only with FTX_SM3 further down; the two
        ''' share no storage.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_SM3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_SM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_SM3' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_SM3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_Specialist. Its name text lives in FTX_SpesName, a separate
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_Specialist() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_SpecialistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_Specialist' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_SpecialistColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_Sex. The stored text is returned as is, and no allowed values
        ''' are enforced here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_Sex' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_SexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_TreatingDR over RFF_TreatingDRColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_TreatingDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_TreatingDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_TreatingDR' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_TreatingDRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only TimeSpan-typed accessor in this class. The column must hold a boxed TimeSpan
        ''' for the getter to succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_TimeOutTheatre() As Global.System.TimeSpan
            Get
                Try 
                    ' A DBNull column cannot become a TimeSpan, so an unset RFF_TimeOutTheatre
                    ' throws here just as an unset date does in the Date properties.
                    Return CType(Me(Me.tableEDIClaimInput.RFF_TimeOutTheatreColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_TimeOutTheatre' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning boxes the TimeSpan into the row; for example, a value of one hour and
                ' thirty minutes is stored as such and read back unchanged by the getter above.
                Me(Me.tableEDIClaimInput.RFF_TimeOutTheatreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_TN, read and written through RFF_TNColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_TN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_TNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_TN' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_TNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for RFF_TR over RFF_TRColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RFF_TR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.RFF_TRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFF_TR' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.RFF_TRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for FTX_AnaesName. It is held separately from RFF_Anaesthetist, so
        ''' setting one leaves the other untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_AnaesName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_AnaesNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_AnaesName' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_AnaesNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for FTX_AssSpesName, stored apart from RFF_AssSpecialist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_AssSpesName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_AssSpesNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_AssSpesName' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_AssSpesNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for FTX_FreeFormat. Any text is stored, and no length or content limit
        ''' is applied by this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_FreeFormat() As String
            Get
                Try 
                    ' Returns the full stored string; this getter does not truncate or trim it.
                    Return CType(Me(Me.tableEDIClaimInput.FTX_FreeFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_FreeFormat' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_FreeFormatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for FTX_ReferringDRName, kept apart from RFF_ReferringDR.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_ReferringDRName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_ReferringDRNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_ReferringDRName' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_ReferringDRNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for FTX_SM2, independent of RFF_SM2 despite the shared suffix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_SM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_SM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_SM2' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_SM2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for FTX_SM3, independent of RFF_SM3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_SM3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_SM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_SM3' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_SM3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for FTX_SpesName, stored apart from RFF_Specialist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_SpesName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_SpesNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_SpesName' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEDIClaimInput.FTX_SpesNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last accessor in the row class, a String over FTX_ItemColumn; it follows the same rules
        ''' as every other property here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTX_Item() As String
            Get
                Try 
                    Return CType(Me(Me.tableEDIClaimInput.FTX_ItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' As in every getter, only the cast failure is translated; the caller sees
                    ' StrongTypingException, and the InvalidCastException stays reachable through
                    ' InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTX_Item' in table 'EDIClaimInput' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes go through the column object, so the DataColumn's type and constraint
                ' checks run here too before FTX_Item is stored.
                Me(Me.tableEDIClaimInput.FTX_ItemColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
