' Stand-in for the DevExpress namespace DevExpress.XtraBars.Alerter: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraBars.Alerter

    Public Class AlertControl
    End Class

    Public Enum AlertFormDisplaySpeed
        [Fast]
    End Enum

    Public Class AlertInfo
    End Class

End Namespace
