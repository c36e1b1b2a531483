Namespace My
    Partial Friend NotInheritable Class MySettings
        ' Mono saves a setting that still holds its default as an empty value and reads it back as
        ' an empty text, so every value is set once before it is saved.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Wert As System.Configuration.SettingsPropertyValue In PropertyValues
                Wert.PropertyValue = Wert.PropertyValue
            Next
        End Sub
    End Class
End Namespace
