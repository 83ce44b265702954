''' <summary>
''' The data of the firm being worked in, as GetFirma gives it: the fields of the service's firm
''' record under the names of the CloudSifrarnici data contract classMojaFirma (OsvjeziMojaFirma
''' copies the columns into the properties of the same name), and the firm's country and
''' municipality read from the city caches.
''' </summary>
Partial Public Class classMojaFirma

    Public Property Adresa As String
    Public Property BankaPlate As String
    Public Property BrojSatiDnevno As Decimal
    Public Property DatumNaDokumentima As Boolean
    Public Property Direktor As String
    Public Property DomVal As String
    Public Property EMIKonta As String
    Public Property Email As String
    Public Property FakturaFormula As String
    Public Property FakturaText As String
    Public Property Fax As String
    Public Property FirmaIme As String
    Public Property GKolicina As Short
    Public Property GNabCijena As Short
    Public Property GZCijene As Short
    Public Property GenerickiPartnerMaloprodaje As String
    Public Property GradID As Integer
    Public Property GradIme As String
    Public Property ImageExtenzija As String
    Public Property InicijalniDPO As Short
    Public Property InicijalniDPOPred As Short
    Public Property JIB As String
    Public Property KontoDobavljacBHPravno As String
    Public Property KontoDobavljacSTPravno As String
    Public Property KontoDobavljacaPrelazni As String
    Public Property KontoIzlazniPDV As String
    Public Property KontoKupacBHFizicko As String
    Public Property KontoKupacBHPravno As String
    Public Property KontoKupacSTFizicko As String
    Public Property KontoKupacSTPravno As String
    Public Property KontoKupcaPrelazni As String
    Public Property LyonessID As String
    Public Property LyonessSecret As String
    Public Property LyonessToken As String
    Public Property MetodaNC As Integer
    Public Property NacinObracunaPlate As Integer
    Public Property NalogSeMoraPrintati As Boolean
    Public Property Neto_O As String
    Public Property OD_NETO_O As String
    Public Property OD_PORV_O As String
    Public Property PIB As String
    Public Property PORV_O As String
    Public Property PPID_Kotlovnica As String
    Public Property PracenjeFEFO As Short
    Public Property PredracunText As String
    Public Property RTF As String
    Public Property RacunPlate As String
    Public Property SUD As String
    Public Property Statistika As String
    Public Property Tel As String
    Public Property USistemuPDV As Boolean
    Public Property UslugaGrijanje As String
    Public Property UslugaGrijanjeVC As Short
    Public Property UslugaHladjenje As String
    Public Property UslugaHladjenjeVC As Short
    Public Property UslugaLozUlje As String
    Public Property UslugaPP As String
    Public Property UslugaPlin As String
    Public Property UslugaPlinVC As Short
    Public Property UslugaRT As String
    Public Property UslugaStruja As String
    Public Property UslugaStrujaVC As Short
    Public Property UslugaToplaVoda As String
    Public Property UslugaToplaVodaVC As Short
    Public Property UslugaVoda As String
    Public Property UslugaVodaVC As Short
    Public Property VisinaFooter As Integer
    Public Property VisinaHeader As Integer
    Public Property VrstaFirme As Short
    Public Property WWWW As String
    Public Property ZIP As String
    Public Property ZatvaranjeHronoloski As Boolean

    ''' <summary>
    ''' The country of the firm's city (city, canton, country); 1, the home country, when the city
    ''' or its canton is not in the caches.
    ''' </summary>
    Public ReadOnly Property DrzavaID As Integer
        Get
            If classDrzaveKantoniOpcine.cacheGradovi Is Nothing OrElse classDrzaveKantoniOpcine.cacheKantoni Is Nothing Then Return 1
            Dim rowGrad As DataRow = classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(GradID)
            If rowGrad Is Nothing Then Return 1
            Dim rowKanton As DataRow = classDrzaveKantoniOpcine.cacheKantoni.Rows.Find(rowGrad("KANTON_ID"))
            If rowKanton Is Nothing Then Return 1
            Return CInt(rowKanton("DRZAVA_ID"))
        End Get
    End Property

    Public ReadOnly Property DrzavaIme As String
        Get
            Return classDrzaveKantoniOpcine.GetDrzavaNaziv(DrzavaID)
        End Get
    End Property

    ''' <summary>The municipality code of the firm's city (G_SIFOPCINA), empty when the city is not cached.</summary>
    Public ReadOnly Property SifOpcine As String
        Get
            If classDrzaveKantoniOpcine.cacheGradovi Is Nothing Then Return ""
            Dim rowGrad As DataRow = classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(GradID)
            If rowGrad Is Nothing Then Return ""
            Return NullToPrazno(rowGrad("G_SIFOPCINA"))
        End Get
    End Property

End Class
