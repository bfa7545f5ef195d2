' Stand-in for the enums of DevExpress.XtraScheduler that the callers name.
Namespace DevExpress.XtraScheduler
    Public Enum AppointmentType
        Normal
        Pattern
        Occurrence
        ChangedOccurrence
        DeletedOccurrence
    End Enum
    Public Enum SchedulerViewType
        Day
        Week
        Month
        Timeline
        WorkWeek
        Gantt
        FullWeek
        Agenda
        Year
    End Enum
    Public Enum AppointmentConflictsMode
        Allowed
        Forbidden
        Custom
    End Enum
    Public Enum UsedAppointmentType
        None
        Recurring
        NonRecurring
        All
        [Custom]
    End Enum
    Public Enum AllowDisplayAppointmentForm
        Auto
        Always
        Never
    End Enum
    ''' <summary>
    ''' Only three of DevExpress's many hit-test values exist here.
    ''' </summary>
    Public Enum SchedulerHitTest
        None
        AppointmentContent
        Cell
    End Enum
End Namespace
