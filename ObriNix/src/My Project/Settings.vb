Namespace My

    'This class allows you to handle specific events on the settings class:
    ' The SettingsSaving event is raised before the setting values are saved.
    Partial Friend NotInheritable Class MySettings

        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            ' Mono writes a setting that still holds its default value as an empty text, so that
            ' the next start reads "" for it: each value is assigned once before it is saved.
            For Each wert As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                wert.PropertyValue = wert.PropertyValue
            Next
        End Sub
    End Class
End Namespace
