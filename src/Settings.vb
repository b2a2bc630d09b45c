Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono saves a setting that still holds its default value as an empty one: set each value before saving to keep it
        Private Sub MySettings_SettingsSaving(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Setting As Configuration.SettingsProperty In Properties
                Me(Setting.Name) = Me(Setting.Name)
            Next
        End Sub
    End Class
End Namespace
