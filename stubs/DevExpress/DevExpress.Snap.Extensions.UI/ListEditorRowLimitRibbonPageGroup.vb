' Stand-in for DevExpress.Snap.Extensions.UI.ListEditorRowLimitRibbonPageGroup: a ribbon page group.
Namespace DevExpress.Snap.Extensions.UI
    Public Class ListEditorRowLimitRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
