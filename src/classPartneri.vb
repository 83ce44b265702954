' Keeps one shared DataTable of partners that every instance and shared function reads.
' QueuePartneri fills it from the local cache file, the CloudRefreshByte service or both, and
' Constructor_Partneri keys it on P_SIFRA. The key must exist before any lookup, because
' Rows.Find, Rows.Contains and the keyed Merge all depend on it. An instance finds one row in that
' table and exposes its columns through Polje, Tekst and Broj. The shared functions return
' filtered, sorted copies for grids and look-ups. SnimiAsync and PromjenaSifre send changes to the
' service, then patch the shared table and rewrite the cache file.
Imports System.ServiceModel
Imports System.Threading

''' <summary>
''' Partners (customers, suppliers, employees): the shared cache cachePartneri ("tblPartneri",
''' key P_SIFRA) refreshed through CloudRefreshByte, the look-up and grid tables built from it,
''' and one partner read from the cache (New classPartneri(sifra)). P_TIP is "254" for a legal
''' entity, "255" for a natural person and "256" for an employee.
''' </summary>
Public Class classPartneri
    Implements IDisposable

    ''' <summary>
    ''' cachePartneri_Constructed is True once the key has been set, or once offline mode has
    ''' finished loading. cachePartneri_Datum is the server time from the last refresh and is the
    ''' from-date for an incremental refresh (Tip 2). cachePartneri_Tip is overwritten while
    ''' QueuePartneri runs. cachePartneri_Nacin is 1 after a load from the file alone, 2 once a
    ''' service refresh has started, and 0 after a failed file read.
    ''' </summary>
    Public Shared cachePartneri As New DataTable, cachePartneri_Constructed As Boolean = False, cachePartneri_Datum As Date, cachePartneri_Tip As Integer = 0, cachePartneri_Nacin As Int16 = 0

    ''' <summary>
    ''' Stays Nothing when the code is unknown or an inactive partner was rejected, so every
    ''' property backed by Polje reads as not set.
    ''' </summary>
    Private myRow As DataRow
    ''' <summary>
    ''' Filled only together with myRow. The constructors and GetPartner never change it after that.
    ''' </summary>
    Private myNaziv As String = ""
    ''' <summary>
    ''' Set before the active check, so it can hold text even when myRow stays Nothing.
    ''' </summary>
    Private myUpozorenje As String = ""

    ''' <summary>
    ''' The signature must match PartneriForm.SnimiEnd, because the constructor binds the delegate
    ''' to that method.
    ''' </summary>
    Private Delegate Sub CallClientSync(ByVal sifra As String, ByVal newPLU As Integer, ByVal Message As String)
    Private _callClient As CallClientSync
    ''' <summary>
    ''' The form's Invoke runs the delegate on the form's UI thread, since the completion handler
    ''' may run on another thread.
    ''' </summary>
    Private _clientApp As Windows.Forms.Form
    ''' <summary>
    ''' WithEvents lets the Handles clause wire the completion handler to whichever client is
    ''' currently assigned. Each SnimiAsync assigns a new client.
    ''' </summary>
    Private WithEvents wSVCSnimi As CloudSifrarnici3.CloudSifrarnici3Client

    ''' <summary>
    ''' Creates an instance with no partner row, so every row-backed property reads as not set.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Reads the partner from the cache; an unknown code leaves Naziv empty.
    ''' </summary>
    Public Sub New(ByVal Sifra As String)
        GetPartner(Sifra, False)
    End Sub
    ''' <summary>
    ''' With SamoAktivni an inactive partner counts as not found: Naziv stays empty and Upozorenje
    ''' carries the partner's warning text.
    ''' </summary>
    Public Sub New(ByVal Sifra As String, ByVal SamoAktivni As Boolean)
        GetPartner(Sifra, SamoAktivni)
    End Sub
    ''' <summary>
    ''' For SnimiAsync: ClientApp must be a PartneriForm, whose SnimiEnd gets the result.
    ''' </summary>
    Public Sub New(ByVal ClientApp As DevExpress.XtraEditors.XtraForm, ByVal Tip As Integer)
        ' CType throws InvalidCastException for any form that is not a PartneriForm.
        _clientApp = CType(ClientApp, PartneriForm)
        _callClient = CType(AddressOf CType(ClientApp, PartneriForm).SnimiEnd, CallClientSync)
    End Sub

    ''' <summary>
    ''' Rows.Find needs the primary key set by Constructor_Partneri, so this must run after
    ''' QueuePartneri has built the cache.
    ''' </summary>
    Private Sub GetPartner(ByVal Sifra As String, ByVal SamoAktivni As Boolean)
        If cachePartneri Is Nothing OrElse String.IsNullOrEmpty(Sifra) Then Exit Sub
        Dim drow As DataRow = cachePartneri.Rows.Find(Sifra)
        If drow Is Nothing Then Exit Sub
        myUpozorenje = NullToPrazno(drow("P_UPOZORENJE"))
        ' An inactive partner is rejected only when SamoAktivni is True. Its warning has already
        ' been copied at this point.
        If SamoAktivni AndAlso Not BitUBoolean(drow("P_AKTIVNO")) Then Exit Sub
        myRow = drow
        myNaziv = NullToPrazno(drow("P_NAZIV"))
    End Sub

    ''' <summary>
    ''' Returns Nothing in three cases: no row, a cache without the column, or a DBNull value. This
    ''' way a property never throws for a missing partner or a column the server stopped sending.
    ''' </summary>
    Private Function Polje(ByVal Kolona As String) As Object
        If myRow Is Nothing OrElse Not myRow.Table.Columns.Contains(Kolona) Then Return Nothing
        If IsDBNull(myRow(Kolona)) Then Return Nothing
        Return myRow(Kolona)
    End Function
    Private Function Tekst(ByVal Kolona As String) As String
        Return NullToPrazno(Polje(Kolona))
    End Function
    Private Function Broj(ByVal Kolona As String) As Decimal
        Return NullToNula(Polje(Kolona))
    End Function

    Public ReadOnly Property Sifra() As String
        Get
            Return Tekst("P_SIFRA")
        End Get
    End Property
    Public ReadOnly Property Naziv() As String
        Get
            Return myNaziv
        End Get
    End Property
    Public ReadOnly Property Upozorenje() As String
        Get
            Return myUpozorenje
        End Get
    End Property
    Public ReadOnly Property TIP() As String
        Get
            Return Tekst("P_TIP")
        End Get
    End Property
    Public ReadOnly Property TipPartnera() As String
        Get
            Return Tekst("P_TIPPARTNERA")
        End Get
    End Property
    Public ReadOnly Property JIB() As String
        Get
            Return Tekst("P_JIB")
        End Get
    End Property
    Public ReadOnly Property PIB_LK() As String
        Get
            Return Tekst("P_PIB_LK")
        End Get
    End Property
    Public ReadOnly Property Ulica() As String
        Get
            Return Tekst("P_ULICA")
        End Get
    End Property
    Public ReadOnly Property Zip() As String
        Get
            Return Tekst("P_ZIP")
        End Get
    End Property
    Public ReadOnly Property GradID() As Integer
        Get
            ' CInt rounds the decimal from Broj, so an unset city gives 0.
            Return CInt(Broj("P_GRADID"))
        End Get
    End Property
    ''' <summary>The city name from the city cache (G_GRADIME).</summary>
    Public ReadOnly Property GradIme() As String
        Get
            If classDrzaveKantoniOpcine.cacheGradovi Is Nothing OrElse Polje("P_GRADID") Is Nothing Then Return ""
            ' Find needs cacheGradovi to be keyed on its city id. A city id absent from that cache
            ' gives an empty name.
            Dim rowGrad As DataRow = classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(Polje("P_GRADID"))
            If rowGrad Is Nothing Then Return ""
            Return NullToPrazno(rowGrad("G_GRADIME"))
        End Get
    End Property
    ''' <summary>
    ''' The country of the partner's city (city, canton, country), 1 when the city or canton is
    ''' not in the caches, as PartneriForm stores it.
    ''' </summary>
    Public ReadOnly Property DrzavaPartnera() As Integer
        Get
            If myRow Is Nothing Then Return 1
            ' A DrzavaPartnera column in the partner row itself takes precedence over the city and
            ' canton lookup.
            If myRow.Table.Columns.Contains("DrzavaPartnera") AndAlso Not IsDBNull(myRow("DrzavaPartnera")) Then Return CInt(myRow("DrzavaPartnera"))
            If classDrzaveKantoniOpcine.cacheGradovi Is Nothing OrElse Polje("P_GRADID") Is Nothing Then Return 1
            ' Example: P_GRADID 12 finds a city row, its KANTON_ID finds a canton row, and that
            ' row's DRZAVA_ID is returned. A miss at either step returns 1.
            Dim rowGrad As DataRow = classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(Polje("P_GRADID"))
            If rowGrad Is Nothing Then Return 1
            Dim rowKanton As DataRow = classDrzaveKantoniOpcine.cacheKantoni.Rows.Find(rowGrad("KANTON_ID"))
            If rowKanton Is Nothing Then Return 1
            Return CInt(rowKanton("DRZAVA_ID"))
        End Get
    End Property
    Public ReadOnly Property Tel() As String
        Get
            Return Tekst("P_TEL")
        End Get
    End Property
    Public ReadOnly Property Fax() As String
        Get
            Return Tekst("P_FAX")
        End Get
    End Property
    Public ReadOnly Property Mob() As String
        Get
            Return Tekst("P_MOB")
        End Get
    End Property
    Public ReadOnly Property Email() As String
        Get
            Return Tekst("P_EMAIL")
        End Get
    End Property
    Public ReadOnly Property Web() As String
        Get
            Return Tekst("P_WEB")
        End Get
    End Property
    Public ReadOnly Property BankaRacun() As String
        Get
            Return Tekst("P_BANKARACUN")
        End Get
    End Property
    Public ReadOnly Property BankaNaziv() As String
        Get
            Return Tekst("P_BANKANAZIV")
        End Get
    End Property
    Public ReadOnly Property Banka2Racun() As String
        Get
            Return Tekst("P_BANKA2RACUN")
        End Get
    End Property
    Public ReadOnly Property Banka2Naziv() As String
        Get
            Return Tekst("P_BANKA2NAZIV")
        End Get
    End Property
    Public ReadOnly Property Direktor() As String
        Get
            Return Tekst("P_DIREKTOR")
        End Get
    End Property
    Public ReadOnly Property KontaktOsoba() As String
        Get
            Return Tekst("P_KONTAKTOSOBA")
        End Get
    End Property
    Public ReadOnly Property Napomena() As String
        Get
            Return Tekst("P_NAPOMENA")
        End Get
    End Property
    Public ReadOnly Property ObrJed() As String
        Get
            Return Tekst("P_OBRJED")
        End Get
    End Property
    Public ReadOnly Property CentralaKupca() As String
        Get
            Return Tekst("P_CENTRALAKUPCA")
        End Get
    End Property
    Public ReadOnly Property Sud_RODITELJ() As String
        Get
            Return Tekst("P_SUD_RODITELJ")
        End Get
    End Property
    Public ReadOnly Property PDVKnjigaKIF() As Short
        Get
            Return CShort(Broj("P_PDVKNJIGAKIF"))
        End Get
    End Property
    Public ReadOnly Property PDVKnjigaKUF() As Short
        Get
            Return CShort(Broj("P_PDVKNJIGAKUF"))
        End Get
    End Property
    Public ReadOnly Property DogovoreniDPO() As Short
        Get
            Return CShort(Broj("P_DOGOVORENIDPO"))
        End Get
    End Property
    Public ReadOnly Property DogovorenaKamata() As Decimal
        Get
            Return Broj("P_DOGOVORENAKAMATA")
        End Get
    End Property
    Public ReadOnly Property MaksimalniDug() As Decimal
        Get
            Return Broj("P_MAKSIMALNIDUG")
        End Get
    End Property
    Public ReadOnly Property MaxDugTip() As Short
        Get
            Return CShort(Broj("P_MAXDUGTIP"))
        End Get
    End Property
    Public ReadOnly Property IsZabranjeneFakture() As Boolean
        Get
            ' The value goes through Broj first, so a missing or NULL column becomes a number
            ' before BitUBoolean converts it.
            Return BitUBoolean(Broj("P_ISZABRANJENEFAKTURE"))
        End Get
    End Property
    ''' <summary>Name, street and "ZIP city" on separate lines, as a document prints the recipient.</summary>
    Public ReadOnly Property PuniOpisPrimaoca() As String
        Get
            If myRow Is Nothing Then Return ""
            ' The Trim removes the joining space when one side is empty. Zip "71000" with no city
            ' name gives "71000", and no ZIP gives just the city.
            Return Naziv & vbCrLf & Ulica & vbCrLf & (Zip & " " & GradIme).Trim
        End Get
    End Property
    ' Further fields of the row (the P_ columns PartneriForm writes when it saves a partner).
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

    ' Employee (P_TIP "256") data
    Public ReadOnly Property Odjel() As String
        Get
            Return Tekst("P_ODJEL")
        End Get
    End Property
    Public ReadOnly Property Zanimanje() As String
        Get
            Return Tekst("P_ZANIMANJE")
        End Get
    End Property
    Public ReadOnly Property StrucnaSprema() As String
        Get
            Return Tekst("P_STRUCNASPREMA")
        End Get
    End Property
    Public ReadOnly Property RadnoMjesto() As String
        Get
            Return Tekst("P_RADNOMJESTO")
        End Get
    End Property
    Public ReadOnly Property Spol() As String
        Get
            Return Tekst("P_SPOL")
        End Get
    End Property
    Public ReadOnly Property BrojDjece() As Integer
        Get
            Return CInt(Broj("P_BROJDJECE"))
        End Get
    End Property
    Public ReadOnly Property BracnoStanje() As String
        Get
            Return Tekst("P_BRACNOSTANJE")
        End Get
    End Property
    Public ReadOnly Property ZdrBroj() As String
        Get
            Return Tekst("P_ZDRBROJ")
        End Get
    End Property
    Public ReadOnly Property MjestoIsplate() As String
        Get
            Return Tekst("P_MJESTOISPLATE")
        End Get
    End Property
    Public ReadOnly Property KoefPlate() As Decimal
        Get
            Return Broj("P_KOEFPLATE")
        End Get
    End Property
    Public ReadOnly Property Licni_Koef_Odbitka() As Decimal
        Get
            Return Broj("P_LICNI_KOEF_ODBITKA")
        End Get
    End Property
    Public ReadOnly Property MR_GOD() As Decimal
        Get
            Return Broj("P_MR_GOD")
        End Get
    End Property
    Public ReadOnly Property BeneficiraniStaz() As Object
        Get
            Return Polje("P_BENEFICIRANISTAZ")
        End Get
    End Property
    Public ReadOnly Property BeneficiraniSifra() As String
        Get
            Return Tekst("P_BENEFICIRANISIFRA")
        End Get
    End Property
    ''' <summary>Dates are Nothing when not set.</summary>
    Public ReadOnly Property DatRod() As Object
        Get
            Return Polje("P_DATROD")
        End Get
    End Property
    Public ReadOnly Property Dosao() As Object
        Get
            Return Polje("P_DOSAO")
        End Get
    End Property
    Public ReadOnly Property Otisao() As Object
        Get
            Return Polje("P_OTISAO")
        End Get
    End Property

#Region "Look-ups and grids"
    ''' <summary>Active partners, every cache column.</summary>
    Friend Shared Function PopulateGridLINQ() As DataTable
        Dim dv As New DataView(cachePartneri)
        ' ToTable returns a new table, so callers can sort or edit the result without touching
        ' cachePartneri.
        dv.RowFilter = "P_AKTIVNO <> 0"
        dv.Sort = "P_NAZIV"
        Dim dt As DataTable = dv.ToTable("Partneri")
        dv.Dispose()
        Return dt
    End Function
    ''' <summary>Every partner, active or not.</summary>
    Friend Shared Function PopulateGridLINQSaNeaktivni() As DataTable
        Dim dv As New DataView(cachePartneri)
        dv.Sort = "P_NAZIV"
        Dim dt As DataTable = dv.ToTable("Partneri")
        dv.Dispose()
        Return dt
    End Function
    ''' <summary>The active partners in a DataSet (table 0), for the look-ups bound to P_SIFRA/P_NAZIV.</summary>
    Friend Shared Function PopulateGrid() As DataSet
        Dim ds As New DataSet
        ds.Tables.Add(PopulateGridLINQ())
        Return ds
    End Function
    ''' <summary>Active partners as Sifra/Naziv for the grid look-ups.</summary>
    Friend Shared Function PopulateLookupLINQ() As DataTable
        Dim prod_table As New DataTable("Partneri")
        ' The projection reads G_GRADIME from the partner rows, so this look-up relies on the
        ' cache carrying the city name column.
        Dim query = From p In cachePartneri.AsEnumerable Where BitUBoolean(p!P_AKTIVNO) Order By NullToPrazno(p!P_NAZIV) Select Sifra = p!P_SIFRA, Naziv = p!P_NAZIV, JIB = p!P_JIB, Ulica = p!P_ULICA, Grad = p!G_GRADIME
        If query IsNot Nothing Then prod_table = modPomocneFunkcije.query_to_DataTable(query)
        Return prod_table
    End Function
    ''' <summary>Active partners that are not employees (P_TIP "256"), Sifra/Naziv.</summary>
    Friend Shared Function PopulateLookupLINQ_KratkiBezZaposlenih() As DataTable
        Dim prod_table As New DataTable("Kupci")
        ' P_TIP is compared as text, so only the exact string "256" is left out.
        Dim query = From p In cachePartneri.AsEnumerable Where BitUBoolean(p!P_AKTIVNO) AndAlso NullToPrazno(p!P_TIP) <> "256" Order By NullToPrazno(p!P_NAZIV) Select Sifra = p!P_SIFRA, Naziv = p!P_NAZIV
        If query IsNot Nothing Then prod_table = modPomocneFunkcije.query_to_DataTable(query)
        Return prod_table
    End Function
    ''' <summary>Active partners as VM (code) and DM ("code - name") for the check combos.</summary>
    Friend Shared Function PopulateCheckComboBox2() As DataTable
        Dim itemDT As New DataTable("Partneri")
        itemDT.Columns.Add("VM")
        itemDT.Columns.Add("DM")
        Dim dv As New DataView(cachePartneri)
        dv.RowFilter = "P_AKTIVNO <> 0"
        dv.Sort = "P_NAZIV"
        ' Walks the view rather than the table, so the rows come out in the view's order: active
        ' partners sorted by name.
        For count As Integer = 0 To dv.Count - 1
            Dim drow As DataRow = itemDT.NewRow
            drow("VM") = dv.Item(count)("P_SIFRA")
            drow("DM") = dv.Item(count)("P_SIFRA") & " - " & NullToPrazno(dv.Item(count)("P_NAZIV"))
            itemDT.Rows.Add(drow)
        Next
        dv.Dispose()
        Return itemDT
    End Function
    ''' <summary>
    ''' Partners named as producer or importer of an article (ART_PROIZVID, ART_UVOZNIK), with
    ''' PUNINAZIV "code - name".
    ''' </summary>
    Friend Shared Function PopulateLookupProizvodjacUvoznik() As DataTable
        ' The HashSet holds each code once. A partner named as producer on ten articles and
        ' importer on five still appears once in the result.
        Dim sifre As New HashSet(Of String)
        If classArtikal.cacheArtikli IsNot Nothing Then
            For Each a As DataRow In classArtikal.cacheArtikli.Rows
                If NullToPrazno(a("ART_PROIZVID")) <> "" Then sifre.Add(NullToPrazno(a("ART_PROIZVID")))
                If NullToPrazno(a("ART_UVOZNIK")) <> "" Then sifre.Add(NullToPrazno(a("ART_UVOZNIK")))
            Next
        End If
        Dim prod_table As New DataTable("Proizvodjaci")
        ' The match is an exact, case-sensitive string comparison of P_SIFRA against the codes
        ' taken from the article cache.
        Dim query = From p In cachePartneri.AsEnumerable Where sifre.Contains(NullToPrazno(p!P_SIFRA)) Order By NullToPrazno(p!P_NAZIV) Select P_SIFRA = p!P_SIFRA, P_NAZIV = p!P_NAZIV, PUNINAZIV = p!P_SIFRA & " - " & NullToPrazno(p!P_NAZIV)
        If query IsNot Nothing Then prod_table = modPomocneFunkcije.query_to_DataTable(query)
        ' No producer or importer named: the lookup still has its columns (the screens add an empty first row).
        If prod_table.Columns.Count = 0 Then prod_table.Columns.Add("P_SIFRA") : prod_table.Columns.Add("P_NAZIV") : prod_table.Columns.Add("PUNINAZIV")
        Return prod_table
    End Function
    ''' <summary>Partners named as producer of an article (ART_PROIZVID), P_SIFRA/P_NAZIV.</summary>
    Friend Shared Function PartneriKaoProizvodjaci_LINQ() As DataTable
        Dim sifre As New HashSet(Of String)
        If classArtikal.cacheArtikli IsNot Nothing Then
            For Each a As DataRow In classArtikal.cacheArtikli.Rows
                If NullToPrazno(a("ART_PROIZVID")) <> "" Then sifre.Add(NullToPrazno(a("ART_PROIZVID")))
            Next
        End If
        Dim prod_table As New DataTable("Proizvodjaci")
        Dim query = From p In cachePartneri.AsEnumerable Where sifre.Contains(NullToPrazno(p!P_SIFRA)) Order By NullToPrazno(p!P_NAZIV) Select P_SIFRA = p!P_SIFRA, P_NAZIV = p!P_NAZIV
        If query IsNot Nothing Then prod_table = modPomocneFunkcije.query_to_DataTable(query)
        Return prod_table
    End Function
    ''' <summary>The partners marked as owner of the firm (P_ISVLASNIK), every cache column.</summary>
    Friend Shared Function GetVlasnikLinq() As DataTable
        Dim dv As New DataView(cachePartneri)
        ' No sort is applied, and every partner flagged as owner is returned, so callers may
        ' receive more than one row.
        dv.RowFilter = "P_ISVLASNIK <> 0"
        Dim dt As DataTable = dv.ToTable("Vlasnik")
        dv.Dispose()
        Return dt
    End Function
    ''' <summary>
    ''' Unlike New(Sifra, True), this returns the name even for an inactive partner.
    ''' </summary>
    Friend Shared Function GetPartnerNaziv(ByVal Sifra As String) As String
        If cachePartneri Is Nothing OrElse String.IsNullOrEmpty(Sifra) Then Return ""
        Dim drow As DataRow = cachePartneri.Rows.Find(Sifra)
        If drow Is Nothing Then Return ""
        Return NullToPrazno(drow("P_NAZIV"))
    End Function
    ''' <summary>"code - name, street, ZIP city" for report subtitles; empty for an unknown code.</summary>
    Friend Shared Function GetPartnerOsnovniInfo(ByVal Sifra As String) As String
        Dim p As New classPartneri(Sifra)
        Dim info As String = ""
        ' An unknown code and a known partner with an empty name both leave info empty.
        If p.Naziv <> "" Then
            info = Sifra & " - " & p.Naziv
            If p.Ulica <> "" Then info &= ", " & p.Ulica
            ' Zip and GradIme are joined without a space only to test whether both are empty. The
            ' space is added for display, so with no ZIP and city "Mostar" the suffix is ",
            ' Mostar".
            If (p.Zip & p.GradIme).Trim <> "" Then info &= ", " & (p.Zip & " " & p.GradIme).Trim
        End If
        ' Dispose only drops the row reference. The cached row itself is left as it is.
        p.Dispose()
        Return info
    End Function
    ''' <summary>
    ''' True when another partner (any code but BezSifre) already has this JIB.
    ''' </summary>
    Friend Shared Function ProvjeriDupliJIB(ByVal JIB As String, Optional ByVal BezSifre As String = "") As Boolean
        For Each p As DataRow In cachePartneri.Rows
            ' Reading a field of a Deleted row throws, so those rows are skipped.
            If p.RowState = DataRowState.Deleted Then Continue For
            ' Both sides are trimmed before comparing, so " 123" matches "123". An empty JIB
            ' matches every other partner whose JIB is also empty.
            If NullToPrazno(p("P_JIB")).Trim = JIB.Trim AndAlso NullToPrazno(p("P_SIFRA")) <> BezSifre Then Return True
        Next
        Return False
    End Function
#End Region

#Region "Service"
    ''' <summary>
    ''' Sends the row to the service without waiting; PartneriForm.SnimiEnd gets the code, the new
    ''' till PLU and the message, and the cache file is written after a successful save.
    ''' </summary>
    Public Sub SnimiAsync(ByVal isNew As Boolean, ByVal dRow As DataRow)
        ' A new client is created for each save and passed as the user state. The completion
        ' handler then closes the client that finished, even if a later call has already replaced
        ' wSVCSnimi.
        wSVCSnimi = New CloudSifrarnici3.CloudSifrarnici3Client
        wSVCSnimi.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVCSnimi.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVCSnimi.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici3"))
        Try
            ' Only an error raised while starting the call is caught here. Failures during the
            ' call arrive in the completion handler as e.Error.
            wSVCSnimi.Snimi_PartneriAsync(gFirmaGUID, isNew, Drow_DS(dRow, False), wSVCSnimi)
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType().Name & "-" & Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        End Try
    End Sub
    Private Sub wSVCSnimi_Snimi_PartneriCompleted(sender As Object, e As CloudSifrarnici3.Snimi_PartneriCompletedEventArgs) Handles wSVCSnimi.Snimi_PartneriCompleted
        Dim wSVCSnimiSync As CloudSifrarnici3.CloudSifrarnici3Client = CType(e.UserState, CloudSifrarnici3.CloudSifrarnici3Client)
        Dim Message As String = ""
        ' -1 and an empty code remain the values whenever the call failed, so SnimiEnd can tell
        ' that no result exists.
        Dim newPLU As Integer = -1
        Dim SnimiSifra As String = ""
        If e.Error IsNot Nothing Then
            Message = e.Error.ToString
        Else
            Message = e.sMessage
            newPLU = e.noviPLU
            SnimiSifra = e.Result
        End If

        ' Invoke is synchronous, so SnimiEnd finishes before the cache is patched and written
        ' below.
        If _clientApp IsNot Nothing Then _clientApp.Invoke(_callClient, New Object() {SnimiSifra, newPLU, Message})

        ' An empty message means the save succeeded; -1 means no new till PLU.
        If String.IsNullOrEmpty(Message) Then
            If newPLU <> -1 Then
                ' The code returned by the service is the lookup key, so a new partner is found
                ' here only if its row is already in the cache.
                Dim dr As DataRow = cachePartneri.Rows.Find(SnimiSifra)
                If dr IsNot Nothing Then
                    dr("P_PLUKASE") = newPLU
                    ' AcceptChanges keeps the PLU write from showing as a pending edit.
                    dr.AcceptChanges()
                End If
            End If
            ' The cache file is rewritten after every successful save, even when no new PLU came
            ' back.
            WriteCacheXML_Async(cachePartneri, "tblPartneri", Now)
        End If

        Try
            ' Close is tried first. If the channel is faulted, Close throws and Abort releases it
            ' instead.
            wSVCSnimiSync.Close()
        Catch ex As Exception
            wSVCSnimiSync.Abort()
        End Try
    End Sub

    ''' <summary>
    ''' Renames the partner StaraSifra to NovaSifra on the service (UpdatePostojeceg 1 merges it
    ''' into an existing NovaSifra) and then in the cache; returns the service's result, 0 when
    ''' done.
    ''' </summary>
    Friend Function PromjenaSifre(ByVal NovaSifra As String, ByVal StaraSifra As String, ByVal UpdatePostojeceg As Short) As Integer
        Dim RetValue As Integer = 0
        Dim myREF As New CloudSifrarnici.CloudSifrarniciClient()
        myREF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myREF.ClientCredentials.UserName.Password = gAutoLoginPassword
        myREF.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Dim OutMess As String = String.Empty
        Try
            ' The service fills OutMess. An empty OutMess is the only signal that the cache may be
            ' changed.
            RetValue = myREF.PromjenaSifre_Partneri(gFirmaGUID, NovaSifra, StaraSifra, UpdatePostojeceg, OutMess)
            myREF.Close()
        Catch ex As Exception
            OutMess = ex.ToString
            ' -1 is returned to the caller when the call itself threw. The exception text becomes
            ' the warning shown below.
            RetValue = -1
        End Try

        If OutMess = "" Then
            Dim foundRow As DataRow
            If UpdatePostojeceg = 0 Then
                foundRow = cachePartneri.Rows.Find(StaraSifra)
                ' Changing the key column of a keyed row updates the table's key index, so
                ' Find(NovaSifra) finds the row afterwards.
                If foundRow IsNot Nothing Then foundRow.Item("P_SIFRA") = NovaSifra
            Else
                foundRow = cachePartneri.Rows.Find(StaraSifra)
                ' With UpdatePostojeceg 1 the row for NovaSifra is already cached and remains in
                ' place. Only the old row is deleted.
                If foundRow IsNot Nothing Then foundRow.Delete()
            End If
            ' This commits the rename or delete. It also commits any other pending change in
            ' cachePartneri, and it removes the deleted row from the table.
            cachePartneri.AcceptChanges()
            WriteCacheXML_Async(cachePartneri, "tblPartneri", Now)
        Else
            WarningMessage(OutMess)
        End If
        Return RetValue
    End Function
#End Region

    Private disposedValue As Boolean = False        ' To detect redundant calls
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            ' Only the row reference is cleared. Naziv and Upozorenje keep their values after
            ' Dispose.
            myRow = Nothing
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cachePartneri_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueuePartneri(ByVal Tip As Integer)
        ' dfDateTimeTemp receives the server's timestamp from Refresh_Partneri. refetch records
        ' whether the cache changed and therefore needs writing to the file.
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        cachePartneri_Tip = Tip

        If cachePartneri_Tip = 3 Then
            ' When the file exists the method ends here without contacting the service.
            ' cachePartneri_Nacin 1 lets a later Tip 4 call still refresh from the service.
            cachePartneri = ReadCacheXML("tblPartneri")
            If cachePartneri IsNot Nothing Then
                Constructor_Partneri()
                cachePartneri_Nacin = 1
                Exit Sub
            Else
                ' After the fallback, Tip is 1, so the file-read block below runs again only when
                ' offline.
                cachePartneri_Tip = 1
                cachePartneri_Nacin = 0
                cachePartneri_Constructed = False
            End If
        End If

        ' Tip 0, and any call made while offline, first tries the cache file. If the file is
        ' found, the service step below becomes an incremental refresh (Tip 2) from
        ' cachePartneri_Datum.
        If cachePartneri_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cachePartneri_Tip = 1
            cachePartneri = ReadCacheXML("tblPartneri")
            If cachePartneri IsNot Nothing Then
                cachePartneri_Tip = 2
                Constructor_Partneri()
            Else
                cachePartneri_Constructed = False
            End If
        End If

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            ' Offline, the cache is marked constructed even when no file was found.
            cachePartneri_Constructed = True
            Exit Sub
        End If

        ' cachePartneri_Nacin is 2 only after a service refresh has started, so Tip 4 does nothing
        ' once that has happened. Otherwise it becomes a full reload.
        If cachePartneri_Tip = 4 AndAlso cachePartneri_Nacin = 2 Then
            Exit Sub
        ElseIf cachePartneri_Tip = 4 Then
            cachePartneri_Tip = 1
        End If

        ' This is set before the call, so a later Tip 4 returns early even if this refresh then
        ' fails.
        cachePartneri_Nacin = 2

        Dim dfDateTime As Date = Nothing
        If cachePartneri_Tip = 2 Then
            ' Only the incremental mode sends a from-date. The other modes send Nothing.
            dfDateTime = cachePartneri_Datum
            Del_CheckSum_Create(cachePartneri, "P_SIFRA", "P")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            ' The current Tip tells the service whether to send everything or only changes since
            ' dfDateTime.
            byteResult = proxyRefreshByte.Refresh_Partneri(gFirmaGUID, dfDateTime, cachePartneri_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            ' On any error the cache and cachePartneri_Datum stay as they were, and nothing below
            ' runs.
            Greska = ex.ToString
        End Try

        If Greska = "" Then
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns("P_SIFRA")}
            ' Keying both tables makes Rows.Contains on the key list a key lookup, and makes the
            ' merge below match rows by P_SIFRA.
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns("P_SIFRA")}

            If cachePartneri_Tip = 2 And dsSet.Tables.Count > 1 Then
                ' The loop runs backwards because RemoveAt shifts later rows down. Example: the
                ' cache holds A, B and C and table 1 holds A and C, so B is removed and refetch is
                ' set, even if table 0 brings no rows.
                For i = cachePartneri.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cachePartneri.Rows(i)("P_SIFRA")) Then
                        cachePartneri.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            If cachePartneri_Constructed = False Then
                cachePartneri = Nothing
                ' Copy gives a table that stands apart from dsSet, so disposing dsSet later leaves
                ' the cache intact.
                cachePartneri = dsSet.Tables(0).Copy
                Constructor_Partneri()
                refetch = True
            Else
                If cachePartneri_Tip = 1 Then
                    ' A full reload clears the rows but keeps the table object, its key and
                    ' anything bound to it.
                    cachePartneri.Rows.Clear()
                    Try
                        ' Merge adds columns the server sends that are new. The loop then drops
                        ' columns the server no longer sends, so the schema follows table 0.
                        cachePartneri.Merge(dsSet.Tables(0).Copy)
                        For i = cachePartneri.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cachePartneri.Columns(i).ColumnName) Then
                                cachePartneri.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        ' If the merge or the column removal fails, the cache is replaced by a
                        ' fresh copy of the server table and keyed again.
                        cachePartneri = Nothing
                        cachePartneri = dsSet.Tables(0).Copy
                        Constructor_Partneri()
                    End Try
                    refetch = True
                Else
                    ' An empty change set leaves refetch False, so the file is not rewritten
                    ' unless rows were removed above.
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            ' Rows are matched by key: an existing P_SIFRA is updated in place and
                            ' a new one is added.
                            cachePartneri.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            ' A failed incremental merge starts a full reload recursively, which
                            ' sets its own date and writes the file, so this call just returns.
                            QueuePartneri(1)
                            Exit Sub
                        End Try
                        For i = cachePartneri.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cachePartneri.Columns(i).ColumnName) Then
                                cachePartneri.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            Try
                cachePartneri_Datum = dfDateTimeTemp
            Catch
                cachePartneri_Datum = Now
            End Try

            If refetch = True Then
                ' The file is stamped with the server time, which becomes the from-date the next
                ' time the file is read.
                WriteCacheXML(cachePartneri, "tblPartneri", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            ' Progress is reported only after a successful service refresh.
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Partneri")
        End If

    End Sub
    ''' <summary>
    ''' The key on P_SIFRA is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_Partneri()
        Try
            ' Setting the key throws if P_SIFRA is missing, null or duplicated in any row. The
            ' message is then shown, and lookups by code cannot work.
            cachePartneri.PrimaryKey = New DataColumn() {cachePartneri.Columns("P_SIFRA")}
        Catch ex As Exception
            MsgBox("Constructor Partneri " & ex.Message)
        End Try
        cachePartneri_Constructed = True
    End Sub
End Class
