Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider saves a value that still holds its default as an empty one, which
        ' would blank Search and DefaultURL and drop History at the next start. Assigning each value
        ' before the save makes the provider write the value itself.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
