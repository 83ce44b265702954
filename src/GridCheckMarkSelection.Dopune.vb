' Members of GridCheckMarkSelection that its callers use (Handles selektiranO.Changed) but it does not declare.

Partial Public Class GridCheckMarkSelection

    ''' <summary>Raised after a row is marked or cleared, and after ClearSelection.</summary>
    Public Event Changed As EventHandler

End Class
