Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Before the settings are saved, each value is set again, so that a setting left at its
        ''' default is saved as it stands: Mono otherwise writes it empty.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
