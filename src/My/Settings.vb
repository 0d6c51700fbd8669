Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider reads user-scoped values only from the user's own settings file,
        ''' never from the userSettings section of the program's config: that section's values are
        ''' taken on each load, so the folders and addresses App.config names are the ones in force.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            Dim section = TryCast(Global.System.Configuration.ConfigurationManager.GetSection("userSettings/RenvaTro.My.MySettings"), Global.System.Configuration.ClientSettingsSection)
            If section Is Nothing Then Return
            For Each s As Global.System.Configuration.SettingElement In section.Settings
                Me(s.Name) = s.Value.ValueXml.InnerText
            Next
        End Sub
    End Class

End Namespace
