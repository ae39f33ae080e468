' Stand-in for the maker's report selector form (designer part).
Namespace ITooth_Reports
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmReportSelector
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
            Me.lstBatches = New System.Windows.Forms.ListBox()
            Me.btnBatchReport = New System.Windows.Forms.Button()
            Me.btnErrorReport = New System.Windows.Forms.Button()
            Me.txtReport = New System.Windows.Forms.TextBox()
            Me.SuspendLayout()
            '
            'lstBatches
            '
            Me.lstBatches.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.lstBatches.FormattingEnabled = True
            Me.lstBatches.Location = New System.Drawing.Point(12, 12)
            Me.lstBatches.Name = "lstBatches"
            Me.lstBatches.Size = New System.Drawing.Size(180, 355)
            Me.lstBatches.TabIndex = 0
            '
            'btnBatchReport
            '
            Me.btnBatchReport.Location = New System.Drawing.Point(208, 12)
            Me.btnBatchReport.Name = "btnBatchReport"
            Me.btnBatchReport.Size = New System.Drawing.Size(100, 23)
            Me.btnBatchReport.TabIndex = 1
            Me.btnBatchReport.Text = "Batch report"
            Me.btnBatchReport.UseVisualStyleBackColor = True
            '
            'btnErrorReport
            '
            Me.btnErrorReport.Location = New System.Drawing.Point(314, 12)
            Me.btnErrorReport.Name = "btnErrorReport"
            Me.btnErrorReport.Size = New System.Drawing.Size(100, 23)
            Me.btnErrorReport.TabIndex = 2
            Me.btnErrorReport.Text = "Error report"
            Me.btnErrorReport.UseVisualStyleBackColor = True
            '
            'txtReport
            '
            Me.txtReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.txtReport.Location = New System.Drawing.Point(208, 45)
            Me.txtReport.Multiline = True
            Me.txtReport.Name = "txtReport"
            Me.txtReport.ReadOnly = True
            Me.txtReport.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.txtReport.Size = New System.Drawing.Size(364, 322)
            Me.txtReport.TabIndex = 3
            '
            'frmReportSelector
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(584, 381)
            Me.Controls.Add(Me.txtReport)
            Me.Controls.Add(Me.btnErrorReport)
            Me.Controls.Add(Me.btnBatchReport)
            Me.Controls.Add(Me.lstBatches)
            Me.Name = "frmReportSelector"
            Me.Text = "Reports"
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub
        Friend WithEvents lstBatches As System.Windows.Forms.ListBox
        Friend WithEvents btnBatchReport As System.Windows.Forms.Button
        Friend WithEvents btnErrorReport As System.Windows.Forms.Button
        Friend WithEvents txtReport As System.Windows.Forms.TextBox
    End Class
End Namespace
