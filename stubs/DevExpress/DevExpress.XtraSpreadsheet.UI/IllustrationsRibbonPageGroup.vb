' Stand-in for DevExpress.XtraSpreadsheet.UI.IllustrationsRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class IllustrationsRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
