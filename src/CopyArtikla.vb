''' <summary>
''' The fields of the last saved article that ArtikliForm keeps (CopyHash, key 0) so that the next
''' new article can take them over ("Preuzmi zadnji"). Weights, volume, excise and shrinkage are
''' kept as the formatted text of their edit boxes.
''' </summary>
Public Class CopyArtikla
    Public Property Naziv As String
    Public Property Opis As String
    Public Property HTMLOpis As String
    Public Property Kataloski As String
    Public Property JM As String
    Public Property Tarifa As String
    Public Property Grupa As String
    Public Property Proizvodjac As String
    Public Property Uvoznik As String
    Public Property Garancija As String
    Public Property ZemljaPorijekla As Integer
    Public Property MasaNeto As String
    Public Property MasaBruto As String
    Public Property Zapremina As String
    Public Property Trosarina As String
    Public Property Kalo As String
    Public Property Pakovanje As Decimal
    Public Property Tip As Int16
    Public Property KontoPrihoda As String
    Public Property DaniTrajanja As Integer
    ''' <summary>The warehouse accounts switched on for the article, "K1|K2".</summary>
    Public Property nizkonta As String
    Public Property ambalazaCijena As Decimal
    Public Property ambalazaKapacitet As Decimal
    Public Property Instrukcije As String
    Public Property Zamjenski As String
    Public Property Marka As String
    Public Property Rang As String
    Public Property Brend As String
    Public Property OrigBroj As String
    Public Property CarinskaTarifa As String
End Class
