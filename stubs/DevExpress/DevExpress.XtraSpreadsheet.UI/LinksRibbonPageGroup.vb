' Stand-in for DevExpress.XtraSpreadsheet.UI.LinksRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class LinksRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
