Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono writes a setting that still holds its default as an empty value, which reads back
        ' at the next start as an empty colour: setting each value to itself writes it in full.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
