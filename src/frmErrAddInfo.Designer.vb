<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrAddInfo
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
        Me.TblErrCodeAdditionalTableAdapter1 = New RenleFen.dsErrorsTableAdapters.tblErrCodeAdditionalTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DsErrors = New RenleFen.dsErrors
        Me.DsErrorsBindingSource = New System.Windows.Forms.BindingSource
        Me.TblErrCodeAdditionalBindingSource = New System.Windows.Forms.BindingSource
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsErrorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblErrCodeAdditionalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblErrCodeAdditionalTableAdapter1
        '
        Me.TblErrCodeAdditionalTableAdapter1.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.TErrCodeDataGridViewTextBoxColumn, Me.TErrDescDataGridViewTextBoxColumn})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(837, 450)
        Me.DataGridView1.TabIndex = 0
        '
        'DsErrors
        '
        Me.DsErrors.DataSetName = "dsErrors"
        Me.DsErrors.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsErrorsBindingSource
        '
        Me.DsErrorsBindingSource.DataSource = Me.DsErrors
        Me.DsErrorsBindingSource.Position = 0
        '
        'TblErrCodeAdditionalBindingSource
        '
        Me.TblErrCodeAdditionalBindingSource.DataMember = "tblErrCodeAdditional"
        Me.TblErrCodeAdditionalBindingSource.DataSource = Me.DsErrors
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'TErrCodeDataGridViewTextBoxColumn
        '
        Me.TErrCodeDataGridViewTextBoxColumn.DataPropertyName = "tErrCode"
        Me.TErrCodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.TErrCodeDataGridViewTextBoxColumn.Name = "TErrCodeDataGridViewTextBoxColumn"
        '
        'TErrDescDataGridViewTextBoxColumn
        '
        Me.TErrDescDataGridViewTextBoxColumn.DataPropertyName = "tErrDesc"
        Me.TErrDescDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.TErrDescDataGridViewTextBoxColumn.Name = "TErrDescDataGridViewTextBoxColumn"
        Me.TErrDescDataGridViewTextBoxColumn.Width = 680
        '
        'frmErrAddInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 450)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmErrAddInfo"
        Me.Text = "Additional Error Code Information"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsErrors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsErrorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblErrCodeAdditionalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblErrCodeAdditionalTableAdapter1 As RenleFen.dsErrorsTableAdapters.tblErrCodeAdditionalTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TErrCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TErrDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblErrCodeAdditionalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsErrorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsErrors As RenleFen.dsErrors
End Class
