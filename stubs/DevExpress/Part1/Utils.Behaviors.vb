' Stand-in for the DevExpress namespace DevExpress.Utils.Behaviors: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.Utils.Behaviors

    Public Class BehaviorManager
    End Class

End Namespace
