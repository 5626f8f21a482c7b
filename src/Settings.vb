Namespace My

    'This class allows you to handle specific events on the settings class:
    ' The SettingsSaving event is raised before the setting values are saved.
    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Every user setting is set to its own value before the save: Mono's settings provider
        ''' writes a setting that still holds its default as empty, so UpdateAddress would be lost
        ''' on the next start.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As Global.System.Configuration.SettingsProperty In Me.Properties
                If setting.Attributes(GetType(Global.System.Configuration.UserScopedSettingAttribute)) IsNot Nothing Then
                    Me(setting.Name) = Me(setting.Name)
                End If
            Next
        End Sub

    End Class
End Namespace
