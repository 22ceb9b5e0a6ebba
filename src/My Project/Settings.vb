Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono writes a collection setting that was changed in place (Add, Clear) as an empty value.
        ' Assigning each value to itself marks it changed, so Save writes its current entries.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
