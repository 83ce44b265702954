' Stand-in for the DevExpress namespace DevExpress.XtraScheduler.Printing: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraScheduler.Printing

    Public Enum SchedulerPrintStyleKind
        [TriFold]
    End Enum

End Namespace
