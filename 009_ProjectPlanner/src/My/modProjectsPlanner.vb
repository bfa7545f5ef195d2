' Creates the splash screen and shows it during application startup.
Namespace My
    Module modProjectsPlanner
        Public Sub MainStartup()
            frmSplash = New SplashScreen1()

            ' ShowDialog blocks until the splash closes, so startup waits here.
            frmSplash.ShowDialog()
        End Sub
    End Module
End Namespace
