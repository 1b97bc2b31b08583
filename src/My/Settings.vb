Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono saves a setting that still holds its default as an empty value, which the next start
        ''' can't read back. Giving each loaded value to itself makes the default the value saved.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            For Each valeur As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                valeur.PropertyValue = valeur.PropertyValue
            Next
        End Sub
    End Class
End Namespace
