Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes an empty value for a setting that still uses its default,
        ''' so the default would be lost at the next start: every user setting is given its own value
        ''' through its PropertyValue before a save, without raising its change events.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsProperty In Me.Properties
                If setting.Attributes.ContainsKey(GetType(System.Configuration.UserScopedSettingAttribute)) Then
                    Dim value As Object = Me(setting.Name) ' loads it, default included
                    Me.PropertyValues(setting.Name).PropertyValue = value
                End If
            Next
        End Sub

    End Class

End Namespace
