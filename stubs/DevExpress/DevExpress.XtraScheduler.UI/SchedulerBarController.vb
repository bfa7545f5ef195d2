' Stand-in for DevExpress.XtraScheduler.UI.SchedulerBarController: keeps the scheduler's bar items and control.
Namespace DevExpress.XtraScheduler.UI
    Public Class SchedulerBarController
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        ''' <summary>
        ''' Items and Control are only stored; nothing here ties the items to scheduler commands as
        ''' DevExpress does.
        ''' </summary>
        Public ReadOnly Property BarItems As New List(Of DevExpress.XtraBars.BarItem)
        Public Property Control As DevExpress.XtraScheduler.SchedulerControl
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
