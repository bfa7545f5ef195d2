' Stand-in for DevExpress.XtraScheduler.SchedulerViewRepository: the views of a scheduler control.
Namespace DevExpress.XtraScheduler
    Public Class SchedulerViewRepository
        ''' <summary>
        ''' Each view is a plain SchedulerViewBase here, unlike the library's typed views.
        ''' </summary>
        Friend Sub New(control As SchedulerControl)
            DayView = New SchedulerViewBase(control)
            WorkWeekView = New SchedulerViewBase(control)
            WeekView = New SchedulerViewBase(control)
            MonthView = New SchedulerViewBase(control)
            TimelineView = New SchedulerViewBase(control)
            GanttView = New SchedulerViewBase(control)
        End Sub
        Public ReadOnly Property DayView As SchedulerViewBase
        Public ReadOnly Property WorkWeekView As SchedulerViewBase
        Public ReadOnly Property WeekView As SchedulerViewBase
        Public ReadOnly Property MonthView As SchedulerViewBase
        Public ReadOnly Property TimelineView As SchedulerViewBase
        Public ReadOnly Property GanttView As SchedulerViewBase
    End Class
End Namespace
