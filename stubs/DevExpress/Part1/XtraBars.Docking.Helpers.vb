' Stand-in for the DevExpress namespace DevExpress.XtraBars.Docking.Helpers: only the types and members that LineWin uses, on Windows Forms.
Namespace DevExpress.XtraBars.Docking.Helpers

    Public Enum HidePanelsImmediatelyMode
        [ByMouse]
    End Enum

End Namespace
