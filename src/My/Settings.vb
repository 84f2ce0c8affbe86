Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a setting that still holds its default as an empty value, so each value is
        ''' set to itself before saving, which makes it written as it is.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
