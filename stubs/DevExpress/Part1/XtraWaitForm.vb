' Stand-in for the DevExpress namespace DevExpress.XtraWaitForm: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraWaitForm

    Public Class ProgressPanel
    End Class

End Namespace
