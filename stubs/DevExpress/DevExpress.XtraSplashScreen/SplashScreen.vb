' Stand-in for DevExpress.XtraSplashScreen.SplashScreen: the base form of a program's splash screen.
Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreen
        Inherits DevExpress.XtraEditors.XtraForm
    End Class
End Namespace
