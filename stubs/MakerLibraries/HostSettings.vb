' Part of the stand-in for the maker's libraries: they have no settings of their own, so FTPChecker and
' ITooth_Reports read the running program's own settings (RenleFen.My.MySettings: conSTR, conClaims,
' strLogFileFolder), as the program sees them after its SettingsLoaded handler.
Friend Module HostSettings
    Friend Function GetSetting(ByVal xName As String) As String
        For Each asm As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
            Dim t As Type = asm.GetType("RenleFen.My.MySettings")
            If t IsNot Nothing Then
                Dim settings As Configuration.ApplicationSettingsBase = t.GetProperty("Default").GetValue(Nothing, Nothing)
                Return CStr(settings(xName))
            End If
        Next
        Throw New InvalidOperationException("The program's settings (RenleFen.My.MySettings) were not found")
    End Function
End Module
