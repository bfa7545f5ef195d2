' Stand-in for DevExpress.Snap.Extensions.UI.SNMergeFieldPropertiesRibbonPageGroup: a ribbon page group.
Namespace DevExpress.Snap.Extensions.UI
    Public Class SNMergeFieldPropertiesRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
