Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono saves a setting that was never assigned as blank, so a default would be lost at the
        ' next start. Each value is assigned to itself before saving, and is saved as it is.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
