Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider saves a user-scoped setting that still holds its default value as
        ' an empty value. Each one is given its own value before saving, so it is saved as it is.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsProperty In Me.Properties
                If setting.Attributes.ContainsKey(GetType(System.Configuration.UserScopedSettingAttribute)) Then
                    Me(setting.Name) = Me(setting.Name)
                End If
            Next
        End Sub

    End Class
End Namespace
