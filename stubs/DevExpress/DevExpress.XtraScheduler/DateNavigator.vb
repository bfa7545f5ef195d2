' Stand-in for DevExpress.XtraScheduler.DateNavigator: a month calendar whose chosen date moves its scheduler's Start.
Namespace DevExpress.XtraScheduler
    Public Class DateNavigator
        Inherits System.Windows.Forms.MonthCalendar
        Implements System.ComponentModel.ISupportInitialize
        Public Property HotDate As Object
        Public Property SchedulerControl As SchedulerControl
        ''' <summary>
        ''' Only the calendar drives the scheduler here: changing Start never moves the calendar,
        ''' whereas DevExpress keeps them in sync.
        ''' </summary>
        Protected Overrides Sub OnDateSelected(e As System.Windows.Forms.DateRangeEventArgs)
            MyBase.OnDateSelected(e)
            If SchedulerControl IsNot Nothing Then SchedulerControl.Start = e.Start
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
