' Stand-in for DevExpress.XtraSpreadsheet.UI.PageLayoutRibbonPage: a ribbon page.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class PageLayoutRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
