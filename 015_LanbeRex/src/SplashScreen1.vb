''' <summary>
''' The Parts and Inventory program's splash screen, named by the main form's splash screen manager.
''' </summary>
Public Class SplashScreen1
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    Public Sub New()
        Text = "Parts and Inventory"
    End Sub
End Class
