Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Under Mono a setting that was only read is saved with an empty value, which would blank
        ' it at the next start; each is given its own value again so that all are saved as they are.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                setting.PropertyValue = setting.PropertyValue
            Next
        End Sub
    End Class
End Namespace
