''' <summary>
''' The Purchasing program's splash screen, named by the main form's splash screen manager.
''' </summary>
Public Class SplashScreen1
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    Public Sub New()
        Text = "Purchasing and Receiving"
    End Sub
End Class
