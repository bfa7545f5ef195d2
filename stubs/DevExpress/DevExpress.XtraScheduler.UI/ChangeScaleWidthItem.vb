' Stand-in for DevExpress.XtraScheduler.UI.ChangeScaleWidthItem: a scheduler setting shown as a plain edit item.
Namespace DevExpress.XtraScheduler.UI
    Public Class ChangeScaleWidthItem
        Inherits DevExpress.XtraBars.BarEditItem
        Public Property UseCommandCaption As Boolean
    End Class
End Namespace
