Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes an empty value for a setting that was not changed, so
        ''' its default would be lost at the next start: every setting is set again before a save.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsProperty In Me.Properties
                If setting.Attributes.ContainsKey(GetType(System.Configuration.UserScopedSettingAttribute)) Then
                    Me(setting.Name) = Me(setting.Name)
                End If
            Next
        End Sub

    End Class

End Namespace
