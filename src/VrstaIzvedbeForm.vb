''' <summary>
''' Vrste izvedbe (nekretnine): isti ekran kao VrstaDjelatnostiForm, nad classVrstaIzvedbe (CloudReal
''' VrstaIzvedbe_PopulateGrid).
''' </summary>
Public Class VrstaIzvedbeForm
    Inherits VrstaDjelatnostiForm

    Public Sub New()
        Izvedbe = True
        Name = "VrstaIzvedbeForm"
        Text = "Vrste izvedbe"
    End Sub
End Class
