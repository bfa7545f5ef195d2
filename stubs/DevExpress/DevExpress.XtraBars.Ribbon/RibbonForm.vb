' Stand-in for DevExpress.XtraBars.Ribbon.RibbonForm: a form that hosts a ribbon; here a plain XtraForm.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormGlass As DevExpress.Utils.DefaultBoolean
    End Class
End Namespace
