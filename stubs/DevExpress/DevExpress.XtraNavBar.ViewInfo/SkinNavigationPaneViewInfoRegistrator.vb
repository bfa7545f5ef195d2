' Stand-in for DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator: the navigation-pane paint style of a NavBarControl; it only styles, so it is a plain marker.
Namespace DevExpress.XtraNavBar.ViewInfo
    Public Class SkinNavigationPaneViewInfoRegistrator
    End Class
End Namespace
