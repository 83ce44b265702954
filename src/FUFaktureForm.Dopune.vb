' Members of FUFaktureForm that its callers use but none of its pieces declares.

Partial Public Class FUFaktureForm

    ''' <summary>The document kind the screen works with, set by the caller before Show.</summary>
    Public Property VrstaDokumenta() As VrsteDokumenata
        Get
            Return myVrstaDokumenta
        End Get
        Set(ByVal value As VrsteDokumenata)
            myVrstaDokumenta = value
        End Set
    End Property

End Class
