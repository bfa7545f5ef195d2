' Stand-in for DevExpress.XtraSpreadsheet.UI.FileRibbonPage: a ribbon page.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class FileRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
