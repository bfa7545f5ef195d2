Namespace My
Partial Class MyApplication
    ''' <summary>
    ''' Startup fires before the main form is created, so the start check and the user's rights
    ''' come first.
    ''' </summary>
    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        MainStartup()

    End Sub

End Class
End Namespace
