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

        ''' <summary>
        ''' Mono saves a user setting that still holds its default as an empty value, which the next
        ''' start reads as "" (the wait list's filter, an index, then stops the list from opening), so
        ''' each one is given its own value before a save.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As Global.System.Configuration.SettingsProperty In Properties
                If p.Attributes.ContainsKey(GetType(Global.System.Configuration.UserScopedSettingAttribute)) Then Me(p.Name) = Me(p.Name)
            Next
        End Sub
    End Class
End Namespace
