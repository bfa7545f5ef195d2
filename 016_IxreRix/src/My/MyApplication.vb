' Routes the application framework's Startup event to modIssues.MainStartup.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Runs before any startup form is created.
            modIssues.MainStartup()
        End Sub

    End Class

End Namespace
