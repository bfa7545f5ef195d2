' Runs MainStartup when the Visual Basic application framework raises its Startup event.
Namespace My
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

            ' Startup fires before the startup form is created.
            MainStartup()

        End Sub

    End Class
End Namespace
