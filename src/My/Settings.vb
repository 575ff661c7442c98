Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider writes a setting that still holds its default as an empty
        ' value, so each setting is set to its own value before a save.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.SettingsSaving
            For Each impostazione As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(impostazione.Name) = Me(impostazione.Name)
            Next
        End Sub

    End Class

End Namespace
