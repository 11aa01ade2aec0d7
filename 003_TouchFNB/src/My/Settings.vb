Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' The connection string is kept in the exe config's connectionStrings section (frmConnectionSetup
        ''' writes it there). Mono's settings provider does not read that section, so it is taken from there
        ''' when the settings load, from the file itself (Mono's ConfigurationManager.ConnectionStrings reads
        ''' empty once System.Web's HttpUtility has run).
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(sender As Object, e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            Dim cs = Global.System.Configuration.ConfigurationManager.OpenExeConfiguration(Global.System.Configuration.ConfigurationUserLevel.None).ConnectionStrings.ConnectionStrings("TouchFNB.My.MySettings.FNBConnectionString")
            If cs IsNot Nothing Then Me("FNBConnectionString") = cs.ConnectionString
        End Sub
    End Class
End Namespace
