Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=DATABASESERVER\SQLEXPRESS;Initial Catalog=RenleFen;Integrated Security=Tr"& _ 
            "ue")>  _
        Public ReadOnly Property conSTR() As String
            Get
                Return CType(Me("conSTR"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Downloads\EDIFACT-Files\")>  _
        Public Property strFileDir() As String
            Get
                Return CType(Me("strFileDir"),String)
            End Get
            Set
                Me("strFileDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Downloads\EDIFACT-Backup\")>  _
        Public Property strBackupDir() As String
            Get
                Return CType(Me("strBackupDir"),String)
            End Get
            Set
                Me("strBackupDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Downloads\RENMEZAClaims")>  _
        Public Property strClaimDir() As String
            Get
                Return CType(Me("strClaimDir"),String)
            End Get
            Set
                Me("strClaimDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\\DATABASESERVER\Biblioteek\Downloads\RENMEZA Incoming Files\")>  _
        Public Property strRENMEZAImpDir() As String
            Get
                Return CType(Me("strRENMEZAImpDir"),String)
            End Get
            Set
                Me("strRENMEZAImpDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Downloads\RENMEZABackup\")>  _
        Public Property strClaimBackup() As String
            Get
                Return CType(Me("strClaimBackup"),String)
            End Get
            Set
                Me("strClaimBackup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\\DATABASESERVER\Biblioteek\Downloads\RENMEZA Incoming Files\Backup\")>  _
        Public Property strRENMEZABackupDir() As String
            Get
                Return CType(Me("strRENMEZABackupDir"),String)
            End Get
            Set
                Me("strRENMEZABackupDir") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoFileCreate() As Boolean
            Get
                Return CType(Me("AutoFileCreate"),Boolean)
            End Get
            Set
                Me("AutoFileCreate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SysSec() As Boolean
            Get
                Return CType(Me("SysSec"),Boolean)
            End Get
            Set
                Me("SysSec") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2011-03-10")>  _
        Public Property SysSecDate() As Date
            Get
                Return CType(Me("SysSecDate"),Date)
            End Get
            Set
                Me("SysSecDate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1011")>  _
        Public Property SysSecLic() As String
            Get
                Return CType(Me("SysSecLic"),String)
            End Get
            Set
                Me("SysSecLic") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ServerMail")>  _
        Public ReadOnly Property AppMailType() As String
            Get
                Return CType(Me("AppMailType"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Downloads\ProvLetters")>  _
        Public Property strProvLetter() As String
            Get
                Return CType(Me("strProvLetter"),String)
            End Get
            Set
                Me("strProvLetter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Downloads\Log\")>  _
        Public Property strLogFileFolder() As String
            Get
                Return CType(Me("strLogFileFolder"),String)
            End Get
            Set
                Me("strLogFileFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=OfficeServer;Initial Catalog=RenleFen;Integrated Security=Tr"& _ 
            "ue")>  _
        Public Property LocalSetting() As String
            Get
                Return CType(Me("LocalSetting"),String)
            End Get
            Set
                Me("LocalSetting") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MyLocalConn() As Boolean
            Get
                Return CType(Me("MyLocalConn"),Boolean)
            End Get
            Set
                Me("MyLocalConn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("renleFen")>  _
        Public Property SysName() As String
            Get
                Return CType(Me("SysName"),String)
            End Get
            Set
                Me("SysName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=DATABASESERVER\SQLEXPRESS;Initial Catalog=RenleFen;Integrated Security=Tr"& _ 
            "ue")>  _
        Public Property ServerSetting() As String
            Get
                Return CType(Me("ServerSetting"),String)
            End Get
            Set
                Me("ServerSetting") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=Dev-Notebook;Initial Catalog=RenleFen;Integrated Security=True")>  _
        Public Property DevSetting() As String
            Get
                Return CType(Me("DevSetting"),String)
            End Get
            Set
                Me("DevSetting") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=DATABASESERVER\SQLEXPRESS;Initial Catalog=db_ITooth_Prod;Integrated S"& _ 
            "ecurity=True")>  _
        Public Property LocalClaims() As String
            Get
                Return CType(Me("LocalClaims"),String)
            End Get
            Set
                Me("LocalClaims") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=OfficeServer;Initial Catalog=db_ITooth_Prod;Integrated Security=True"& _ 
            "")>  _
        Public Property DevClaims() As String
            Get
                Return CType(Me("DevClaims"),String)
            End Get
            Set
                Me("DevClaims") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Downloads\Templates\")>  _
        Public Property TemplateFolder() As String
            Get
                Return CType(Me("TemplateFolder"),String)
            End Get
            Set
                Me("TemplateFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("C:\Downloads\SwitchAttachments\")>  _
        Public Property strSwitchAttachements() As String
            Get
                Return CType(Me("strSwitchAttachements"),String)
            End Get
            Set
                Me("strSwitchAttachements") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=DATABASESERVER\SQLEXPRESS;Initial Catalog=db_ITooth_Prod;Integrated S"& _ 
            "ecurity=True")>  _
        Public ReadOnly Property conClaims() As String
            Get
                Return CType(Me("conClaims"),String)
            End Get
        End Property
        
        Public Sub MySettings_PropertyChanged(ByVal sender As Object, ByVal e As  _
System.ComponentModel.PropertyChangedEventArgs) Handles Me.PropertyChanged
            Select Case e.PropertyName
                Case "LocalSetting"
                    If My.Settings.MyLocalConn Then
                        Me("conSTR") = My.Settings().LocalSetting
                    End If
                Case "LocalClaims"
                    If My.Settings.MyLocalConn Then
                        Me("conClaims") = My.Settings().LocalClaims
                    End If
                Case "ServerSetting"
                    If Not My.Settings.MyLocalConn Then
                        Me("conSTR") = My.Settings.ServerSetting()
                    End If
            End Select
        End Sub
        
        Public Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            If My.Settings.MyLocalConn Then
                Me("conSTR") = My.Settings.LocalSetting
                Me("conClaims") = My.Settings.LocalClaims
            Else
                Dim upperName As String = My.Computer.Name.ToUpper()
                Select Case upperName
                    Case "DEVLAPTOP"
                        Me("conSTR") = My.Settings.DevSetting
                        Me("conClaims") = My.Settings.DevClaims
                    Case "DEV-NOTEBOOK"
                        Me("conSTR") = My.Settings.DevSetting
                        Me("conClaims") = My.Settings.DevClaims
                    Case "OFFICESERVER"
                        Me("conSTR") = My.Settings.DevSetting
                        Me("conClaims") = My.Settings.DevClaims
                    Case Else 'use default config values
                End Select
            End If
        End Sub
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.RenleFen.My.MySettings
            Get
                Return Global.RenleFen.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
