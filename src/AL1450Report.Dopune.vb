' The constructor of AL1450Report that its designer pieces lack: without it InitializeComponent never runs.

Partial Public Class AL1450Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
