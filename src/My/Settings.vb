Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes an empty value for a setting that was not changed, so
        ''' its default would be lost at the next start: every user setting is marked changed before a
        ''' save, without raising its change events.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsProperty In Me.Properties
                If setting.Attributes.ContainsKey(GetType(System.Configuration.UserScopedSettingAttribute)) Then
                    Dim value As Object = Me(setting.Name) ' loads it, default included
                    Me.PropertyValues(setting.Name).IsDirty = True
                End If
            Next
        End Sub

    End Class

End Namespace
