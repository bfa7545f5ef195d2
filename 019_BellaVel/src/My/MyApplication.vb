' Runs MainStartup when the Visual Basic application framework raises its Startup event.
Namespace My
    ''' <summary>
    ''' placeholder for startup object
    ''' </summary>
    Partial Class MyApplication


        ''' <summary>
        ''' Startup is raised before the startup form is created.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            MainStartup()
        End Sub
    End Class


End Namespace
