Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider writes every user setting on Save, and writes one that was never
        ' set or stored as blank. Giving each unchanged setting its current value again before a save
        ' keeps the defaults.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Value As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                If Not Value.IsDirty Then Value.PropertyValue = Value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
