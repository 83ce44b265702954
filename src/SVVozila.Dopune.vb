' Members of SVVozila that its other pieces use but none declares.

Partial Public Class SVVozila

    ''' <summary>Hands the chosen vehicle's ID back to the screen that opened the list.</summary>
    Public Delegate Sub SetVozilo(ByVal AutoID As String)

End Class
