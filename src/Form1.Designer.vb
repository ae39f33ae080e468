<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.tb_BatchNo = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.From1_ProgBar = New System.Windows.Forms.ProgressBar()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Form1_ProbarLbl1 = New System.Windows.Forms.Label()
        Me.Form1_ProbarLbl2 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.ss_UserLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.ManageSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewErrorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageSettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageErrorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewErrorsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.ManageSettingsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageErrorsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewErrorsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResubmitErrorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportingToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdHocFunctionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_ResendConfMails = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetDailyBHFUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportBHFFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveTodayEDIImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ctx_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctx_Close = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(9, 83)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 37)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Get FTP files Into Error Log"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(9, 42)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 37)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Read FTP Directory"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(9, 124)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 37)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Get Error Log to Claims"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(9, 165)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(135, 37)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Check Error Routine"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(8, 324)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(135, 37)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Create Output file"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(9, 206)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(135, 37)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Clinical Rule Validation"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(8, 365)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(135, 37)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Create Report"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'tb_BatchNo
        '
        Me.tb_BatchNo.Location = New System.Drawing.Point(148, 224)
        Me.tb_BatchNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tb_BatchNo.Name = "tb_BatchNo"
        Me.tb_BatchNo.Size = New System.Drawing.Size(136, 20)
        Me.tb_BatchNo.TabIndex = 7
        Me.tb_BatchNo.Text = "Enter Batch No to Print"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(322, 43)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(135, 37)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "Import Members"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(322, 84)
        Me.Button9.Margin = New System.Windows.Forms.Padding(2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(135, 37)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Import Orthodontic Authorisations"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'From1_ProgBar
        '
        Me.From1_ProgBar.Location = New System.Drawing.Point(9, 509)
        Me.From1_ProgBar.Margin = New System.Windows.Forms.Padding(2)
        Me.From1_ProgBar.Name = "From1_ProgBar"
        Me.From1_ProgBar.Size = New System.Drawing.Size(449, 19)
        Me.From1_ProgBar.TabIndex = 10
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(9, 246)
        Me.Button11.Margin = New System.Windows.Forms.Padding(2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(135, 37)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "Run Scheme Limitations"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(8, 406)
        Me.Button12.Margin = New System.Windows.Forms.Padding(2)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(135, 37)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "Move Claim Files to FTP Site"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Form1_ProbarLbl1
        '
        Me.Form1_ProbarLbl1.AutoSize = True
        Me.Form1_ProbarLbl1.Location = New System.Drawing.Point(9, 493)
        Me.Form1_ProbarLbl1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Form1_ProbarLbl1.Name = "Form1_ProbarLbl1"
        Me.Form1_ProbarLbl1.Size = New System.Drawing.Size(16, 13)
        Me.Form1_ProbarLbl1.TabIndex = 14
        Me.Form1_ProbarLbl1.Text = "..."
        '
        'Form1_ProbarLbl2
        '
        Me.Form1_ProbarLbl2.AutoSize = True
        Me.Form1_ProbarLbl2.Location = New System.Drawing.Point(364, 493)
        Me.Form1_ProbarLbl2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Form1_ProbarLbl2.Name = "Form1_ProbarLbl2"
        Me.Form1_ProbarLbl2.Size = New System.Drawing.Size(16, 13)
        Me.Form1_ProbarLbl2.TabIndex = 15
        Me.Form1_ProbarLbl2.Text = "..."
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(322, 125)
        Me.Button13.Margin = New System.Windows.Forms.Padding(2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(135, 37)
        Me.Button13.TabIndex = 16
        Me.Button13.Text = "Import Pre Authorisations"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(322, 207)
        Me.Button14.Margin = New System.Windows.Forms.Padding(2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(135, 37)
        Me.Button14.TabIndex = 17
        Me.Button14.Text = "Fix Clinical Rule Duplications"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(322, 248)
        Me.Button15.Margin = New System.Windows.Forms.Padding(2)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(135, 37)
        Me.Button15.TabIndex = 20
        Me.Button15.Text = "Manage Modifiers"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'ss_UserLabel
        '
        Me.ss_UserLabel.ActiveLinkColor = System.Drawing.Color.Transparent
        Me.ss_UserLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.ss_UserLabel.Name = "ss_UserLabel"
        Me.ss_UserLabel.Size = New System.Drawing.Size(0, 17)
        Me.ss_UserLabel.Text = "..."
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(8, 447)
        Me.Button17.Margin = New System.Windows.Forms.Padding(2)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(135, 37)
        Me.Button17.TabIndex = 23
        Me.Button17.Text = "Create Provider Letters"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'ManageSettingsToolStripMenuItem
        '
        Me.ManageSettingsToolStripMenuItem.Name = "ManageSettingsToolStripMenuItem"
        Me.ManageSettingsToolStripMenuItem.Size = New System.Drawing.Size(107, 20)
        Me.ManageSettingsToolStripMenuItem.Text = "Manage Settings"
        '
        'ErrorLogToolStripMenuItem
        '
        Me.ErrorLogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewErrorsToolStripMenuItem})
        Me.ErrorLogToolStripMenuItem.Name = "ErrorLogToolStripMenuItem"
        Me.ErrorLogToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.ErrorLogToolStripMenuItem.Text = "Error Log"
        '
        'ViewErrorsToolStripMenuItem
        '
        Me.ViewErrorsToolStripMenuItem.Name = "ViewErrorsToolStripMenuItem"
        Me.ViewErrorsToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.ViewErrorsToolStripMenuItem.Text = "View Errors"
        '
        'ReportingToolStripMenuItem
        '
        Me.ReportingToolStripMenuItem.Name = "ReportingToolStripMenuItem"
        Me.ReportingToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.ReportingToolStripMenuItem.Text = "Reporting"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ManageSettingsToolStripMenuItem1
        '
        Me.ManageSettingsToolStripMenuItem1.Name = "ManageSettingsToolStripMenuItem1"
        Me.ManageSettingsToolStripMenuItem1.Size = New System.Drawing.Size(107, 20)
        Me.ManageSettingsToolStripMenuItem1.Text = "Manage Settings"
        '
        'ManageErrorsToolStripMenuItem
        '
        Me.ManageErrorsToolStripMenuItem.Name = "ManageErrorsToolStripMenuItem"
        Me.ManageErrorsToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.ManageErrorsToolStripMenuItem.Text = "Manage Errors"
        '
        'ViewErrorsToolStripMenuItem1
        '
        Me.ViewErrorsToolStripMenuItem1.Name = "ViewErrorsToolStripMenuItem1"
        Me.ViewErrorsToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ViewErrorsToolStripMenuItem1.Text = "View Errors"
        '
        'ReportingToolStripMenuItem1
        '
        Me.ReportingToolStripMenuItem1.Name = "ReportingToolStripMenuItem1"
        Me.ReportingToolStripMenuItem1.Size = New System.Drawing.Size(71, 20)
        Me.ReportingToolStripMenuItem1.Text = "Reporting"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.Color.PapayaWhip
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageSettingsToolStripMenuItem2, Me.ManageErrorsToolStripMenuItem1, Me.ReportingToolStripMenuItem2, Me.AdHocFunctionsToolStripMenuItem, Me.AboutToolStripMenuItem2})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(478, 24)
        Me.MenuStrip2.TabIndex = 25
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'ManageSettingsToolStripMenuItem2
        '
        Me.ManageSettingsToolStripMenuItem2.Name = "ManageSettingsToolStripMenuItem2"
        Me.ManageSettingsToolStripMenuItem2.Size = New System.Drawing.Size(107, 20)
        Me.ManageSettingsToolStripMenuItem2.Text = "Manage Settings"
        '
        'ManageErrorsToolStripMenuItem1
        '
        Me.ManageErrorsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewErrorsToolStripMenuItem2, Me.ResubmitErrorsToolStripMenuItem})
        Me.ManageErrorsToolStripMenuItem1.Name = "ManageErrorsToolStripMenuItem1"
        Me.ManageErrorsToolStripMenuItem1.Size = New System.Drawing.Size(95, 20)
        Me.ManageErrorsToolStripMenuItem1.Text = "Manage Errors"
        '
        'ViewErrorsToolStripMenuItem2
        '
        Me.ViewErrorsToolStripMenuItem2.Name = "ViewErrorsToolStripMenuItem2"
        Me.ViewErrorsToolStripMenuItem2.Size = New System.Drawing.Size(157, 22)
        Me.ViewErrorsToolStripMenuItem2.Text = "View Errors"
        '
        'ResubmitErrorsToolStripMenuItem
        '
        Me.ResubmitErrorsToolStripMenuItem.Name = "ResubmitErrorsToolStripMenuItem"
        Me.ResubmitErrorsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ResubmitErrorsToolStripMenuItem.Text = "Resubmit Errors"
        '
        'ReportingToolStripMenuItem2
        '
        Me.ReportingToolStripMenuItem2.Name = "ReportingToolStripMenuItem2"
        Me.ReportingToolStripMenuItem2.Size = New System.Drawing.Size(71, 20)
        Me.ReportingToolStripMenuItem2.Text = "Reporting"
        '
        'AdHocFunctionsToolStripMenuItem
        '
        Me.AdHocFunctionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_ResendConfMails, Me.GetDailyBHFUpdateToolStripMenuItem, Me.ImportBHFFilesToolStripMenuItem, Me.RemoveTodayEDIImportToolStripMenuItem})
        Me.AdHocFunctionsToolStripMenuItem.Name = "AdHocFunctionsToolStripMenuItem"
        Me.AdHocFunctionsToolStripMenuItem.Size = New System.Drawing.Size(114, 20)
        Me.AdHocFunctionsToolStripMenuItem.Text = "Ad Hoc Functions"
        '
        'ts_ResendConfMails
        '
        Me.ts_ResendConfMails.Name = "ts_ResendConfMails"
        Me.ts_ResendConfMails.Size = New System.Drawing.Size(217, 22)
        Me.ts_ResendConfMails.Text = "Resend Confirmation Mails"
        '
        'GetDailyBHFUpdateToolStripMenuItem
        '
        Me.GetDailyBHFUpdateToolStripMenuItem.Name = "GetDailyBHFUpdateToolStripMenuItem"
        Me.GetDailyBHFUpdateToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.GetDailyBHFUpdateToolStripMenuItem.Text = "Get Daily BHF Update"
        '
        'ImportBHFFilesToolStripMenuItem
        '
        Me.ImportBHFFilesToolStripMenuItem.Name = "ImportBHFFilesToolStripMenuItem"
        Me.ImportBHFFilesToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.ImportBHFFilesToolStripMenuItem.Text = "Import BHF Files"
        '
        'RemoveTodayEDIImportToolStripMenuItem
        '
        Me.RemoveTodayEDIImportToolStripMenuItem.Name = "RemoveTodayEDIImportToolStripMenuItem"
        Me.RemoveTodayEDIImportToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.RemoveTodayEDIImportToolStripMenuItem.Text = "Remove Today EDI import"
        '
        'AboutToolStripMenuItem2
        '
        Me.AboutToolStripMenuItem2.Name = "AboutToolStripMenuItem2"
        Me.AboutToolStripMenuItem2.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem2.Text = "About"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.Location = New System.Drawing.Point(154, 290)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(303, 186)
        Me.RichTextBox1.TabIndex = 26
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ctx_Print, Me.ctx_Close})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 48)
        '
        'ctx_Print
        '
        Me.ctx_Print.Name = "ctx_Print"
        Me.ctx_Print.Size = New System.Drawing.Size(148, 22)
        Me.ctx_Print.Text = "Print contents"
        '
        'ctx_Close
        '
        Me.ctx_Close.Name = "ctx_Close"
        Me.ctx_Close.Size = New System.Drawing.Size(148, 22)
        Me.ctx_Close.Text = "Close"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(9, 283)
        Me.Button10.Margin = New System.Windows.Forms.Padding(2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(135, 37)
        Me.Button10.TabIndex = 27
        Me.Button10.Text = "Re-Price and validate"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 542)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(478, 22)
        Me.StatusStrip1.TabIndex = 28
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(72, 17)
        Me.ToolStripStatusLabel1.Text = "ts_UserLabel"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(478, 564)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Form1_ProbarLbl2)
        Me.Controls.Add(Me.Form1_ProbarLbl1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.From1_ProgBar)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.tb_BatchNo)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form1"
        Me.Text = "renleFen Functions"
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents tb_BatchNo As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents From1_ProgBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Form1_ProbarLbl2 As System.Windows.Forms.Label
    Friend WithEvents Form1_ProbarLbl1 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents ss_UserLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents ManageSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewErrorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageSettingsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageErrorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewErrorsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents ManageSettingsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageErrorsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewErrorsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportingToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ResubmitErrorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ctx_Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctx_Close As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdHocFunctionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_ResendConfMails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetDailyBHFUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportBHFFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveTodayEDIImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

End Class
