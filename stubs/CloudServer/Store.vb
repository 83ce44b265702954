' Stand-in cloud server: what it answers comes from what callers sent. DataSets and tables that an
' operation receives are kept per company under the operation's family (the name without its verb:
' Obrazac1450_Snimi, _Load, _Grid and _Brisi are one family); reads give back what was kept, filtered
' by the values they pass (a column of the same name, or an id against the first column), deletes
' remove it, and a save that returns an id gives the next free one.
Imports System.IO
Imports System.Reflection

Public Enum VrstaOperacije
    Citanje
    Snimanje
    Brisanje
End Enum

Partial Public Class Store

    Private Shared ReadOnly Brisanja As String() = {"Obrisi", "Brisi", "Delete", "Remove", "Izbrisi"}
    Private Shared ReadOnly Snimanja As String() = {"Snimi", "Save", "Insert", "Update", "Izmjeni", "Dodaj", "Add", "Set", "Upisi", "Kreiraj", "Create", "Spremi", "Razmjena"}
    Private Shared ReadOnly Citanja As String() = {"Get", "Load", "Refresh", "Grid", "Lista", "Populate", "Popis", "Read", "Ucitaj", "Vrati", "Prikazi", "Show", "Daj", "Select"}
    ' Families whose save and read the contracts name apart (Snimi_Artikal and Refresh_Artikli, Snimi_VrstaNaloga and
    ' Refresh_VrsteNaloga, Snimi_Politike and DownloadPolitike, SnimiShemuKnjizenja and Refresh_Sheme): one kept family.
    Private Shared ReadOnly IstaPorodica As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"Artikal", "Artikli"}, {"GridNormativiZag", "ZagNormativi"}, {"GridNormativiSta", "StaNormativi"}, {"Cijena", "SkladCijene_Stream"}, {"StalnaSredstva", "Stalna"},
        {"VrstaNaloga", "VrsteNaloga"}, {"Drzava", "Drzave"}, {"NacinPlacanja", "NaciniPlacanja"}, {"ArtikliGrupe", "GrupeArtikala"},
        {"Politike", "DownloadPolitike"}, {"Politike_New_DT", "DownloadPolitike"}, {"GrupuKarticu", "GrupeKartica"},
        {"BonitetniPeriod", "BonitetnePeriode"}, {"Ugovori_Prostori", "Ugovori_Poslovni"},
        {"Kanton", "Kantoni"}, {"Grad", "Gradovi"}, {"BarKod", "BarKode"}, {"Barkod_SviZaArtikal", "BarKode"}, {"SkladAkcija", "SkladAkcije"},
        {"NormeMat", "NormeMaterijal"}, {"NormeMas", "NormeMasine"}, {"ShemuKnjizenja", "Sheme"}}

    ' company -> family -> kept data
    Private ReadOnly _podaci As New Dictionary(Of String, Dictionary(Of String, DataSet))(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _brojaci As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _lock As New Object()
    ' The key of the first row a save received, as sent: the temporary id the caller's row carries (tmpID, OldId).
    Private _poslaniKljuc As Object
    ' company|SubFolder/FileName -> the bytes of an uploaded document
    Private ReadOnly _dokumenti As New Dictionary(Of String, Byte())(StringComparer.OrdinalIgnoreCase)

    ''' <summary>Seeds families from DataSet XML files: FOLDER\Family.xml for every company, FOLDER\company\Family.xml for one.</summary>
    Public Sub Seed(folder As String)
        For Each f In Directory.GetFiles(folder, "*.xml")
            Kept("", Path.GetFileNameWithoutExtension(f), True).ReadXml(f, XmlReadMode.Auto)
        Next
        For Each d In Directory.GetDirectories(folder)
            For Each f In Directory.GetFiles(d, "*.xml")
                Kept(Path.GetFileName(d), Path.GetFileNameWithoutExtension(f), True).ReadXml(f, XmlReadMode.Auto)
            Next
        Next
    End Sub

    ''' <summary>A company's kept data of one family, made when none is kept yet (the companies' records, SignIn.ZapisiFirme).</summary>
    Public Function Sacuvano(firma As String, ime As String) As DataSet
        SyncLock _lock
            Return Kept(firma, ime, True)
        End SyncLock
    End Function

    Public Shared Function Razlozi(ime As String, ByRef porodica As String) As VrstaOperacije
        Dim dijelovi = ime.Split("_"c).Where(Function(d) d <> "").ToList()
        Dim vrsta = VrstaOperacije.Citanje
        Dim glagol = Function(d As String, lista As String()) lista.Any(Function(g) d.StartsWith(g, StringComparison.OrdinalIgnoreCase) OrElse d.EndsWith(g, StringComparison.OrdinalIgnoreCase))
        If dijelovi.Count > 1 Then
            For Each d In dijelovi.ToList()
                If glagol(d, Brisanja) Then
                    vrsta = VrstaOperacije.Brisanje : dijelovi.Remove(d) : Exit For
                ElseIf glagol(d, Snimanja) Then
                    vrsta = VrstaOperacije.Snimanje : dijelovi.Remove(d) : Exit For
                ElseIf glagol(d, Citanja) OrElse String.Equals(d, "List", StringComparison.OrdinalIgnoreCase) Then
                    dijelovi.Remove(d) : Exit For
                End If
            Next
            porodica = String.Join("_", dijelovi)
            Return vrsta
        End If
        porodica = ime
        For Each par In {Tuple.Create(Of String(), VrstaOperacije)(Brisanja, VrstaOperacije.Brisanje), Tuple.Create(Of String(), VrstaOperacije)(Snimanja, VrstaOperacije.Snimanje), Tuple.Create(Of String(), VrstaOperacije)(Citanja, VrstaOperacije.Citanje)}
            For Each g In par.Item1
                If ime.Length > g.Length AndAlso ime.StartsWith(g, StringComparison.OrdinalIgnoreCase) Then porodica = ime.Substring(g.Length) : Return par.Item2
                If ime.Length > g.Length AndAlso ime.EndsWith(g, StringComparison.OrdinalIgnoreCase) Then porodica = ime.Substring(0, ime.Length - g.Length) : Return par.Item2
            Next
        Next
        Return VrstaOperacije.Citanje
    End Function

    Private Function Kept(firma As String, porodica As String, napravi As Boolean) As DataSet
        Dim porodice As Dictionary(Of String, DataSet) = Nothing
        If Not _podaci.TryGetValue(firma, porodice) Then
            If Not napravi Then Return If(firma = "", Nothing, Kept("", porodica, False))
            porodice = New Dictionary(Of String, DataSet)(StringComparer.OrdinalIgnoreCase)
            _podaci.Add(firma, porodice)
        End If
        Dim ds As DataSet = Nothing
        If Not porodice.TryGetValue(porodica, ds) Then
            If Not napravi Then Return If(firma = "", Nothing, Kept("", porodica, False))
            ' A company's first save of a family starts from what every company is seeded with.
            Dim zajednicki = If(firma = "", Nothing, Kept("", porodica, False))
            ds = If(zajednicki Is Nothing, New DataSet(porodica), zajednicki.Copy())
            porodice.Add(porodica, ds)
        End If
        Return ds
    End Function

    ''' <summary>
    ''' A list the program sends framed as key &amp; EncryptString(list, key) (its 8-character key first), read with the
    ''' program's own DecryptString; "" when nothing was sent. The one reading of such lists in the stand-in.
    ''' </summary>
    Friend Shared Function Desifrirano(poslano As Object) As String
        Dim s = Convert.ToString(poslano)
        If s.Length <= 8 Then Return ""
        Dim desifriraj = GetType(LineWin.colDogadjaji).Assembly.GetType("LineWin.modPomocneFunkcije").GetMethod("DecryptString", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
        Return CStr(desifriraj.Invoke(Nothing, {s.Substring(8), s.Substring(0, 8)}))
    End Function

    ''' <summary>The quoted codes of such a list ("'P1','P2'" gives P1 and P2); none when it names no quoted code.</summary>
    Friend Shared Function SifreIzListe(poslano As Object) As List(Of String)
        Return Desifrirano(poslano).Split(","c).Select(Function(s) s.Trim()).Where(Function(s) s.Length > 1 AndAlso s.StartsWith("'") AndAlso s.EndsWith("'")).Select(Function(s) s.Trim("'"c)).ToList()
    End Function

    ''' <summary>Answers one operation: values holds its input by parameter name; the answer holds the Result under "" and the ByRef values by name.</summary>
    Public Function Obradi(op As Operacija, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        ' Documents are files, not DataSets: a download gives back the bytes of an upload, or nothing.
        If op.Name.StartsWith("UploadDocument") Then
            SyncLock _lock
                _dokumenti(ulaz("Firma") & "|" & ulaz("SubFolder") & "/" & ulaz("FileName")) = CType(ulaz("Doc"), Byte())
            End SyncLock
        ElseIf op.Name = "DownloadDocument" Then
            ' An article's picture is read by the pointer "Artikli\<code><extension>" (classLoadImage): a backslash for the folder.
            Dim doc As Byte() = Nothing
            SyncLock _lock
                _dokumenti.TryGetValue(ulaz("Firma") & "|" & Convert.ToString(ulaz("PointerFileName")).Replace("\", "/"), doc)
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", doc}, {"sMessage", ""}}
        ElseIf op.Contract = "ICloudArtikli" AndAlso op.Name = "DeleteImage" Then
            ' An article's three pictures (ArtikliForm uploads the code, "_Large" and "_TS" to the folder Artikli).
            SyncLock _lock
                For Each dio In {"", "_Large", "_TS"}
                    _dokumenti.Remove(ulaz("Firma") & "|Artikli/" & ulaz("sifraArtikla") & dio & ulaz("Extenzija"))
                Next
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", Nothing}}
        End If
        Dim porodica As String = Nothing
        Dim vrsta = Razlozi(op.Name, porodica)
        ' The payroll headers are saved and read by operations that name no family of their own.
        If op.Name = "PopulateGridZag" OrElse op.Name = "SnimiObracun" Then porodica = "ObracunPlata"
        If IstaPorodica.ContainsKey(porodica) Then porodica = IstaPorodica(porodica)
        ' The vouchers' headers and items (Vauceri_SnimiZaglavlje, Vauceri_SnimiStavku ...) are kept apart; a voucher's
        ' items are those whose VZ_ID is its header's id (ZagID).
        If op.Name.StartsWith("Vauceri_") Then porodica = If(op.Name.EndsWith("Sta") OrElse op.Name.EndsWith("Stavku"), "VauceriSta", "VauceriZag")
        If op.Name = "Vauceri_PopulateGridSta" Then ulaz("VZ_ID") = ulaz("ZagID")
        ' The construction offers' lines are read apart from their headers (Ponude_SnimiZag, Ponude_PopulateGirdZag: Ponude).
        If op.Name = "Ponude_PopulateGirdSta" Then porodica = "PonudeSta"
        ' The volunteers' payroll headers and items (VOL_SnimiZag, VOL_SnimiSta ...) are kept apart (seed VOLZag, VOLSta);
        ' a header's items are those whose VZ_ID is its id (ZagID).
        If op.Name.StartsWith("VOL_") Then porodica = If(op.Name.EndsWith("Sta", StringComparison.OrdinalIgnoreCase), "VOLSta", "VOLZag")
        If op.Name = "VOL_PopulateGridSta" Then ulaz("VZ_ID") = ulaz("ZagID")
        ' The contracts' headers and items (Tenderi_SnimiZag, Tenderi_SnimiSta ...) are kept apart (seed TenderiZag, TenderiSta);
        ' a contract's items are those whose UG_ID is its id (ID), the list those of a year and kind (Tenderi.vb).
        If op.Name.StartsWith("Tenderi_") Then porodica = If(op.Name.EndsWith("Sta"), "TenderiSta", "TenderiZag")
        If op.Name = "Tenderi_PopulateGridSta" Then ulaz("UG_ID") = ulaz("ID")
        If op.Name = "Tenderi_PopulateGridZag" Then Return Ugovori(op, ulaz)
        If op.Name = "PopulateTenderiZaRobno" Then Return TenderiZaRobno(op, ulaz) ' a document's contract look-up (Tenderi.vb)
        ' The real-estate objects and the hotel's properties share their operations' names: kept apart.
        If op.Contract = "ICloudReal" AndAlso porodica = "Objekti" Then porodica = "RealObjekti"
        ' The norms' screen reads each of its lists under its own name (Norme_PopulateGridVrsteRadova, _Rad, _Materijal, _Masine);
        ' the norms themselves (Norme_PopulateGridNorme_Byte) are what Norme_Snimi keeps, of the work type sent.
        If op.Contract = "ICloudBuild" AndAlso op.Name.StartsWith("Norme_PopulateGrid") Then
            porodica = If(op.Name.StartsWith("Norme_PopulateGridNorme"), "Norme", "Norme" & op.Name.Substring(18))
            If porodica = "Norme" Then ulaz("NOR_VRSTARADAID") = ulaz("currObjekat")
            ' A norm's materials and machines: those of its id.
            If porodica = "NormeMaterijal" OrElse porodica = "NormeMasine" Then ulaz("NOR_ID") = ulaz("currObjekat")
        End If
        Dim firma = ulaz.Where(Function(p) p.Key.IndexOf("firm", StringComparison.OrdinalIgnoreCase) >= 0 AndAlso TypeOf p.Value Is String).Select(Function(p) CStr(p.Value)).FirstOrDefault()
        If firma Is Nothing Then firma = ""
        ' A read of a family's zipped bytes (Materijal_PopulateGrid_Byte) reads the family (Materijal), unless the bytes' own family is kept.
        If porodica.EndsWith("_Byte", StringComparison.OrdinalIgnoreCase) AndAlso Kept(firma, porodica, False) Is Nothing Then porodica = porodica.Substring(0, porodica.Length - 5)
        Dim licencirano = Me.Licencirano(op, firma, ulaz) : If licencirano IsNot Nothing Then Return licencirano ' jobs opened only under a licence option (Licencirano.vb)
        Dim iqvia = Me.FZO(op, firma, ulaz) : If iqvia IsNot Nothing Then Return iqvia ' the IQVIA export's files (FZO.vb)
        Dim posta = Me.Posta(op, firma, ulaz) : If posta IsNot Nothing Then Return posta ' the reports' mail service (Posta.vb)
        Dim noviBroj = Me.NoviBroj(op, firma, ulaz) : If noviBroj IsNot Nothing Then Return noviBroj ' new documents' next numbers (Brojevi.vb)
        Dim sifrarnik = Me.Sifrarnici(op, firma, ulaz) : If sifrarnik IsNot Nothing Then Return sifrarnik ' the code lists' reads (Sifrarnici.vb)
        Dim knjiga2 = Me.Knjiga2(op, firma, ulaz) : If knjiga2 IsNot Nothing Then Return knjiga2 ' more of the ledger's reports and actions (KnjigaProvjereIAkcije.vb)
        Dim virman = Me.Virmani(op, firma, ulaz) : If virman IsNot Nothing Then Return virman ' the payment orders' prints and actions (Virmani.vb)
        Dim faktura = Me.Fakture(op, firma, ulaz) : If faktura IsNot Nothing Then Return faktura ' the invoices' and orders' prints and actions (Fakture.vb)
        Dim robno2 = Me.Robno2(op, firma, ulaz) : If robno2 IsNot Nothing Then Return robno2 ' the calculations', transfers' and prices' reports and actions (RobnoIzvjestajiIAkcije.vb)
        Dim kasa = Me.Kasa(op, firma, ulaz) : If kasa IsNot Nothing Then Return kasa ' the tills', CRM's and tools' lists and actions (Kasa.vb)
        Dim hotel2 = Me.Hotel2(op, firma, ulaz) : If hotel2 IsNot Nothing Then Return hotel2 ' the hotel's, real estate's and travel orders' prints and lists (IspisiHotelaIUgovora.vb)
        Dim proizvodnja = Me.Proizvodnja(op, firma, ulaz) : If proizvodnja IsNot Nothing Then Return proizvodnja ' the production's and service's prints and actions (Proizvodnja.vb)
        ' The fixed assets' computed answers (journal jobs, inquiries, inventories) and the volunteers' items (Stalna.vb).
        Dim stalna = StalnaSredstva(op, firma, ulaz) : If stalna IsNot Nothing Then Return stalna
        ' The payroll's lines, worked out from the headers and the workers, and its statistics (Place.vb).
        Dim plate = Place(op, firma, ulaz) : If plate IsNot Nothing Then Return plate
        ' The fixed-asset journal's lines (CloudGK SnimiStavku_Stalna ...) are kept apart from the asset list (family
        ' Stalna), as the ledger's under GKStavke; its orders, next order number and print come from them (SSDnevnik.vb).
        If op.Contract = "ICloudGK" AndAlso ({"SnimiStavku_Stalna", "PopulateGrid_Stalna", "LoadStavku_Stalna", "BrisiStavku_Stalna", "PopulateTreeListView_Stalna", "GetZadnjiNalog_Stalna"}.Contains(op.Name) OrElse
           (op.Name = "GK_SS_NaloziReport_Byte" AndAlso CInt(ulaz("iVrsta")) = 5)) Then
            porodica = "SSStavke"
            Dim ss = SSDnevnik(op, firma, ulaz)
            If ss IsNot Nothing Then Return ss
        End If
        Dim gk3 = Me.GK3(op, firma, ulaz) : If gk3 IsNot Nothing Then Return gk3 ' the VAT book's print with the electronic KUF/KIF's columns (ElektronskiKUFKIF.vb)
        ' The posting of invoices into the ledger, the VAT books and the VAT return (Knjizenje.vb).
        Dim knjizeno = Knjizenje(op, firma, ulaz)
        If knjizeno IsNot Nothing Then Return knjizeno
        ' The service advance invoices' lists, reversal marks and links (Avansne.vb).
        Dim avansne = AvansneFakture(op, firma, ulaz) : If avansne IsNot Nothing Then Return avansne
        Dim fileMaker = ImportFileMaker(op, firma, ulaz) : If fileMaker IsNot Nothing Then Return fileMaker ' the File Maker sheet's service and incoming invoices (ImportFileMaker.vb)
        Dim avr = Me.AVR(op, firma, ulaz) : If avr IsNot Nothing Then Return avr ' the accruals and deferrals' list, posting and release (AVR.vb)
        Dim predracun = PredracunFakture(op, firma, ulaz) : If predracun IsNot Nothing Then Return predracun ' an invoice's pro-forma link (PredracunFakture.vb)
        Dim izPredracuna = PredracunKase(op, firma, ulaz) : If izPredracuna IsNot Nothing Then Return izPredracuna ' a till's receipt from a pro-forma (PredracunKase.vb)
        Dim serijski = SerijskiBrojevi(op, firma, ulaz) : If serijski IsNot Nothing Then Return serijski ' a goods document's serial numbers (SerijskiBrojevi.vb)
        ' The consolidated supplier order made from the customer orders and the supplier order's proposing wizards (Narudzbe.vb).
        Dim zbirne = ZbirneNarudzbe(op, firma, ulaz) : If zbirne IsNot Nothing Then Return zbirne
        Dim izvjestaj2 = Izvjestaji2(op, firma, ulaz) : If izvjestaj2 IsNot Nothing Then Return izvjestaj2 ' The posted orders' lines and the articles' sales (IzvjestajiNalogaIProdaje.vb).
        Dim nalogIspis = IspisRadnogNaloga(op, firma, ulaz) : If nalogIspis IsNot Nothing Then Return nalogIspis ' a work order's prints (RadniNalozi.vb)
        Dim sortirani = IspisListe(op, firma, ulaz) : If sortirani IsNot Nothing Then Return sortirani ' a document's lines in the encrypted sort sent: labels, levelling (IspisListe.vb)
        Dim podforma = Podforme(op, firma, ulaz) : If podforma IsNot Nothing Then Return podforma ' the documents' sub-dialogs (Podforme.vb)
        Dim podforma3 = Podforme3(op, firma, ulaz) : If podforma3 IsNot Nothing Then Return podforma3 ' the payment orders' sub-dialogs (PodformeVirmanaIArtikala.vb)
        Dim podforma4 = Podforme4(op, firma, ulaz) : If podforma4 IsNot Nothing Then Return podforma4 ' sub-dialogs opened only from other screens (PodformeHotela.vb)
        Dim podforma5 = Podforme5(op, firma, ulaz) : If podforma5 IsNot Nothing Then Return podforma5 ' the calculations' sub-dialogs (PodformeKalkulacija.vb)
        Dim podforma7 = Podforme7(op, firma, ulaz) : If podforma7 IsNot Nothing Then Return podforma7 ' the supplier price lists' own price list and min/max, a list's labels (PodformeCjenovnikaDobavljaca.vb)
        Dim podforma8 = Podforme8(op, firma, ulaz) : If podforma8 IsNot Nothing Then Return podforma8 ' the FEFO book's global change and daily control, the dynamic plan (PodformeCRMIRokova.vb)
        Dim podforma10 = Podforme10(op, firma, ulaz) : If podforma10 IsNot Nothing Then Return podforma10 ' the journal's cost split and reposting rules (PodformeDnevnika.vb)
        Dim nacini = PlacanjaFakture(op, firma, ulaz) : If nacini IsNot Nothing Then Return nacini ' an invoice's payment methods (PlacanjaFakture.vb)
        Dim podforma6 = Podforme6(op, firma, ulaz) : If podforma6 IsNot Nothing Then Return podforma6 ' the wholesale invoice screen's sub-dialogs (PodformeFaktura.vb)
        ' The goods inquiries, worked out from the goods documents that Roba.vb keeps (Kartice.vb).
        Dim upit = RobniUpiti(op, firma, ulaz)
        If upit IsNot Nothing Then Return upit
        ' More goods inquiries from the same documents: min/max, best sellers, value cards, sales by partner, inventories' stock, material used (Upiti.vb).
        Dim upiti = Me.Upiti(op, firma, ulaz)
        If upiti IsNot Nothing Then Return upiti
        Dim izvjestaj = Izvjestaji(op, firma, ulaz) : If izvjestaj IsNot Nothing Then Return izvjestaj ' the old stock and the sales realization (Izvjestaji.vb)
        ' The periodic inventories' list, lines and save, worked out from the same documents (Inventure.vb).
        Dim inventure = Me.Inventure(op, firma, ulaz) : If inventure IsNot Nothing Then Return inventure
        ' The goods documents' deletes, a document made from an order and the rate import (Dokumenti.vb).
        Dim brisanje = Dokument(op, firma, ulaz)
        If brisanje IsNot Nothing Then Return brisanje
        Dim bezMenija = Me.BezMenija(op, firma, ulaz) : If bezMenija IsNot Nothing Then Return bezMenija ' pro-forma copies, invoice split (BezMenija.vb)
        ' The goods documents' headers and lines (Roba.vb).
        Dim roba = Robno(op, firma, ulaz)
        If roba IsNot Nothing Then Return roba
        Dim kontrola = Kontrole(op, firma, ulaz) : If kontrola IsNot Nothing Then Return kontrola ' the tools page's controls (Kontrole.vb)
        ' The tools page's jobs (Alati.vb).
        Dim alat = Alati(op, firma, ulaz)
        If alat IsNot Nothing Then Return alat
        ' The auxiliary documents and the reversals (PomocniDokumenti.vb, Reversi.vb).
        Dim pomocni = PomocniDokument(op, firma, ulaz)
        If pomocni IsNot Nothing Then Return pomocni
        Dim reversi = Revers(op, firma, ulaz)
        If reversi IsNot Nothing Then Return reversi
        Dim ostalo2 = Me.Ostalo2(op, firma, ulaz) : If ostalo2 IsNot Nothing Then Return ostalo2 ' a hotel safe deposit's print (SefRegistarIPolog.vb)
        ' The contracts for work's print data (IspisiBezMenija.vb).
        Dim ugovoriOD = IspisUgovoraOD(op, firma, ulaz) : If ugovoriOD IsNot Nothing Then Return ugovoriOD
        Dim real2 = Me.Real2(op, firma, ulaz) : If real2 IsNot Nothing Then Return real2 ' the real estate's turnover and yearly charges, a contract's alerts, Eurostat amounts and documents (RealPotrosnjaIUgovori.vb)
        ' The service's vehicles and work orders, the norms' look-ups, the lease contracts and their Eurostat entries (Servis.vb).
        Dim servisni = Servis(op, firma, ulaz)
        If servisni IsNot Nothing Then Return servisni
        ' The ledger's lines (CloudGK): SnimiStavku keeps them and PopulateGrid reads the same family.
        If op.Contract = "ICloudGK" AndAlso {"SnimiStavku", "PopulateGrid"}.Contains(op.Name) Then porodica = "GKStavke"
        ' An order's lines are those of its kind, number and year (the year of the order's date, as the orders' list gives it).
        If op.Contract = "ICloudGK" AndAlso op.Name = "PopulateGrid" Then
            SyncLock _lock
                Dim stavke = NapraviPogled(Kept(firma, porodica, False), porodica, New List(Of KeyValuePair(Of String, Object)), Nothing)
                For Each r In stavke.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) Not (Tekst(x, "GKM_VN") = Convert.ToString(ulaz("VN")) AndAlso Tekst(x, "GKM_NALOG") = Convert.ToString(ulaz("Nalog")) AndAlso
                                                                                     (IsDBNull(x("GKM_DATNALOG")) OrElse CDate(x("GKM_DATNALOG")).Year = CInt(ulaz("Godina"))))).ToList()
                    stavke.Tables(0).Rows.Remove(r)
                Next
                Return Procitano(op, ulaz, stavke)
            End SyncLock
        End If
        ' The due documents, the compensations and the cessions, from the kept lines (Zatvaranja.vb).
        Dim zatvaranje = Zatvaranja(op, firma, ulaz) : If zatvaranje IsNot Nothing Then Return zatvaranje
        Dim izvjestaj3 = Izvjestaji3(op, firma, ulaz) : If izvjestaj3 IsNot Nothing Then Return izvjestaj3 ' the closing report of partners' documents (ZatvaranjeIOtplatniPlanovi.vb)
        ' The answers below come from the kept lines; while none are kept, these operations are answered as any other.
        Dim gk = If(op.Contract = "ICloudGK", Kept(firma, "GKStavke", False), Nothing)
        If gk IsNot Nothing AndAlso gk.Tables.Count > 0 AndAlso gk.Tables(0).Rows.Count > 0 Then
            Select Case op.Name
                Case "PopulateTreeListView" : Return Nalozi(firma, "GKM_")
                Case "PopulateGridNaloga" : Return Nalozi(firma, "")
                Case "PopulateGridPovratNaloga" : Return Nalozi(firma, "GKM_")
                Case "KarticeIzvjestajiBrzi" : Return BrzaKartica(firma, Convert.ToString(ulaz("nazivIzvjestaja")), Convert.ToString(ulaz("xPar1")))
                Case "BrisiNalog" : Return BrisiNalog(firma, Convert.ToString(ulaz("VN")), Convert.ToString(ulaz("Nalog")), CInt(ulaz("Godina")))
                Case "GK_SS_NaloziReport_Byte" : Return StavkeNaloga(firma, Convert.ToString(ulaz("xNalozi")))
                Case "GKPrometSvega" : Return Promet(firma, CInt(ulaz("iVrsta")))
                ' The cards and the trial balances (Knjiga.vb).
                Case "KarticeIzvjestajBrziByte", "KarticeIzvjestajBrziByteExt", "KarticeIzvjestajBrziPrometByte", "KontaPartneriIzvjestajByte" : Return Kartice(firma, op, ulaz)
                Case "BrutoBilansReport", "BilansKupacaReport", "GKPrometNaloga"
                    Dim sirina = 0
                    Dim odgovor = Bilans(firma, CDate(ulaz("OdDat")), CDate(ulaz("DoDat")), If(op.Name = "BilansKupacaReport", Convert.ToString(ulaz("TipPartnera")), Nothing), sirina, If(op.Name = "GKPrometNaloga", Convert.ToString(ulaz("NizVN")), ""))
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"Sirina", sirina}, {"sMessage", ""}}
                Case "Report_BlagajnickiIzvjestajPeriod" : Return New Dictionary(Of String, Object) From {{"", Blagajna(firma, Convert.ToString(ulaz("Konto")), CDate(ulaz("OdDat")), CDate(ulaz("DoDat")), Convert.ToString(ulaz("ObrJedID")))}}
                Case "GKKarticeIzvjestajObrJed" : Return New Dictionary(Of String, Object) From {{"", KarticaObrJed(firma, ulaz)}, {"sMessage", ""}}
                Case "Kamate_PopulateGRID" : Return New Dictionary(Of String, Object) From {{"", Kamate(firma, Convert.ToString(ulaz("Partner")), CDate(ulaz("NaDan")), CInt(ulaz("IsKupac")))}, {"sMessage", ""}}
                Case "GK_SS_PocStanje_Byte", "GK_SS_PocStanje_Byte_ObrJed" : If CInt(ulaz("iVrsta")) = 1 Then Return New Dictionary(Of String, Object) From {{"", Zip.Spakuj(PocetnoStanje(firma, CInt(Val(ulaz("xGodina"))), op.Name.EndsWith("ObrJed")))}, {"sMessage", ""}}
            End Select
        End If
        Dim bf = BrojFiskalnogRacuna(op, firma, ulaz) : If bf IsNot Nothing Then Return bf
        ' A till's receipt (CloudRMPOS SaveZag): the server makes the header's id, which the receipt's lines take (kept as
        ' the goods documents' lines, Roba.vb, which the invoice lines' read gives back) and its payments (family FaktSta).
        If op.Contract = "ICloudRMPOS" AndAlso op.Name = "SaveZag" Then
            SyncLock _lock
                Dim ds = Kept(firma, "Robno", True)
                Dim zag = NajveciId(ds) + 1
                ZaglavljeRacunaKase(ds, ulaz, zag)
                Dim stavke = RobnaTabela(ds, "tblRMSta")
                If ulaz("dtSta") IsNot Nothing Then
                    For Each r As DataRow In CType(ulaz("dtSta"), DataTable).Rows
                        Dim n = stavke.NewRow()
                        For Each c As DataColumn In r.Table.Columns
                            If stavke.Columns.Contains(c.ColumnName) Then n(c.ColumnName) = r(c)
                        Next
                        n(0) = NajveciId(ds) + 1 : n("RMZ_ID") = zag
                        stavke.Rows.Add(n)
                    Next
                End If
                If ulaz("dtNP") IsNot Nothing Then
                    Dim placanja = CType(ulaz("dtNP"), DataTable).Copy()
                    For Each r As DataRow In placanja.Rows
                        r("RMZ_ID") = zag
                    Next
                    Dim brojac = NajveciId(Kept(firma, "FaktSta", True))
                    Spoji(Kept(firma, "FaktSta", True), placanja, brojac, New Dictionary(Of String, Object))
                End If
                _poslaniKljuc = Nothing
                Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", ds, VrstaOperacije.Snimanje, zag)}}
            End SyncLock
        End If
        ' The service price list: the kept services (ART_VRSTA 347) with their prices (ART_MASA, ART_MASABRUTO) and their
        ' income account's name; KojeStavke 0 and 1 take those for outgoing or incoming invoices (ART_DANITRAJANJA), 2 all.
        If op.Name = "FUCjenovnik_PopulateGrid" Then Return New Dictionary(Of String, Object) From {{"", Usluge(firma, CInt(ulaz("KojeStavke")))}}
        ' Incoming invoices (CloudGK UF_Snimi): the header's values and its cost lines are kept (family UF); the list gives
        ' the headers with their first line, UF_Load one row per line with its header's values.
        If op.Name = "UF_Snimi" Then Return SnimiUlaznuFakturu(firma, ulaz)
        If op.Name = "PopulateGridUlazneFaktureZag" OrElse op.Name = "UF_Load" Then Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", UlazneFakture(firma, op.Name = "UF_Load", ulaz), vrsta, Nothing)}, {"sMessage", ""}}
        ' A service invoice's print data (PrintFaktura_FU): its kept header and lines, one row a line, under the names the report reads.
        ' Its lines in the sort sent encrypted (IspisListe.vb).
        If op.Name = "PrintFaktura_FU" Then
            Dim ispis = IspisFakture(firma, CInt(ulaz("FazID")))
            Poredaj(ispis.Tables("Faktura"), ulaz("xSortirano"), AddressOf IspisnaKolona, "RBR")
            Return New Dictionary(Of String, Object) From {{"", ispis}}
        End If
        ' The hotel's settings, the visit window's lookups and the guest lists are made from the kept property, rooms, room types and categories, articles, prices and stays.
        ' The front desk, the journal, a partner's balance and the folio (Hotel.vb).
        Dim obracun = If(op.Contract = "ICloudHotel", HotelObracun(firma, op, ulaz), Nothing)
        If obracun IsNot Nothing Then Return obracun
        Dim hotelski = If(op.Contract = "ICloudHotel", Hotel(firma, op, ulaz), Nothing)
        If hotelski IsNot Nothing Then Return hotelski
        ' A customer order's print data (PrintNarudzba): as an invoice's, the quantity and amounts from the order lines' ULAZ columns.
        If op.Name = "PrintNarudzba" Then
            Dim ispis = IspisFakture(firma, CInt(ulaz("FazID")))
            SyncLock _lock
                Dim stavke = RobnaTabela(Kept(firma, "Robno", True), "tblRMSta").Select("RMZ_ID = " & CInt(ulaz("FazID")))
                Dim zaglavlje = RobnaTabela(Kept(firma, "Robno", True), "tblRMZag").Select("RMZ_ID = " & CInt(ulaz("FazID")))
                For i = 0 To ispis.Tables("Faktura").Rows.Count - 1
                    ' The way of payment: the number the order's header keeps (RMZ_POS_STOL).
                    ispis.Tables("Faktura").Rows(i)("NACINPLACANJA") = zaglavlje(0)("RMZ_POS_STOL")
                    For Each k In {({"KOL", "RMS_ULAZ"}), ({"OSNOVICA", "RMS_ULAZVPV"}), ({"IZNOSBEZ", "RMS_ULAZVPV"}), ({"IZNOSSA", "RMS_ULAZMPV"})}
                        ispis.Tables("Faktura").Rows(i)(k(0)) = If(IsDBNull(stavke(i)(k(1))), 0D, stavke(i)(k(1)))
                    Next
                Next
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", ispis}}
        End If
        ' A supplier order's print data (PrintNarudzbaDOB): its kept lines, each with its header's values and the supplier's card (P_...).
        If op.Name = "PrintNarudzbaDOB" Then
            Dim ispis As New DataSet("RMIzvjestaji1")
            SyncLock _lock
                Dim robno = Kept(firma, "Robno", True)
                Dim t = RobnaTabela(robno, "tblRMSta").Clone()
                Dim z = RobnaTabela(robno, "tblRMZag").Select("RMZ_ID = " & CInt(ulaz("ZagID"))).FirstOrDefault()
                Dim partneri = Kept(firma, "Partneri", False)
                Dim p = If(z Is Nothing OrElse partneri Is Nothing OrElse partneri.Tables.Count = 0, Nothing, partneri.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("P_SIFRA")) = Convert.ToString(z("RMZ_PARTNER"))))
                For Each izvor In {If(z Is Nothing, Nothing, z.Table), If(p Is Nothing, Nothing, p.Table)}.Where(Function(x) x IsNot Nothing)
                    For Each c As DataColumn In izvor.Columns
                        If Not t.Columns.Contains(c.ColumnName) Then t.Columns.Add(c.ColumnName, c.DataType)
                    Next
                Next
                For Each k In {"PARTNERGRAD", "P_NAZIV", "P_ULICA", "P_ZIP", "P_TEL", "P_FAX", "P_JIB"}.Where(Function(x) Not t.Columns.Contains(x))
                    t.Columns.Add(k)
                Next
                For Each s In RobnaTabela(robno, "tblRMSta").Select("RMZ_ID = " & CInt(ulaz("ZagID")))
                    Dim red = t.NewRow()
                    For Each izvor In {z, p, s}.Where(Function(x) x IsNot Nothing)
                        For Each c As DataColumn In izvor.Table.Columns
                            red(c.ColumnName) = izvor(c)
                        Next
                    Next
                    t.Rows.Add(red)
                Next
                ' In the sort sent encrypted (IspisListe.vb), by the columns the lines have.
                Poredaj(t, ulaz("xSortirano"), Function(k) k, "RMS_ID")
                ispis.Tables.Add(t)
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", ispis}, {"sMessage", ""}}
        End If
        ' The values sent (not the ByRef ones, which come back): scalars filter a read or a delete, and a save of scalars alone keeps them.
        Dim povratni = op.Params.Where(Function(p) p.IsByRef).Select(Function(p) p.Name).ToList()
        Dim skalari = ulaz.Where(Function(p) Not povratni.Contains(p.Key) AndAlso p.Key.IndexOf("firm", StringComparison.OrdinalIgnoreCase) < 0 AndAlso p.Value IsNot Nothing AndAlso (TypeOf p.Value Is String OrElse p.Value.GetType().IsPrimitive OrElse TypeOf p.Value Is Decimal OrElse TypeOf p.Value Is Guid)).ToList()
        Dim filteri = skalari.Where(Function(p) Not TypeOf p.Value Is Boolean AndAlso Not {"", "-1", "0"}.Contains(Convert.ToString(p.Value))).ToList()
        ' A delete or a read of one record (Load, Get ...) takes an id that names no column as the key (first column).
        Dim poKljucu = vrsta = VrstaOperacije.Brisanje OrElse {"Load", "Get", "Ucitaj", "Vrati", "Daj"}.Any(Function(g) op.Name.IndexOf(g, StringComparison.OrdinalIgnoreCase) >= 0)
        ' The print's check of an invoice (KontrolaPrinta): how many lines the server keeps for the header ID.
        If op.Name = "KontrolaPrinta" Then
            Dim stavke As New DataSet("Robno")
            SyncLock _lock
                Dim sve = RobnaTabela(Kept(firma, "Robno", True), "tblRMSta")
                stavke.Tables.Add(sve.Clone())
                For Each r In sve.Select("RMZ_ID = " & CInt(ulaz("ID")))
                    stavke.Tables(0).ImportRow(r)
                Next
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", stavke, vrsta, Nothing)}, {"Stavke", Napravi(GetType(Decimal), "Stavke", stavke, vrsta, Nothing)}}
        End If
        ' A new invoice's number (DajMiNoviBrojFakture): one more than the largest kept for the warehouse, kind and year,
        ' in six digits as the program's own offline answer ("000001").
        If op.Name = "DajMiNoviBrojFakture" Then
            Dim broj As Integer = 0
            SyncLock _lock
                Dim ds = Kept(firma, "Robno", False)
                If ds IsNot Nothing AndAlso ds.Tables.Contains("tblRMZag") Then
                    For Each r As DataRow In ds.Tables("tblRMZag").Rows
                        Dim n As Integer
                        If Convert.ToString(r("RMZ_SKLADISTE")) = Convert.ToString(ulaz("skladiste")) AndAlso Convert.ToString(r("RMZ_VD")) = Convert.ToString(ulaz("vrstaDokumenta")) AndAlso
                           Not IsDBNull(r("RMZ_DATDOK")) AndAlso CDate(r("RMZ_DATDOK")).Year = CInt(ulaz("godinaDokumenta")) AndAlso Integer.TryParse(Convert.ToString(r("RMZ_DOK")), n) Then broj = Math.Max(broj, n)
                    Next
                End If
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", (broj + 1).ToString("000000")}}
        End If
        ' Another document's new number (DajMiNoviBrojDokumenta; the supplier orders' of every warehouse,
        ' DajMiNoviBrojDokumentaNarudzbaDob): one more than the largest kept for the (warehouse,) kind and year.
        If op.Name = "DajMiNoviBrojDokumenta" OrElse op.Name = "DajMiNoviBrojDokumentaNarudzbaDob" Then
            Dim broj As Integer = 0
            SyncLock _lock
                Dim ds = Kept(firma, "Robno", False)
                If ds IsNot Nothing AndAlso ds.Tables.Contains("tblRMZag") Then
                    For Each r As DataRow In ds.Tables("tblRMZag").Rows
                        Dim n As Integer
                        If (Not ulaz.ContainsKey("skladiste") OrElse Convert.ToString(r("RMZ_SKLADISTE")) = Convert.ToString(ulaz("skladiste"))) AndAlso Convert.ToString(r("RMZ_VD")) = Convert.ToString(ulaz("VD")) AndAlso
                           Not IsDBNull(r("RMZ_DATDOK")) AndAlso CDate(r("RMZ_DATDOK")).Year = CInt(ulaz("godinaDokumenta")) AndAlso Integer.TryParse(Convert.ToString(r("RMZ_DOK")), n) Then broj = Math.Max(broj, n)
                    Next
                End If
            End SyncLock
            Return New Dictionary(Of String, Object) From {{"", (broj + 1).ToString("000000")}}
        End If
        Dim izlaz As New Dictionary(Of String, Object)
        SyncLock _lock
            Dim id As Object = Nothing
            Dim podaci = ulaz.Values.Where(Function(v) TypeOf v Is DataSet OrElse TypeOf v Is DataTable).ToList()
            If vrsta = VrstaOperacije.Snimanje AndAlso podaci.Count = 0 Then
                ' A save of plain values (and dates) keeps them as one row; flags such as isNew are not data.
                Dim red As New DataTable(porodica)
                For Each p In ulaz.Where(Function(x) skalari.Contains(x) OrElse (TypeOf x.Value Is Date AndAlso Not povratni.Contains(x.Key))).Where(Function(x) Not TypeOf x.Value Is Boolean)
                    red.Columns.Add(p.Key, p.Value.GetType())
                Next
                ' The row's own id (a value named ID, else one named after the family: TipID of TipVozila_Snimi) is its key,
                ' wherever it is sent (Sobe_Snimi and TipVozila_Snimi send it after their parent's id).
                Dim vlastiti = red.Columns.Cast(Of DataColumn)().OrderBy(Function(c) c.ColumnName <> "ID").FirstOrDefault(Function(c) c.ColumnName = "ID" OrElse (c.ColumnName.Length > 2 AndAlso c.ColumnName.EndsWith("ID") AndAlso porodica.StartsWith(c.ColumnName.Substring(0, c.ColumnName.Length - 2), StringComparison.OrdinalIgnoreCase)))
                If vlastiti IsNot Nothing Then vlastiti.SetOrdinal(0)
                ' A date left empty comes as the least date: kept as no value.
                Dim vrijednosti = red.Columns.Cast(Of DataColumn)().Select(Function(c) If(Date.MinValue.Equals(ulaz(c.ColumnName)), DBNull.Value, ulaz(c.ColumnName))).ToArray()
                ' A family whose table the seed names keeps the values in that table's columns, in the order sent,
                ' when each value fits its column (another contract's operation of the same family name sends others).
                Dim sema = Kept(firma, porodica, False)
                If sema IsNot Nothing AndAlso sema.Tables.Count > 0 AndAlso red.Columns.Count > 0 AndAlso sema.Tables(0).Columns.Count >= red.Columns.Count AndAlso
                   Enumerable.Range(0, red.Columns.Count).All(Function(i) Pristaje(vrijednosti(i), sema.Tables(0).Columns(i).DataType)) Then
                    red.TableName = sema.Tables(0).TableName
                    For i = 0 To red.Columns.Count - 1
                        red.Columns(i).ColumnName = sema.Tables(0).Columns(i).ColumnName
                    Next
                End If
                If red.Columns.Count > 0 Then
                    red.Rows.Add(vrijednosti)
                    podaci.Add(red)
                End If
                ' A save of one data-contract object (e.g. Snimi_MojaFirma's classMojaFirma) keeps its simple properties
                ' as the family's one row, in place of the row kept before.
                For Each o In ulaz.Values.Where(Function(v) v IsNot Nothing AndAlso v.GetType().GetCustomAttribute(Of Runtime.Serialization.DataContractAttribute)() IsNot Nothing)
                    Dim svojstva = o.GetType().GetProperties().Where(Function(p) p.CanRead AndAlso p.GetIndexParameters().Length = 0 AndAlso (p.PropertyType.IsPrimitive OrElse {GetType(String), GetType(Decimal), GetType(Date)}.Contains(p.PropertyType))).ToList()
                    ' A request body (Budzet_Snimi's) has fields only, given above as the operation's own values.
                    If svojstva.Count = 0 Then Continue For
                    Dim t As New DataTable(porodica)
                    For Each p In svojstva
                        t.Columns.Add(p.Name, p.PropertyType)
                    Next
                    t.Rows.Add(svojstva.Select(Function(p) If(p.GetValue(o), DBNull.Value)).ToArray())
                    Dim staro = Kept(firma, porodica, True)
                    If staro.Tables.Contains(porodica) Then staro.Tables.Remove(porodica)
                    podaci.Add(t)
                Next
            End If
            _poslaniKljuc = Nothing
            If podaci.Count > 0 AndAlso vrsta <> VrstaOperacije.Brisanje Then
                Dim prva = If(TypeOf podaci(0) Is DataSet, CType(podaci(0), DataSet).Tables.Cast(Of DataTable)().FirstOrDefault(), CType(podaci(0), DataTable))
                If prva IsNot Nothing AndAlso prva.Columns.Count > 0 AndAlso prva.Rows.Count > 0 Then _poslaniKljuc = prva.Rows(0)(0)
                Dim kljuc = firma & "|" & porodica
                Dim ds = Kept(firma, porodica, True)
                Dim brojac = Math.Max(If(_brojaci.ContainsKey(kljuc), _brojaci(kljuc), 0), NajveciId(ds))
                Dim noviKljucevi As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For Each v In podaci
                    For Each t In If(TypeOf v Is DataSet, CType(v, DataSet).Tables.Cast(Of DataTable)().ToArray(), {CType(v, DataTable)})
                        ' A new ledger line is added under the next id whatever id it carries (the screens' temporary ids repeat).
                        If porodica = "GKStavke" AndAlso op.Name = "SnimiStavku" AndAlso True.Equals(ulaz("isNew")) AndAlso t.Rows.Count > 0 Then t.Columns(0).ReadOnly = False : t.Rows(0)(0) = -1
                        Dim k = Spoji(ds, t, brojac, noviKljucevi)
                        If id Is Nothing Then id = k
                    Next
                Next
                _brojaci(kljuc) = brojac
            ElseIf vrsta = VrstaOperacije.Brisanje Then
                Dim ds = Kept(firma, porodica, False)
                If ds IsNot Nothing Then
                    For Each t As DataTable In ds.Tables
                        For Each r In Odabrani(t, filteri, Kljuc(ds, poKljucu), filteri.Count = 0 AndAlso podaci.Count = 0)
                            t.Rows.Remove(r)
                        Next
                    Next
                    ' Rows sent to a delete name the kept rows of their table by key (first column).
                    For Each v In podaci
                        For Each ulazna In If(TypeOf v Is DataSet, CType(v, DataSet).Tables.Cast(Of DataTable)().ToArray(), {CType(v, DataTable)})
                            Dim t = ds.Tables(ulazna.TableName)
                            If t Is Nothing OrElse ulazna.Columns.Count = 0 Then Continue For
                            Dim kljucevi = ulazna.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).Select(Function(r) Convert.ToString(r(0))).ToList()
                            For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) kljucevi.Contains(Convert.ToString(x(0)))).ToList()
                                t.Rows.Remove(r)
                            Next
                        Next
                    Next
                End If
            End If
            Dim pogled = NapraviPogled(Kept(firma, porodica, False), porodica, If(vrsta = VrstaOperacije.Citanje, filteri, New List(Of KeyValuePair(Of String, Object))), Kljuc(Kept(firma, porodica, False), poKljucu))
            ' The makes' list (MarkeVozila_PopulateGrid) gives with them the types and models, which their own saves keep apart.
            If op.Name = "MarkeVozila_PopulateGrid" Then
                For Each p In {"TipVozila", "ModelVozila"}.Select(Function(x) Kept(firma, x, False)).Where(Function(x) x IsNot Nothing)
                    pogled.Merge(p)
                Next
            End If
            If op.ReturnType IsNot Nothing Then izlaz("") = Napravi(op.ReturnType, "Result", pogled, vrsta, id)
            For Each p In op.Params.Where(Function(x) x.IsByRef)
                izlaz(p.Name) = Napravi(p.Type, p.Name, pogled, vrsta, id, ulaz(p.Name))
            Next
        End SyncLock
        Return izlaz
    End Function

    ''' <summary>The kept services of the price list, with the columns the list shows beside the article's own.</summary>
    Private Function Usluge(firma As String, kojeStavke As Integer) As DataSet
        Dim odgovor As New DataSet("FUCjenovnik")
        SyncLock _lock
            Dim artikli = Kept(firma, "Artikli", False), konta = Kept(firma, "Konta", False)
            Dim t = artikli.Tables("tblArtikli").Clone()
            For Each k In {"CIJENABEZ", "CIJENASA"}
                t.Columns.Add(k, GetType(Decimal))
            Next
            t.Columns.Add("K_OPISKONTA")
            For Each r In artikli.Tables("tblArtikli").Select("ART_VRSTA = '347'" & If(kojeStavke = 2, "", " AND ART_DANITRAJANJA = " & kojeStavke))
                Dim n = t.Rows.Add(r.ItemArray)
                n("CIJENABEZ") = r("ART_MASA") : n("CIJENASA") = r("ART_MASABRUTO")
                Dim konto = If(konta Is Nothing, Nothing, konta.Tables(0).Select("K_KONTO = '" & Convert.ToString(r("ART_USLUGEPRIHOD")).Replace("'", "''") & "'").FirstOrDefault())
                If konto IsNot Nothing Then n("K_OPISKONTA") = konto("K_OPISKONTA")
            Next
            odgovor.Tables.Add(t)
        End SyncLock
        Return odgovor
    End Function

    ' The header columns of an incoming invoice and the UF_Snimi values they are kept from.
    Private Shared ReadOnly UlaznaZaglavlje As Tuple(Of String, String, Type)() = {
        Tuple.Create("RMZ_DOK", "DokBrojKalk", GetType(String)), Tuple.Create("RMZ_DATDOK", "DatDok", GetType(Date)), Tuple.Create("RMZ_DOKPRATECI", "PomDok", GetType(String)),
        Tuple.Create("RMZ_PARTNER", "Partner", GetType(String)), Tuple.Create("RMZ_FAKIZNOS", "IznosSAPDV", GetType(Decimal)), Tuple.Create("RMZ_PDVDA", "PDVDa", GetType(Decimal)),
        Tuple.Create("RMZ_PDVNE", "PDVNe", GetType(Decimal)), Tuple.Create("RMZ_OBRJED", "ObrJed", GetType(String)), Tuple.Create("RMZ_DPO", "DPO", GetType(Date)),
        Tuple.Create("RMZ_POS_SIFRAOSIGURANJA", "Oznaka", GetType(String)), Tuple.Create("RMZ_NARUDZBA", "Narudzba", GetType(String))}

    Private Shared Function UlaznaZaglavlja() As DataTable
        Dim z As New DataTable("Zaglavlja")
        z.Columns.Add("RMZ_ID", GetType(Integer))
        For Each k In UlaznaZaglavlje
            z.Columns.Add(k.Item1, k.Item3)
        Next
        Return z
    End Function

    ''' <summary>Keeps an incoming invoice: its header (a new one, ZagID -1, under the next free id) and its cost lines in place of those kept before; gives the header's id.</summary>
    Private Function SnimiUlaznuFakturu(firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim id = CInt(ulaz("ZagID"))
        SyncLock _lock
            Dim ds = Kept(firma, "UF", True)
            If Not ds.Tables.Contains("Zaglavlja") Then
                ds.Tables.Add(UlaznaZaglavlja())
                Dim stavke = CType(ulaz("DSSTA"), DataSet).Tables(0).Clone()
                stavke.Columns.Add("RMZ_ID", GetType(Integer))
                ds.Tables.Add(stavke)
            End If
            Dim z = ds.Tables("Zaglavlja"), s = ds.Tables(1)
            If id <= 0 Then id = z.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("RMZ_ID"))).DefaultIfEmpty(0).Max() + 1
            For Each r In z.Select("RMZ_ID = " & id).Concat(s.Select("RMZ_ID = " & id)).ToList()
                r.Table.Rows.Remove(r)
            Next
            z.Rows.Add({CObj(id)}.Concat(UlaznaZaglavlje.Select(Function(k) ulaz(k.Item2))).ToArray())
            For Each r As DataRow In CType(ulaz("DSSTA"), DataSet).Tables(0).Rows
                Dim n = s.Rows.Add(r.ItemArray.Concat({CObj(id)}).ToArray())
                If CInt(n("RMS_ID")) <= 0 Then n("RMS_ID") = s.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("RMS_ID"))).Max() + 1
            Next
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", id}, {"sMessage", ""}}
    End Function

    ''' <summary>The kept incoming invoices as the list reads them (one row a header, its first line as Sifra) or as UF_Load reads one (one row a line).</summary>
    Private Function UlazneFakture(firma As String, poStavkama As Boolean, ulaz As Dictionary(Of String, Object)) As DataSet
        Dim t As New DataTable("Zaglavlja")
        Dim odgovor As New DataSet("UlazneFakture")
        odgovor.Tables.Add(t)
        SyncLock _lock
            Dim ds = Kept(firma, "UF", False)
            Dim naziv = Function(porodica As String, kljuc As String, vrijednost As Object, kolona As String)
                            Dim p = Kept(firma, porodica, False)
                            Dim r = If(p Is Nothing OrElse p.Tables.Count = 0, Nothing, p.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x(kljuc)) = Convert.ToString(vrijednost)))
                            Return If(r Is Nothing, "", Convert.ToString(r(kolona)))
                        End Function
            Dim ima = ds IsNot Nothing AndAlso ds.Tables.Contains("Zaglavlja")
            t.Merge(UlaznaZaglavlja())
            For Each k In If(poStavkama, {"P_NAZIV", "OJ_NAZIV", "RMS_ID", "RMS_SIFRA", "ART_NAZIV", "RMS_ULAZ", "RMS_ULAZVPV"}, {"PARTNERNAZIV", "OBRJEDNAZIV", "Sifra", "RMZ_DDC", "DOCFLAG"})
                t.Columns.Add(k, If(k = "RMS_ULAZ" OrElse k = "RMS_ULAZVPV", GetType(Decimal), If(k = "RMS_ID" OrElse k = "DOCFLAG", GetType(Integer), GetType(String))))
            Next
            For Each z As DataRow In If(ima, ds.Tables("Zaglavlja").Rows.Cast(Of DataRow)().ToArray(), {})
                If poStavkama AndAlso CInt(z("RMZ_ID")) <> CInt(ulaz("ZagID")) Then Continue For
                ' The list leaves out the posted ones (UlazneKnjizenje.vb).
                If Not poStavkama AndAlso UlaznaProknjizena(ds, z("RMZ_ID")) Then Continue For
                Dim stavke = ds.Tables(1).Select("RMZ_ID = " & CInt(z("RMZ_ID")))
                Dim prvi = z.ItemArray.Concat({CObj(naziv("Partneri", "P_SIFRA", z("RMZ_PARTNER"), "P_NAZIV")), naziv("ObrJed", "OJ_ID", z("RMZ_OBRJED"), "OJ_NAZIV")}).ToArray()
                If Not poStavkama Then
                    t.Rows.Add(prvi.Concat({If(stavke.Length = 0, DBNull.Value, stavke(0)("SIFRA")), "", CObj(0)}).ToArray())
                    Continue For
                End If
                For Each s In stavke
                    t.Rows.Add(prvi.Concat({s("RMS_ID"), s("SIFRA"), s("NAZIV"), s("KOL"), s("IZNOS")}).ToArray())
                Next
            Next
        End SyncLock
        Return odgovor
    End Function

    ' The print columns of an invoice and the kept header (RMZag) or line (RMSta) column each is read from; numbers and dates typed.
    Private Shared ReadOnly IspisKolone As String()() = {
        ({"DOK", "RMZ_DOK"}), ({"DATDOK", "RMZ_DATDOK"}), ({"DPO", "RMZ_DPO"}), ({"VALUTA", "RMZ_VALUTA"}), ({"NAPOMENA", "RMZ_NAPOMENA"}), ({"KONTO", "RMZ_SKLADISTE"}),
        ({"FISKLANI_ISJECAK", "RMZ_BF"}), ({"PARTNER_SIFRA", "RMZ_PARTNER"}), ({"PARTNER_NAZIV", "PARTNERNAZIV"}), ({"PRIMALAC_OPIS", "RMZ_PRIMALACOPIS"}), ({"OTPREMNICE", "RMZ_DOKPRATECI"}),
        ({"DATUM_OTPREME", "RMZ_DATDOKPRATECI"}), ({"OZNAKA", "RMZ_POS_SIFRAOSIGURANJA"}), ({"VOZAC", "RMZ_VOZAC"}), ({"NARUDZBA_BROJ", "RMZ_NARUDZBA"}), ({"NARUDZBA_DATUM", "RMZ_DATNARUDZBE"}),
        ({"ARTIKAL_SIFRA", "RMS_SIFRA"}), ({"ARTIKAL_NAZIV", "ART_NAZIV"}), ({"ARTIKAL_JM", "ART_JM"}), ({"ARTIKAL_KAT", "ART_KATBR"}), ({"ARTIKAL_GRUPA", "AGP_NAZIV"}), ({"PAKOVANJE", "ART_PAKOVANJE"}),
        ({"KOL", "RMS_IZLAZ"}), ({"CIJENABEZ", "RMS_VPC"}), ({"CIJENASA", "RMS_MPC"}), ({"POPUST", "RMS_POPUSTV"}), ({"POPUSTPOS", "RMS_POPUSTPOS"}), ({"POPUSTPOSRACUNICA", "RMS_POPUSTRACUNICA"}),
        ({"POPUSTOPIS", "RMS_POPUSTOPIS"}), ({"RMS_TARIFA", "RMS_TARIFA"}), ({"POREZPOS", "RMS_POREZPOS"}), ({"RMS_POREZPOS", "RMS_POREZPOS"}), ({"POREZ", "RMS_POREZ"}), ({"POREZ_PRECIZNI", "RMS_IZLAZPOREZV"}),
        ({"OSNOVICA", "RMS_IZLAZVPV"}), ({"IZNOSBEZ", "RMS_IZLAZVPV"}), ({"IZNOSSA", "RMS_IZLAZMPV"}), ({"DODATNIOPIS", "RMS_DODATNIOPIS"}), ({"SERBR", "RMS_SERBR"}), ({"GARANCIJA", "RMS_GARANCIJA"}),
        ({"ROKTRAJANJA", "RMS_ROK"}), ({"CIJENAPOPUSTBEZ", ""}), ({"CIJENAPOPUSTSA", ""}), ({"POPUST_IZNOS", ""}), ({"UPLATA", ""}), ({"MASA", ""}), ({"MASABRUTO", ""}), ({"ZAPREMINA", ""}),
        ({"TROSARINA", ""}), ({"TROSARINAIZNOS", ""}), ({"PRELEVMAN", ""}), ({"BEZTROSARINE", ""}), ({"RBR", ""}), ({"KO", ""}), ({"JUZER", ""}), ({"UGOVOR", ""}), ({"UG_DATUMUGOVORA", ""}),
        ({"NACINPLACANJA", ""}), ({"MJESTOIZDAVANJA", ""}), ({"ARTIKAL_BARKOD", ""}), ({"PARTNER_GRAD", ""}), ({"PARTNER_KANTON", ""}), ({"PARTNER_ZIP", ""}), ({"PARTNER_ULICA", ""}),
        ({"PARTNER_TEL", ""}), ({"PARTNER_JMB", ""}), ({"PARTNER_DRZAVA", ""}), ({"PNB", ""}), ({"KOMERCIJALIST_NAZIV", ""}), ({"ISPORUKA", ""})}

    ''' <summary>The print data of a kept invoice: table Faktura, one row a line with its header's values (the discounted unit prices and the discount from the line's amounts), and its payment methods (NP).</summary>
    Private Function IspisFakture(firma As String, fazID As Integer) As DataSet
        Dim odgovor As New DataSet("RMIzvjestaji1")
        Dim t = odgovor.Tables.Add("Faktura")
        Dim brojevi = {"KOL", "CIJENABEZ", "CIJENASA", "POPUST", "POPUSTPOS", "POREZPOS", "RMS_POREZPOS", "POREZ", "POREZ_PRECIZNI", "OSNOVICA", "IZNOSBEZ", "IZNOSSA", "CIJENAPOPUSTBEZ", "CIJENAPOPUSTSA",
                       "POPUST_IZNOS", "UPLATA", "MASA", "MASABRUTO", "ZAPREMINA", "TROSARINA", "TROSARINAIZNOS", "PRELEVMAN", "BEZTROSARINE", "PAKOVANJE"}
        For Each k In IspisKolone
            t.Columns.Add(k(0), If(brojevi.Contains(k(0)), GetType(Decimal), If({"DATDOK", "DPO", "DATUM_OTPREME", "NARUDZBA_DATUM", "UG_DATUMUGOVORA"}.Contains(k(0)), GetType(Date), If(k(0) = "KONTO" OrElse k(0) = "RBR", GetType(Integer), GetType(String)))))
        Next
        odgovor.Tables.Add("NP").Columns.Add("NP_NAZIV")
        SyncLock _lock
            Dim z = RobnaTabela(Kept(firma, "Robno", True), "tblRMZag").Select("RMZ_ID = " & fazID).FirstOrDefault()
            If z Is Nothing Then Return odgovor
            For Each s In RobnaTabela(Kept(firma, "Robno", True), "tblRMSta").Select("RMZ_ID = " & fazID)
                Dim red = t.NewRow()
                For Each k In IspisKolone.Where(Function(x) x(1) <> "")
                    Dim izvor = If(z.Table.Columns.Contains(k(1)), z(k(1)), If(s.Table.Columns.Contains(k(1)), s(k(1)), DBNull.Value))
                    red(k(0)) = If(IsDBNull(izvor) OrElse (TypeOf izvor Is Date AndAlso CDate(izvor) = Date.MinValue), If(brojevi.Contains(k(0)), CObj(0D), If(t.Columns(k(0)).DataType Is GetType(String), CObj(""), DBNull.Value)), izvor)
                Next
                For Each k In brojevi.Where(Function(x) IsDBNull(red(x)))
                    red(k) = 0D
                Next
                red("RBR") = t.Rows.Count + 1
                If CDec(red("KOL")) <> 0 Then red("CIJENAPOPUSTBEZ") = CDec(red("IZNOSBEZ")) / CDec(red("KOL")) : red("CIJENAPOPUSTSA") = CDec(red("IZNOSSA")) / CDec(red("KOL"))
                red("POPUST_IZNOS") = CDec(red("CIJENABEZ")) * CDec(red("KOL")) - CDec(red("IZNOSBEZ"))
                t.Rows.Add(red)
            Next
        End SyncLock
        Return odgovor
    End Function

    ''' <summary>The ledger's orders: one row per order type, number and year of the kept lines (columns VN ... with the given prefix), with their key LokalniID (type-number-year).</summary>
    Private Function Nalozi(firma As String, prefiks As String) As Dictionary(Of String, Object)
        Dim t As New DataTable("Nalozi")
        t.Columns.Add(prefiks & "VN") : t.Columns.Add(prefiks & "NALOG") : t.Columns.Add(prefiks & "DATNALOG", GetType(Date)) : t.Columns.Add(prefiks & "GODINA", GetType(Short)) : t.Columns.Add("LokalniID")
        SyncLock _lock
            Dim ds = Kept(firma, "GKStavke", False)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                For Each r As DataRow In ds.Tables(0).Rows
                    Dim godina = CShort(CDate(r("GKM_DATNALOG")).Year)
                    If t.Select(String.Format("{0}VN = '{1}' AND {0}NALOG = '{2}' AND {0}GODINA = {3}", prefiks, r("GKM_VN"), r("GKM_NALOG"), godina)).Length = 0 Then
                        t.Rows.Add(r("GKM_VN"), r("GKM_NALOG"), r("GKM_DATNALOG"), godina, r("GKM_VN") & "-" & r("GKM_NALOG") & "-" & godina)
                    End If
                Next
            End If
        End SyncLock
        Dim odgovor As New DataSet("Nalozi")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
    End Function

    ''' <summary>The quick card (table BrzaKartica): the kept ledger lines of one account ("Konta") or else of one partner.</summary>
    Private Function BrzaKartica(firma As String, naziv As String, sifra As String) As Dictionary(Of String, Object)
        Dim t As New DataTable("BrzaKartica")
        For Each k In {"ID", "RBR", "GRUPA", "VN", "NALOG", "DATNALOG", "DOK", "DATDOK", "DPO", "OPIS", "OBRJED", "DUG", "POT", "SAL"}
            t.Columns.Add(k, If({"ID", "RBR"}.Contains(k), GetType(Integer), If(k.StartsWith("DAT") OrElse k = "DPO", GetType(Date), If({"DUG", "POT", "SAL"}.Contains(k), GetType(Decimal), GetType(String)))))
        Next
        SyncLock _lock
            Dim ds = Kept(firma, "GKStavke", False)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                For Each r As DataRow In ds.Tables(0).Rows
                    If Convert.ToString(r(If(naziv = "Konta", "GKM_KONTO", "GKM_PARTNER"))) <> sifra Then Continue For
                    Dim dug = If(IsDBNull(r("GKM_DUGUJE")), 0D, CDec(r("GKM_DUGUJE"))), pot = If(IsDBNull(r("GKM_POTRAZUJE")), 0D, CDec(r("GKM_POTRAZUJE")))
                    t.Rows.Add(r("GKM_ID"), 0, sifra, r("GKM_VN"), r("GKM_NALOG"), r("GKM_DATNALOG"), r("GKM_DOK"), r("GKM_DATDOK"), r("GKM_DPO"), r("GKM_OPIS"), r("GKM_OBRJED"), dug, pot, dug - pot)
                Next
            End If
        End SyncLock
        Dim odgovor As New DataSet("Izvjestaji1")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
    End Function

    ''' <summary>Takes an order back: its kept ledger lines are removed.</summary>
    Private Function BrisiNalog(firma As String, vn As String, nalog As String, godina As Integer) As Dictionary(Of String, Object)
        Dim obrisano = False
        SyncLock _lock
            Dim ds = Kept(firma, "GKStavke", False)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                For Each r In ds.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("GKM_VN")) = vn AndAlso Convert.ToString(x("GKM_NALOG")) = nalog AndAlso CDate(x("GKM_DATNALOG")).Year = godina).ToList()
                    ds.Tables(0).Rows.Remove(r)
                    obrisano = True
                Next
            End If
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", obrisano}, {"sMessage", ""}}
    End Function

    ''' <summary>The kept ledger lines of the orders named 'VN-number-year' (comma-separated), zipped as the report reads them.</summary>
    Private Function StavkeNaloga(firma As String, nalozi As String) As Dictionary(Of String, Object)
        Dim kopija As New DataSet("Nalozi")
        SyncLock _lock
            Dim ds = Kept(firma, "GKStavke", False)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                Dim t = ds.Tables(0).Clone()
                For Each r As DataRow In ds.Tables(0).Rows
                    If nalozi.Contains("'" & Convert.ToString(r("GKM_VN")) & "-" & Convert.ToString(r("GKM_NALOG")) & "-" & CDate(r("GKM_DATNALOG")).Year & "'") Then t.ImportRow(r)
                Next
                kopija.Tables.Add(t)
            End If
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", Zip.Spakuj(kopija)}, {"sMessage", ""}}
    End Function

    ''' <summary>The turnover of the kept ledger lines (table Promet): by account for iVrsta 3, else by partner (lines with one).</summary>
    Private Function Promet(firma As String, vrsta As Integer) As Dictionary(Of String, Object)
        Dim t As New DataTable("Promet")
        t.Columns.Add("SIFRA") : t.Columns.Add("KONTO") : t.Columns.Add("NAZIV")
        t.Columns.Add("DUGUJE", GetType(Decimal)) : t.Columns.Add("POTRAZUJE", GetType(Decimal)) : t.Columns.Add("SALDO", GetType(Decimal))
        SyncLock _lock
            Dim ds = Kept(firma, "GKStavke", False)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                Dim poKontu = vrsta = 3
                For Each r As DataRow In ds.Tables(0).Rows
                    Dim sifra = Convert.ToString(r(If(poKontu, "GKM_KONTO", "GKM_PARTNER")))
                    If sifra = "" Then Continue For
                    Dim red = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CStr(x(If(poKontu, "KONTO", "SIFRA"))) = sifra)
                    If red Is Nothing Then red = t.Rows.Add(If(poKontu, "", sifra), If(poKontu, sifra, Convert.ToString(r("GKM_KONTO"))), Convert.ToString(r(If(poKontu, "K_OPISKONTA", "PARTNER"))), 0D, 0D, 0D)
                    red("DUGUJE") = CDec(red("DUGUJE")) + CDec(If(IsDBNull(r("GKM_DUGUJE")), 0D, r("GKM_DUGUJE")))
                    red("POTRAZUJE") = CDec(red("POTRAZUJE")) + CDec(If(IsDBNull(r("GKM_POTRAZUJE")), 0D, r("GKM_POTRAZUJE")))
                    red("SALDO") = CDec(red("DUGUJE")) - CDec(red("POTRAZUJE"))
                Next
            End If
        End SyncLock
        Dim odgovor As New DataSet("Izvjestaji1")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
    End Function

    ''' <summary>
    ''' The hotel's answers made from what was kept: the property's settings (GetHotelDefaults, from its Objekti row), the
    ''' visit window's rooms of the property, room types and categories (VM value, DM shown) and services (the articles
    ''' priced in the hotel's warehouse), the lists of arrivals, departures and stays in house; Nothing for other operations.
    ''' </summary>
    Private Function Hotel(firma As String, op As Operacija, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim redovi = Function(porodica As String) As IEnumerable(Of DataRow)
                         Dim ds = Kept(firma, porodica, False)
                         Return If(ds Is Nothing OrElse ds.Tables.Count = 0, New DataRow() {}, ds.Tables(0).Rows.Cast(Of DataRow)().ToArray())
                     End Function
        Dim tabela = Function(ds As DataSet, ime As String, kolone As String()) As DataTable
                         Dim t = ds.Tables.Add(ime)
                         For Each k In kolone
                             t.Columns.Add(k, If((k = "VM" AndAlso ime = "Sobe") OrElse {"SKC_AKTIVNO", "TIPFLAG", "KATFLAG"}.Contains(k), GetType(Integer), If(k = "SKC_CIJENASA", GetType(Decimal), GetType(String))))
                         Next
                         Return t
                     End Function
        Dim odgovor As New DataSet(op.Name)
        SyncLock _lock
            Select Case op.Name
                Case "GetHotelDefaults"
                    Dim t = tabela(odgovor, "HotelDefaults", {"OBJEKATID", "OB_NAZIV", "SKLADISTEID", "SKLADISTEMINIID", "START", "END"})
                    For Each r In redovi("Objekti").Where(Function(x) Convert.ToString(x("OBJ_ID")) = Convert.ToString(ulaz("ObjekatID")))
                        t.Rows.Add(r("OBJ_ID"), r("OBJ_NAZIV"), r("OBJ_SKLADISTE"), r("OBJ_SKLADISTEMINI"), r("OBJ_START"), r("OBJ_END"))
                    Next
                Case "Posjete_PopulateRepositorySobe"
                    Dim t = tabela(odgovor, "Sobe", {"VM", "DM", "SOB_TIPID", "SOB_KATEGORIJAID"})
                    For Each r In redovi("Sobe").Where(Function(x) Convert.ToString(x("ObjekatID")) = Convert.ToString(ulaz("ObjekatID")))
                        t.Rows.Add(r("ID"), r("Broj"), r("Tip"), r("Kat"))
                    Next
                Case "Posjete_PopulateRepositoryTipKat"
                    For Each porodica In {"TipoviSoba", "KategorijeSoba"}
                        Dim t = tabela(odgovor, porodica, {"VM", "DM"})
                        For Each r In redovi(porodica)
                            t.Rows.Add(r(0), r(1))
                        Next
                    Next
                Case "Posjete_PopulateRepositoryUsluge"
                    Dim t = tabela(odgovor, "Usluge", {"VM", "DM", "NAZIV", "GRUPA", "SKC_CIJENASA", "SKC_AKTIVNO", "TIPNIZ", "TIPFLAG", "KATNIZ", "KATFLAG"})
                    For Each c In redovi("SkladCijene_Stream").Where(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = Convert.ToString(ulaz("SkladID")))
                        Dim a = redovi("Artikli").FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = Convert.ToString(c("SKC_SIFRA")))
                        If a IsNot Nothing Then t.Rows.Add(a("ART_SIFRA"), a("ART_NAZIV"), a("ART_NAZIV"), a("ART_GRUPA"), c("SKC_CIJENASA"), If(IsDBNull(c("SKC_AKTIVNO")), 1, c("SKC_AKTIVNO")), "", 0, "", 0)
                    Next
                Case "Arrival_Departure_Dnevnik_PopulateGrid"
                    ' The property's stays that arrive (stay's start, else the reservation's) or leave in the period, or
                    ' for the journal ("Dnevnik") the checked-in stays that cover it.
                    Dim ds = Kept(firma, "Posjete", False)
                    Dim t = If(ds Is Nothing OrElse ds.Tables.Count = 0, New DataTable("Posjete"), ds.Tables(0).Clone())
                    Dim od = CDate(ulaz("OdDatum")).Date, [do] = CDate(ulaz("DoDatum")).Date
                    Dim dan = Function(r As DataRow, bor As String, rez As String) CDate(If(IsDBNull(r(bor)), r(rez), r(bor))).Date
                    For Each r In redovi("Posjete").Where(Function(x) Convert.ToString(x("POSS_OBJEKATID")) = Convert.ToString(ulaz("ObjekatID")))
                        Dim dolazak = dan(r, "POSS_ODBOR", "POSS_ODREZ"), odlazak = dan(r, "POSS_DOBOR", "POSS_DOREZ")
                        Select Case Convert.ToString(ulaz("Posiljalac"))
                            Case "Departure" : If odlazak < od OrElse odlazak > [do] Then Continue For
                            Case "Dnevnik" : If Not True.Equals(r("POSS_CHECKIN")) OrElse dolazak > [do] OrElse odlazak < od Then Continue For
                            Case Else : If dolazak < od OrElse dolazak > [do] Then Continue For
                        End Select
                        t.ImportRow(r)
                    Next
                    odgovor.Tables.Add(t)
                Case Else
                    Return Nothing
            End Select
        End SyncLock
        Dim izlaz As New Dictionary(Of String, Object) From {{"", odgovor}}
        For Each p In op.Params.Where(Function(x) x.IsByRef)
            izlaz(p.Name) = ""
        Next
        Return izlaz
    End Function

    Private Shared Function Pristaje(v As Object, t As Type) As Boolean
        If v Is Nothing OrElse IsDBNull(v) OrElse t Is GetType(String) Then Return True
        Try
            Convert.ChangeType(v, t, Globalization.CultureInfo.InvariantCulture)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Shared Function Kljuc(ds As DataSet, poKljucu As Boolean) As String
        If Not poKljucu OrElse ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Columns.Count = 0 Then Return Nothing
        Return ds.Tables(0).Columns(0).ColumnName
    End Function

    Private Shared Function NajveciId(ds As DataSet) As Integer
        Dim najveci = 0
        For Each t As DataTable In ds.Tables
            If t.Columns.Count = 0 OrElse Not IsNumeric(t.Columns(0).DataType) Then Continue For
            For Each r As DataRow In t.Rows
                If r.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(r(0)) Then najveci = Math.Max(najveci, CInt(r(0)))
            Next
        Next
        Return najveci
    End Function

    Private Shared Function IsNumeric(t As Type) As Boolean
        Return {GetType(Integer), GetType(Long), GetType(Short), GetType(Decimal)}.Contains(t)
    End Function

    ''' <summary>
    ''' Keeps an incoming table and gives the key of its first row: a row whose first column matches a kept row
    ''' replaces it, others are added; an empty or negative numeric key gets the next free id, and later tables'
    ''' columns of that name (e.g. the items' header id) follow it.
    ''' </summary>
    Private Shared Function Spoji(ds As DataSet, ulaz As DataTable, ByRef brojac As Integer, noviKljucevi As Dictionary(Of String, Object)) As Object
        Dim prvi As Object = Nothing
        If ulaz.Columns.Count = 0 Then Return Nothing
        Dim t = ds.Tables(ulaz.TableName)
        If t Is Nothing Then
            t = ulaz.Clone()
            t.PrimaryKey = Nothing
            t.Constraints.Clear()
            For Each c As DataColumn In t.Columns
                c.AutoIncrement = False
                c.ReadOnly = False
            Next
            ds.Tables.Add(t)
        End If
        Dim imeKljuca = ulaz.Columns(0).ColumnName
        For Each r As DataRow In ulaz.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            Dim kljuc = r(0)
            If IsNumeric(ulaz.Columns(0).DataType) AndAlso (IsDBNull(kljuc) OrElse CLng(kljuc) <= 0) Then
                brojac += 1
                noviKljucevi(imeKljuca & "|" & Convert.ToString(kljuc)) = brojac
                kljuc = brojac
            End If
            ' A table keyed by more than one column (a price: warehouse and article) matches on all of them.
            Dim pk = If(ulaz.PrimaryKey.Length > 1, ulaz.PrimaryKey, t.PrimaryKey).Select(Function(c) c.ColumnName).ToArray()
            Dim postojeci = If(IsDBNull(kljuc), Nothing, t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) If(pk.Length > 1, pk.All(Function(c) Convert.ToString(x(c)) = Convert.ToString(r(c))), Convert.ToString(x(0)) = Convert.ToString(kljuc))))
            Dim novi = If(postojeci, t.NewRow())
            For Each c As DataColumn In ulaz.Columns
                If Not t.Columns.Contains(c.ColumnName) Then Continue For
                Dim v = r(c)
                Dim nov As Object = Nothing
                If c.Ordinal > 0 AndAlso noviKljucevi.TryGetValue(c.ColumnName & "|" & Convert.ToString(v), nov) Then v = nov
                novi(c.ColumnName) = v
            Next
            novi(0) = kljuc
            If postojeci Is Nothing Then t.Rows.Add(novi)
            If prvi Is Nothing Then prvi = kljuc
        Next
        t.AcceptChanges()
        Return prvi
    End Function

    ''' <summary>The rows that the filters name: a filter matches the column of its name, or else an id (a name ending in ID, or the end of the key's name: BR for 04BR) matches the key column (the first column of the family's first table), where given.</summary>
    Private Shared Function Odabrani(t As DataTable, filteri As List(Of KeyValuePair(Of String, Object)), kljuc As String, svi As Boolean) As List(Of DataRow)
        Dim vazeci As New List(Of KeyValuePair(Of String, Object))
        For Each f In filteri
            If t.Columns.Contains(f.Key) Then
                vazeci.Add(f)
            ElseIf kljuc IsNot Nothing AndAlso (f.Key.EndsWith("ID", StringComparison.OrdinalIgnoreCase) OrElse kljuc.EndsWith(f.Key, StringComparison.OrdinalIgnoreCase)) AndAlso t.Columns.Contains(kljuc) Then
                vazeci.Add(New KeyValuePair(Of String, Object)(kljuc, f.Value))
            End If
        Next
        If vazeci.Count = 0 Then Return If(svi, t.Rows.Cast(Of DataRow)().ToList(), New List(Of DataRow))
        Return t.Rows.Cast(Of DataRow)().Where(Function(r) vazeci.All(Function(f) String.Equals(Convert.ToString(r(f.Key)), Convert.ToString(f.Value), StringComparison.OrdinalIgnoreCase))).ToList()
    End Function

    ''' <summary>A copy of the kept data with the rows that the read's filters name; at least one table, since callers index Tables(0).</summary>
    Private Shared Function NapraviPogled(ds As DataSet, porodica As String, filteri As List(Of KeyValuePair(Of String, Object)), kljuc As String) As DataSet
        Dim kopija As New DataSet(If(ds Is Nothing, porodica, ds.DataSetName))
        If ds IsNot Nothing Then
            For Each t As DataTable In ds.Tables
                Dim nova = t.Clone()
                For Each r In Odabrani(t, filteri, kljuc, True)
                    nova.ImportRow(r)
                Next
                kopija.Tables.Add(nova)
            Next
        End If
        If kopija.Tables.Count = 0 Then kopija.Tables.Add(New DataTable(porodica))
        Return kopija
    End Function

    ''' <summary>The answer of a read worked out as the tables of pogled: the result and each ByRef argument.</summary>
    Private Function Procitano(op As Operacija, ulaz As Dictionary(Of String, Object), pogled As DataSet) As Dictionary(Of String, Object)
        Dim izlaz As New Dictionary(Of String, Object)
        If op.ReturnType IsNot Nothing Then izlaz("") = Napravi(op.ReturnType, "Result", pogled, VrstaOperacije.Citanje, Nothing)
        For Each p In op.Params.Where(Function(x) x.IsByRef)
            izlaz(p.Name) = Napravi(p.Type, p.Name, pogled, VrstaOperacije.Citanje, Nothing, ulaz(p.Name))
        Next
        Return izlaz
    End Function

    Private Function Napravi(t As Type, ime As String, pogled As DataSet, vrsta As VrstaOperacije, id As Object, Optional poslano As Object = Nothing) As Object
        If t Is GetType(String) Then
            ' ByRef messages stay empty on success; other ByRef strings keep what the caller sent.
            If ime.EndsWith("Result") OrElse ime.IndexOf("odgovor", StringComparison.OrdinalIgnoreCase) >= 0 OrElse ime.IndexOf("mess", StringComparison.OrdinalIgnoreCase) >= 0 OrElse ime.IndexOf("msg", StringComparison.OrdinalIgnoreCase) >= 0 OrElse ime.IndexOf("poruk", StringComparison.OrdinalIgnoreCase) >= 0 OrElse ime.IndexOf("gresk", StringComparison.OrdinalIgnoreCase) >= 0 OrElse ime.IndexOf("err", StringComparison.OrdinalIgnoreCase) >= 0 Then Return ""
            Return If(poslano, "")
        End If
        If t Is GetType(DataSet) OrElse t.IsSubclassOf(GetType(DataSet)) Then
            If t Is GetType(DataSet) Then Return pogled
            Dim typed = CType(Activator.CreateInstance(t), DataSet)
            typed.Merge(pogled, False, MissingSchemaAction.Ignore)
            Return typed
        End If
        If t Is GetType(DataTable) Then Return pogled.Tables(0)
        If t Is GetType(Byte()) Then Return Zip.Spakuj(pogled)
        ' The bytes above are always zipped, and the flag that says so (IsZip) tells the caller.
        If t Is GetType(Boolean) AndAlso ime.IndexOf("zip", StringComparison.OrdinalIgnoreCase) >= 0 Then Return True
        If t Is GetType(Stream) Then Return New MemoryStream(Zip.Spakuj(pogled))
        If t Is GetType(Boolean) Then Return vrsta <> VrstaOperacije.Citanje OrElse pogled.Tables(0).Rows.Count > 0
        If t Is GetType(Date) Then Return Date.Now
        ' The status of an exchange (RazmjenaRM's iRazmjenjeno) is 1: exchanged.
        If ime = "iRazmjenjeno" Then Return 1
        ' A save assigns no till PLU (noviPLU): -1, which the callers read as "none".
        If ime.EndsWith("PLU", StringComparison.OrdinalIgnoreCase) AndAlso vrsta = VrstaOperacije.Snimanje AndAlso t Is GetType(Integer) Then Return -1
        If {GetType(Integer), GetType(Long), GetType(Short), GetType(Decimal), GetType(Double), GetType(Single), GetType(Byte)}.Contains(t) Then
            ' A save gives back the temporary id it was sent under its own name, and the id of the row it kept;
            ' a read or a delete the number of rows that it names.
            If vrsta = VrstaOperacije.Snimanje AndAlso _poslaniKljuc IsNot Nothing AndAlso Not IsDBNull(_poslaniKljuc) AndAlso {"tmp", "temp", "old"}.Any(Function(x) ime.IndexOf(x, StringComparison.OrdinalIgnoreCase) >= 0) Then
                Dim poslani As Long
                If Long.TryParse(Convert.ToString(_poslaniKljuc), poslani) Then Return Convert.ChangeType(poslani, t)
            End If
            Dim broj As Object = If(vrsta = VrstaOperacije.Snimanje AndAlso id IsNot Nothing AndAlso IsNumeric(id.GetType()), id, pogled.Tables(0).Rows.Count)
            Return Convert.ChangeType(broj, t)
        End If
        If t.IsEnum Then Return [Enum].ToObject(t, 0)
        If t.IsArray Then Return Array.CreateInstance(t.GetElementType(), 0)
        If JeMessageContract(t) Then
            Dim o = Activator.CreateInstance(t)
            For Each c In Clanovi(t)
                Postavi(c.Item5, o, Napravi(c.Item3, c.Item1, pogled, vrsta, id))
            Next
            Return o
        End If
        If t.IsValueType Then Return Activator.CreateInstance(t)
        If t.GetConstructor(Type.EmptyTypes) Is Nothing Then Return Nothing
        Dim objekat = Activator.CreateInstance(t)
        If t.GetCustomAttribute(Of Runtime.Serialization.DataContractAttribute)() IsNot Nothing Then
            ' A data contract body (e.g. XResponseBody): its DataSets, tables, bytes and strings as the operation's own.
            For Each f In t.GetFields(BindingFlags.Public Or BindingFlags.Instance).Where(Function(x) {GetType(DataSet), GetType(DataTable), GetType(Byte()), GetType(String)}.Contains(x.FieldType))
                f.SetValue(objekat, Napravi(f.FieldType, f.Name, pogled, vrsta, id))
            Next
        End If
        Return objekat
    End Function

End Class
