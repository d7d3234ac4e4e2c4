Namespace My

    Partial Friend NotInheritable Class MySettings

        'Mono saves a setting that was read but never assigned, so still holds its default, as an empty value,
        'and a colour then reads back as Color.Empty; so each such setting is assigned its value before saving.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each objValue As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                If objValue.UsingDefaultValue Then objValue.PropertyValue = objValue.PropertyValue
            Next
        End Sub

    End Class

End Namespace
