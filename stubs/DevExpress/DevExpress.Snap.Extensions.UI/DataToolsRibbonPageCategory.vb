' Stand-in for DevExpress.Snap.Extensions.UI.DataToolsRibbonPageCategory: a ribbon page category.
Namespace DevExpress.Snap.Extensions.UI
    Public Class DataToolsRibbonPageCategory
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageCategory
        Public Property Control As DevExpress.Snap.SnapControl
    End Class
End Namespace
