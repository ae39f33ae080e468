<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManageSettings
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FTPSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EMailSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupMailTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendTestEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionalErrorCodeInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwitchRegistrationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateUserLoginPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeUserDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitClaimsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AllowMerge = False
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.SwitchRegistrationsToolStripMenuItem, Me.UsersToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(865, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FTPSettingsToolStripMenuItem, Me.EMailSettingsToolStripMenuItem, Me.AdditionalErrorCodeInfoToolStripMenuItem, Me.SplitClaimsToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'FTPSettingsToolStripMenuItem
        '
        Me.FTPSettingsToolStripMenuItem.Name = "FTPSettingsToolStripMenuItem"
        Me.FTPSettingsToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.FTPSettingsToolStripMenuItem.Text = "FTP Settings"
        '
        'EMailSettingsToolStripMenuItem
        '
        Me.EMailSettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupMailTypesToolStripMenuItem, Me.SendTestEmailToolStripMenuItem})
        Me.EMailSettingsToolStripMenuItem.Name = "EMailSettingsToolStripMenuItem"
        Me.EMailSettingsToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.EMailSettingsToolStripMenuItem.Text = "EMail Settings"
        '
        'SetupMailTypesToolStripMenuItem
        '
        Me.SetupMailTypesToolStripMenuItem.Name = "SetupMailTypesToolStripMenuItem"
        Me.SetupMailTypesToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SetupMailTypesToolStripMenuItem.Text = "Setup Mail Types"
        '
        'SendTestEmailToolStripMenuItem
        '
        Me.SendTestEmailToolStripMenuItem.Name = "SendTestEmailToolStripMenuItem"
        Me.SendTestEmailToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SendTestEmailToolStripMenuItem.Text = "Send Test Email"
        '
        'AdditionalErrorCodeInfoToolStripMenuItem
        '
        Me.AdditionalErrorCodeInfoToolStripMenuItem.Name = "AdditionalErrorCodeInfoToolStripMenuItem"
        Me.AdditionalErrorCodeInfoToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.AdditionalErrorCodeInfoToolStripMenuItem.Text = "Additional Error Code Info"
        '
        'SwitchRegistrationsToolStripMenuItem
        '
        Me.SwitchRegistrationsToolStripMenuItem.Name = "SwitchRegistrationsToolStripMenuItem"
        Me.SwitchRegistrationsToolStripMenuItem.Size = New System.Drawing.Size(125, 20)
        Me.SwitchRegistrationsToolStripMenuItem.Text = "Switch Registrations"
        '
        'UsersToolStripMenuItem
        '
        Me.UsersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateUserLoginPasswordToolStripMenuItem, Me.ChangeUserDetailsToolStripMenuItem})
        Me.UsersToolStripMenuItem.Name = "UsersToolStripMenuItem"
        Me.UsersToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.UsersToolStripMenuItem.Text = "Users"
        '
        'CreateUserLoginPasswordToolStripMenuItem
        '
        Me.CreateUserLoginPasswordToolStripMenuItem.Name = "CreateUserLoginPasswordToolStripMenuItem"
        Me.CreateUserLoginPasswordToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.CreateUserLoginPasswordToolStripMenuItem.Text = "Create user login and password"
        '
        'ChangeUserDetailsToolStripMenuItem
        '
        Me.ChangeUserDetailsToolStripMenuItem.Name = "ChangeUserDetailsToolStripMenuItem"
        Me.ChangeUserDetailsToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ChangeUserDetailsToolStripMenuItem.Text = "Change user details"
        '
        'SplitClaimsToolStripMenuItem
        '
        Me.SplitClaimsToolStripMenuItem.Name = "SplitClaimsToolStripMenuItem"
        Me.SplitClaimsToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.SplitClaimsToolStripMenuItem.Text = "Split claims"
        '
        'frmManageSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(865, 448)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmManageSettings"
        Me.Text = "Manage Settings"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FTPSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EMailSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwitchRegistrationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupMailTypesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendTestEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionalErrorCodeInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateUserLoginPasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeUserDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitClaimsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
