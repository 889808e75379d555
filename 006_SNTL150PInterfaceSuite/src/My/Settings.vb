Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono saves a setting that still holds its default value as an empty value, which the next
        ''' start can't read back. Giving each loaded value back to its setting makes it saved as it is.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                setting.PropertyValue = setting.PropertyValue
            Next
        End Sub
    End Class
End Namespace
