Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The ClickOnce version, read in a member of its own so that its callers load where
        ''' System.Deployment has no types.
        ''' </summary>
        Friend Function DeployedVersion() As String
            Return Deployment.CurrentVersion.ToString
        End Function
    End Class
End Namespace
