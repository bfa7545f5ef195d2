' Stand-in for DevExpress.XtraSplashScreen.SplashScreenManager: keeps the splash form type a
' program's main form names; no splash window is shown.
Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreenManager
        Inherits System.ComponentModel.Component
        Public Sub New(parentForm As System.Windows.Forms.Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            Me.ParentForm = parentForm
            Me.SplashFormType = splashFormType
        End Sub
        Public Property ParentForm As System.Windows.Forms.Form
        Public Property SplashFormType As Type
    End Class
End Namespace
