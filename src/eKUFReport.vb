''' <summary>
''' Stampa elektronske KUF knjige: isti izvjestaj kao eKIFReport, s naslovom KUF knjige.
''' </summary>
Public Class eKUFReport
    Inherits eKIFReport

    Public Sub New(ByVal dtPrenos As DataTable, ByVal PodZbir As Short)
        MyBase.New(dtPrenos, PodZbir)
        txtTitle.Text = "Knjiga ulaznih faktura (KUF)"
    End Sub
End Class
