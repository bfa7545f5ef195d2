' Stand-in for DevExpress.XtraSpreadsheet.UI.ChartsRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class ChartsRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
