' Stand-in for DevExpress.XtraRichEdit.UI.FileRibbonPage: a ribbon page.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FileRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
