Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono writes a setting that was never read as an empty value, so a path the program only
        ' reads later (the Data\ files, the provider) would be lost at the first exit: every value
        ' is read once before the settings are saved.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
