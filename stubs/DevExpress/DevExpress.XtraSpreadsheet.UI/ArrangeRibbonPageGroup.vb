' Stand-in for DevExpress.XtraSpreadsheet.UI.ArrangeRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class ArrangeRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
