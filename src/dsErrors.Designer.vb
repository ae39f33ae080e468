Option Strict Off
Option Explicit On

Partial Public Class dsErrors
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lstUnionClaimErrorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstUnionClaimErrorsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lstUnionClaimErrorsRowChangedEvent) Is Nothing) Then
                RaiseEvent lstUnionClaimErrorsRowChanged(Me, New lstUnionClaimErrorsRowChangeEvent(CType(e.Row,lstUnionClaimErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lstUnionClaimErrorsRowChangingEvent) Is Nothing) Then
                RaiseEvent lstUnionClaimErrorsRowChanging(Me, New lstUnionClaimErrorsRowChangeEvent(CType(e.Row,lstUnionClaimErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.lstUnionClaimErrorsRowDeletedEvent) Is Nothing) Then
                RaiseEvent lstUnionClaimErrorsRowDeleted(Me, New lstUnionClaimErrorsRowChangeEvent(CType(e.Row,lstUnionClaimErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.lstUnionClaimErrorsRowDeletingEvent) Is Nothing) Then
                RaiseEvent lstUnionClaimErrorsRowDeleting(Me, New lstUnionClaimErrorsRowChangeEvent(CType(e.Row,lstUnionClaimErrorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovelstUnionClaimErrorsRow(ByVal row As lstUnionClaimErrorsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsErrors = New dsErrors()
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
            attribute2.FixedValue = "lstUnionClaimErrorsDataTable"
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
    Partial Public Class lstErrorsHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstErrorsHeaderRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntxtFileName As Global.System.Data.DataColumn
        
        Private columntxtBatchNo As Global.System.Data.DataColumn
        
        Private columntxtClaimNo As Global.System.Data.DataColumn
        
        Private columntxtStatus As Global.System.Data.DataColumn
        
        Private columntxtErrCode As Global.System.Data.DataColumn
        
        Private columnInterchange_Sender As Global.System.Data.DataColumn
        
        Private columnDTM_ServiceDate As Global.System.Data.DataColumn
        
        Private columnNAD_MedicalPlanNo As Global.System.Data.DataColumn
        
        Private columnNAD_MemberIn As Global.System.Data.DataColumn
        
        Private columnNAD_MemberSurname As Global.System.Data.DataColumn
        
        Private columnNAD_MedPlanNo As Global.System.Data.DataColumn
        
        Private columnNAD_MemberNo As Global.System.Data.DataColumn
        
        Private columnNAD_MemberSchemeNo As Global.System.Data.DataColumn
        
        Private columnNAD_SupplierNo As Global.System.Data.DataColumn
        
        Private columnRFF_AccountNo As Global.System.Data.DataColumn
        
        Private columntxtErrDesc As Global.System.Data.DataColumn
        
        Private columnMsg_Date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstErrorsHeader"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property txtFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property txtBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property txtClaimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtClaimNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property txtStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property txtErrCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtErrCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Interchange_SenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterchange_Sender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DTM_ServiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTM_ServiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAD_MedicalPlanNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAD_MedicalPlanNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAD_MemberInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAD_MemberIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAD_MemberSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAD_MemberSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAD_MedPlanNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAD_MedPlanNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAD_MemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAD_MemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAD_MemberSchemeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAD_MemberSchemeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAD_SupplierNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAD_SupplierNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RFF_AccountNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFF_AccountNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property txtErrDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtErrDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Msg_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsg_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstErrorsHeaderRow
            Get
                Return CType(Me.Rows(index),lstErrorsHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstErrorsHeaderRowChanging As lstErrorsHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstErrorsHeaderRowChanged As lstErrorsHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstErrorsHeaderRowDeleting As lstErrorsHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstErrorsHeaderRowDeleted As lstErrorsHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstErrorsHeaderRow(ByVal row As lstErrorsHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstErrorsHeaderRow( _
                    ByVal id As Long,  _
                    ByVal txtFileName As String,  _
                    ByVal txtBatchNo As String,  _
                    ByVal txtClaimNo As String,  _
                    ByVal txtStatus As String,  _
                    ByVal txtErrCode As String,  _
                    ByVal Interchange_Sender As String,  _
                    ByVal DTM_ServiceDate As Date,  _
                    ByVal NAD_MedicalPlanNo As String,  _
                    ByVal NAD_MemberIn As String,  _
                    ByVal NAD_MemberSurname As String,  _
                    ByVal NAD_MedPlanNo As String,  _
                    ByVal NAD_MemberNo As String,  _
                    ByVal NAD_MemberSchemeNo As String,  _
                    ByVal NAD_SupplierNo As String,  _
                    ByVal RFF_AccountNo As String,  _
                    ByVal txtErrDesc As String,  _
                    ByVal Msg_Date As Date) As lstErrorsHeaderRow
            Dim rowlstErrorsHeaderRow As lstErrorsHeaderRow = CType(Me.NewRow,lstErrorsHeaderRow)
            Dim columnValuesArray() As Object = New Object() {id, txtFileName, txtBatchNo, txtClaimNo, txtStatus, txtErrCode, Interchange_Sender, DTM_ServiceDate, NAD_MedicalPlanNo, NAD_MemberIn, NAD_MemberSurname, NAD_MedPlanNo, NAD_MemberNo, NAD_MemberSchemeNo, NAD_SupplierNo, RFF_AccountNo, txtErrDesc, Msg_Date}
            rowlstErrorsHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstErrorsHeaderRow)
            Return rowlstErrorsHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Long) As lstErrorsHeaderRow
            Return CType(Me.Rows.Find(New Object() {id}),lstErrorsHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstErrorsHeaderDataTable = CType(MyBase.Clone,lstErrorsHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstErrorsHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntxtFileName = MyBase.Columns("txtFileName")
            Me.columntxtBatchNo = MyBase.Columns("txtBatchNo")
            Me.columntxtClaimNo = MyBase.Columns("txtClaimNo")
            Me.columntxtStatus = MyBase.Columns("txtStatus")
            Me.columntxtErrCode = MyBase.Columns("txtErrCode")
            Me.columnInterchange_Sender = MyBase.Columns("Interchange_Sender")
            Me.columnDTM_ServiceDate = MyBase.Columns("DTM_ServiceDate")
            Me.columnNAD_MedicalPlanNo = MyBase.Columns("NAD_MedicalPlanNo")
            Me.columnNAD_MemberIn = MyBase.Columns("NAD_MemberIn")
            Me.columnNAD_MemberSurname = MyBase.Columns("NAD_MemberSurname")
            Me.columnNAD_MedPlanNo = MyBase.Columns("NAD_MedPlanNo")
            Me.columnNAD_MemberNo = MyBase.Columns("NAD_MemberNo")
            Me.columnNAD_MemberSchemeNo = MyBase.Columns("NAD_MemberSchemeNo")
            Me.columnNAD_SupplierNo = MyBase.Columns("NAD_SupplierNo")
            Me.columnRFF_AccountNo = MyBase.Columns("RFF_AccountNo")
            Me.columntxtErrDesc = MyBase.Columns("txtErrDesc")
            Me.columnMsg_Date = MyBase.Columns("Msg_Date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntxtFileName = New Global.System.Data.DataColumn("txtFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtFileName)
            Me.columntxtBatchNo = New Global.System.Data.DataColumn("txtBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtBatchNo)
            Me.columntxtClaimNo = New Global.System.Data.DataColumn("txtClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtClaimNo)
            Me.columntxtStatus = New Global.System.Data.DataColumn("txtStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtStatus)
            Me.columntxtErrCode = New Global.System.Data.DataColumn("txtErrCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtErrCode)
            Me.columnInterchange_Sender = New Global.System.Data.DataColumn("Interchange_Sender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterchange_Sender)
            Me.columnDTM_ServiceDate = New Global.System.Data.DataColumn("DTM_ServiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTM_ServiceDate)
            Me.columnNAD_MedicalPlanNo = New Global.System.Data.DataColumn("NAD_MedicalPlanNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MedicalPlanNo)
            Me.columnNAD_MemberIn = New Global.System.Data.DataColumn("NAD_MemberIn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MemberIn)
            Me.columnNAD_MemberSurname = New Global.System.Data.DataColumn("NAD_MemberSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MemberSurname)
            Me.columnNAD_MedPlanNo = New Global.System.Data.DataColumn("NAD_MedPlanNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MedPlanNo)
            Me.columnNAD_MemberNo = New Global.System.Data.DataColumn("NAD_MemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MemberNo)
            Me.columnNAD_MemberSchemeNo = New Global.System.Data.DataColumn("NAD_MemberSchemeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_MemberSchemeNo)
            Me.columnNAD_SupplierNo = New Global.System.Data.DataColumn("NAD_SupplierNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAD_SupplierNo)
            Me.columnRFF_AccountNo = New Global.System.Data.DataColumn("RFF_AccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFF_AccountNo)
            Me.columntxtErrDesc = New Global.System.Data.DataColumn("txtErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtErrDesc)
            Me.columnMsg_Date = New Global.System.Data.DataColumn("Msg_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsg_Date)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columntxtFileName.MaxLength = 50
            Me.columntxtBatchNo.MaxLength = 50
            Me.columntxtClaimNo.MaxLength = 50
            Me.columntxtStatus.MaxLength = 10
            Me.columntxtErrCode.MaxLength = 3
            Me.columnInterchange_Sender.MaxLength = 50
            Me.columnNAD_MedicalPlanNo.MaxLength = 17
            Me.columnNAD_MemberIn.MaxLength = 35
            Me.columnNAD_MemberSurname.MaxLength = 35
            Me.columnNAD_MedPlanNo.MaxLength = 17
            Me.columnNAD_MemberNo.MaxLength = 17
            Me.columnNAD_MemberSchemeNo.MaxLength = 17
            Me.columnNAD_SupplierNo.MaxLength = 17
            Me.columnRFF_AccountNo.MaxLength = 35
            Me.columntxtErrDesc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlstErrorsHeaderRow() As lstErrorsHeaderRow
            Return CType(Me.NewRow,lstErrorsHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstErrorsHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstErrorsHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lstErrorsHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent lstErrorsHeaderRowChanged(Me, New lstErrorsHeaderRowChangeEvent(CType(e.Row,lstErrorsHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lstErrorsHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent lstErrorsHeaderRowChanging(Me, New lstErrorsHeaderRowChangeEvent(CType(e.Row,lstErrorsHeaderRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
