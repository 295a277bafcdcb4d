Namespace My

    Partial Friend NotInheritable Class MySettings
        ''' <summary>
        ''' Mono writes a setting that was read but never changed as an empty value, which comes back
        ''' as "" or a default on the next start; marking every value as set before saving keeps them.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
