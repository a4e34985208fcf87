Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider writes an empty value for each setting that was not assigned
        ' in this run; assigning each its own value makes it write them all.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As System.Configuration.SettingsProperty In Me.Properties
                Me(p.Name) = Me(p.Name)
            Next
        End Sub
    End Class
End Namespace
