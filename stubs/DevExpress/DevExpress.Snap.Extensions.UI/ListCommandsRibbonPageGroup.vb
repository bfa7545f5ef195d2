' Stand-in for DevExpress.Snap.Extensions.UI.ListCommandsRibbonPageGroup: a ribbon page group.
Namespace DevExpress.Snap.Extensions.UI
    Public Class ListCommandsRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
