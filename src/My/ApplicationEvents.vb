Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The ClickOnce version, read in a member of its own so that its callers load where
        ''' System.Deployment has no types.
        ''' </summary>
        Friend Function DeployedVersion() As String
            Return Deployment.CurrentVersion.ToString
        End Function

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            LoadUserSettings()
        End Sub

        ''' <summary>
        ''' Mono reads no userSettings from the program's .config, so a setting that still holds its
        ''' compiled-in default takes the value the .config gives it.
        ''' </summary>
        Friend Shared Sub LoadUserSettings()
            Dim section As Configuration.ClientSettingsSection = TryCast(Configuration.ConfigurationManager.GetSection("userSettings/RenleFen.My.MySettings"), Configuration.ClientSettingsSection)
            If section Is Nothing Then Return
            For Each element As Configuration.SettingElement In section.Settings
                Dim prop As Configuration.SettingsProperty = MySettings.Default.Properties(element.Name)
                If prop IsNot Nothing AndAlso Object.Equals(CStr(prop.DefaultValue), CStr(MySettings.Default(element.Name))) Then
                    MySettings.Default(element.Name) = Convert.ChangeType(element.Value.ValueXml.InnerText, prop.PropertyType)
                End If
            Next
        End Sub
    End Class
End Namespace
