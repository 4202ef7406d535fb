Namespace My
    Partial Friend NotInheritable Class MySettings
        ' Mono writes a string setting that was only read, not assigned, as empty; assigning each
        ' value to itself before saving keeps it.
        Private Sub MySettings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each v As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                v.PropertyValue = v.PropertyValue
            Next
        End Sub
    End Class
End Namespace
