Imports System.ServiceModel

''' <summary>
''' The discounts of the pricing policies: classPopust finds the policies of the cache that apply
''' to one document line and gives up to four discounts in the stored form ("5.00+3.00+0.00+0.00",
''' names "Akcija+Ne+Ne+Ne", as FakturePopustiForm writes them) and their total; the stored form
''' shown on screen; the articles and prices of a promotion decision; the wizard's save.
''' </summary>
Partial Public Class classPolitike

    ''' <summary>Four discount slots, as the line's discount dialog keeps them.</summary>
    Private Const BrojPopusta As Integer = 4

#Region "Stored form and display"
    ''' <summary>
    ''' The total of successive discounts: each is taken off what the one before left, so 10 and
    ''' 5 give 14.5.
    ''' </summary>
    Friend Shared Function RacunajUkupniPopust(ByVal Popust1 As Object, ByVal Popust2 As Object, ByVal Popust3 As Object, ByVal Popust4 As Object) As Decimal
        Dim ostatak As Decimal = 1D
        For Each p As Object In New Object() {Popust1, Popust2, Popust3, Popust4}
            ostatak *= (1D - NullToNula(p) / 100D)
        Next
        Return (1D - ostatak) * 100D
    End Function

    ''' <summary>The stored names ("Akcija+Ne+Ne+Ne") without the empty ("Ne") slots, "Akcija + Vjernost".</summary>
    Friend Shared Function BazaToDisplay_Naziv(ByVal Baza As Object) As String
        Dim dijelovi As New List(Of String)
        For Each s As String In NullToPrazno(Baza).Split("+"c)
            If s.Trim <> "" AndAlso s.Trim <> "Ne" Then dijelovi.Add(s.Trim)
        Next
        Return String.Join(" + ", dijelovi)
    End Function

    ''' <summary>The stored percentages ("5.00+0.00+3.00+0.00") without the zero slots, "5.00 + 3.00".</summary>
    Friend Shared Function BazaToDisplay_Broj(ByVal Baza As Object) As String
        Dim dijelovi As New List(Of String)
        For Each s As String In NullToPrazno(Baza).Split("+"c)
            If IsNumeric(s) AndAlso CDec(s) <> 0 Then dijelovi.Add(s.Trim)
        Next
        Return String.Join(" + ", dijelovi)
    End Function

    ''' <summary>The name of a policy kind (POL_TIP) in the policy wizard.</summary>
    Friend Shared Function GetTipNaziv(ByVal Tip As Integer) As String
        Select Case Tip
            Case 0
                Return "Popust"
            Case 1
                Return "Akcija"
            Case Else
                Return "Rabat"
        End Select
    End Function
#End Region

#Region "Promotion decision"
    ''' <summary>
    ''' The articles a policy covers (its code, or every article of its producer, brand, group
    ''' and rank where those are not "%") with the regular retail price (RCIJENA) of the policy's
    ''' warehouse and the promotion price (ACIJENA) after its retail discount, in the table
    ''' "DTAkcija" the decision and label reports bind.
    ''' </summary>
    Friend Shared Function DajArtikleZaOdlukuLINQ_PolID(ByVal PolID As Integer) As DataTable
        Dim dt As DataTable = TablicaAkcije()
        Dim pol As DataRow = cachePolitike.Rows.Find(PolID)
        If pol IsNot Nothing Then DodajArtikle(dt, pol, NullToPrazno(pol("POL_SKLADISTE")))
        Return dt
    End Function

    ''' <summary>
    ''' The same for every policy of that name in the warehouse (or for every warehouse); DatumOd
    ''' and DatumDo come back as the period of the first of them.
    ''' </summary>
    Friend Shared Function DajArtikleZaOdlukuLINQ_Naziv(ByVal Naziv As String, ByRef DatumOd As Date, ByRef DatumDo As Date, ByVal Sklad As Object) As DataTable
        Dim dt As DataTable = TablicaAkcije()
        Dim skladiste As String = NullToPrazno(Sklad)
        Dim prva As Boolean = True
        For Each pol As DataRow In cachePolitike.Rows
            If pol.RowState = DataRowState.Deleted Then Continue For
            If NullToPrazno(pol("POL_NAZIV")) <> Naziv Then Continue For
            Dim polSklad As String = NullToPrazno(pol("POL_SKLADISTE"))
            If polSklad <> "%" AndAlso skladiste <> "" AndAlso polSklad <> skladiste Then Continue For
            If prva Then
                DatumOd = CDate(pol("POL_VRIJEDIOD"))
                DatumDo = CDate(pol("POL_VRIJEDIDO"))
                prva = False
            End If
            DodajArtikle(dt, pol, If(polSklad = "%", skladiste, polSklad))
        Next
        Return dt
    End Function

    Private Shared Function TablicaAkcije() As DataTable
        Dim dt As New DataTable("DTAkcija")
        dt.Columns.Add("ACIJENA", GetType(Decimal))
        dt.Columns.Add("RCIJENA", GetType(Decimal))
        dt.Columns.Add("SIFRA", GetType(String))
        dt.Columns.Add("BARKOD", GetType(String))
        dt.Columns.Add("NAZIV", GetType(String))
        dt.Columns.Add("RBR", GetType(Integer))
        Return dt
    End Function

    ''' <summary>A policy field matches when it is "%" or equals the value.</summary>
    Private Shared Function Odgovara(ByVal Polje As Object, ByVal Vrijednost As Object) As Boolean
        Dim p As String = NullToPrazno(Polje)
        Return p = "%" OrElse p = NullToPrazno(Vrijednost)
    End Function

    Private Shared Sub DodajArtikle(ByVal dt As DataTable, ByVal pol As DataRow, ByVal Skladiste As String)
        Dim popust As Decimal = NullToNula(pol("POL_MP"))
        Dim dv As New DataView(classArtikal.cacheArtikli)
        dv.Sort = "ART_SIFRA"
        For Each a As DataRowView In dv
            If Not Odgovara(pol("POL_SIFRA"), a("ART_SIFRA")) OrElse Not Odgovara(pol("POL_PROIZVODJAC"), a("ART_PROIZVID")) OrElse
               Not Odgovara(pol("POL_MARKA"), a("ART_MARKA")) OrElse Not Odgovara(pol("POL_GRUPA"), a("ART_GRUPA")) OrElse
               Not Odgovara(pol("POL_RANG"), a("ART_RANG")) Then Continue For
            Dim sifra As String = NullToPrazno(a("ART_SIFRA"))
            If dt.Select("SIFRA = '" & sifra.Replace("'", "''") & "'").Length > 0 Then Continue For
            Dim cijena As Decimal = 0D
            If IsNumeric(Skladiste) Then
                Dim skc As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(New Object() {CInt(Skladiste), sifra})
                If skc IsNot Nothing Then cijena = NullToNula(skc("SKC_CIJENASA"))
            End If
            dt.Rows.Add(FMDec(cijena * (1D - popust / 100D), 2), FMDec(cijena, 2), sifra, BarkodArtikla(sifra), a("ART_NAZIV"), dt.Rows.Count + 1)
        Next
        dv.Dispose()
    End Sub

    ''' <summary>The article's first bar code: the articles' cache has none, they are kept in cacheArtikalBarkodovi (ART_SIFRA, ART_BARKOD).</summary>
    Private Shared Function BarkodArtikla(ByVal Sifra As String) As String
        If Not classArtikal.cacheArtikalBarkodovi.Columns.Contains("ART_SIFRA") Then Return String.Empty
        Dim b As DataRow = classArtikal.cacheArtikalBarkodovi.Select("ART_SIFRA = '" & Sifra.Replace("'", "''") & "'", "ART_BARKOD").FirstOrDefault()
        Return If(b Is Nothing, String.Empty, NullToPrazno(b("ART_BARKOD")))
    End Function
#End Region

#Region "Wizard"
    ''' <summary>The producers of the articles with their till code (P_SIFRA, P_NAZIV, P_PLUKASE).</summary>
    Friend Function PopulateGridProizvodjaciPLU_LINQ() As DataTable
        Return SaZastavicom(SaPLU(classArtikal.PopulateProizvodjaceLINQ()))
    End Function

    ''' <summary>The importers of the articles with their till code (P_SIFRA, P_NAZIV, P_PLUKASE).</summary>
    Friend Function PopulateGridUvoznikPLU_LINQ() As DataTable
        Return SaZastavicom(SaPLU(classArtikal.PopulateUvoznikeLINQ()))
    End Function

    Private Shared Function SaPLU(ByVal dt As DataTable) As DataTable
        dt.Columns.Add("P_PLUKASE", GetType(String))
        For Each r As DataRow In dt.Rows
            Dim p As DataRow = classPartneri.cachePartneri.Rows.Find(r("P_SIFRA"))
            If p IsNot Nothing Then r("P_PLUKASE") = p("P_PLUKASE")
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Saves the wizard's new policies (POL_ID 0) on the service, then takes the changes into the
    ''' cache; the service's message is shown.
    ''' </summary>
    Friend Sub Snimi(ByVal DT As DataTable)
        Dim ds As New DataSet
        ds.Tables.Add(DT.Copy)
        Dim client As New CloudSifrarnici.CloudSifrarniciClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Try
            Dim poruka As String = client.Snimi_Politike_New_DT(gFirmaGUID, True, ds)
            client.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classPolitike-Snimi", ex.ToString)
            Exit Sub
        End Try
        QueuePolitike_Stream(2)
    End Sub
#End Region

    ''' <summary>
    ''' The discounts of the policies that apply to one line: active on the date, of the side
    ''' (KupacDobavljac: 0 sales, 1 purchases) and matching the partner, partner type, article,
    ''' producer, brand, group, rank and warehouse ("%" matches any). Where one of them is marked
    ''' POL_SUPERPOLJE it applies alone (with any other so marked). The kind of warehouse picks
    ''' the percentage: 1 wholesale (POL_VP), 2 retail (POL_MP), else production (POL_PRO). The
    ''' first four by priority (highest first) fill the slots.
    ''' </summary>
    Public Class classPopust
        Implements IDisposable

        Private _popusti As New List(Of Decimal)
        Private _nazivi As New List(Of String)

        Public Sub New(ByVal Partner As String, ByVal Sifra As String, ByVal Datum As Date, ByVal TipPartnera As String, ByVal Proizvodjac As String,
                       ByVal Marka As String, ByVal Grupa As String, ByVal Rang As String, ByVal KupacDobavljac As Integer, ByVal VrstaSkladista As Integer,
                       ByVal Skladiste As Integer, ByVal NC As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal)
            Racunaj(Partner, Sifra, Datum, TipPartnera, Proizvodjac, Marka, Grupa, Rang, KupacDobavljac, VrstaSkladista, Skladiste)
        End Sub

        ''' <summary>A line of a transfer: no partner, the sales side.</summary>
        Public Sub New(ByVal Sifra As String, ByVal Datum As Date, ByVal Proizvodjac As String, ByVal Marka As String, ByVal Grupa As String,
                       ByVal Rang As String, ByVal VrstaSkladista As Integer, ByVal Skladiste As Integer)
            Racunaj(String.Empty, Sifra, Datum, String.Empty, Proizvodjac, Marka, Grupa, Rang, 0, VrstaSkladista, Skladiste)
        End Sub

        Private Sub Racunaj(ByVal Partner As String, ByVal Sifra As String, ByVal Datum As Date, ByVal TipPartnera As String, ByVal Proizvodjac As String,
                            ByVal Marka As String, ByVal Grupa As String, ByVal Rang As String, ByVal KupacDobavljac As Integer, ByVal VrstaSkladista As Integer,
                            ByVal Skladiste As Integer)
            Dim kolona As String
            Select Case VrstaSkladista
                Case 1 : kolona = "POL_VP"
                Case 2 : kolona = "POL_MP"
                Case Else : kolona = "POL_PRO"
            End Select
            Dim dan As Date = Datum.Date
            Dim imaStranu As Boolean = cachePolitike.Columns.Contains("POL_KUPACDOBAVLJAC")
            Dim pogodne As New List(Of DataRow)
            For Each pol As DataRow In cachePolitike.Rows
                If pol.RowState = DataRowState.Deleted Then Continue For
                If cachePolitike.Columns.Contains("POL_AKTIVNO") AndAlso Not IsDBNull(pol("POL_AKTIVNO")) AndAlso Not CBool(pol("POL_AKTIVNO")) Then Continue For
                If IsDBNull(pol("POL_VRIJEDIOD")) OrElse IsDBNull(pol("POL_VRIJEDIDO")) Then Continue For
                If dan < CDate(pol("POL_VRIJEDIOD")).Date OrElse dan > CDate(pol("POL_VRIJEDIDO")).Date Then Continue For
                If imaStranu AndAlso CInt(NullToNula(pol("POL_KUPACDOBAVLJAC"))) <> KupacDobavljac Then Continue For
                If Not Odgovara(pol("POL_PARTNER"), Partner) OrElse Not Odgovara(pol("POL_TIPPARTNERA"), TipPartnera) OrElse
                   Not Odgovara(pol("POL_SIFRA"), Sifra) OrElse Not Odgovara(pol("POL_PROIZVODJAC"), Proizvodjac) OrElse
                   Not Odgovara(pol("POL_MARKA"), Marka) OrElse Not Odgovara(pol("POL_GRUPA"), Grupa) OrElse
                   Not Odgovara(pol("POL_RANG"), Rang) OrElse Not Odgovara(pol("POL_SKLADISTE"), Skladiste) Then Continue For
                If NullToNula(pol(kolona)) = 0 Then Continue For
                pogodne.Add(pol)
            Next
            If pogodne.Any(Function(p) NullToNula(p("POL_SUPERPOLJE")) <> 0) Then
                pogodne = pogodne.Where(Function(p) NullToNula(p("POL_SUPERPOLJE")) <> 0).ToList
            End If
            For Each pol As DataRow In pogodne.OrderByDescending(Function(p) NullToNula(p("POL_PRIORITET"))).Take(BrojPopusta)
                _popusti.Add(FMDec(pol(kolona), 2))
                _nazivi.Add(If(NullToPrazno(pol("POL_NAZIV")).Trim = "", "Osnovni", NullToPrazno(pol("POL_NAZIV")).Replace("+", " ")))
            Next
        End Sub

        Private Function Slot(ByVal i As Integer) As Decimal
            If i < _popusti.Count Then Return _popusti(i)
            Return 0D
        End Function

        ''' <summary>The total of the discounts taken one after the other.</summary>
        Public ReadOnly Property PopustUkupno As Decimal
            Get
                Return FMDec(RacunajUkupniPopust(Slot(0), Slot(1), Slot(2), Slot(3)), 2)
            End Get
        End Property

        ''' <summary>The four percentages in the stored form, "5.00+3.00+0.00+0.00".</summary>
        Public ReadOnly Property PopustBaza As String
            Get
                Dim dijelovi As New List(Of String)
                For i As Integer = 0 To BrojPopusta - 1
                    dijelovi.Add(FormatNumber(Slot(i), 2))
                Next
                Return String.Join("+", dijelovi)
            End Get
        End Property

        ''' <summary>The four names in the stored form, "Ne" for an empty slot.</summary>
        Public ReadOnly Property NazivBaza As String
            Get
                Dim dijelovi As New List(Of String)
                For i As Integer = 0 To BrojPopusta - 1
                    dijelovi.Add(If(i < _nazivi.Count, _nazivi(i), "Ne"))
                Next
                Return String.Join("+", dijelovi)
            End Get
        End Property

        Public ReadOnly Property PopustDisplay As String
            Get
                Return BazaToDisplay_Broj(PopustBaza)
            End Get
        End Property

        Public ReadOnly Property NazivDisplay As String
            Get
                Return BazaToDisplay_Naziv(NazivBaza)
            End Get
        End Property

#Region "IDisposable Support"
        Private disposedValue As Boolean

        Protected Overridable Sub Dispose(disposing As Boolean)
            If Not Me.disposedValue Then
                If disposing Then
                    _popusti.Clear()
                    _nazivi.Clear()
                End If
            End If
            Me.disposedValue = True
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Dispose(True)
            GC.SuppressFinalize(Me)
        End Sub
#End Region

    End Class

End Class
