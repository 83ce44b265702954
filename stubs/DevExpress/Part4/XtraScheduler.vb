' Stand-in for the DevExpress namespace DevExpress.XtraScheduler: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraScheduler

    Public Enum AllowDisplayAppointmentForm
        [Never]
    End Enum

    Public Class Appointment
    End Class

    Public Class AppointmentCustomFieldMapping
    End Class

    Public Class AppointmentFormEventArgs
        Inherits EventArgs
    End Class

    Public Enum AppointmentSnapToCellsMode
        [Never]
    End Enum

    Public Enum AppointmentTimeVisibility
        [Never]
    End Enum

    Public Class AppointmentViewInfoCustomizingEventArgs
        Inherits EventArgs
    End Class

    Public Class DateNavigator
    End Class

    Public Enum FieldValueType
        [Integer]
        [String]
    End Enum

    Public Enum HeaderImageSizeMode
        [Normal]
    End Enum

    Public Enum MouseWheelScrollAction
        [Interval]
    End Enum

    Public Enum NavigationButtonVisibility
        [Never]
    End Enum

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
    End Class

    Public Class Resource
    End Class

    Public Class ResourceCustomFieldMapping
    End Class

    Public Class SchedulerColorSchema
    End Class

    Public Class SchedulerControl
    End Class

    Public Enum SchedulerGroupType
        [Resource]
    End Enum

    Public Enum SchedulerMenuItemId
        [OpenAppointment]
        [DefaultMenu]
        [NewRecurringAppointment]
        [NewRecurringEvent]
        [NewAllDayEvent]
        [GotoDate]
        [GotoToday]
        [TimeScaleEnable]
        [TimeScaleVisible]
        [SwitchViewMenu]
        [NewAppointment]
        [AppointmentMenu]
        [LabelSubMenu]
        [StatusSubMenu]
    End Enum

    Public Class SchedulerStorage
    End Class

    Public Enum SchedulerViewType
        [Timeline]
    End Enum

    Public Class TimeRuler
    End Class

    Public Class TimeScaleDay
    End Class

    Public Class TimeScaleFixedInterval
    End Class

    Public Class TimeScaleHour
    End Class

    Public Class TimeScaleMonth
    End Class

    Public Class TimeScaleQuarter
    End Class

    Public Class TimeScaleWeek
    End Class

    Public Class TimeScaleYear
    End Class

    Public Enum UsedAppointmentType
        [None]
    End Enum

    Public Enum WeekDays
        [Sunday]
        [Monday]
        [Tuesday]
        [Wednesday]
        [Thursday]
        [Friday]
        [Saturday]
        [EveryDay]
        [WorkDays]
        [WeekendDays]
    End Enum

    Public Enum WeekOfMonth
        [First]
        [Second]
        [Third]
        [Fourth]
        [Last]
        [None]
    End Enum

    Public Class WorkTimeInterval
    End Class

End Namespace
