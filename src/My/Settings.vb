Namespace My

    Partial Friend NotInheritable Class MySettings

        Private Sub MySettings_SettingsLoaded(sender As Object, e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            ' Mono saves a collection still at its default only once it is assigned, not its in-place changes.
            inventory = inventory
            statements = statements
        End Sub
    End Class
End Namespace
