Namespace My

    Partial Friend NotInheritable Class MySettings

        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            ' Mono saves a setting that still holds its default as an empty value, which reads
            ' back as "" or Color.Empty on the next start; setting each to itself saves the value.
            For Each Setting As System.Configuration.SettingsPropertyValue In PropertyValues
                Me(Setting.Name) = Setting.PropertyValue
            Next
        End Sub

    End Class

End Namespace
