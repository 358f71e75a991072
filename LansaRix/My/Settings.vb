Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' With no data file chosen, the data file sits in the user's local application data. This
        ''' runs whenever the settings are loaded, so an upgrade or reload keeps it too.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            If DataFilePath = "" Then
                DataFilePath = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "NorvaTor\Order Importer\OrderImporter.xml")
            End If
        End Sub

        ''' <summary>
        ''' Mono saves a user setting that still holds its default value as blank, so each user
        ''' setting is given its value again before a save.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Setting As System.Configuration.SettingsProperty In Properties
                If Setting.Attributes(GetType(System.Configuration.UserScopedSettingAttribute)) IsNot Nothing Then Me(Setting.Name) = Me(Setting.Name)
            Next
        End Sub

    End Class

End Namespace
