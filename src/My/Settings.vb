Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes an empty value for a setting that was read but never
        ''' assigned, so each one is assigned the value it has before it is written.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Me(setting.Name) = setting.PropertyValue
            Next
        End Sub

        ''' <summary>
        ''' Mono trims a value it reads back, but each key in selectedVerses is followed by one space.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(sender As Object, e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            If Me.selectedVerses <> "" AndAlso Not Me.selectedVerses.EndsWith(" ") Then Me.selectedVerses &= " "
        End Sub
    End Class
End Namespace
