<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEDIErrors
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtFileNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtBatchNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtClaimNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtErrCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InterchangeSenderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DTMServiceDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NADMedicalPlanNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NADMemberInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NADMemberSurnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NADMedPlanNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NADMemberNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NADMemberSchemeNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NADSupplierNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RFFAccountNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtErrDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstErrorsHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsErrors = New RenleFen.dsErrors()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TxtBatchNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtClaimNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ctmTS_RevalidateBatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.LstUnionClaimErrorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKEDIClaimInputIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtBatchNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtClaimNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DTMServiceDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NLineNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtErrCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TTariffCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TModifierCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAmtClaimedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAmtDueSchemeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGrossPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DNetPriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RFFDependantNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RFFPatSurnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RFFPatInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RFFBirthDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RFFAccountNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtErrDescDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LstErrorDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstUnionClaimErrorsTableAdapter1 = New RenleFen.dsErrorsTableAdapters.lstUnionClaimErrorsTableAdapter()
        Me.LstErrorsHeaderTableAdapter = New RenleFen.dsErrorsTableAdapters.lstErrorsHeaderTableAdapter()
        Me.LstErrorDetailsTableAdapter = New RenleFen.dsErrorsTableAdapters.lstErrorDetailsTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstErrorsHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.LstUnionClaimErrorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstErrorDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Honeydew
        Me.Panel1.Controls.Add(Me.DataGridView2)
        Me.Panel1.Location = New System.Drawing.Point(263, 67)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(652, 140)
        Me.Panel1.TabIndex = 0
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.TxtFileNameDataGridViewTextBoxColumn, Me.TxtBatchNoDataGridViewTextBoxColumn1, Me.TxtClaimNoDataGridViewTextBoxColumn1, Me.TxtStatusDataGridViewTextBoxColumn, Me.TxtErrCodeDataGridViewTextBoxColumn, Me.InterchangeSenderDataGridViewTextBoxColumn, Me.DTMServiceDateDataGridViewTextBoxColumn, Me.NADMedicalPlanNoDataGridViewTextBoxColumn, Me.NADMemberInDataGridViewTextBoxColumn, Me.NADMemberSurnameDataGridViewTextBoxColumn, Me.NADMedPlanNoDataGridViewTextBoxColumn, Me.NADMemberNoDataGridViewTextBoxColumn, Me.NADMemberSchemeNoDataGridViewTextBoxColumn, Me.NADSupplierNoDataGridViewTextBoxColumn, Me.RFFAccountNoDataGridViewTextBoxColumn, Me.TxtErrDescDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.LstErrorsHeaderBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(652, 140)
        Me.DataGridView2.TabIndex = 0
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'TxtFileNameDataGridViewTextBoxColumn
        '
        Me.TxtFileNameDataGridViewTextBoxColumn.DataPropertyName = "txtFileName"
        Me.TxtFileNameDataGridViewTextBoxColumn.HeaderText = "File Name"
        Me.TxtFileNameDataGridViewTextBoxColumn.Name = "TxtFileNameDataGridViewTextBoxColumn"
        Me.TxtFileNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TxtBatchNoDataGridViewTextBoxColumn1
        '
        Me.TxtBatchNoDataGridViewTextBoxColumn1.DataPropertyName = "txtBatchNo"
        Me.TxtBatchNoDataGridViewTextBoxColumn1.HeaderText = "txtBatchNo"
        Me.TxtBatchNoDataGridViewTextBoxColumn1.Name = "TxtBatchNoDataGridViewTextBoxColumn1"
        Me.TxtBatchNoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.TxtBatchNoDataGridViewTextBoxColumn1.Visible = False
        '
        'TxtClaimNoDataGridViewTextBoxColumn1
        '
        Me.TxtClaimNoDataGridViewTextBoxColumn1.DataPropertyName = "txtClaimNo"
        Me.TxtClaimNoDataGridViewTextBoxColumn1.HeaderText = "Claim No"
        Me.TxtClaimNoDataGridViewTextBoxColumn1.Name = "TxtClaimNoDataGridViewTextBoxColumn1"
        Me.TxtClaimNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TxtStatusDataGridViewTextBoxColumn
        '
        Me.TxtStatusDataGridViewTextBoxColumn.DataPropertyName = "txtStatus"
        Me.TxtStatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.TxtStatusDataGridViewTextBoxColumn.Name = "TxtStatusDataGridViewTextBoxColumn"
        Me.TxtStatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TxtErrCodeDataGridViewTextBoxColumn
        '
        Me.TxtErrCodeDataGridViewTextBoxColumn.DataPropertyName = "txtErrCode"
        Me.TxtErrCodeDataGridViewTextBoxColumn.HeaderText = "Error Code"
        Me.TxtErrCodeDataGridViewTextBoxColumn.Name = "TxtErrCodeDataGridViewTextBoxColumn"
        Me.TxtErrCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InterchangeSenderDataGridViewTextBoxColumn
        '
        Me.InterchangeSenderDataGridViewTextBoxColumn.DataPropertyName = "Interchange_Sender"
        Me.InterchangeSenderDataGridViewTextBoxColumn.HeaderText = "Sender"
        Me.InterchangeSenderDataGridViewTextBoxColumn.Name = "InterchangeSenderDataGridViewTextBoxColumn"
        Me.InterchangeSenderDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DTMServiceDateDataGridViewTextBoxColumn
        '
        Me.DTMServiceDateDataGridViewTextBoxColumn.DataPropertyName = "DTM_ServiceDate"
        Me.DTMServiceDateDataGridViewTextBoxColumn.HeaderText = "Service Date"
        Me.DTMServiceDateDataGridViewTextBoxColumn.Name = "DTMServiceDateDataGridViewTextBoxColumn"
        Me.DTMServiceDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DTMServiceDateDataGridViewTextBoxColumn.Visible = False
        '
        'NADMedicalPlanNoDataGridViewTextBoxColumn
        '
        Me.NADMedicalPlanNoDataGridViewTextBoxColumn.DataPropertyName = "NAD_MedicalPlanNo"
        Me.NADMedicalPlanNoDataGridViewTextBoxColumn.HeaderText = "Medical Plan No"
        Me.NADMedicalPlanNoDataGridViewTextBoxColumn.Name = "NADMedicalPlanNoDataGridViewTextBoxColumn"
        Me.NADMedicalPlanNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NADMedicalPlanNoDataGridViewTextBoxColumn.Visible = False
        '
        'NADMemberInDataGridViewTextBoxColumn
        '
        Me.NADMemberInDataGridViewTextBoxColumn.DataPropertyName = "NAD_MemberIn"
        Me.NADMemberInDataGridViewTextBoxColumn.HeaderText = "Member Initials"
        Me.NADMemberInDataGridViewTextBoxColumn.Name = "NADMemberInDataGridViewTextBoxColumn"
        Me.NADMemberInDataGridViewTextBoxColumn.ReadOnly = True
        Me.NADMemberInDataGridViewTextBoxColumn.Width = 50
        '
        'NADMemberSurnameDataGridViewTextBoxColumn
        '
        Me.NADMemberSurnameDataGridViewTextBoxColumn.DataPropertyName = "NAD_MemberSurname"
        Me.NADMemberSurnameDataGridViewTextBoxColumn.HeaderText = "Member Surname"
        Me.NADMemberSurnameDataGridViewTextBoxColumn.Name = "NADMemberSurnameDataGridViewTextBoxColumn"
        Me.NADMemberSurnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NADMedPlanNoDataGridViewTextBoxColumn
        '
        Me.NADMedPlanNoDataGridViewTextBoxColumn.DataPropertyName = "NAD_MedPlanNo"
        Me.NADMedPlanNoDataGridViewTextBoxColumn.HeaderText = "Med Plan No"
        Me.NADMedPlanNoDataGridViewTextBoxColumn.Name = "NADMedPlanNoDataGridViewTextBoxColumn"
        Me.NADMedPlanNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NADMemberNoDataGridViewTextBoxColumn
        '
        Me.NADMemberNoDataGridViewTextBoxColumn.DataPropertyName = "NAD_MemberNo"
        Me.NADMemberNoDataGridViewTextBoxColumn.HeaderText = "Member No"
        Me.NADMemberNoDataGridViewTextBoxColumn.Name = "NADMemberNoDataGridViewTextBoxColumn"
        Me.NADMemberNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NADMemberSchemeNoDataGridViewTextBoxColumn
        '
        Me.NADMemberSchemeNoDataGridViewTextBoxColumn.DataPropertyName = "NAD_MemberSchemeNo"
        Me.NADMemberSchemeNoDataGridViewTextBoxColumn.HeaderText = "Member Scheme No"
        Me.NADMemberSchemeNoDataGridViewTextBoxColumn.Name = "NADMemberSchemeNoDataGridViewTextBoxColumn"
        Me.NADMemberSchemeNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NADSupplierNoDataGridViewTextBoxColumn
        '
        Me.NADSupplierNoDataGridViewTextBoxColumn.DataPropertyName = "NAD_SupplierNo"
        Me.NADSupplierNoDataGridViewTextBoxColumn.HeaderText = "Practice No"
        Me.NADSupplierNoDataGridViewTextBoxColumn.Name = "NADSupplierNoDataGridViewTextBoxColumn"
        Me.NADSupplierNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RFFAccountNoDataGridViewTextBoxColumn
        '
        Me.RFFAccountNoDataGridViewTextBoxColumn.DataPropertyName = "RFF_AccountNo"
        Me.RFFAccountNoDataGridViewTextBoxColumn.HeaderText = "Account No"
        Me.RFFAccountNoDataGridViewTextBoxColumn.Name = "RFFAccountNoDataGridViewTextBoxColumn"
        Me.RFFAccountNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TxtErrDescDataGridViewTextBoxColumn
        '
        Me.TxtErrDescDataGridViewTextBoxColumn.DataPropertyName = "txtErrDesc"
        Me.TxtErrDescDataGridViewTextBoxColumn.HeaderText = "Err Desc"
        Me.TxtErrDescDataGridViewTextBoxColumn.Name = "TxtErrDescDataGridViewTextBoxColumn"
        Me.TxtErrDescDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LstErrorsHeaderBindingSource
        '
        Me.LstErrorsHeaderBindingSource.DataMember = "lstErrorsHeader"
        Me.LstErrorsHeaderBindingSource.DataSource = Me.DsErrors
        '
        'DsErrors
        '
        Me.DsErrors.DataSetName = "dsErrors"
        Me.DsErrors.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Location = New System.Drawing.Point(9, 67)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(250, 345)
        Me.Panel2.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TxtBatchNoDataGridViewTextBoxColumn, Me.TxtClaimNoDataGridViewTextBoxColumn, Me.TxtTypeDataGridViewTextBoxColumn})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.LstUnionClaimErrorsBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(250, 345)
        Me.DataGridView1.TabIndex = 0
        '
        'TxtBatchNoDataGridViewTextBoxColumn
        '
        Me.TxtBatchNoDataGridViewTextBoxColumn.DataPropertyName = "txtBatchNo"
        Me.TxtBatchNoDataGridViewTextBoxColumn.HeaderText = "Batch No"
        Me.TxtBatchNoDataGridViewTextBoxColumn.Name = "TxtBatchNoDataGridViewTextBoxColumn"
        Me.TxtBatchNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TxtClaimNoDataGridViewTextBoxColumn
        '
        Me.TxtClaimNoDataGridViewTextBoxColumn.DataPropertyName = "txtClaimNo"
        Me.TxtClaimNoDataGridViewTextBoxColumn.HeaderText = "Claim No"
        Me.TxtClaimNoDataGridViewTextBoxColumn.Name = "TxtClaimNoDataGridViewTextBoxColumn"
        Me.TxtClaimNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TxtTypeDataGridViewTextBoxColumn
        '
        Me.TxtTypeDataGridViewTextBoxColumn.DataPropertyName = "txtType"
        Me.TxtTypeDataGridViewTextBoxColumn.HeaderText = "Error Type"
        Me.TxtTypeDataGridViewTextBoxColumn.Name = "TxtTypeDataGridViewTextBoxColumn"
        Me.TxtTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ctmTS_RevalidateBatch})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(162, 26)
        '
        'ctmTS_RevalidateBatch
        '
        Me.ctmTS_RevalidateBatch.Name = "ctmTS_RevalidateBatch"
        Me.ctmTS_RevalidateBatch.Size = New System.Drawing.Size(161, 22)
        Me.ctmTS_RevalidateBatch.Text = "Revalidate Batch"
        '
        'LstUnionClaimErrorsBindingSource
        '
        Me.LstUnionClaimErrorsBindingSource.DataMember = "lstUnionClaimErrors"
        Me.LstUnionClaimErrorsBindingSource.DataSource = Me.DsErrors
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Honeydew
        Me.Panel3.Controls.Add(Me.DataGridView3)
        Me.Panel3.Location = New System.Drawing.Point(263, 219)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(652, 193)
        Me.Panel3.TabIndex = 2
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.FKEDIClaimInputIDDataGridViewTextBoxColumn, Me.TxtBatchNoDataGridViewTextBoxColumn2, Me.TxtClaimNoDataGridViewTextBoxColumn2, Me.DTMServiceDateDataGridViewTextBoxColumn1, Me.NLineNoDataGridViewTextBoxColumn, Me.TxtErrCodeDataGridViewTextBoxColumn1, Me.TTariffCodeDataGridViewTextBoxColumn, Me.TModifierCodeDataGridViewTextBoxColumn, Me.DAmtClaimedDataGridViewTextBoxColumn, Me.DAmtDueSchemeDataGridViewTextBoxColumn, Me.DGrossPriceDataGridViewTextBoxColumn, Me.DNetPriceDataGridViewTextBoxColumn, Me.RFFDependantNoDataGridViewTextBoxColumn, Me.RFFPatSurnameDataGridViewTextBoxColumn, Me.RFFPatInDataGridViewTextBoxColumn, Me.RFFBirthDateDataGridViewTextBoxColumn, Me.RFFAccountNoDataGridViewTextBoxColumn1, Me.TxtErrDescDataGridViewTextBoxColumn1})
        Me.DataGridView3.DataSource = Me.LstErrorDetailsBindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowTemplate.Height = 24
        Me.DataGridView3.Size = New System.Drawing.Size(652, 193)
        Me.DataGridView3.TabIndex = 0
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn1.Visible = False
        '
        'FKEDIClaimInputIDDataGridViewTextBoxColumn
        '
        Me.FKEDIClaimInputIDDataGridViewTextBoxColumn.DataPropertyName = "FK_EDIClaimInputID"
        Me.FKEDIClaimInputIDDataGridViewTextBoxColumn.HeaderText = "FK_EDIClaimInputID"
        Me.FKEDIClaimInputIDDataGridViewTextBoxColumn.Name = "FKEDIClaimInputIDDataGridViewTextBoxColumn"
        Me.FKEDIClaimInputIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.FKEDIClaimInputIDDataGridViewTextBoxColumn.Visible = False
        '
        'TxtBatchNoDataGridViewTextBoxColumn2
        '
        Me.TxtBatchNoDataGridViewTextBoxColumn2.DataPropertyName = "txtBatchNo"
        Me.TxtBatchNoDataGridViewTextBoxColumn2.HeaderText = "txtBatchNo"
        Me.TxtBatchNoDataGridViewTextBoxColumn2.Name = "TxtBatchNoDataGridViewTextBoxColumn2"
        Me.TxtBatchNoDataGridViewTextBoxColumn2.ReadOnly = True
        Me.TxtBatchNoDataGridViewTextBoxColumn2.Visible = False
        '
        'TxtClaimNoDataGridViewTextBoxColumn2
        '
        Me.TxtClaimNoDataGridViewTextBoxColumn2.DataPropertyName = "txtClaimNo"
        Me.TxtClaimNoDataGridViewTextBoxColumn2.HeaderText = "Claim No"
        Me.TxtClaimNoDataGridViewTextBoxColumn2.Name = "TxtClaimNoDataGridViewTextBoxColumn2"
        Me.TxtClaimNoDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DTMServiceDateDataGridViewTextBoxColumn1
        '
        Me.DTMServiceDateDataGridViewTextBoxColumn1.DataPropertyName = "DTM_ServiceDate"
        Me.DTMServiceDateDataGridViewTextBoxColumn1.HeaderText = "Service Date"
        Me.DTMServiceDateDataGridViewTextBoxColumn1.Name = "DTMServiceDateDataGridViewTextBoxColumn1"
        Me.DTMServiceDateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NLineNoDataGridViewTextBoxColumn
        '
        Me.NLineNoDataGridViewTextBoxColumn.DataPropertyName = "nLineNo"
        Me.NLineNoDataGridViewTextBoxColumn.HeaderText = "Line No"
        Me.NLineNoDataGridViewTextBoxColumn.Name = "NLineNoDataGridViewTextBoxColumn"
        Me.NLineNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TxtErrCodeDataGridViewTextBoxColumn1
        '
        Me.TxtErrCodeDataGridViewTextBoxColumn1.DataPropertyName = "txtErrCode"
        Me.TxtErrCodeDataGridViewTextBoxColumn1.HeaderText = "Error Code"
        Me.TxtErrCodeDataGridViewTextBoxColumn1.Name = "TxtErrCodeDataGridViewTextBoxColumn1"
        Me.TxtErrCodeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TTariffCodeDataGridViewTextBoxColumn
        '
        Me.TTariffCodeDataGridViewTextBoxColumn.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn.HeaderText = "Tariff Code"
        Me.TTariffCodeDataGridViewTextBoxColumn.Name = "TTariffCodeDataGridViewTextBoxColumn"
        Me.TTariffCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TModifierCodeDataGridViewTextBoxColumn
        '
        Me.TModifierCodeDataGridViewTextBoxColumn.DataPropertyName = "tModifierCode"
        Me.TModifierCodeDataGridViewTextBoxColumn.HeaderText = "Modifier Code"
        Me.TModifierCodeDataGridViewTextBoxColumn.Name = "TModifierCodeDataGridViewTextBoxColumn"
        Me.TModifierCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DAmtClaimedDataGridViewTextBoxColumn
        '
        Me.DAmtClaimedDataGridViewTextBoxColumn.DataPropertyName = "dAmtClaimed"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DAmtClaimedDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.DAmtClaimedDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.DAmtClaimedDataGridViewTextBoxColumn.Name = "DAmtClaimedDataGridViewTextBoxColumn"
        Me.DAmtClaimedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DAmtDueSchemeDataGridViewTextBoxColumn
        '
        Me.DAmtDueSchemeDataGridViewTextBoxColumn.DataPropertyName = "dAmtDueScheme"
        Me.DAmtDueSchemeDataGridViewTextBoxColumn.HeaderText = "dAmtDueScheme"
        Me.DAmtDueSchemeDataGridViewTextBoxColumn.Name = "DAmtDueSchemeDataGridViewTextBoxColumn"
        Me.DAmtDueSchemeDataGridViewTextBoxColumn.ReadOnly = True
        Me.DAmtDueSchemeDataGridViewTextBoxColumn.Visible = False
        '
        'DGrossPriceDataGridViewTextBoxColumn
        '
        Me.DGrossPriceDataGridViewTextBoxColumn.DataPropertyName = "dGrossPrice"
        Me.DGrossPriceDataGridViewTextBoxColumn.HeaderText = "dGrossPrice"
        Me.DGrossPriceDataGridViewTextBoxColumn.Name = "DGrossPriceDataGridViewTextBoxColumn"
        Me.DGrossPriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.DGrossPriceDataGridViewTextBoxColumn.Visible = False
        '
        'DNetPriceDataGridViewTextBoxColumn
        '
        Me.DNetPriceDataGridViewTextBoxColumn.DataPropertyName = "dNetPrice"
        Me.DNetPriceDataGridViewTextBoxColumn.HeaderText = "dNetPrice"
        Me.DNetPriceDataGridViewTextBoxColumn.Name = "DNetPriceDataGridViewTextBoxColumn"
        Me.DNetPriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.DNetPriceDataGridViewTextBoxColumn.Visible = False
        '
        'RFFDependantNoDataGridViewTextBoxColumn
        '
        Me.RFFDependantNoDataGridViewTextBoxColumn.DataPropertyName = "RFF_DependantNo"
        Me.RFFDependantNoDataGridViewTextBoxColumn.HeaderText = "Patient No"
        Me.RFFDependantNoDataGridViewTextBoxColumn.Name = "RFFDependantNoDataGridViewTextBoxColumn"
        Me.RFFDependantNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RFFPatSurnameDataGridViewTextBoxColumn
        '
        Me.RFFPatSurnameDataGridViewTextBoxColumn.DataPropertyName = "RFF_PatSurname"
        Me.RFFPatSurnameDataGridViewTextBoxColumn.HeaderText = "Surname"
        Me.RFFPatSurnameDataGridViewTextBoxColumn.Name = "RFFPatSurnameDataGridViewTextBoxColumn"
        Me.RFFPatSurnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RFFPatInDataGridViewTextBoxColumn
        '
        Me.RFFPatInDataGridViewTextBoxColumn.DataPropertyName = "RFF_PatIn"
        Me.RFFPatInDataGridViewTextBoxColumn.HeaderText = "Initials"
        Me.RFFPatInDataGridViewTextBoxColumn.Name = "RFFPatInDataGridViewTextBoxColumn"
        Me.RFFPatInDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RFFBirthDateDataGridViewTextBoxColumn
        '
        Me.RFFBirthDateDataGridViewTextBoxColumn.DataPropertyName = "RFF_BirthDate"
        Me.RFFBirthDateDataGridViewTextBoxColumn.HeaderText = "Birth Date"
        Me.RFFBirthDateDataGridViewTextBoxColumn.Name = "RFFBirthDateDataGridViewTextBoxColumn"
        Me.RFFBirthDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RFFAccountNoDataGridViewTextBoxColumn1
        '
        Me.RFFAccountNoDataGridViewTextBoxColumn1.DataPropertyName = "RFF_AccountNo"
        Me.RFFAccountNoDataGridViewTextBoxColumn1.HeaderText = "Account No"
        Me.RFFAccountNoDataGridViewTextBoxColumn1.Name = "RFFAccountNoDataGridViewTextBoxColumn1"
        Me.RFFAccountNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TxtErrDescDataGridViewTextBoxColumn1
        '
        Me.TxtErrDescDataGridViewTextBoxColumn1.DataPropertyName = "txtErrDesc"
        Me.TxtErrDescDataGridViewTextBoxColumn1.HeaderText = "Err Desc"
        Me.TxtErrDescDataGridViewTextBoxColumn1.Name = "TxtErrDescDataGridViewTextBoxColumn1"
        Me.TxtErrDescDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'LstErrorDetailsBindingSource
        '
        Me.LstErrorDetailsBindingSource.DataMember = "lstErrorDetails"
        Me.LstErrorDetailsBindingSource.DataSource = Me.DsErrors
        '
        'LstUnionClaimErrorsTableAdapter1
        '
        Me.LstUnionClaimErrorsTableAdapter1.ClearBeforeFill = True
        '
        'LstErrorsHeaderTableAdapter
        '
        Me.LstErrorsHeaderTableAdapter.ClearBeforeFill = True
        '
        'LstErrorDetailsTableAdapter
        '
        Me.LstErrorDetailsTableAdapter.ClearBeforeFill = True
        '
        'frmEDIErrors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 482)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "frmEDIErrors"
        Me.Text = "frmEDIErrors"
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstErrorsHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsErrors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.LstUnionClaimErrorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstErrorDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TxtBatchNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtClaimNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LstUnionClaimErrorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsErrors As RenleFen.dsErrors
    Friend WithEvents LstUnionClaimErrorsTableAdapter1 As RenleFen.dsErrorsTableAdapters.lstUnionClaimErrorsTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents LstErrorsHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LstErrorsHeaderTableAdapter As RenleFen.dsErrorsTableAdapters.lstErrorsHeaderTableAdapter
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents LstErrorDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LstErrorDetailsTableAdapter As RenleFen.dsErrorsTableAdapters.lstErrorDetailsTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtFileNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtBatchNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtClaimNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtErrCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InterchangeSenderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DTMServiceDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NADMedicalPlanNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NADMemberInDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NADMemberSurnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NADMedPlanNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NADMemberNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NADMemberSchemeNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NADSupplierNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RFFAccountNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtErrDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents IdDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKEDIClaimInputIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtBatchNoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtClaimNoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DTMServiceDateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NLineNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtErrCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TTariffCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TModifierCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAmtClaimedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAmtDueSchemeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrossPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DNetPriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RFFDependantNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RFFPatSurnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RFFPatInDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RFFBirthDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RFFAccountNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtErrDescDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ctmTS_RevalidateBatch As System.Windows.Forms.ToolStripMenuItem
End Class
