Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono saves a setting that was not changed, or not read yet, as an empty value, which the
        ' next read turns into "", Color.Empty or the default. Setting each one to itself first
        ' makes the save write the real values.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each pv As System.Configuration.SettingsPropertyValue In PropertyValues
                pv.PropertyValue = pv.PropertyValue
            Next
        End Sub

    End Class

End Namespace
