''' <summary>
''' Kategorije soba hotela: isti ekran kao SobeTipoviForm, nad KategorijeSoba_* pozivima servisa.
''' </summary>
Public Class SobeKategorijeForm
    Inherits SobeTipoviForm

    Public Sub New()
        Kategorije = True
        Name = "SobeKategorijeForm"
    End Sub
End Class
