' Stand-in for DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbar: the quick-access items of a ribbon.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonQuickAccessToolbar
        Public ReadOnly Property ItemLinks As New DevExpress.XtraBars.BarItemLinkCollection()
        Public Property ShowCustomizeItem As Boolean = True
    End Class
End Namespace
