' Stand-in for DevExpress.XtraSpreadsheet.UI.CommonRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class CommonRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
