<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResubmit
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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.LstErrorsHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsErrors = New RenleFen.dsErrors
        Me.LstErrorsHeaderTableAdapter = New RenleFen.dsErrorsTableAdapters.lstErrorsHeaderTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.DsEDI1 = New RenleFen.dsEDI
        Me.EdiClaimInputTableAdapter1 = New RenleFen.dsEDITableAdapters.EDIClaimInputTableAdapter
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.colSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TxtFileNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TxtBatchNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TxtClaimNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TxtStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TxtErrCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InterchangeSenderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Msg_Date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DTMServiceDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NADMedicalPlanNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NADMemberInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NADMemberSurnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NADMedPlanNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NADMemberNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NADMemberSchemeNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NADSupplierNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RFFAccountNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TxtErrDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstErrorsHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEDI1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 43)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Healthcare practioner number"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(236, 39)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(132, 22)
        Me.TextBox1.TabIndex = 1
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(236, 71)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(265, 22)
        Me.DateTimePicker1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 79)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "From message date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(557, 79)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "To message date"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(699, 71)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(265, 22)
        Me.DateTimePicker2.TabIndex = 5
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colSelect, Me.colID, Me.TxtFileNameDataGridViewTextBoxColumn, Me.TxtBatchNoDataGridViewTextBoxColumn, Me.TxtClaimNoDataGridViewTextBoxColumn, Me.TxtStatusDataGridViewTextBoxColumn, Me.TxtErrCodeDataGridViewTextBoxColumn, Me.InterchangeSenderDataGridViewTextBoxColumn, Me.Msg_Date, Me.DTMServiceDateDataGridViewTextBoxColumn, Me.NADMedicalPlanNoDataGridViewTextBoxColumn, Me.NADMemberInDataGridViewTextBoxColumn, Me.NADMemberSurnameDataGridViewTextBoxColumn, Me.NADMedPlanNoDataGridViewTextBoxColumn, Me.NADMemberNoDataGridViewTextBoxColumn, Me.NADMemberSchemeNoDataGridViewTextBoxColumn, Me.NADSupplierNoDataGridViewTextBoxColumn, Me.RFFAccountNoDataGridViewTextBoxColumn, Me.TxtErrDescDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.LstErrorsHeaderBindingSource
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(20, 137)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1123, 366)
        Me.DataGridView1.TabIndex = 6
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
        'LstErrorsHeaderTableAdapter
        '
        Me.LstErrorsHeaderTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(944, 535)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(199, 28)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Validate and Re-post"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DsEDI1
        '
        Me.DsEDI1.DataSetName = "dsEDI"
        Me.DsEDI1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EdiClaimInputTableAdapter1
        '
        Me.EdiClaimInputTableAdapter1.ClearBeforeFill = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"952 - Practice Number Error", "953 - Member Number Error"})
        Me.ComboBox1.Location = New System.Drawing.Point(236, 6)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(265, 24)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 10)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Type"
        '
        'colSelect
        '
        Me.colSelect.HeaderText = "Select"
        Me.colSelect.Name = "colSelect"
        '
        'colID
        '
        Me.colID.DataPropertyName = "id"
        Me.colID.HeaderText = "id"
        Me.colID.Name = "colID"
        Me.colID.ReadOnly = True
        '
        'TxtFileNameDataGridViewTextBoxColumn
        '
        Me.TxtFileNameDataGridViewTextBoxColumn.DataPropertyName = "txtFileName"
        Me.TxtFileNameDataGridViewTextBoxColumn.HeaderText = "txtFileName"
        Me.TxtFileNameDataGridViewTextBoxColumn.Name = "TxtFileNameDataGridViewTextBoxColumn"
        Me.TxtFileNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TxtBatchNoDataGridViewTextBoxColumn
        '
        Me.TxtBatchNoDataGridViewTextBoxColumn.DataPropertyName = "txtBatchNo"
        Me.TxtBatchNoDataGridViewTextBoxColumn.HeaderText = "txtBatchNo"
        Me.TxtBatchNoDataGridViewTextBoxColumn.Name = "TxtBatchNoDataGridViewTextBoxColumn"
        Me.TxtBatchNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TxtClaimNoDataGridViewTextBoxColumn
        '
        Me.TxtClaimNoDataGridViewTextBoxColumn.DataPropertyName = "txtClaimNo"
        Me.TxtClaimNoDataGridViewTextBoxColumn.HeaderText = "txtClaimNo"
        Me.TxtClaimNoDataGridViewTextBoxColumn.Name = "TxtClaimNoDataGridViewTextBoxColumn"
        '
        'TxtStatusDataGridViewTextBoxColumn
        '
        Me.TxtStatusDataGridViewTextBoxColumn.DataPropertyName = "txtStatus"
        Me.TxtStatusDataGridViewTextBoxColumn.HeaderText = "txtStatus"
        Me.TxtStatusDataGridViewTextBoxColumn.Name = "TxtStatusDataGridViewTextBoxColumn"
        '
        'TxtErrCodeDataGridViewTextBoxColumn
        '
        Me.TxtErrCodeDataGridViewTextBoxColumn.DataPropertyName = "txtErrCode"
        Me.TxtErrCodeDataGridViewTextBoxColumn.HeaderText = "txtErrCode"
        Me.TxtErrCodeDataGridViewTextBoxColumn.Name = "TxtErrCodeDataGridViewTextBoxColumn"
        '
        'InterchangeSenderDataGridViewTextBoxColumn
        '
        Me.InterchangeSenderDataGridViewTextBoxColumn.DataPropertyName = "Interchange_Sender"
        Me.InterchangeSenderDataGridViewTextBoxColumn.HeaderText = "Interchange_Sender"
        Me.InterchangeSenderDataGridViewTextBoxColumn.Name = "InterchangeSenderDataGridViewTextBoxColumn"
        '
        'Msg_Date
        '
        Me.Msg_Date.DataPropertyName = "Msg_Date"
        Me.Msg_Date.HeaderText = "Msg_Date"
        Me.Msg_Date.Name = "Msg_Date"
        Me.Msg_Date.ReadOnly = True
        '
        'DTMServiceDateDataGridViewTextBoxColumn
        '
        Me.DTMServiceDateDataGridViewTextBoxColumn.DataPropertyName = "DTM_ServiceDate"
        Me.DTMServiceDateDataGridViewTextBoxColumn.HeaderText = "DTM_ServiceDate"
        Me.DTMServiceDateDataGridViewTextBoxColumn.Name = "DTMServiceDateDataGridViewTextBoxColumn"
        '
        'NADMedicalPlanNoDataGridViewTextBoxColumn
        '
        Me.NADMedicalPlanNoDataGridViewTextBoxColumn.DataPropertyName = "NAD_MedicalPlanNo"
        Me.NADMedicalPlanNoDataGridViewTextBoxColumn.HeaderText = "NAD_MedicalPlanNo"
        Me.NADMedicalPlanNoDataGridViewTextBoxColumn.Name = "NADMedicalPlanNoDataGridViewTextBoxColumn"
        '
        'NADMemberInDataGridViewTextBoxColumn
        '
        Me.NADMemberInDataGridViewTextBoxColumn.DataPropertyName = "NAD_MemberIn"
        Me.NADMemberInDataGridViewTextBoxColumn.HeaderText = "NAD_MemberIn"
        Me.NADMemberInDataGridViewTextBoxColumn.Name = "NADMemberInDataGridViewTextBoxColumn"
        '
        'NADMemberSurnameDataGridViewTextBoxColumn
        '
        Me.NADMemberSurnameDataGridViewTextBoxColumn.DataPropertyName = "NAD_MemberSurname"
        Me.NADMemberSurnameDataGridViewTextBoxColumn.HeaderText = "NAD_MemberSurname"
        Me.NADMemberSurnameDataGridViewTextBoxColumn.Name = "NADMemberSurnameDataGridViewTextBoxColumn"
        '
        'NADMedPlanNoDataGridViewTextBoxColumn
        '
        Me.NADMedPlanNoDataGridViewTextBoxColumn.DataPropertyName = "NAD_MedPlanNo"
        Me.NADMedPlanNoDataGridViewTextBoxColumn.HeaderText = "NAD_MedPlanNo"
        Me.NADMedPlanNoDataGridViewTextBoxColumn.Name = "NADMedPlanNoDataGridViewTextBoxColumn"
        '
        'NADMemberNoDataGridViewTextBoxColumn
        '
        Me.NADMemberNoDataGridViewTextBoxColumn.DataPropertyName = "NAD_MemberNo"
        Me.NADMemberNoDataGridViewTextBoxColumn.HeaderText = "NAD_MemberNo"
        Me.NADMemberNoDataGridViewTextBoxColumn.Name = "NADMemberNoDataGridViewTextBoxColumn"
        '
        'NADMemberSchemeNoDataGridViewTextBoxColumn
        '
        Me.NADMemberSchemeNoDataGridViewTextBoxColumn.DataPropertyName = "NAD_MemberSchemeNo"
        Me.NADMemberSchemeNoDataGridViewTextBoxColumn.HeaderText = "NAD_MemberSchemeNo"
        Me.NADMemberSchemeNoDataGridViewTextBoxColumn.Name = "NADMemberSchemeNoDataGridViewTextBoxColumn"
        '
        'NADSupplierNoDataGridViewTextBoxColumn
        '
        Me.NADSupplierNoDataGridViewTextBoxColumn.DataPropertyName = "NAD_SupplierNo"
        Me.NADSupplierNoDataGridViewTextBoxColumn.HeaderText = "NAD_SupplierNo"
        Me.NADSupplierNoDataGridViewTextBoxColumn.Name = "NADSupplierNoDataGridViewTextBoxColumn"
        '
        'RFFAccountNoDataGridViewTextBoxColumn
        '
        Me.RFFAccountNoDataGridViewTextBoxColumn.DataPropertyName = "RFF_AccountNo"
        Me.RFFAccountNoDataGridViewTextBoxColumn.HeaderText = "RFF_AccountNo"
        Me.RFFAccountNoDataGridViewTextBoxColumn.Name = "RFFAccountNoDataGridViewTextBoxColumn"
        '
        'TxtErrDescDataGridViewTextBoxColumn
        '
        Me.TxtErrDescDataGridViewTextBoxColumn.DataPropertyName = "txtErrDesc"
        Me.TxtErrDescDataGridViewTextBoxColumn.HeaderText = "txtErrDesc"
        Me.TxtErrDescDataGridViewTextBoxColumn.Name = "TxtErrDescDataGridViewTextBoxColumn"
        '
        'frmResubmit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1159, 597)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmResubmit"
        Me.Text = "Resubmit claims in Error"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstErrorsHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsErrors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEDI1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DsErrors As RenleFen.dsErrors
    Friend WithEvents LstErrorsHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LstErrorsHeaderTableAdapter As RenleFen.dsErrorsTableAdapters.lstErrorsHeaderTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DsEDI1 As RenleFen.dsEDI
    Friend WithEvents EdiClaimInputTableAdapter1 As RenleFen.dsEDITableAdapters.EDIClaimInputTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents colSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtFileNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtBatchNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtClaimNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtErrCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InterchangeSenderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Msg_Date As System.Windows.Forms.DataGridViewTextBoxColumn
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
End Class
