Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider saves a setting that still holds its default value as empty,
        ''' so each value is set again before a save and is saved as it reads.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

        ''' <summary>
        ''' Mono's settings reader gives a saved value back trimmed, so there the hidden-column list
        ''' gets back the spaces that set off its first and last names.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            If Type.GetType("Mono.Runtime") IsNot Nothing Then dataGridHiddenFields = " " & Trim(dataGridHiddenFields) & " "
        End Sub

    End Class

End Namespace
