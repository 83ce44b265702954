''' <summary>
''' Further fields of the partner row read from the cache (the same P_ columns PartneriForm
''' writes when it saves a partner); empty or 0 when the partner was not found.
''' </summary>
Partial Public Class classPartneri

    Public ReadOnly Property Aktivno() As Boolean
        Get
            Return BitUBoolean(Polje("P_AKTIVNO"))
        End Get
    End Property
    Public ReadOnly Property Web_Password() As String
        Get
            Return Tekst("P_WEB_PASSWORD")
        End Get
    End Property
    Public ReadOnly Property Web_Partner() As Object
        Get
            Return Polje("P_WEB_PARTNER")
        End Get
    End Property
    Public ReadOnly Property BarKodPartnera() As String
        Get
            Return Tekst("P_BARKOD")
        End Get
    End Property
    Public ReadOnly Property RacunPosiljaoca() As String
        Get
            Return Tekst("P_RACUNISPLATE")
        End Get
    End Property
    Public ReadOnly Property DrugVal() As String
        Get
            Return Tekst("P_DRUGVAL")
        End Get
    End Property
    Public ReadOnly Property Tekuci() As String
        Get
            Return Tekst("P_TEKUCI")
        End Get
    End Property
    Public ReadOnly Property MR_KOEF() As Decimal
        Get
            Return Broj("P_MR_KOEF")
        End Get
    End Property
    Public ReadOnly Property MR_AZUR() As Object
        Get
            Return NullToDatumPrazan(Polje("P_MR_AZUR"))
        End Get
    End Property
    Public ReadOnly Property DodatniKoef() As Decimal
        Get
            Return Broj("P_DODATNIKOEF")
        End Get
    End Property
    Public ReadOnly Property USistemuPDV() As Boolean
        Get
            Return BitUBoolean(Polje("P_USISTEMUPDV"))
        End Get
    End Property
    Public ReadOnly Property IsVlasnik() As Boolean
        Get
            Return BitUBoolean(Polje("P_ISVLASNIK"))
        End Get
    End Property
    Public ReadOnly Property BeneficiraniStepen() As Decimal
        Get
            Return Broj("P_BENEFICIRANISTEPEN")
        End Get
    End Property
    Public ReadOnly Property BrojIsporuka() As Decimal
        Get
            Return Broj("P_BROJISPORUKA")
        End Get
    End Property
    Public ReadOnly Property Rang() As String
        Get
            Return Tekst("P_RANG")
        End Get
    End Property
    Public ReadOnly Property POVRSINA() As Decimal
        Get
            Return Broj("P_POVRSINA")
        End Get
    End Property
    Public ReadOnly Property LATITUDE() As Decimal
        Get
            Return Broj("P_LATITUDE")
        End Get
    End Property
    Public ReadOnly Property LONGITUDE() As Decimal
        Get
            Return Broj("P_LONGITUDE")
        End Get
    End Property
    Public ReadOnly Property SATIRADA() As Decimal
        Get
            Return Broj("P_SATIRADA")
        End Get
    End Property
    Public ReadOnly Property MJESTORODJENJA() As String
        Get
            Return Tekst("P_MJESTORODJENJA")
        End Get
    End Property
    Public ReadOnly Property DOZVOLABORAVKA() As String
        Get
            Return Tekst("P_DOZVOLABORAVKA")
        End Get
    End Property
    Public ReadOnly Property BROJDATUMUGOVORA() As String
        Get
            Return Tekst("P_BROJDATUMUGOVORA")
        End Get
    End Property
    Public ReadOnly Property BROJDATUMUGOVORAP() As String
        Get
            Return Tekst("P_BROJDATUMUGOVORAP")
        End Get
    End Property
    Public ReadOnly Property RADVRSTA() As String
        Get
            Return Tekst("P_RADVRSTA")
        End Get
    End Property
    Public ReadOnly Property PROBNIVRIJEME() As String
        Get
            Return Tekst("P_PROBNIVRIJEME")
        End Get
    End Property
    Public ReadOnly Property RADINOSTRANSTVO() As String
        Get
            Return Tekst("P_RADINOSTRANSTVO")
        End Get
    End Property
    Public ReadOnly Property NAZNAKA1() As String
        Get
            Return Tekst("P_NAZNAKA1")
        End Get
    End Property
    Public ReadOnly Property NAZNAKA2() As String
        Get
            Return Tekst("P_NAZNAKA2")
        End Get
    End Property
    Public ReadOnly Property RADNOVRIJEME() As String
        Get
            Return Tekst("P_RADNOVRIJEME")
        End Get
    End Property
    Public ReadOnly Property MIROVANJESTAZA() As String
        Get
            Return Tekst("P_MIROVANJESTAZA")
        End Get
    End Property
    Public ReadOnly Property RANIJISTAZ() As String
        Get
            Return Tekst("P_RANIJISTAZ")
        End Get
    End Property
    Public ReadOnly Property PIORANIJISTAZ() As String
        Get
            Return Tekst("P_PIORANIJISTAZ")
        End Get
    End Property
    Public ReadOnly Property RAZLOGPRESTANKA() As String
        Get
            Return Tekst("P_RAZLOGPRESTANKA")
        End Get
    End Property
    Public ReadOnly Property DRUGIPODACI() As String
        Get
            Return Tekst("P_DRUGIPODACI")
        End Get
    End Property
    ''' <summary>The partner's code, as the tender lists take it.</summary>
    Public ReadOnly Property PARTNER() As String
        Get
            Return Tekst("P_SIFRA")
        End Get
    End Property
    Public ReadOnly Property PARTNER_JIB() As String
        Get
            Return Tekst("P_JIB")
        End Get
    End Property

End Class
