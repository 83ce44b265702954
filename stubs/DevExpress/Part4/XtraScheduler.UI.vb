' Stand-in for the DevExpress namespace DevExpress.XtraScheduler.UI: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraScheduler.UI

    Public Class DailyRecurrenceControl
    End Class

    Public Class MonthlyRecurrenceControl
    End Class

    Public Class WeeklyRecurrenceControl
    End Class

End Namespace
