' Stand-in for DevExpress.XtraScheduler.AppointmentCollection: the appointments a storage holds;
' changes are announced so the scheduler control can redraw its list.
Namespace DevExpress.XtraScheduler
    Public Class AppointmentCollection
        Inherits System.Collections.ObjectModel.Collection(Of Appointment)
        Public Event Changed As EventHandler
        Protected Overrides Sub InsertItem(index As Integer, item As Appointment)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
