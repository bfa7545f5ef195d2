Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Startup precedes main form creation, so the launch check runs first.
            modProjectsPlanner.MainStartup()
        End Sub

    End Class

End Namespace
