' On settings load, calls GetMCSet if connMain is blank, then writes connMain into the
' MCMainConnectionString setting.
Namespace My
    
    Partial Friend NotInheritable Class MySettings
        
        Private Sub MySettings_SettingsLoaded(sender As Object, e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded

            If Trim(connMain) = "" Then GetMCSet()

            Me.Item("MCMainConnectionString") = connMain

        End Sub
    End Class
End Namespace
