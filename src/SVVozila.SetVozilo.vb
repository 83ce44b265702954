Partial Public Class SVVozila

    ''' <summary>The caller's callback that gets the chosen vehicle's code.</summary>
    Public Delegate Sub SetVozilo(ByVal Sifra As String)

End Class
