<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmail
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TblEmailSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEmail = New RenleFen.dsEmail
        Me.TblEmailSettingsTableAdapter1 = New RenleFen.dsEmailTableAdapters.tblEmailSettingsTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEmailSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(837, 427)
        Me.DataGridView1.TabIndex = 0
        '
        'TblEmailSettingsBindingSource
        '
        Me.TblEmailSettingsBindingSource.DataMember = "tblEmailSettings"
        Me.TblEmailSettingsBindingSource.DataSource = Me.DsEmail
        '
        'DsEmail
        '
        Me.DsEmail.DataSetName = "dsEmail"
        Me.DsEmail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblEmailSettingsTableAdapter1
        '
        Me.TblEmailSettingsTableAdapter1.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button1.Location = New System.Drawing.Point(0, 427)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(837, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 450)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frmEmail"
        Me.Text = "Mail Types"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEmailSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TblEmailSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsEmail As RenleFen.dsEmail
    Friend WithEvents TblEmailSettingsTableAdapter1 As RenleFen.dsEmailTableAdapters.tblEmailSettingsTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
