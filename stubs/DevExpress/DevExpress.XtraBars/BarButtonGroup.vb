' Stand-in for DevExpress.XtraBars.BarButtonGroup: a group of bar items shown together; here a container item listing them.
Namespace DevExpress.XtraBars
    Public Class BarButtonGroup
        Inherits BarLinkContainerItem
    End Class
End Namespace
