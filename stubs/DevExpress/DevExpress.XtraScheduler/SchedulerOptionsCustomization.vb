' Stand-in for DevExpress.XtraScheduler.SchedulerOptionsCustomization: what the user may change (settings only).
Namespace DevExpress.XtraScheduler
    Public Class SchedulerOptionsCustomization
        Public Property AllowAppointmentConflicts As AppointmentConflictsMode
        Public Property AllowAppointmentCopy As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentCreate As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDelete As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDrag As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDragBetweenResources As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentEdit As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentMultiSelect As Boolean = True
        Public Property AllowAppointmentResize As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowDisplayAppointmentForm As AllowDisplayAppointmentForm
        Public Property AllowInplaceEditor As UsedAppointmentType = UsedAppointmentType.All
    End Class
End Namespace
