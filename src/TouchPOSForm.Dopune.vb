' Members of TouchPOSForm that its callers and its other pieces use but none declares.

Partial Public Class TouchPOSForm

    ''' <summary>True when the till is opened full-screen (POSKasaPuniEkran) rather than as an MDI child.</summary>
    Private mojPuniEkran As Boolean

    Public Sub New(ByVal PuniEkran As Boolean)
        mojPuniEkran = PuniEkran
    End Sub

End Class
