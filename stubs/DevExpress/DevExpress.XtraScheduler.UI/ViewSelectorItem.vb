' Stand-in for DevExpress.XtraScheduler.UI.ViewSelectorItem: a check item naming a scheduler view.
Namespace DevExpress.XtraScheduler.UI
    Public Class ViewSelectorItem
        Inherits DevExpress.XtraBars.BarCheckItem
        Public Property SchedulerViewType As DevExpress.XtraScheduler.SchedulerViewType
    End Class
End Namespace
