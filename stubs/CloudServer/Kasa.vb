' Stand-in cloud server: the tills', CRM's, loyalty club's and document manager's answers, worked out from what was kept:
' the goods documents (family Robno, tblRMZag / tblRMSta as Roba.vb and RacunKase.vb keep them, a till's receipt with its
' till RMZ_POS_KASA, shift RMZ_POS_SMJENA and fiscal number RMZ_BF) and their payments (FaktSta), the ledger's lines
' (GKStavke), the code lists (Artikli, GrupeArtikala, Partneri, Gradovi), the loyalty club (GrupeKartica, Bodovi), the
' fiscal devices' register (FiskalniRegistar, SefRegistarIPolog.vb) and the document manager's list (Dokumenti, Alati.vb).
' - The till: a shift's overview (CloudRMServisi POS_PregledSmjeneTouch), its turnover for a DOS printer
'   (POS_PrometSmjene_DOS), a receipt reclaimed by its fiscal number (POS_ReklamiraniPrekoBF), a receipt's lines
'   (CloudRMPOSRazmjena UcitajPOSRacun), an article's stock in the shop (CloudRMServisi3 RaspolozivostArtiklaZaPOS), what is
'   left of a buyer's debt limit (MaksimalniDugPartnera_Preostalo) and the invoice a paid instalment's ledger line is linked
'   to (CloudRM POS_Fakture_Otplatni_Uplata_Kredita_Print_GK).
' - CRM: a partner's and an article's journal (CloudAlati CRM_Partner_Journal, CloudArtikli CRM_Artikal_Journal) and the
'   call centre's partner balance (CallCentar_PartnerSaldo).
' - The loyalty club: a card group as its save keeps it (CloudKlubPotrosaca SnimiGrupuKarticu, DajGrupuKartica,
'   BrisiGrupuKartica: family GrupeKartica, its types and discounts under the group's id), its discounts' print
'   (DajGrupuKarticaReport) and a transfer of points between two cards (PrenesiBodove, kept as SnimiBodove keeps points,
'   Kontrole.vb).
' - The document manager: a document moved or copied to another folder or name (CloudDocumentManager MoveDocument), an
'   article's documents (CloudSifrarnici2 Artikli_Doc_PopulateDG), the sync of the index with the files (SyncDocuments:
'   here one kept list, nothing to sync).
' - The fiscal devices' count per partner and status (CloudAlati Fiskalizacija_BrojUredjaja) and a device's technical
'   tickets (Fiskalizacija_PopulateGRID_Tehnicki: the CRM's kept tasks, CRMTask of PodformeCRMIRokova.vb, of its IBFU and partner).
' - The code lists' own export read back (CloudSifrarnici2 Import_Racuna_XML: the countries', cantons' and municipalities'
'   rows, with their public revenues' accounts, into the kept Drzave, Kantoni, Gradovi by id).
' - The server's clock (CloudCommon GetSQLDate), a to-do's delete (CloudCommon ToDo_Snimi with iNacin 3) and the dashboard's
'   to-dos (CloudDashboard Dashboard_ToDoList: the user's, as ToDo_List reads them).
Partial Public Class Store

    Private Shared ReadOnly KasaOperacije As String() = {"GetSQLDate", "SyncDocuments", "PrenesiBodove", "ToDo_Snimi", "POS_PregledSmjeneTouch", "POS_PrometSmjene_DOS",
        "POS_ReklamiraniPrekoBF", "UcitajPOSRacun", "RaspolozivostArtiklaZaPOS", "MaksimalniDugPartnera_Preostalo", "CallCentar_PartnerSaldo",
        "POS_Fakture_Otplatni_Uplata_Kredita_Print_GK", "CRM_Partner_Journal", "CRM_Artikal_Journal", "DajGrupuKarticaReport", "Fiskalizacija_BrojUredjaja",
        "MoveDocument", "Artikli_Doc_PopulateDG", "Dashboard_ToDoList", "DajGrupuKartica", "BrisiGrupuKartica", "Import_Racuna_XML", "Fiskalizacija_PopulateGRID_Tehnicki",
        "SnimiGrupuKarticu"}

    ''' <summary>The answer of an operation of this part, or Nothing for any other operation.</summary>
    Private Function Kasa(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not KasaOperacije.Contains(op.Name) Then Return Nothing
        Dim v = Function(k As String) As Object
                    Dim x As Object = Nothing
                    ulaz.TryGetValue(k, x)
                    Return x
                End Function
        Dim jedna = Function(t As DataTable) As DataSet
                        Dim ds As New DataSet(op.Name)
                        ds.Tables.Add(t)
                        Return ds
                    End Function
        Select Case op.Name
            Case "GetSQLDate" : Return New Dictionary(Of String, Object) From {{"", Date.Now}, {"sMessage", ""}}
            Case "SyncDocuments" : Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "PrenesiBodove"
                ' The transfer's two rows (less on one card, more on the other) are kept as any points are.
                Return Kontrole(New Operacija With {.Contract = op.Contract, .Name = "SnimiBodove", .ReturnType = op.ReturnType, .Params = op.Params}, firma, ulaz)
            Case "Dashboard_ToDoList", "DajGrupuKartica"
                ' Read from the family their lists' saves keep: the user's to-dos (ToDo_Snimi, family ToDo) and a card
                ' group with its types and discounts (SnimiGrupuKarticu, family GrupeKartica; its tables' rows of the group).
                Dim porodica = If(op.Name = "DajGrupuKartica", "GrupeKartica", "ToDo")
                Dim filter = If(op.Name = "DajGrupuKartica", New KeyValuePair(Of String, Object)("MKG_ID", v("grupaID")), New KeyValuePair(Of String, Object)("ZaKoga", v("ZaKoga")))
                SyncLock _lock
                    Return Procitano(op, ulaz, NapraviPogled(Kept(firma, porodica, False), porodica, New List(Of KeyValuePair(Of String, Object)) From {filter}, Nothing))
                End SyncLock
            Case "SnimiGrupuKarticu"
                ' A card group's save (MALGrupeKartica): its header (GrupaKartica) under its id, a new one (id 0) under the next
                ' free id, and its store card types (VrsteKartica) and discounts (GrupePopusti) in place of those kept for the
                ' group, each row under the group's id (the screen's new rows carry 0). The answer is the group's id.
                Dim poslano = CType(v("xDS"), DataSet)
                Dim glava = If(poslano Is Nothing, Nothing, poslano.Tables("GrupaKartica"))
                If glava Is Nothing OrElse glava.Rows.Count = 0 Then Return New Dictionary(Of String, Object) From {{"", -1}, {"sMsg", ""}}
                Dim grupa As Integer
                SyncLock _lock
                    Dim grupe = Kept(firma, "GrupeKartica", True)
                    grupa = If(IsDBNull(glava.Rows(0)("MKG_ID")), 0, CInt(glava.Rows(0)("MKG_ID")))
                    If grupa <= 0 Then
                        Dim dosad = grupe.Tables("GrupaKartica")
                        grupa = If(dosad Is Nothing, 0, dosad.Rows.Cast(Of DataRow)().Select(Function(x) CInt(x("MKG_ID"))).DefaultIfEmpty(0).Max()) + 1
                    End If
                    For Each t In poslano.Tables.Cast(Of DataTable)().Where(Function(x) x.Columns.Contains("MKG_ID"))
                        Dim cilj = grupe.Tables(t.TableName)
                        If cilj IsNot Nothing Then
                            For Each r In cilj.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("MKG_ID")) = grupa.ToString()).ToList()
                                cilj.Rows.Remove(r)
                            Next
                        End If
                        t.Columns("MKG_ID").ReadOnly = False
                        For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) x.RowState <> DataRowState.Deleted)
                            r("MKG_ID") = grupa
                        Next
                    Next
                    ' The rows sent are added, and the columns the kept tables lack.
                    grupe.Merge(poslano, False, MissingSchemaAction.Add)
                    grupe.AcceptChanges()
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", grupa}, {"sMsg", ""}}
            Case "BrisiGrupuKartica"
                SyncLock _lock
                    For Each t As DataTable In Kept(firma, "GrupeKartica", True).Tables
                        For Each r In t.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "MKG_ID") = Convert.ToString(v("GrupaID"))).ToList()
                            t.Rows.Remove(r)
                        Next
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "Import_Racuna_XML"
                ' The code lists' own export read back (DrzaveKantoniOpcineForm, "Export/Import računa XML": the countries',
                ' cantons' and municipalities' tables with their public revenues' banks and accounts): each table's rows go
                ' into its kept code list by their id, a kept row taking the values sent, another added.
                Dim kljucevi As New Dictionary(Of String, String) From {{"Drzave", "DRZAVA_ID"}, {"Kantoni", "KANTON_ID"}, {"Gradovi", "GRAD_ID"}}
                For Each t As DataTable In CType(v("DS"), DataSet).Tables
                    Dim porodica = If(t.TableName.StartsWith("tbl"), t.TableName.Substring(3), t.TableName)
                    If Not kljucevi.ContainsKey(porodica) OrElse Not t.Columns.Contains(kljucevi(porodica)) Then Continue For
                    UvozSifrarnika(firma, porodica, kljucevi(porodica), t, True)
                    UvozSifrarnika(firma, porodica, kljucevi(porodica), t, False)
                Next
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "Fiskalizacija_PopulateGRID_Tehnicki"
                ' A fiscal device's technical tickets: the CRM's kept tasks (CRMTask, PodformeCRMIRokova.vb) of its IBFU as serial number
                ' (CRM_SERBR, as the register's "new ticket" fills it) and of its partner, by date: the task's code (CRM_SIFRA),
                ' its kind's name, the IBFU, the date and the note.
                Dim t As New DataTable("Tehnicki")
                For Each k In {"SIFRA", "VRSTA", "IBFU", "DATUM", "NAPOMENA"}
                    t.Columns.Add(k, If(k = "DATUM", GetType(Date), GetType(String)))
                Next
                SyncLock _lock
                    Dim zadaci = Kept(firma, "CRMTask", False)
                    If zadaci IsNot Nothing AndAlso zadaci.Tables.Contains("Taskovi") Then
                        For Each r In zadaci.Tables("Taskovi").Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "CRM_SERBR") = Convert.ToString(v("IBFU")) AndAlso Tekst(x, "CRM_PARTNER") = Convert.ToString(v("Partner"))).
                                      OrderBy(Function(x) If(IsDBNull(x("CRM_DATUM")), Date.MinValue, CDate(x("CRM_DATUM"))))
                            t.Rows.Add(Tekst(r, "CRM_SIFRA"), Tekst(Red(firma, "CRMVrste", "VR_ID", r("CRM_VR_ID")), "VR_NAZIV"), Tekst(r, "CRM_SERBR"), r("CRM_DATUM"), Tekst(r, "CRM_NAPOMENA"))
                        Next
                    End If
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", jedna(t)}}
            Case "ToDo_Snimi"
                If CInt(v("iNacin")) <> 3 Then Return Nothing
                ' A to-do's delete (iNacin 3) sends the rows to remove; other saves keep them (Store.vb).
                SyncLock _lock
                    Dim t = Kept(firma, "ToDo", True).Tables("ToDo")
                    For Each r As DataRow In CType(v("DSS"), DataSet).Tables(0).Rows
                        For Each k In If(t Is Nothing, New DataRow() {}, t.Select("ID = " & CInt(r("ID"))))
                            t.Rows.Remove(k)
                        Next
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", True}}
        End Select
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim zaglavlja = RobnaTabela(robno, "tblRMZag"), stavke = RobnaTabela(robno, "tblRMSta")
            Dim linije = Function(z As DataRow) stavke.Select("RMZ_ID = " & CInt(z("RMZ_ID")))
            ' The till's receipts (kinds 21-23) of the shop, till (0: every one) and shift sent, and with SaNarudzbama its open
            ' orders (kinds 31-33 made into no invoice), as the program's own local reading of a shift selects them.
            Dim racuni = Function(skladiste As Object, naKasi As Object, smjena As Object, narudzbe As Boolean) zaglavlja.Rows.Cast(Of DataRow)().Where(
                             Function(z) Tekst(z, "RMZ_SKLADISTE") = Convert.ToString(skladiste) AndAlso KasaIznos(z, "RMZ_POS_SMJENA") = CDec(smjena) AndAlso
                                         (CInt(naKasi) = 0 OrElse KasaIznos(z, "RMZ_POS_KASA") = CDec(naKasi)) AndAlso
                                         ({"21", "22", "23"}.Contains(Tekst(z, "RMZ_VD")) OrElse (narudzbe AndAlso {"31", "32", "33"}.Contains(Tekst(z, "RMZ_VD")) AndAlso KasaIznos(z, "RMZ_OTAC_ID") = 0))).ToList()
            Dim artikal = Function(sifra As Object) Red(firma, "Artikli", "ART_SIFRA", sifra)
            Dim grupa = Function(sifra As Object) Red(firma, "GrupeArtikala", "AGP_ID", Tekst(artikal(sifra), "ART_GRUPA"))
            Dim saldo = Function(partner As Object, od As Date, doDana As Date) SaldoPartnera(firma, partner, od, doDana)
            Select Case op.Name
                Case "POS_PregledSmjeneTouch"
                    ' The shift's lines (Smjena) with their receipt's till, number, table, user, shift and day (the program
                    ' names its waiters, KONOBAR), the article's name, group and category, and the receipt's id, fiscal
                    ' number and buyer, which the non-fiscal mode's summary reads; the categories' retail value and discount
                    ' (Kategorije), the base and tax per tariff (Porezi) and the payments per method (NP).
                    Dim pregled As New DataSet("CitavaSmjena")
                    Dim t = pregled.Tables.Add("Smjena")
                    For Each k In {"RMZ_ID", "RMZ_POS_KASA", "RMZ_DOK", "RMZ_BF", "RMZ_PARTNER", "RMS_SIFRA", "ART_NAZIV", "RMS_IZLAZ", "RMS_MPC", "RMS_IZLAZMPV", "AGP_NAZIV", "RMZ_POS_STOL", "KONOBAR",
                                   "RMZ_USERID", "RMS_POPUSTPOS", "RMZ_POS_SMJENA", "RMZ_DATDOK", "Popust", "KATEGORIJA", "NASOBU"}
                        t.Columns.Add(k, If({"RMS_IZLAZ", "RMS_MPC", "RMS_IZLAZMPV", "RMS_POPUSTPOS", "Popust"}.Contains(k), GetType(Decimal), If(k = "RMZ_DATDOK", GetType(Date), If({"RMZ_ID", "RMZ_POS_KASA", "RMZ_POS_SMJENA"}.Contains(k), GetType(Integer), GetType(String)))))
                    Next
                    Dim smjena = racuni(v("Skladiste"), v("Kasa_ili_Stol"), v("BF_ili_Smjena"), CInt(v("SaNarudzbama")) <> 0)
                    Dim sve = smjena.SelectMany(Function(z) linije(z).Select(Function(s) Tuple.Create(z, s))).ToList()
                    For Each p In sve
                        Dim z = p.Item1, s = p.Item2
                        t.Rows.Add(z("RMZ_ID"), CInt(KasaIznos(z, "RMZ_POS_KASA")), Tekst(z, "RMZ_DOK"), Tekst(z, "RMZ_BF"), Tekst(z, "RMZ_PARTNER"), Tekst(s, "RMS_SIFRA"), Tekst(artikal(s("RMS_SIFRA")), "ART_NAZIV"),
                                   KasaIznos(s, "RMS_IZLAZ"), KasaIznos(s, "RMS_MPC"), KasaIznos(s, "RMS_IZLAZMPV"), Tekst(grupa(s("RMS_SIFRA")), "AGP_NAZIV"), Tekst(z, "RMZ_POS_STOL"), "",
                                   Tekst(z, "RMZ_USERID"), KasaIznos(s, "RMS_POPUSTPOS"), CInt(KasaIznos(z, "RMZ_POS_SMJENA")), z("RMZ_DATDOK"), KasaIznos(s, "RMS_POPUSTV"),
                                   Tekst(grupa(s("RMS_SIFRA")), "AGP_KATEGORIJA"), If(KasaIznos(z, "RMZ_FAKPOPUST") <> 0, "DA", "NE"))
                    Next
                    Dim kat = pregled.Tables.Add("Kategorije") : kat.Columns.Add("Kategorija") : kat.Columns.Add("MPV", GetType(Decimal)) : kat.Columns.Add("Popust", GetType(Decimal))
                    For Each g In t.Rows.Cast(Of DataRow)().GroupBy(Function(r) CStr(r("KATEGORIJA")))
                        kat.Rows.Add(g.Key, g.Sum(Function(r) CDec(r("RMS_IZLAZMPV"))), g.Sum(Function(r) CDec(r("Popust"))))
                    Next
                    Dim porezi = pregled.Tables.Add("Porezi")
                    porezi.Columns.Add("RMS_TARIFA") : porezi.Columns.Add("RMS_POREZPOS", GetType(Decimal)) : porezi.Columns.Add("Osnovica", GetType(Decimal)) : porezi.Columns.Add("Porez", GetType(Decimal))
                    For Each g In sve.Select(Function(p) p.Item2).GroupBy(Function(s) Tekst(s, "RMS_TARIFA") & "|" & KasaIznos(s, "RMS_POREZPOS"))
                        porezi.Rows.Add(Tekst(g.First(), "RMS_TARIFA"), KasaIznos(g.First(), "RMS_POREZPOS"), g.Sum(Function(s) KasaIznos(s, "RMS_IZLAZVPV")), g.Sum(Function(s) KasaIznos(s, "RMS_IZLAZPOREZV")))
                    Next
                    Dim np = pregled.Tables.Add("NP") : np.Columns.Add("NP_NAZIV") : np.Columns.Add("Uplata", GetType(Decimal))
                    Dim idevi = smjena.Select(Function(z) Tekst(z, "RMZ_ID")).ToList()
                    For Each g In Redovi(Kept(firma, "FaktSta", False)).Where(Function(r) idevi.Contains(Tekst(r, "RMZ_ID"))).GroupBy(Function(r) Tekst(r, "NP_NAZIV"))
                        np.Rows.Add(g.Key, g.Sum(Function(r) KasaIznos(r, "RMZ_UPLATA")))
                    Next
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"xDS", pregled}, {"sOdgovor", ""}})
                Case "POS_PrometSmjene_DOS"
                    ' The shift's turnover (its lines' retail value) of the shop and till: summed (iNacin 0), else per receipt.
                    Dim t As New DataTable("Promet")
                    t.Columns.Add("RMZ_DOK") : t.Columns.Add("RMZ_BF") : t.Columns.Add("Promet", GetType(Decimal))
                    Dim smjena = racuni(v("Prodavnica"), v("Kasa"), v("ZaSmjenu"), False)
                    If CInt(v("iNacin")) = 0 Then
                        t.Columns.Remove("RMZ_DOK") : t.Columns.Remove("RMZ_BF")
                        t.Rows.Add(smjena.SelectMany(linije).Sum(Function(s) KasaIznos(s, "RMS_IZLAZMPV")))
                    Else
                        For Each z In smjena
                            t.Rows.Add(Tekst(z, "RMZ_DOK"), Tekst(z, "RMZ_BF"), linije(z).Sum(Function(s) KasaIznos(s, "RMS_IZLAZMPV")))
                        Next
                    End If
                    Return New Dictionary(Of String, Object) From {{"", jedna(t)}}
                Case "POS_ReklamiraniPrekoBF", "UcitajPOSRacun"
                    ' The lines of the receipt of that fiscal number, shop and till (or of that id), each with its header's
                    ' buyer, book, unit, account and recipient, the article's and the buyer's card.
                    Dim racun = zaglavlja.Rows.Cast(Of DataRow)().Where(Function(z) If(op.Name = "UcitajPOSRacun", Tekst(z, "RMZ_ID") = Convert.ToString(v("RMZ_ID")),
                        Tekst(z, "RMZ_BF") = Convert.ToString(v("BF_ili_Smjena")) AndAlso Tekst(z, "RMZ_SKLADISTE") = Convert.ToString(v("Skladiste")) AndAlso Tekst(z, "RMZ_POS_KASA") = Convert.ToString(v("Kasa_ili_Stol")))).FirstOrDefault()
                    Dim t = stavke.Clone() : t.TableName = "POSKasa"
                    Dim zaglavlje = {"RMZ_DOK", "RMZ_PARTNER", "RMZ_PDVKNJIGA", "RMZ_OBRJED", "RMZ_KONTOPAR", "RMZ_PRIMALAC", "RMZ_PRIMALACOPIS", "RMZ_POS_STOL"}
                    Dim kartice = {"ART_NAZIV", "ART_KATBR", "ART_JM", "ART_POS_PLUKASE", "ART_GRUPA", "AGP_NAZIV", "P_NAZIV", "P_JIB", "P_PIB_LK", "P_ZIP", "G_GRADIME", "P_ULICA", "DrzavaIme"}
                    For Each k In zaglavlje.Concat(kartice)
                        If Not t.Columns.Contains(k) Then t.Columns.Add(k)
                    Next
                    t.Columns.Add("OPAID_ZaReklamirani", GetType(Long))
                    If racun IsNot Nothing Then
                        Dim p = Red(firma, "Partneri", "P_SIFRA", racun("RMZ_PARTNER"))
                        Dim grad = Red(firma, "Gradovi", "GRAD_ID", Tekst(p, "P_GRADID"))
                        For Each s In linije(racun)
                            Dim n = t.Rows.Add(s.ItemArray)
                            For Each k In zaglavlje
                                n(k) = Tekst(racun, k)
                            Next
                            For Each izvor In {artikal(s("RMS_SIFRA")), grupa(s("RMS_SIFRA")), p, grad}
                                For Each k In kartice
                                    If izvor IsNot Nothing AndAlso izvor.Table.Columns.Contains(k) AndAlso Not IsDBNull(izvor(k)) Then n(k) = izvor(k)
                                Next
                            Next
                            For Each k In kartice.Where(Function(x) IsDBNull(n(x)))
                                n(k) = If(k = "ART_POS_PLUKASE" OrElse k = "ART_GRUPA", "0", "")
                            Next
                            n("OPAID_ZaReklamirani") = 0L
                        Next
                    End If
                    If op.Name = "UcitajPOSRacun" Then Return New Dictionary(Of String, Object) From {{"", jedna(t)}}
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"XDT", t}, {"sOdgovor", ""}})
                Case "RaspolozivostArtiklaZaPOS"
                    ' What is in the shop of the article: in less out of the kept documents of the shop (pro-formas and
                    ' orders, kinds 3x, move no stock).
                    Dim stanje = zaglavlja.Rows.Cast(Of DataRow)().Where(Function(z) Tekst(z, "RMZ_SKLADISTE") = Convert.ToString(v("ZaProdavnicu")) AndAlso Not Tekst(z, "RMZ_VD").StartsWith("3")).
                        SelectMany(linije).Where(Function(s) Tekst(s, "RMS_SIFRA") = Convert.ToString(v("Artikal"))).Sum(Function(s) KasaIznos(s, "RMS_ULAZ") - KasaIznos(s, "RMS_IZLAZ"))
                    Return New Dictionary(Of String, Object) From {{"", stanje}}
                Case "MaksimalniDugPartnera_Preostalo"
                    ' The limit less the buyer's balance from the day the limit holds to the day sent; the limit's kind
                    ' (TipDug) names no rule.
                    Dim od = If(v("vrijediOd") Is Nothing, Date.MinValue, CDate(v("vrijediOd")).Date)
                    Return New Dictionary(Of String, Object) From {{"", CDec(v("MaksimalniDug")) - saldo(v("ZaPartnera"), od, CDate(v("NaDan")).Date)}}
                Case "CallCentar_PartnerSaldo"
                    Return New Dictionary(Of String, Object) From {{"", saldo(v("Partner"), Date.MinValue, Date.MaxValue.Date)}}
                Case "POS_Fakture_Otplatni_Uplata_Kredita_Print_GK"
                    ' The invoice the paid instalment's ledger line is linked to (GKM_VEZNIID, the invoice's id): its number,
                    ' day, recipient and gross (its lines' retail value, MPV).
                    Dim t As New DataTable("Faktura")
                    t.Columns.Add("RMZ_DOK") : t.Columns.Add("RMZ_DATDOK", GetType(Date)) : t.Columns.Add("RMZ_PRIMALACOPIS") : t.Columns.Add("MPV", GetType(Decimal))
                    For Each z In zaglavlja.Select("RMZ_ID = " & CInt(v("VezniID")))
                        t.Rows.Add(Tekst(z, "RMZ_DOK"), z("RMZ_DATDOK"), Tekst(z, "RMZ_PRIMALACOPIS"), linije(z).Sum(Function(s) KasaIznos(s, "RMS_IZLAZMPV")))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", jedna(t)}, {"sMessage", ""}}
                Case "CRM_Partner_Journal"
                    ' The partner's kept goods documents by day: number, day and the header's description.
                    Dim t As New DataTable("Journal")
                    t.Columns.Add("DOK") : t.Columns.Add("DATUM", GetType(Date)) : t.Columns.Add("OPIS")
                    For Each z In zaglavlja.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "RMZ_PARTNER") = Convert.ToString(v("Sifra"))).OrderBy(Function(x) If(IsDBNull(x("RMZ_DATDOK")), Date.MinValue, CDate(x("RMZ_DATDOK"))))
                        t.Rows.Add(Tekst(z, "RMZ_DOK"), z("RMZ_DATDOK"), Tekst(z, "RMZ_NAPOMENA"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", jedna(t)}, {"sMessage", ""}}
                Case "CRM_Artikal_Journal"
                    ' Each kept line of the article with its document's number, day, kind, warehouse and partner's name.
                    Dim t As New DataTable("Journal")
                    For Each k In {"DOK", "DATUM", "VD", "SKLADISTE", "PARTNER", "ULAZ", "IZLAZ", "NC", "VPC", "MPC"}
                        t.Columns.Add(k, If(k = "DATUM", GetType(Date), If({"ULAZ", "IZLAZ", "NC", "VPC", "MPC"}.Contains(k), GetType(Decimal), GetType(String))))
                    Next
                    For Each s In stavke.Select("RMS_SIFRA = '" & Convert.ToString(v("Sifra")).Replace("'", "''") & "'")
                        Dim z = zaglavlja.Select("RMZ_ID = " & CInt(s("RMZ_ID"))).FirstOrDefault()
                        If z Is Nothing Then Continue For
                        t.Rows.Add(Tekst(z, "RMZ_DOK"), z("RMZ_DATDOK"), Tekst(z, "RMZ_VD"), Tekst(z, "RMZ_SKLADISTE"), NazivPartnera(firma, z("RMZ_PARTNER")),
                                   KasaIznos(s, "RMS_ULAZ"), KasaIznos(s, "RMS_IZLAZ"), KasaIznos(s, "RMS_NC"), KasaIznos(s, "RMS_VPC"), KasaIznos(s, "RMS_MPC"))
                    Next
                    Return New Dictionary(Of String, Object) From {{"", jedna(t)}, {"sMessage", ""}}
                Case "DajGrupuKarticaReport"
                    ' A card group's discounts (GrupePopusti of the group, as its save keeps them): the article group's
                    ' category and name, the cash and the card discount and the upper limit.
                    Dim t As New DataTable("PotrosackeGrupe")
                    For Each k In {"Kategorija", "Grupa", "PopustG", "PopustK", "GornjiLimit"}
                        t.Columns.Add(k, If(k.StartsWith("Popust") OrElse k = "GornjiLimit", GetType(Decimal), GetType(String)))
                    Next
                    Dim popusti = Kept(firma, "GrupeKartica", False)
                    If popusti IsNot Nothing AndAlso popusti.Tables.Contains("GrupePopusti") Then
                        For Each r In popusti.Tables("GrupePopusti").Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "MKG_ID") = Convert.ToString(v("grupaID")))
                            Dim g = Red(firma, "GrupeArtikala", "AGP_ID", Tekst(r, "MKA_GRUPAARTIKALA"))
                            t.Rows.Add(Tekst(g, "AGP_KATEGORIJA"), Tekst(g, "AGP_NAZIV"), KasaIznos(r, "MKA_CASH"), KasaIznos(r, "MKA_KARTICA"), KasaIznos(r, "MKA_GORNJILIMIT"))
                        Next
                    End If
                    Return New Dictionary(Of String, Object) From {{"", jedna(t)}}
                Case "Fiskalizacija_BrojUredjaja"
                    ' The register's devices counted per partner and status (of the status sent; "" every status).
                    Dim t As New DataTable("Uredjaji")
                    t.Columns.Add("SIFRA") : t.Columns.Add("NAZIV") : t.Columns.Add("STATUS") : t.Columns.Add("BROJ", GetType(Integer))
                    Dim status = Convert.ToString(v("Status_prazno_svi"))
                    For Each g In Redovi(Kept(firma, "FiskalniRegistar", False)).Where(Function(r) status = "" OrElse Tekst(r, "STATUS") = status).GroupBy(Function(r) Tekst(r, "PARTNER") & "|" & Tekst(r, "STATUS")).OrderBy(Function(x) x.Key)
                        t.Rows.Add(Tekst(g.First(), "PARTNER"), Tekst(g.First(), "P_NAZIV"), Tekst(g.First(), "STATUS"), g.Count())
                    Next
                    Return New Dictionary(Of String, Object) From {{"", jedna(t)}, {"sMessage", ""}}
                Case "MoveDocument", "Artikli_Doc_PopulateDG"
                    ' The document manager's list (Alati.vb): a row a document, its name apart from its extension.
                    Dim dokumenti = Kept(firma, "Dokumenti", False)
                    Dim dok = If(dokumenti Is Nothing OrElse dokumenti.Tables.Count = 0, New DataTable("tblDokumenti"), dokumenti.Tables(0))
                    If op.Name = "Artikli_Doc_PopulateDG" Then
                        ' The article's documents: those of the folder Artikli named by its till PLU (as ArtikliForm uploads them).
                        Dim t As New DataTable("Dokumenti")
                        t.Columns.Add("NAZIV") : t.Columns.Add("DATUM", GetType(Date)) : t.Columns.Add("VELICINA", GetType(Decimal))
                        For Each r In dok.Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "Folder") = "Artikli" AndAlso Tekst(x, "Naziv") = Convert.ToString(v("ArtikalPLU")))
                            t.Rows.Add(Tekst(r, "Naziv") & Tekst(r, "Ekstenzija"), DBNull.Value, r("Velicina"))
                        Next
                        Return New Dictionary(Of String, Object) From {{"", jedna(t)}, {"sMessage", ""}}
                    End If
                    ' A move (or with IsMove False a copy) of a document to another folder or name: its bytes and its row.
                    Dim put = Function(k As String) Convert.ToString(v(k)).Replace("\", "/")
                    Dim izvor = put("PointerFileNameFrom"), cilj = put("PointerFileNameTo")
                    Dim bajtovi As Byte() = Nothing
                    Dim red = dok.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Tekst(r, "Folder") & "/" & Tekst(r, "Naziv") & Tekst(r, "Ekstenzija") = izvor)
                    ' A document the stand-in does not keep is moved as any other action is answered (Store.vb).
                    If Not _dokumenti.TryGetValue(firma & "|" & izvor, bajtovi) OrElse red Is Nothing OrElse cilj.IndexOf("/"c) < 0 Then Return Nothing
                    _dokumenti(firma & "|" & cilj) = bajtovi
                    Dim novi = red
                    If CBool(v("IsMove")) Then
                        _dokumenti.Remove(firma & "|" & izvor)
                    Else
                        novi = dok.Rows.Add(red.ItemArray) : novi(0) = NajveciId(dokumenti) + 1
                    End If
                    Dim ime = cilj.Substring(cilj.LastIndexOf("/"c) + 1)
                    novi("Folder") = cilj.Substring(0, cilj.LastIndexOf("/"c)) : novi("Naziv") = IO.Path.GetFileNameWithoutExtension(ime) : novi("Ekstenzija") = IO.Path.GetExtension(ime)
                    Return New Dictionary(Of String, Object) From {{"", True}, {"sMessage", ""}}
            End Select
        End SyncLock
        Return Nothing
    End Function

    ''' <summary>
    ''' A partner's balance: debit less credit of its kept ledger lines on the partners' accounts (types 152-154, Knjiga.vb)
    ''' dated in the period (a line without a document date always).
    ''' </summary>
    Private Function SaldoPartnera(firma As String, partner As Object, od As Date, doDana As Date) As Decimal
        Dim tipovi As New Dictionary(Of String, String)
        Return Knjizenja(firma, tipovi).Where(
            Function(r) Tekst(r, "GKM_PARTNER") = Convert.ToString(partner) AndAlso {"152", "153", "154"}.Contains(If(tipovi.ContainsKey(Tekst(r, "GKM_KONTO")), tipovi(Tekst(r, "GKM_KONTO")), "")) AndAlso
                        (IsDBNull(r("GKM_DATDOK")) OrElse (CDate(r("GKM_DATDOK")).Date >= od AndAlso CDate(r("GKM_DATDOK")).Date <= doDana))).
            Sum(Function(r) KasaIznos(r, "GKM_DUGUJE") - KasaIznos(r, "GKM_POTRAZUJE"))
    End Function

    ''' <summary>A number of a row's column, 0 when the row, the column or its value is missing.</summary>
    Private Shared Function KasaIznos(r As DataRow, kolona As String) As Decimal
        If r Is Nothing OrElse Not r.Table.Columns.Contains(kolona) OrElse IsDBNull(r(kolona)) OrElse Convert.ToString(r(kolona)) = "" Then Return 0D
        Return Convert.ToDecimal(r(kolona), Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
