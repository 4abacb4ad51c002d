Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes a setting that still holds its default as an empty value, so
        ''' projectsFolder would read back as "". The default is saved instead.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each v As System.Configuration.SettingsPropertyValue In PropertyValues
                If v.UsingDefaultValue Then v.SerializedValue = v.Property.DefaultValue
            Next
        End Sub
    End Class
End Namespace
