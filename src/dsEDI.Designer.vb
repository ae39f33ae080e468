'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsEDI"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsEDI
    Inherits Global.System.Data.DataSet
    
    Private tableEDIClaimInput As EDIClaimInputDataTable
    
    Private tabletblQualiMapping As tblQualiMappingDataTable
    
    Private tabletblEDILineItems As tblEDILineItemsDataTable
    
    Private tabletblClaimHeader As tblClaimHeaderDataTable
    
    Private tabletblClaimDetail As tblClaimDetailDataTable
    
    Private tabletblBatchSummary As tblBatchSummaryDataTable
    
    Private tabletblBatchDetails As tblBatchDetailsDataTable
    
    Private relationFK_tblClaimDetail_tblClaimHeader1 As Global.System.Data.DataRelation
    
    Private relationFK_tblBatchDetails_tblBatchSummary As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("EDIClaimInput")) Is Nothing) Then
                MyBase.Tables.Add(New EDIClaimInputDataTable(ds.Tables("EDIClaimInput")))
            End If
            If (Not (ds.Tables("tblQualiMapping")) Is Nothing) Then
                MyBase.Tables.Add(New tblQualiMappingDataTable(ds.Tables("tblQualiMapping")))
            End If
            If (Not (ds.Tables("tblEDILineItems")) Is Nothing) Then
                MyBase.Tables.Add(New tblEDILineItemsDataTable(ds.Tables("tblEDILineItems")))
            End If
            If (Not (ds.Tables("tblClaimHeader")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimHeaderDataTable(ds.Tables("tblClaimHeader")))
            End If
            If (Not (ds.Tables("tblClaimDetail")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimDetailDataTable(ds.Tables("tblClaimDetail")))
            End If
            If (Not (ds.Tables("tblBatchSummary")) Is Nothing) Then
                MyBase.Tables.Add(New tblBatchSummaryDataTable(ds.Tables("tblBatchSummary")))
            End If
            If (Not (ds.Tables("tblBatchDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblBatchDetailsDataTable(ds.Tables("tblBatchDetails")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDIClaimInput() As EDIClaimInputDataTable
        Get
            Return Me.tableEDIClaimInput
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblQualiMapping() As tblQualiMappingDataTable
        Get
            Return Me.tabletblQualiMapping
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEDILineItems() As tblEDILineItemsDataTable
        Get
            Return Me.tabletblEDILineItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClaimHeader() As tblClaimHeaderDataTable
        Get
            Return Me.tabletblClaimHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClaimDetail() As tblClaimDetailDataTable
        Get
            Return Me.tabletblClaimDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBatchSummary() As tblBatchSummaryDataTable
        Get
            Return Me.tabletblBatchSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBatchDetails() As tblBatchDetailsDataTable
        Get
            Return Me.tabletblBatchDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsEDI = CType(MyBase.Clone,dsEDI)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("EDIClaimInput")) Is Nothing) Then
                MyBase.Tables.Add(New EDIClaimInputDataTable(ds.Tables("EDIClaimInput")))
            End If
            If (Not (ds.Tables("tblQualiMapping")) Is Nothing) Then
                MyBase.Tables.Add(New tblQualiMappingDataTable(ds.Tables("tblQualiMapping")))
            End If
            If (Not (ds.Tables("tblEDILineItems")) Is Nothing) Then
                MyBase.Tables.Add(New tblEDILineItemsDataTable(ds.Tables("tblEDILineItems")))
            End If
            If (Not (ds.Tables("tblClaimHeader")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimHeaderDataTable(ds.Tables("tblClaimHeader")))
            End If
            If (Not (ds.Tables("tblClaimDetail")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimDetailDataTable(ds.Tables("tblClaimDetail")))
            End If
            If (Not (ds.Tables("tblBatchSummary")) Is Nothing) Then
                MyBase.Tables.Add(New tblBatchSummaryDataTable(ds.Tables("tblBatchSummary")))
            End If
            If (Not (ds.Tables("tblBatchDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblBatchDetailsDataTable(ds.Tables("tblBatchDetails")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEDIClaimInput = CType(MyBase.Tables("EDIClaimInput"),EDIClaimInputDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDIClaimInput) Is Nothing) Then
                Me.tableEDIClaimInput.InitVars
            End If
        End If
        Me.tabletblQualiMapping = CType(MyBase.Tables("tblQualiMapping"),tblQualiMappingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblQualiMapping) Is Nothing) Then
                Me.tabletblQualiMapping.InitVars
            End If
        End If
        Me.tabletblEDILineItems = CType(MyBase.Tables("tblEDILineItems"),tblEDILineItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEDILineItems) Is Nothing) Then
                Me.tabletblEDILineItems.InitVars
            End If
        End If
        Me.tabletblClaimHeader = CType(MyBase.Tables("tblClaimHeader"),tblClaimHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClaimHeader) Is Nothing) Then
                Me.tabletblClaimHeader.InitVars
            End If
        End If
        Me.tabletblClaimDetail = CType(MyBase.Tables("tblClaimDetail"),tblClaimDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClaimDetail) Is Nothing) Then
                Me.tabletblClaimDetail.InitVars
            End If
        End If
        Me.tabletblBatchSummary = CType(MyBase.Tables("tblBatchSummary"),tblBatchSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBatchSummary) Is Nothing) Then
                Me.tabletblBatchSummary.InitVars
            End If
        End If
        Me.tabletblBatchDetails = CType(MyBase.Tables("tblBatchDetails"),tblBatchDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBatchDetails) Is Nothing) Then
                Me.tabletblBatchDetails.InitVars
            End If
        End If
        Me.relationFK_tblClaimDetail_tblClaimHeader1 = Me.Relations("FK_tblClaimDetail_tblClaimHeader1")
        Me.relationFK_tblBatchDetails_tblBatchSummary = Me.Relations("FK_tblBatchDetails_tblBatchSummary")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsEDI"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsEDI.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEDIClaimInput = New EDIClaimInputDataTable()
        MyBase.Tables.Add(Me.tableEDIClaimInput)
        Me.tabletblQualiMapping = New tblQualiMappingDataTable()
        MyBase.Tables.Add(Me.tabletblQualiMapping)
        Me.tabletblEDILineItems = New tblEDILineItemsDataTable()
        MyBase.Tables.Add(Me.tabletblEDILineItems)
        Me.tabletblClaimHeader = New tblClaimHeaderDataTable()
        MyBase.Tables.Add(Me.tabletblClaimHeader)
        Me.tabletblClaimDetail = New tblClaimDetailDataTable()
        MyBase.Tables.Add(Me.tabletblClaimDetail)
        Me.tabletblBatchSummary = New tblBatchSummaryDataTable()
        MyBase.Tables.Add(Me.tabletblBatchSummary)
        Me.tabletblBatchDetails = New tblBatchDetailsDataTable()
        MyBase.Tables.Add(Me.tabletblBatchDetails)
        Me.relationFK_tblClaimDetail_tblClaimHeader1 = New Global.System.Data.DataRelation("FK_tblClaimDetail_tblClaimHeader1", New Global.System.Data.DataColumn() {Me.tabletblClaimHeader.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblClaimDetail.FK_HeaderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblClaimDetail_tblClaimHeader1)
        Me.relationFK_tblBatchDetails_tblBatchSummary = New Global.System.Data.DataRelation("FK_tblBatchDetails_tblBatchSummary", New Global.System.Data.DataColumn() {Me.tabletblBatchSummary.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblBatchDetails.FK_tblBatchSummaryColumn}, false)
        Me.Relations.Add(Me.relationFK_tblBatchDetails_tblBatchSummary)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEDIClaimInput() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblQualiMapping() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblEDILineItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClaimHeader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClaimDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBatchSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBatchDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsEDI = New dsEDI()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
