' Members of classCjenovnik that its own pieces use but none declares.

Partial Public Class classCjenovnik

    ''' <summary>
    ''' Rows.Find on cacheSkladCijene needs the key (SKC_SKLADISTE, SKC_SIFRA), in that order. The
    ''' cache counts as constructed even if this setup throws.
    ''' </summary>
    Private Shared Sub Constructor_SkladCijene()
        Try
            cacheSkladCijene.PrimaryKey = New DataColumn() {cacheSkladCijene.Columns("SKC_SKLADISTE"), cacheSkladCijene.Columns("SKC_SIFRA")}
        Catch ex As Exception
            MsgBox("Constructor SkladCijene " & ex.Message)
        End Try
        cacheSkladCijene_Constructed = True
    End Sub

    ''' <summary>
    ''' The article's short name as GetArtikalNameEx resolves the input (code, catalogue number,
    ''' barcode or name); empty when the article is not usable in the warehouse.
    ''' </summary>
    Friend Shared Function GetArtikalNameShort(ByVal Ulaz As String, ByVal iKonto As Integer, ByVal SamoAktivneSifre As Boolean) As String
        Return GetArtikalNameEx(Ulaz, iKonto, SamoAktivneSifre).Naziv
    End Function

    ''' <summary>
    ''' One row with the article's columns (cacheArtikli), its price-list columns in the warehouse
    ''' Konto (cacheSkladCijene, SKC_*) and its tariff (cacheTarife, TAR_*); Nothing when the
    ''' article has no price in that warehouse.
    ''' </summary>
    Friend Shared Function ArtikalInfoPoCjenovniku_LINQ(ByVal Sifra As String, ByVal Konto As Integer) As DataRow
        Dim artRow As DataRow = classArtikal.cacheArtikli.Rows.Find(Sifra)
        If artRow Is Nothing Then Return Nothing
        Dim skcRow As DataRow = cacheSkladCijene.Rows.Find(New Object() {CStr(Konto), Sifra})
        If skcRow Is Nothing Then Return Nothing
        Dim tarRow As DataRow = Nothing
        If Not IsDBNull(artRow("ART_TARIFA")) Then tarRow = classTarife.cacheTarife.Rows.Find(artRow("ART_TARIFA"))

        Dim dt As New DataTable("ArtikalInfo")
        For Each tablica As DataTable In New DataTable() {classArtikal.cacheArtikli, cacheSkladCijene, classTarife.cacheTarife}
            For Each c As DataColumn In tablica.Columns
                If Not dt.Columns.Contains(c.ColumnName) Then dt.Columns.Add(c.ColumnName, c.DataType)
            Next
        Next
        Dim red As DataRow = dt.NewRow
        For Each izvor As DataRow In New DataRow() {tarRow, skcRow, artRow}
            If izvor Is Nothing Then Continue For
            For Each c As DataColumn In izvor.Table.Columns
                red(c.ColumnName) = izvor(c)
            Next
        Next
        dt.Rows.Add(red)
        Return red
    End Function

    Private Shared Function KlijentArtikli() As CloudArtikli.CloudArtikliClient
        Dim wSVC As New CloudArtikli.CloudArtikliClient
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Return wSVC
    End Function

    ''' <summary>
    ''' Makes the article active or inactive in the price list of the warehouse (0: every
    ''' warehouse); a refusal from the service is shown.
    ''' </summary>
    Friend Sub OsvjeziStatusAktivno(ByVal isAktivno As Boolean, ByVal Skladiste As Short, ByVal Artikal As String)
        Dim odgovor As String = ""
        Dim wSVC As CloudArtikli.CloudArtikliClient = KlijentArtikli()
        Try
            odgovor = wSVC.OsvjeziStatusAktivno(gFirmaGUID, isAktivno, Skladiste, Artikal)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            GlobalServiceMessage("classCjenovnik-OsvjeziStatusAktivno", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(odgovor) Then WarningMessage(odgovor)
    End Sub

    ''' <summary>
    ''' Puts deleted price-list rows (the table of tblSkladCijene rows) back into the price list,
    ''' into their own warehouses or, when NaPraznoSkladiste is not 0, into that one; a refusal is
    ''' shown.
    ''' </summary>
    Friend Sub VratiArtikalCjenovniku(ByVal dt As DataTable, ByVal NaPraznoSkladiste As Short)
        Dim odgovor As String = ""
        Dim ds As New DataSet("Cjenovnik")
        ds.Tables.Add(dt.Copy)
        Dim wSVC As CloudArtikli.CloudArtikliClient = KlijentArtikli()
        Try
            odgovor = wSVC.VratiArtikalCjenovniku(gFirmaGUID, ds, NaPraznoSkladiste)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            GlobalServiceMessage("classCjenovnik-VratiArtikalCjenovniku", ex.ToString)
        End Try
        If Not String.IsNullOrWhiteSpace(odgovor) Then WarningMessage(odgovor)
    End Sub

    ''' <summary>Deletes the listed articles (xNiz) from the warehouse's price list; returns the service's refusal, empty on success.</summary>
    Friend Shared Function Brisi(ByVal xNiz As String, ByVal Skladiste As Short) As String
        Dim odgovor As String = ""
        Dim wSVC As CloudArtikli.CloudArtikliClient = KlijentArtikli()
        Try
            odgovor = wSVC.BrisiArtikalIzCjenovnika(gFirmaGUID, xNiz, Skladiste)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            odgovor = ex.Message
            GlobalServiceMessage("classCjenovnik-Brisi", ex.ToString)
        End Try
        Return odgovor
    End Function

    ''' <summary>
    ''' Copies the price-list rows of the article Sifra in every warehouse to the new code NovaSifra
    ''' (as classArtikal.Clone2Cache does for the article), unless the new code already has one
    ''' there, and writes the cache.
    ''' </summary>
    Friend Shared Sub Clone2Cache(ByVal Sifra As String, ByVal NovaSifra As String)
        Dim redovi() As DataRow = (From r In cacheSkladCijene.AsEnumerable Where NullToPrazno(r("SKC_SIFRA")) = Sifra).ToArray
        If redovi.Length = 0 Then Exit Sub
        For Each r As DataRow In redovi
            If cacheSkladCijene.Rows.Find(New Object() {r("SKC_SKLADISTE"), NovaSifra}) IsNot Nothing Then Continue For
            Dim n As DataRow = cacheSkladCijene.NewRow
            n.ItemArray = r.ItemArray
            n("SKC_SIFRA") = NovaSifra
            cacheSkladCijene.Rows.Add(n)
        Next
        cacheSkladCijene.AcceptChanges()
        WriteCacheXML_Async(cacheSkladCijene, "tblSkladCijene", Now)
    End Sub

    ''' <summary>
    ''' Fills the properties from the price row of Sifra in Skladiste (cacheSkladCijene) and the
    ''' article (cacheArtikli); without a price row they keep their defaults. Margin and tax are
    ''' worked out as the price-list form does: VS 2 (retail) takes the tax out of the price with
    ''' tax, any other VS puts it on the price without tax.
    ''' </summary>
    Private Sub LoadArtikalCijene(ByVal VS As Short)
        Dim skc As DataRow = cacheSkladCijene.Rows.Find(New Object() {Me.Skladiste, Me.Sifra})
        If skc Is Nothing Then Exit Sub
        Dim art As DataRow = classArtikal.cacheArtikli.Rows.Find(Me.Sifra)
        If art IsNot Nothing Then
            Me.Naziv = NullToPrazno(art("ART_NAZIV"))
            Me.JM = NullToPrazno(art("ART_JM"))
            Me.Vrata = NullToPrazno(art("ART_VRSTA"))
            Me.TAR_BROJ = NullToPrazno(art("ART_TARIFA"))
            Me.TAR_POSTO = classTarife.GetTarifaPosto(Me.TAR_BROJ)
            Me.ART_ZAMJENSKI = NullToPrazno(art("ART_ZAMJENSKI"))
            Me.ART_CARINSKATARIFA = NullToPrazno(art("ART_CARINSKATARIFA"))
            Me.ART_DATUMPRIJAVE = CDate(NullToDatumPrazan(art("ART_DATUMPRIJAVE")))
        End If
        Me.NC = NullToNula(skc("SKC_NC"))
        Me.CijenaBez = NullToNula(skc("SKC_CIJENABEZ"))
        Me.CijenaSa = NullToNula(skc("SKC_CIJENASA"))
        Me.MinKol = NullToNula(skc("SKC_MINKOL"))
        Me.MaxKol = NullToNula(skc("SKC_MAXKOL"))
        Me.Web_IDE = BitUBoolean(skc("SKC_WEB_IDE"))
        Me.Export_Deklaracije = BitUBoolean(skc("SKC_EXPORT_DEKLARACIJE"))
        Me.Opis = NullToPrazno(skc("SKC_OPIS"))
        Me.Stanje = NullToNula(skc("SKC_STANJE"))
        Me.POS_APOTEKACIJENABEZ = NullToNula(skc("SKC_POS_APOTEKACIJENABEZ"))
        Me.POS_UDIOZAVODA = NullToNula(skc("SKC_POS_UDIOZAVODA"))
        Me.HappyHour = If(BitUBoolean(skc("SKC_HAPPYHOUR")), CByte(1), CByte(0))
        Me.AtraktivanOd = CDate(NullToDatumPrazan(skc("SKC_ATRAKTIVANOD")))
        Me.AtraktivanDo = CDate(NullToDatumPrazan(skc("SKC_ATRAKTIVANDO")))
        Me.Aktivno = BitUBoolean(skc("SKC_AKTIVNO"))
        Me.SKC_VS = NullToInt16(skc("SKC_VS"))
        Me.MinMarza = NullToNula(skc("SKC_MINMARZA"))
        Me.SKC_ROKDATUM = CDate(NullToDatumPrazan(skc("SKC_ROKDATUM")))

        Me.MarzaIzracunata = Me.CijenaBez - Me.NC
        If Me.NC = 0 Then
            Me.MarzaPosizracunata = 100
        Else
            Me.MarzaPosizracunata = Me.MarzaIzracunata / Me.NC * 100
        End If
        If VS = VrsteSkladista.MaloprodajnoSkladiste Then
            Me.PorezIzracunat = Me.CijenaSa - Me.CijenaBez
        Else
            Me.PorezIzracunat = Me.CijenaBez * Me.TAR_POSTO / 100
        End If
    End Sub

    ''' <summary>
    ''' Saves one changed price-list row (a row of cacheSkladCijene) through the service, without
    ''' writing the cache file; False, after the refusal or the error is shown, when it is not saved.
    ''' </summary>
    Friend Shared Function SnimiBezWriteXML(ByVal red As DataRow) As Boolean
        Dim odgovor As String = ""
        Dim ds As New DataSet("Cjenovnik")
        Dim dt As DataTable = red.Table.Clone
        dt.ImportRow(red)
        ds.Tables.Add(dt)
        Dim wSVC As CloudArtikli.CloudArtikliClient = KlijentArtikli()
        Try
            odgovor = wSVC.Snimi_Cijena(gFirmaGUID, ds)
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            GlobalServiceMessage("classCjenovnik-SnimiBezWriteXML", ex.ToString)
            Return False
        End Try
        If Not String.IsNullOrWhiteSpace(odgovor) Then
            WarningMessage(odgovor)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Puts the article back into the warehouse's price list with the given prices (used when the
    ''' target price list has no price or a zero one).
    ''' </summary>
    Friend Shared Sub VratiArtikalCjenovnikuSaCijenama(ByVal Sifra As String, ByVal Skladiste As Short, ByVal NC As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal VS As Byte)
        Dim wSVC As CloudArtikli.CloudArtikliClient = KlijentArtikli()
        Try
            JednosmjerniPoziv(Sub() wSVC.VratiArtikalCjenovnikuSaCijenama(gFirmaGUID, Skladiste, Sifra, NC, VPC, MPC, VS))
            wSVC.Close()
        Catch ex As Exception
            wSVC.Abort()
            GlobalServiceMessage("classCjenovnik-VratiArtikalCjenovnikuSaCijenama", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The articles that have no row in the price list of Skladiste (deleted from it), with CHK
    ''' for choosing which to put back; Nothing when there are none.
    ''' </summary>
    Friend Function PopulateGridObrisanih() As DataSet
        Dim skl As Integer = Me.Skladiste
        Dim uCjenovniku As New HashSet(Of String)(From skc In DataTableExtensions.AsEnumerable(cacheSkladCijene) Where skc("SKC_SKLADISTE") = skl Select NullToPrazno(skc("SKC_SIFRA")))
        Dim query = From art In DataTableExtensions.AsEnumerable(classArtikal.cacheArtikli) Where Not uCjenovniku.Contains(NullToPrazno(art("ART_SIFRA"))) Select CHK = False, ART_SIFRA = CStr(art("ART_SIFRA")), ART_KATBR = NullToPrazno(art("ART_KATBR")), ART_NAZIV = NullToPrazno(art("ART_NAZIV"))
        Dim dt As DataTable = query_to_DataTable(query)
        If dt.Rows.Count = 0 Then Return Nothing
        dt.TableName = "Obrisani"
        Dim ds As New DataSet("Obrisani")
        ds.Tables.Add(dt)
        Return ds
    End Function

    ''' <summary>
    ''' The minimum and maximum quantity of the article in every warehouse whose price list holds
    ''' it (SKLADISTE, SKLADISTENAZIV, SIFRA, MINIMUM, MAXIMUM).
    ''' </summary>
    Friend Shared Function PopulateMinMaxGrid_Linq(ByVal Sifra As String) As DataTable
        Dim dt As New DataTable("MinMax")
        dt.Columns.Add("SKLADISTE", GetType(Integer))
        dt.Columns.Add("SKLADISTENAZIV", GetType(String))
        dt.Columns.Add("SIFRA", GetType(String))
        dt.Columns.Add("MINIMUM", GetType(Decimal))
        dt.Columns.Add("MAXIMUM", GetType(Decimal))
        Dim query = From skc In DataTableExtensions.AsEnumerable(cacheSkladCijene)
                    Join skl In DataTableExtensions.AsEnumerable(classSklad.cacheSklad) On CInt(skc("SKC_SKLADISTE")) Equals CInt(skl("SKL_ID"))
                    Where NullToPrazno(skc("SKC_SIFRA")) = Sifra
                    Select SKLADISTE = CInt(skc("SKC_SKLADISTE")), SKLADISTENAZIV = NullToPrazno(skl("SKL_NAZIV")), MINIMUM = NullToNula(skc("SKC_MINKOL")), MAXIMUM = NullToNula(skc("SKC_MAXKOL"))
        For Each r In query
            dt.Rows.Add(r.SKLADISTE, r.SKLADISTENAZIV, Sifra, r.MINIMUM, r.MAXIMUM)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' The warehouse's price list for picking several lines at once, each with a KOLICINA of 0 to
    ''' be filled in.
    ''' </summary>
    Friend Shared Function PopulateArtikalaViseStavki_LINQ(ByVal Skladiste As Integer) As DataTable
        Dim query = From skc In DataTableExtensions.AsEnumerable(cacheSkladCijene) Join art In DataTableExtensions.AsEnumerable(classArtikal.cacheArtikli) On skc("SKC_SIFRA") Equals art("ART_SIFRA") Where skc("SKC_SKLADISTE") = Skladiste Select ART_SIFRA = CStr(art("ART_SIFRA")), ART_NAZIV = NullToPrazno(art("ART_NAZIV")), ART_JM = NullToPrazno(art("ART_JM")), SKC_CIJENABEZ = NullToNula(skc("SKC_CIJENABEZ")), SKC_CIJENASA = CDec(FormatNumber(skc("SKC_CIJENASA"), 2)), GRUPANAZIV = NullToPrazno(skc("Grupa")), KOLICINA = 0D, ART_MARKA = NullToPrazno(art("ART_MARKA")), ART_RANG = NullToPrazno(art("ART_RANG")), ART_ZAMJENSKI = NullToPrazno(art("ART_ZAMJENSKI"))
        Dim dt As DataTable = query_to_DataTable(query)
        dt.TableName = "ViseStavki"
        Return dt
    End Function

#Region "Exporti"

    ''' <summary>
    ''' The warehouse's price list for the scales: SIFRA, NAZIV, JM, MPC, VPC, POPUSTPOS, TARIFA and
    ''' PLUVAGE, the scale's PLU written in the article's rang field (0 when it holds no number).
    ''' The price list holds no discount, so POPUSTPOS is 0.
    ''' </summary>
    Friend Shared Function ExportZaVage_LINQ(ByVal zaSkladiste As Short) As DataTable
        Dim query = From skc In DataTableExtensions.AsEnumerable(cacheSkladCijene) Join art In DataTableExtensions.AsEnumerable(classArtikal.cacheArtikli) On skc("SKC_SIFRA") Equals art("ART_SIFRA") Where skc("SKC_SKLADISTE") = zaSkladiste Select SIFRA = CStr(art("ART_SIFRA")), NAZIV = NullToPrazno(art("ART_NAZIV")), JM = NullToPrazno(art("ART_JM")), MPC = CDec(FormatNumber(skc("SKC_CIJENASA"), 2)), VPC = NullToNula(skc("SKC_CIJENABEZ")), POPUSTPOS = 0D, TARIFA = NullToPrazno(art("ART_TARIFA")), PLUVAGE = PraznoToNula(NullToPrazno(art("ART_RANG")))
        Dim dt As DataTable = query_to_DataTable(query)
        dt.TableName = "Vage"
        Return dt
    End Function

    ''' <summary>
    ''' Scale file for CAS scales: one "PLU;SIFRA;NAZIV;MPC" line per article whose code has
    ''' DuzinaSifre characters and whose rang holds its PLU; Nothing when no article qualifies.
    ''' </summary>
    Private Shared Function PripremaZaVageCAS(ByVal zaSkladiste As Short, ByVal DuzinaSifre As Integer) As Byte()
        Dim csv As New Text.StringBuilder
        For Each r As DataRow In ExportZaVage_LINQ(zaSkladiste).Rows
            If CStr(r("SIFRA")).Length = DuzinaSifre AndAlso CDec(r("PLUVAGE")) <> 0 Then
                csv.AppendLine(CInt(r("PLUVAGE")) & ";" & r("SIFRA") & ";" & XYFisk(r("NAZIV"), False) & ";" & FMDec(r("MPC"), 2))
            End If
        Next
        If csv.Length = 0 Then Return Nothing
        ' As for the other scales, ASCII turns anything outside it into "?".
        Return Text.Encoding.ASCII.GetBytes(csv.ToString)
    End Function

    ''' <summary>CAS scales with five-character article codes.</summary>
    Friend Shared Function PripremaZaVageCAS5(ByVal zaSkladiste As Short) As Byte()
        Return PripremaZaVageCAS(zaSkladiste, 5)
    End Function

    ''' <summary>CAS scales with six-character article codes.</summary>
    Friend Shared Function PripremaZaVageCAS6(ByVal zaSkladiste As Short) As Byte()
        Return PripremaZaVageCAS(zaSkladiste, 6)
    End Function

    ''' <summary>
    ''' The articles priced in the warehouse with each of their barcodes (SIFRA, NAZIV, JM, VPC, MPC,
    ''' BARKOD); an article without a barcode gives one row with an empty BARKOD.
    ''' </summary>
    Private Shared Function ArtikliSaBarkodovima(ByVal ZaSkladiste As Short) As DataTable
        Dim query = From skc In DataTableExtensions.AsEnumerable(cacheSkladCijene)
                    Join art In DataTableExtensions.AsEnumerable(classArtikal.cacheArtikli) On skc("SKC_SIFRA") Equals art("ART_SIFRA")
                    Where skc("SKC_SKLADISTE") = ZaSkladiste
                    Group Join bar In DataTableExtensions.AsEnumerable(classArtikal.cacheArtikalBarkodovi) On art("ART_SIFRA") Equals bar("ART_SIFRA") Into artbar = Group
                    From bar In artbar.DefaultIfEmpty()
                    Select SIFRA = CStr(art("ART_SIFRA")), NAZIV = NullToPrazno(art("ART_NAZIV")), JM = NullToPrazno(art("ART_JM")), VPC = NullToNula(skc("SKC_CIJENABEZ")), MPC = NullToNula(skc("SKC_CIJENASA")), BARKOD = If(bar Is Nothing, String.Empty, NullToPrazno(bar("ART_BARKOD")))
        Return query_to_DataTable(query)
    End Function

    ''' <summary>
    ''' A text file for barcode readers: one line, made by Red, per barcode of each article priced
    ''' in the warehouse.
    ''' </summary>
    Private Shared Function ExportZaCitace(ByVal ZaSkladiste As Short, ByVal Red As Func(Of DataRow, String)) As Byte()
        Dim sb As New Text.StringBuilder
        For Each r As DataRow In ArtikliSaBarkodovima(ZaSkladiste).Rows
            If NullToPrazno(r("BARKOD")) <> "" Then sb.AppendLine(Red(r))
        Next
        Return Text.Encoding.UTF8.GetBytes(sb.ToString)
    End Function

    ''' <summary>ARTIKLI.DAT for Symbol readers: "barcode;code;name;retail price" per barcode.</summary>
    Friend Shared Function ExportSymbol(ByVal ZaSkladiste As Short) As Byte()
        Return ExportZaCitace(ZaSkladiste, Function(r) r("BARKOD") & ";" & r("SIFRA") & ";" & Left(OcistiNazivZaBarKodCitace(r("NAZIV")), 40) & ";" & FMDec(r("MPC"), 2))
    End Function

    ''' <summary>
    ''' Info-Kod readers, six fields: "barcode;name;code;unit;price without tax;retail price" per
    ''' barcode.
    ''' </summary>
    Friend Shared Function ExportInfoKod_6polja(ByVal ZaSkladiste As Short) As Byte()
        Return ExportZaCitace(ZaSkladiste, Function(r) r("BARKOD") & ";" & Left(OcistiNazivZaBarKodCitace(r("NAZIV")), 40) & ";" & r("SIFRA") & ";" & r("JM") & ";" & FMDec(r("VPC"), gZ) & ";" & FMDec(r("MPC"), 2))
    End Function

    ''' <summary>
    ''' The articles of the warehouse's price list for the EDI sheet "ARTIKLI": SIFRA, NAZIV, JM,
    ''' TARIFA, VPC, MPC.
    ''' </summary>
    Friend Shared Function ExportArtikalIzCjenovnikaZaSIKComputers(ByVal ZaSkladiste As Short) As DataTable
        Dim query = From skc In DataTableExtensions.AsEnumerable(cacheSkladCijene) Join art In DataTableExtensions.AsEnumerable(classArtikal.cacheArtikli) On skc("SKC_SIFRA") Equals art("ART_SIFRA") Where skc("SKC_SKLADISTE") = ZaSkladiste Select SIFRA = CStr(art("ART_SIFRA")), NAZIV = NullToPrazno(art("ART_NAZIV")), JM = NullToPrazno(art("ART_JM")), TARIFA = NullToPrazno(art("ART_TARIFA")), VPC = NullToNula(skc("SKC_CIJENABEZ")), MPC = NullToNula(skc("SKC_CIJENASA"))
        Dim dt As DataTable = query_to_DataTable(query)
        dt.TableName = "Export"
        Return dt
    End Function

    ''' <summary>
    ''' The same articles with their posted stock of today (STANJE) for the EDI sheet of the
    ''' opening stock.
    ''' </summary>
    Friend Shared Function ExportCjenovnikZaSIKComputers(ByVal ZaSkladiste As Short) As DataTable
        Dim dt As DataTable = ExportArtikalIzCjenovnikaZaSIKComputers(ZaSkladiste)
        Dim stanja = DataTableExtensions.AsEnumerable(classServisiRM.StanjeArtikalaSvihNaSkladistu(ZaSkladiste, Now, 1)).ToLookup(Function(s) NullToPrazno(s("SIFRA")), Function(s) NullToNula(s("STANJE")))
        dt.Columns.Add("STANJE", GetType(Decimal))
        For Each r As DataRow In dt.Rows
            r("STANJE") = FMDec(stanja(CStr(r("SIFRA"))).Sum(), gK)
        Next
        dt.AcceptChanges()
        Return dt
    End Function

    ''' <summary>
    ''' The price-list rows shown in the grid (dtGrid, all of its columns) for the XML export: those
    ''' of Skladiste (every warehouse when 0), with the article's catalogue number, name, unit and
    ''' tariff.
    ''' </summary>
    Friend Shared Function PuniExportCjenovnika_LINQ(ByVal Skladiste As Short, ByVal dtGrid As DataTable) As DataTable
        Dim query = From r In DataTableExtensions.AsEnumerable(dtGrid) Join art In DataTableExtensions.AsEnumerable(classArtikal.cacheArtikli) On r("SKC_SIFRA") Equals art("ART_SIFRA") Where Skladiste = 0 OrElse r("SKC_SKLADISTE") = Skladiste Select SKC_SKLADISTE = r("SKC_SKLADISTE"), SKC_SIFRA = CStr(r("SKC_SIFRA")), ART_KATBR = NullToPrazno(art("ART_KATBR")), ART_NAZIV = NullToPrazno(art("ART_NAZIV")), ART_JM = NullToPrazno(art("ART_JM")), ART_TARIFA = NullToPrazno(art("ART_TARIFA")), SKC_NC = NullToNula(r("SKC_NC")), SKC_CIJENABEZ = NullToNula(r("SKC_CIJENABEZ")), SKC_CIJENASA = NullToNula(r("SKC_CIJENASA")), SKC_AKTIVNO = r("SKC_AKTIVNO")
        Dim dt As DataTable = query_to_DataTable(query)
        dt.TableName = "Cijene"
        Return dt
    End Function

#End Region

End Class
