' Members of GKKUFKIFForm that its other pieces use but none declares.

Partial Public Class GKKUFKIFForm

    ''' <summary>LockPanel's mode for the print panel (2: the panel with the print options, centred over the grid).</summary>
    Private Const PrintREZ As Integer = 2

End Class
