' Stand-in for DevExpress.XtraSpreadsheet.UI.InsertRibbonPage: a ribbon page.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class InsertRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
