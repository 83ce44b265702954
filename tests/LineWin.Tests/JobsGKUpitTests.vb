Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The general ledger's inquiries as the program runs them: orders posted through the journal's own save, the
' inquiry opened from its ribbon item for a period, and the report it builds from the stand-in cloud server's answer
' (stubs/CloudServer/Knjiga.vb computes the cards and balances from the kept lines).
Public Class JobsGKUpitTests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Clicks the command and gives the MDI screen it opened, with its Load raised (under Mono an MDI child of a main window that is not shown never gets it).</summary>
    Friend Shared Function Prikazi(Of T As Form)(ByVal f As MainForm, ByVal komanda As Object) As T
        Dim forma = Otvori(Of T)(f, f.rpGK, komanda)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Return forma
    End Function

    ''' <summary>Clicks Print and closes the preview it opened.</summary>
    Private Shared Sub PrintOtvaraPregled(ByVal dugme As Control)
        Dim prije = Application.OpenForms.Count
        Klik(dugme)
        Assert.Equal(prije + 1, Application.OpenForms.Count)
        Application.OpenForms.Cast(Of Form)().Last().Close()
    End Sub

    ''' <summary>Runs the call and closes each message box it opens (the newest first); gives their texts.</summary>
    Friend Shared Function PorukeOd(ByVal poziv As Action) As List(Of String)
        Dim tekstovi As New List(Of String)
        Dim zatvoreni As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not zatvoreni.Contains(x))
                                   If f Is Nothing Then Exit Sub
                                   zatvoreni.Add(f)
                                   tekstovi.Add(String.Join(" | ", f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(p) p.FieldType Is GetType(String)).Select(Function(p) CStr(p.GetValue(f)))))
                                   f.Close()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return tekstovi
    End Function

    ''' <summary>Builds the screen's report; a message box it shows (a service error) is closed and fails the test with its text.</summary>
    Private Shared Function Izvjestaj(ByVal napravi As Func(Of DevExpress.XtraReports.UI.XtraReport)) As DevExpress.XtraReports.UI.XtraReport
        Dim r As DevExpress.XtraReports.UI.XtraReport = Nothing
        Dim tekstovi = PorukeOd(Sub() r = napravi())
        Assert.True(tekstovi.Count = 0, String.Join(Environment.NewLine, tekstovi))
        Return r
    End Function

    Private Shared ReadOnly Godina As Integer = Now.Year
    ''' <summary>The accounts (code, name, type: 151 cash, 152 customers, 153 suppliers, 154 other partners) saved through classKonta.Snimi.</summary>
    Friend Shared Sub Konta(ParamArray konta As String()())
        classKonta.QueueKonta(1)
        For Each k In konta
            If classKonta.cacheKonta.Rows.Find(k(0)) IsNot Nothing Then Continue For
            Dim r = classKonta.cacheKonta.NewRow()
            r("K_KONTO") = k(0) : r("K_OPISKONTA") = k(1) : r("K_TIPKONTA") = If(k(2) = "", CObj(DBNull.Value), CInt(k(2)))
            classKonta.Snimi(True, r)
        Next
        Assert.True(SacekajDok(Function()
                                   classKonta.QueueKonta(1)
                                   Return konta.All(Function(k) classKonta.cacheKonta.Rows.Find(k(0)) IsNot Nothing)
                               End Function))
    End Sub

    ''' <summary>Ledger lines (VN, order, year, month, day, account, partner, partner's name, debit, credit[, cost centre, its name]) posted through the journal's own synchronous save.</summary>
    Friend Shared Sub Knjizi(ParamArray stavke As String()())
        classGKDnevni.cachoGKMaster_CreateStructure()
        Dim t = classGKDnevni.cachoGKMaster.Clone()
        For Each s In stavke
            Dim r = t.NewRow()
            Dim datum = New Date(CInt(s(2)), CInt(s(3)), CInt(s(4)))
            Dim konto = classKonta.cacheKonta.Rows.Find(s(5))
            r("GKM_ID") = -t.Rows.Count - 1
            r("GKM_VN") = s(0) : r("GKM_NALOG") = s(1) : r("GKM_DATNALOG") = datum : r("GKM_GODINA") = CShort(datum.Year)
            r("GKM_KONTO") = s(5) : r("K_OPISKONTA") = konto("K_OPISKONTA") : r("K_TIPKONTA") = If(IsDBNull(konto("K_TIPKONTA")), CObj(DBNull.Value), CStr(konto("K_TIPKONTA")))
            r("GKM_PARTNER") = s(6) : r("PARTNER") = s(7)
            r("GKM_DOK") = "DOK-" & s(1) : r("GKM_DATDOK") = datum : r("GKM_OPIS") = "Nalog " & s(0) & "-" & s(1)
            r("GKM_DUGUJE") = CDec(s(8)) : r("GKM_POTRAZUJE") = CDec(s(9)) : r("GKM_SALDO") = CDec(s(8)) - CDec(s(9))
            If s.Length > 10 Then r("GKM_OBRJED") = s(10) : r("ObrJedNaziv") = s(11)
            t.Rows.Add(r)
            Dim poruka As String = String.Empty
            Dim snimi As New classSnimiGKDnevni(True, Drow_DS(r, False))
            snimi.SnimiStakvuSync(poruka)
            Assert.Equal("", poruka)
        Next
    End Sub

    Friend Shared ReadOnly G As String = CStr(Now.Year)

    ''' <summary>
    ''' The accounts 2110 (customers), 4320 (suppliers), 2400 (other partners), 5010 and 6110, the partners P1, P2, P3
    ''' (saved through the partner list's own save), and three orders: 10-5 on 5 January (2110 P1 50, 2400 P3 70 / 6110
    ''' 120), 10-3 on 1 March (2110 P1 300, 2110 P2 200 / 6110 500), 10-4 on 10 March (5010 150 / 4320 P1 150: P1 is
    ''' customer and supplier).
    ''' </summary>
    Friend Shared Sub NaloziSPartnerima()
        Konta({"2110", "Kupci u zemlji", "152"}, {"4320", "Dobavljaci u zemlji", "153"}, {"2400", "Ostala potrazivanja", "154"}, {"5010", "Troskovi materijala", ""}, {"6110", "Prihodi od prodaje", ""})
        classPartneri.QueuePartneri(1)
        For Each p In {({"P1", "Kupac Jedan"}), ({"P2", "Kupac Dva"}), ({"P3", "Ostali Tri"})}
            If classPartneri.cachePartneri.Rows.Find(p(0)) IsNot Nothing Then Continue For
            Dim r = classPartneri.cachePartneri.NewRow
            r("P_SIFRA") = p(0) : r("P_NAZIV") = p(1) : r("P_TIP") = 254 : r("P_Aktivno") = 1
            Dim cp As New classPartneri()
            cp.SnimiAsync(True, r)
            Assert.True(SacekajDok(Function()
                                       classPartneri.QueuePartneri(1)
                                       Return classPartneri.cachePartneri.Rows.Find(p(0)) IsNot Nothing
                                   End Function))
        Next
        Knjizi({"10", "5", G, "1", "5", "2110", "P1", "Kupac Jedan", "50", "0"}, {"10", "5", G, "1", "5", "2400", "P3", "Ostali Tri", "70", "0"}, {"10", "5", G, "1", "5", "6110", "", "", "0", "120"},
               {"10", "3", G, "3", "1", "2110", "P1", "Kupac Jedan", "300", "0"}, {"10", "3", G, "3", "1", "2110", "P2", "Kupac Dva", "200", "0"}, {"10", "3", G, "3", "1", "6110", "", "", "0", "500"},
               {"10", "4", G, "3", "10", "5010", "", "", "150", "0"}, {"10", "4", G, "3", "10", "4320", "P1", "Kupac Jedan", "0", "150"})
    End Sub

    ''' <summary>The cash account 2040 and the cash orders (type 20): 20-1 on 10 January (2040 1000 / 6110), 20-2 on 5 March (2040 400 / 6110), 20-3 on 6 March (5010 250 / 2040).</summary>
    Private Shared Sub NaloziBlagajne()
        Konta({"2040", "Blagajna", "151"}, {"5010", "Troskovi materijala", ""}, {"6110", "Prihodi od prodaje", ""})
        Knjizi({"20", "1", G, "1", "10", "2040", "", "", "1000", "0"}, {"20", "1", G, "1", "10", "6110", "", "", "0", "1000"},
               {"20", "2", G, "3", "5", "2040", "", "", "400", "0"}, {"20", "2", G, "3", "5", "6110", "", "", "0", "400"},
               {"20", "3", G, "3", "6", "5010", "", "", "250", "0"}, {"20", "3", G, "3", "6", "2040", "", "", "0", "250"})
    End Sub

    ''' <summary>Sets the inquiry's period: 1 February to 31 December (the January order is the opening balance).</summary>
    Private Shared Sub Period(ByVal od As DevExpress.XtraEditors.DateEdit, ByVal [do] As DevExpress.XtraEditors.DateEdit)
        od.EditValue = New Date(Godina, 2, 1)
        [do].EditValue = New Date(Godina, 12, 31)
    End Sub

    <Fact>
    Public Sub SaldoKontaShowsTheCardOfAccountsAndOfEachKindOfPartnerForThePeriod()
        NaloziSPartnerima()
        Using f As New MainForm
            ' item, myPosiljalac, title, (group code, saldo) per row of the card
            For Each par In {Tuple.Create(CObj(f.GKKarticeKonta), "0", "Kartice konta", {"2110:50", "2110:300", "2110:200"}),
                             Tuple.Create(CObj(f.gkKupciSaldoKonti), "1", "Saldo konti kupaca", {"P1:50", "P1:300", "P2:200"}),
                             Tuple.Create(CObj(f.gkDobavljaciSaldoKonti), "2", "Saldo konti dobavljaca", {"P1:-150"}),
                             Tuple.Create(CObj(f.gkOstaliSaldoKonti), "3", "Saldo konti ostalih", {"P3:70"}),
                             Tuple.Create(CObj(f.GKPartnerKonto), "5", "Partner - konto", {"2110:50", "2110:300", "2110:200", "2400:70", "4320:-150"}),
                             Tuple.Create(CObj(f.GKKupacDobavljac), "7", "Kupci - dobavljaci", {"P1:50", "P1:300", "P1:-150"})}
                Dim s = Prikazi(Of GKUpitnaSaldoKonta)(f, par.Item1)
                Try
                    Assert.Equal(par.Item2, s.myPosiljalac)
                    Assert.Equal(par.Item3, s.Text)
                    Period(s.deOdDatum, s.deDoDatum)
                    If par.Item2 = "0" Then s.txtKonta.Text = "2110"
                    Using r = Izvjestaj(AddressOf s.NapraviIzvjestaj)
                        Dim kartica = CType(r.DataSource, DataTable)
                        Assert.Equal(par.Item4.OrderBy(Function(x) x), kartica.Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("SIFRA")) & ":" & CDec(x("SAL")).ToString("0", Globalization.CultureInfo.InvariantCulture)).OrderBy(Function(x) x))
                        If par.Item2 = "0" Then
                            ' The opening balance first, then the period's lines; the running balance ends at the account's saldo.
                            Assert.Equal("Pocetno stanje", kartica.Rows(0)("OPIS"))
                            Assert.Equal(550D, CDec(kartica.Rows(2)("SAL2")))
                        End If
                    End Using
                    If par.Item2 = "0" Then
                        ' An empty period is taken as this year up to today (the screen's own default), then Print opens the preview.
                        s.deOdDatum.EditValue = Nothing
                        s.deDoDatum.EditValue = Nothing
                        PrintOtvaraPregled(s.btnPrintaj)
                        Assert.Equal(New Date(Godina, 1, 1), CDate(s.deOdDatum.EditValue))
                    End If
                Finally
                    s.Close()
                    s.Dispose()
                End Try
            Next
        End Using
    End Sub

    ''' <summary>A balance row as "code:D1/P1:D2/P2:S3" (before the period, in it, the final saldo).</summary>
    Friend Shared Function Stanja(ByVal t As DataTable) As IEnumerable(Of String)
        Dim n = Function(r As DataRow, k As String) CDec(r(k)).ToString("0", Globalization.CultureInfo.InvariantCulture)
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("KONTO")) & ":" & n(r, "D1") & "/" & n(r, "P1") & ":" & n(r, "D2") & "/" & n(r, "P2") & ":" & n(r, "S3")).OrderBy(Function(x) x)
    End Function

    <Fact>
    Public Sub BrutoBilansBalancesTheAccountsAndTheCustomersOrSuppliersForThePeriod()
        NaloziSPartnerima()
        Using f As New MainForm
            For Each par In {Tuple.Create(CObj(f.GKBrutoBilans), 0, "Bruto bilans"), Tuple.Create(CObj(f.gkKUpaciBilansKupaca), 101, "Bilans kupaca"),
                             Tuple.Create(CObj(f.gkDobavljaciBilansDobavljaca), 102, "Bilans dobavljaca"), Tuple.Create(CObj(f.gkPDVPrijava), 1, "PDV prijava")}
                Dim b = Prikazi(Of GKBrutoBilansForm)(f, par.Item1)
                Try
                    Assert.Equal(par.Item2, b.myPodVrsta)
                    Assert.Equal(par.Item3, b.Text)
                    Period(b.deOdDatum, b.deDoDatum)
                    Select Case par.Item2
                        Case 0
                            Using r = CType(Izvjestaj(AddressOf b.NapraviIzvjestaj), GKBrutoBilans)
                                Dim bilans = r.RmIzvjestaji1.Tables("BrutoBilans")
                                Assert.Equal({"2110:50/0:500/0:550", "2400:70/0:0/0:70", "4320:0/0:0/150:-150", "5010:0/0:150/0:150", "6110:0/120:0/500:-620"}, Stanja(bilans))
                                Assert.Equal(770D, bilans.Rows.Cast(Of DataRow)().Sum(Function(x) CDec(x("D3"))))
                                Assert.Equal(770D, bilans.Rows.Cast(Of DataRow)().Sum(Function(x) CDec(x("P3"))))
                                Assert.Equal("2", bilans.Select("KONTO = '2110'")(0)("KLASA"))
                            End Using
                            ' An empty period is taken as this year up to today (the screen's own default), then Print opens the preview.
                            b.deOdDatum.EditValue = Nothing
                            b.deDoDatum.EditValue = Nothing
                            PrintOtvaraPregled(b.btnPrintaj)
                            Assert.Equal(New Date(Godina, 1, 1), CDate(b.deOdDatum.EditValue))
                        Case 101, 102
                            Assert.Equal("Sortiraj po saldu", b.chkSvakiPosebno.Text)
                            Using r = CType(Izvjestaj(AddressOf b.NapraviIzvjestaj), GKBilansKupaca)
                                Assert.Equal(If(par.Item2 = 101, {"P1:50/0:300/0:350", "P2:0/0:200/0:200"}, {"P1:0/0:0/150:-150"}), Stanja(r.RmIzvjestaji1.Tables(0)))
                            End Using
                        Case 1
                            ' The VAT return asks for the return's number in place of the cost centres.
                            Assert.Equal("Broj", b.lblObrJed.Text)
                    End Select
                Finally
                    b.Close()
                    b.Dispose()
                End Try
            Next
        End Using
    End Sub

    <Fact>
    Public Sub BlagajnaPrintsTheCashBookOfTheCashAccountForThePeriod()
        NaloziBlagajne()
        classObrJed.QueueObrJed(1)
        Using f As New MainForm
            Dim b = Prikazi(Of GKUpitnaBlagajna)(f, f.GKBlagajnaPeriod)
            Try
                Assert.Equal(LR(151), b.Text)
                ' Only the cash account (type 151) is offered.
                Assert.Equal(1, b.GVKonta.RowCount)
                Assert.Equal("2040", b.GVKonta.GetRowCellValue(0, b.colKonto))
                b.GVKonta.FocusedRowHandle = 0
                Period(b.deOdDatuma, b.deDodatuma)
                PrintOtvaraPregled(b.btnPrintaj)
                ' The report that Print shows, for the chosen account, period, cost centres and currency.
                Using r As New GKBlagIzvjestajPeriod(CStr(b.GVKonta.GetFocusedRowCellValue(b.colKonto)), CDate(b.deOdDatuma.EditValue), CDate(b.deDodatuma.EditValue), False, CStr(b.cboObrJed.EditValue), b.cboObrJed.Text, CStr(b.LookUpValuta.EditValue))
                    Dim stavke = r.Izvjestaji1.Tables("BlagIzvjestajDT")
                    Assert.Equal({"20-2:400:0", "20-3:0:250"}, stavke.Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("NALOG")) & ":" & CDec(x("PRIMITAK")).ToString("0") & ":" & CDec(x("IZDATAK")).ToString("0")))
                    Assert.Equal("2040 - Blagajna", r.txtSubTitle.Text)
                    Assert.Equal(FormatNumber(1000, 2), r.fldPrethodniSaldo.Text)
                    Assert.Equal(FormatNumber(1150, 2), r.fldUkupnoSaldo.Text)
                End Using
            Finally
                b.Close()
                b.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PrometNalogaGivesTheAccountsTurnoverOfTheChosenOrderTypesOnly()
        NaloziSPartnerima()
        NaloziBlagajne()
        classVrsteNaloga.QueueVrsteNaloga(1)
        For Each v In {({"10", "Izvodi"}), ({"20", "Blagajna"})}
            If classVrsteNaloga.cacheVrsteNaloga.Select("VN = '" & v(0) & "'").Length > 0 Then Continue For
            Dim r = classVrsteNaloga.cacheVrsteNaloga.NewRow()
            r("VN") = v(0) : r("VN_NAZIV") = v(1) : r("VN_Aktivno") = 1
            classVrsteNaloga.Snimi(True, r)
        Next
        Assert.True(SacekajDok(Function()
                                   classVrsteNaloga.QueueVrsteNaloga(1)
                                   Return classVrsteNaloga.cacheVrsteNaloga.Select("VN = '20'").Length > 0
                               End Function))
        Using f As New MainForm
            Dim p = Prikazi(Of GKPrometNalogaUpitna)(f, f.GKPrometNaloga)
            Try
                Assert.Equal(LR(3085, -1), p.Text)
                Assert.Equal({"10", "20"}, Enumerable.Range(0, p.GView.RowCount).Select(Function(i) CStr(p.GView.GetRowCellValue(i, p.colGKM_VN))))
                ' The order type 20 checked in the grid's check-mark column, as a click on it does.
                Dim izbor = CType(GetType(GKPrometNalogaUpitna).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(p), GridCheckMarkSelection)
                izbor.SelectRow(1, True)
                Period(p.deOdDatuma, p.deDodatuma)
                PrintOtvaraPregled(p.btnPrintaj)
            Finally
                p.Close()
                p.Dispose()
            End Try
        End Using
        ' The report Print showed: GKBrutoBilans of the order types checked ('20'), the lines of type 10 left out.
        Using r As New GKBrutoBilans(0, New Date(Godina, 2, 1), New Date(Godina, 12, 31), "'20'", False, False, False, "", 92, "", Nothing, False, False, False)
            Assert.Equal({"2040:1000/0:400/250:1150", "5010:0/0:250/0:250", "6110:0/1000:0/400:-1400"}, Stanja(r.RmIzvjestaji1.Tables(0)))
        End Using
    End Sub

    <Fact>
    Public Sub PocetnoStanjePrintsTheBalancesCarriedFromTheEarlierYearsInAllAndByCostCentre()
        Konta({"2110", "Kupci u zemlji", "152"}, {"6110", "Prihodi od prodaje", ""})
        Dim godina = CInt(gUserGodina)
        ' Last year: 2110 P1 80 / 6110 80 (cost centre 1) and 2110 P1 20 / 6110 20 (cost centre 2); this year: 2110 P1 30 / 6110.
        Knjizi({"10", "9", CStr(godina - 1), "12", "15", "2110", "P1", "Kupac Jedan", "80", "0", "1", "Prodavnica"}, {"10", "9", CStr(godina - 1), "12", "15", "6110", "", "", "0", "80", "1", "Prodavnica"},
               {"10", "10", CStr(godina - 1), "12", "20", "2110", "P1", "Kupac Jedan", "20", "0", "2", "Servis"}, {"10", "10", CStr(godina - 1), "12", "20", "6110", "", "", "0", "20", "2", "Servis"},
               {"10", "1", CStr(godina), "2", "1", "2110", "P1", "Kupac Jedan", "30", "0"}, {"10", "1", CStr(godina), "2", "1", "6110", "", "", "0", "30"})
        Using f As New MainForm
            For Each stavka In {f.GKIzvjestajPocetnoStanje, f.GKIzvjestajPocetnoStanjeObrJed}
                Dim prije = Application.OpenForms.Count
                KlikniMeni(f, f.rpGK, stavka)
                Assert.Equal(prije + 1, Application.OpenForms.Count)
                Application.OpenForms.Cast(Of Form)().Last().Close()
            Next
        End Using
        ' The reports the items showed: the year's opening state from the earlier year's lines only, in all and by cost centre.
        Dim stanje = Function(vrsta As Integer, kolone As String())
                         Using r As New GKNaloziReport(CStr(godina), vrsta)
                             Return CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(x) String.Join(":", kolone.Select(Function(k) If(TypeOf x(k) Is Decimal, CDec(x(k)).ToString("0"), CStr(x(k)))))).ToList()
                         End Using
                     End Function
        Assert.Equal({"2110:P1:100:0", "6110::0:100"}, stanje(-1, {"KONTO", "PARTNER", "DUGUJE", "POTRAZUJE"}))
        Assert.Equal({"1:2110:P1:80:0", "1:6110::0:80", "2:2110:P1:20:0", "2:6110::0:20"}, stanje(-2, {"OBRJED", "KONTO", "PARTNER", "DUGUJE", "POTRAZUJE"}))
    End Sub

    <Fact>
    Public Sub KamataComputesTheInterestOfEachKindOfPartnersInvoicesAndAsksForAPartner()
        Konta({"2110", "Kupci u zemlji", "152"}, {"4320", "Dobavljaci u zemlji", "153"}, {"2040", "Blagajna", "151"}, {"5010", "Troskovi materijala", ""}, {"6110", "Prihodi od prodaje", ""})
        Dim p = CStr(Godina - 1)
        ' Last year: invoice to P1 on 15 January (1000), its payment of 400 on 14 February, and P1's own invoice as supplier on 1 March (500).
        Knjizi({"10", "6", p, "1", "15", "2110", "P1", "Kupac Jedan", "1000", "0"}, {"10", "6", p, "1", "15", "6110", "", "", "0", "1000"},
               {"10", "7", p, "2", "14", "2040", "", "", "400", "0"}, {"10", "7", p, "2", "14", "2110", "P1", "Kupac Jedan", "0", "400"},
               {"10", "8", p, "3", "1", "5010", "", "", "500", "0"}, {"10", "8", p, "3", "1", "4320", "P1", "Kupac Jedan", "0", "500"})
        Using f As New MainForm
            ' item, myIsKupac, the partner kind of the title, P1's rows as "kind:amount:open"
            For Each par In {Tuple.Create(CObj(f.gkKupciObracunKamata), 1S, 152, {"0:1000:600", "1:400:1000"}),
                             Tuple.Create(CObj(f.gkDobavljaciObracunKamata), 0S, 153, {"0:500:500"}),
                             Tuple.Create(CObj(f.gkOstaliObracunKamata), 2S, 154, New String() {})}
                Dim k = Prikazi(Of GKKamataForm)(f, par.Item1)
                Try
                    Assert.Equal(par.Item2, k.myIsKupac)
                    Assert.Equal(LR(2312) & " - " & LR(par.Item3), k.Text)
                    If par.Item2 = 1S Then Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnOsvjezi)))
                    k.txtPartner.Text = "P1"
                    Klik(k.btnOsvjezi)
                    Dim dt = CType(k.GControl.DataSource, DataTable)
                    Assert.Equal(par.Item4, dt.Rows.Cast(Of DataRow)().Select(Function(x) x("VRSTA") & ":" & CDec(If(CInt(x("VRSTA")) = 0, x("RAC"), x("PLA"))).ToString("0") & ":" & CDec(x("SALDO")).ToString("0")))
                    If par.Item2 = 1S Then
                        ' The payment after 30 days of the invoice's 1000 due: 1000 x 30 x 12/365 %.
                        Assert.Equal(9.86D, CDec(dt.Rows(1)("KAMATA")))
                        Assert.True(CDec(dt.Rows(0)("KAMATA")) > 0D)
                        PrintOtvaraPregled(k.btnPrintaj)
                    End If
                Finally
                    k.Close()
                    k.Dispose()
                End Try
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ObracunskeJediniceShowTheCardOfEachCostCentreByAccountOrByKindOfPartner()
        Konta({"2110", "Kupci u zemlji", "152"}, {"4320", "Dobavljaci u zemlji", "153"}, {"5010", "Troskovi materijala", ""}, {"6110", "Prihodi od prodaje", ""})
        ' Orders booked to the cost centres 1 (Prodavnica) and 2 (Servis).
        Knjizi({"10", "11", G, "3", "2", "2110", "P1", "Kupac Jedan", "300", "0", "1", "Prodavnica"}, {"10", "11", G, "3", "2", "6110", "", "", "0", "300", "1", "Prodavnica"},
               {"10", "12", G, "3", "3", "2110", "P2", "Kupac Dva", "200", "0", "2", "Servis"}, {"10", "12", G, "3", "3", "6110", "", "", "0", "200", "2", "Servis"},
               {"10", "13", G, "3", "4", "5010", "", "", "80", "0", "1", "Prodavnica"}, {"10", "13", G, "3", "4", "4320", "P1", "Kupac Jedan", "0", "80", "1", "Prodavnica"})
        Using f As New MainForm
            ' item, myPosiljalac, the list the screen asks for, rows as "cost centre:account or partner:saldo"
            For Each par In {Tuple.Create(CObj(f.GKObracunskeIzvjestaj), "0", "Konta", {"1:2110:300", "1:4320:-80", "1:5010:80", "1:6110:-300", "2:2110:200", "2:6110:-200"}),
                             Tuple.Create(CObj(f.gkKupciObracunske), "1", "Partneri", {"1:P1:300", "2:P2:200"}),
                             Tuple.Create(CObj(f.gkDobavljaciObracunske), "2", "Partneri", {"1:P1:-80"}),
                             Tuple.Create(CObj(f.gkOstaliObracunske), "3", "Partneri", New String() {})}
                Dim o = Prikazi(Of GKUpitnaObrJed)(f, par.Item1)
                Try
                    Assert.Equal(par.Item2, o.myPosiljalac)
                    Assert.Equal(par.Item3, o.lblKonta.Text)
                    Period(o.deOdDatum, o.deDoDatum)
                    Using r = Izvjestaj(AddressOf o.NapraviIzvjestaj)
                        Dim kartica = CType(r.DataSource, DataTable)
                        Assert.Equal(par.Item4, kartica.Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("GRUPA")).Substring(0, 1) & ":" & CStr(x("SIFRA")) & ":" & CDec(x("SAL")).ToString("0", Globalization.CultureInfo.InvariantCulture)).OrderBy(Function(x) x))
                    End Using
                    If par.Item2 = "0" Then
                        ' One cost centre asked for, then an emptied period (this year, the screen's default) printed.
                        o.txtObrJed.Text = "2"
                        Using r = Izvjestaj(AddressOf o.NapraviIzvjestaj)
                            Assert.Equal(2, CType(r.DataSource, DataTable).Rows.Count)
                        End Using
                        o.deOdDatum.EditValue = Nothing
                        PrintOtvaraPregled(o.btnPrintaj)
                        Assert.Equal(New Date(Godina, 1, 1), CDate(o.deOdDatum.EditValue))
                    End If
                Finally
                    o.Close()
                    o.Dispose()
                End Try
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PartnerKontoTableGivesThePartnersAccountsAndTheOtherWayRound()
        NaloziSPartnerima()
        Using f As New MainForm
            Dim p = Prikazi(Of GKUpitnaPartnerKonto)(f, f.GKPartnerKonto2)
            Try
                Period(p.deOdDatum, p.deDoDatum)
                p.txtPartneri.Text = "P1"
                Dim redovi = Function() CType(p.GCPregled.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("GRUPA")).Split(" "c)(0) & ":" & CStr(x("GRUPA2")).Split(" "c)(0) & ":" & CDec(x("SAL")).ToString("0", Globalization.CultureInfo.InvariantCulture)).OrderBy(Function(x) x)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnUcitaj)))
                ' P1's accounts: the customer account (opening 50, then 300) and the supplier account.
                Assert.Equal({"2110:P1:300", "2110:P1:50", "4320:P1:-150"}, redovi())
                p.chkObrnuto.Checked = True
                Klik(p.btnUcitaj)
                Assert.Equal({"P1:2110:300", "P1:2110:50", "P1:4320:-150"}, redovi())
            Finally
                p.Close()
                p.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub KufKifOpenTheirBooksForTheYearAndRefuseAnEditWithoutTheRight()
        Konta({"2110", "Kupci u zemlji", "152"}, {"6110", "Prihodi od prodaje", ""})
        classVrsteNaloga.QueueVrsteNaloga(1)
        Using f As New MainForm
            For Each par In {Tuple.Create(CObj(f.gkKUF), "KUF"), Tuple.Create(CObj(f.gkKIF), "KIF")}
                Dim k As GKKUFKIFForm = Nothing
                Dim poruke = PorukeOd(Sub() k = Prikazi(Of GKKUFKIFForm)(f, par.Item1))
                Try
                    Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                    Assert.Equal(par.Item2, k.MyPosiljalac)
                    Assert.Equal(par.Item2, k.Text)
                    ' The book lists the VAT lines that invoices post; the ledger's own entry posts none.
                    Assert.Equal(0, k.GView.RowCount)
                    Dim prava = GetUser.UserRights(gFirmaGUID)
                    Dim gk = prava.GK
                    prava.GK = 0
                    Try
                        Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnIzmjeni)))
                    Finally
                        prava.GK = gk
                    End Try
                    ' KUF's Print asks for the book and period on its panel, then opens the preview. The report reads the
                    ' language that the main window's language menu sets (its default), which the test's hidden main
                    ' window never builds.
                    If par.Item2 = "KUF" Then
                        Dim jezik = gLanguage
                        gLanguage = "Bosanski"
                        Try
                            Klik(k.btnPrintaj)
                            PrintOtvaraPregled(k.btnPrintPrint)
                        Finally
                            gLanguage = jezik
                        End Try
                    End If
                Finally
                    k.Close()
                    k.Dispose()
                End Try
            Next
        End Using
    End Sub

    <Fact>
    Public Sub KarticeRazneGiveTheCardOfTheChosenAccountAndPartnerWithOrWithoutTheOpeningBalance()
        NaloziSPartnerima()
        Using f As New MainForm
            Dim k = Prikazi(Of GKKarticeRazneForm)(f, f.GKKarticerazne)
            Try
                Period(k.deOdDatum, k.deDoDatum)
                k.txtKonta.Text = "2110"
                k.txtPartneri.Text = "P1"
                Dim redovi = Function() As IEnumerable(Of String)
                                 Using r = Izvjestaj(AddressOf k.NapraviIzvjestaj)
                                     Return CType(r.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("OPIS")) & ":" & CDec(x("SAL")).ToString("0", Globalization.CultureInfo.InvariantCulture)).ToList()
                                 End Using
                             End Function
                ' P1's lines of 2110: the January order as the opening balance, then the March one (P2's line left out).
                Assert.Equal({"Pocetno stanje:50", "Nalog 10-3:300"}, redovi())
                k.chkSamoTekuci.Checked = True
                Assert.Equal({"Nalog 10-3:300"}, redovi())
                PrintOtvaraPregled(k.btnPrintaj)
            Finally
                k.Close()
                k.Dispose()
            End Try
        End Using
    End Sub

    ' The cash book's period turnover in its report footer sums every line of the period, not only the last page's: 80
    ' more receipts of 10 in April spread the book over more than one page, and the footer shows 400 + 800 received and
    ' the March payment of 250 (GKBlagIzvjestajPeriod.Designer: fldPrometPrimitak, fldPrometIzdatak).
    <Fact>
    Public Sub BlagajnaFooterGivesThePeriodsTurnoverOfEveryPage()
        NaloziBlagajne()
        Knjizi(Enumerable.Range(4, 80).SelectMany(Function(n) {New String() {"20", CStr(n), G, "4", "1", "2040", "", "", "10", "0"}, New String() {"20", CStr(n), G, "4", "1", "6110", "", "", "0", "10"}}).ToArray())
        classObrJed.QueueObrJed(1)
        Using f As New MainForm
            Dim b = Prikazi(Of GKUpitnaBlagajna)(f, f.GKBlagajnaPeriod)
            Try
                b.GVKonta.FocusedRowHandle = 0
                Period(b.deOdDatuma, b.deDodatuma)
                Using r As New GKBlagIzvjestajPeriod(CStr(b.GVKonta.GetFocusedRowCellValue(b.colKonto)), CDate(b.deOdDatuma.EditValue), CDate(b.deDodatuma.EditValue), False, CStr(b.cboObrJed.EditValue), b.cboObrJed.Text, CStr(b.LookUpValuta.EditValue))
                    r.CreateDocument()
                    Assert.True(r.Pages.Count > 1)
                    Dim svi = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
                    Dim zadnja = CType(r.Pages(r.Pages.Count - 1).GetType().GetField("Items", svi).GetValue(r.Pages(r.Pages.Count - 1)), Collections.IEnumerable).Cast(Of Object)().
                        Select(Function(i) CStr(i.GetType().GetField("Text", svi).GetValue(i))).Where(Function(x) x IsNot Nothing).Select(Function(x) x.Trim()).ToList()
                    Assert.Contains(FormatNumber(1200, 2), zadnja)
                    ' The payments' turnover and their total to date both 250.
                    Assert.Equal(2, zadnja.Where(Function(x) x = FormatNumber(250, 2)).Count())
                End Using
            Finally
                b.Close()
                b.Dispose()
            End Try
        End Using
    End Sub

    ' Invoices of 50 and 100 and one payment of 80: the payment row of the second invoice shows the 30 left of the payment,
    ' and with the date field set to 31 December of last year the invoice's days run to that date, not to today.
    <Fact>
    Public Sub KamataShowsThePaymentsRemainderAndCountsTheDaysToTheChosenDate()
        Konta({"2110", "Kupci u zemlji", "152"}, {"2040", "Blagajna", "151"}, {"6110", "Prihodi od prodaje", ""})
        JobsFUPlaTests.NapraviPartnera("P1", "Kupac Jedan", 254)
        Dim p = CStr(Godina - 1)
        Knjizi({"10", "6", p, "1", "15", "2110", "P1", "Kupac Jedan", "50", "0"}, {"10", "6", p, "1", "15", "6110", "", "", "0", "50"},
               {"10", "7", p, "2", "1", "2110", "P1", "Kupac Jedan", "100", "0"}, {"10", "7", p, "2", "1", "6110", "", "", "0", "100"},
               {"10", "8", p, "3", "1", "2040", "", "", "80", "0"}, {"10", "8", p, "3", "1", "2110", "P1", "Kupac Jedan", "0", "80"})
        Using f As New MainForm
            Dim k = Prikazi(Of GKKamataForm)(f, f.gkKupciObracunKamata)
            Try
                k.txtPartner.Text = "P1"
                k.deNaDan.EditValue = New Date(Godina - 1, 12, 31)
                Klik(k.btnOsvjezi)
                Dim dt = CType(k.GControl.DataSource, DataTable)
                Assert.Equal({"0:50:0", "1:50:50", "0:100:70", "1:30:100"}, dt.Rows.Cast(Of DataRow)().Select(Function(x) x("VRSTA") & ":" & CDec(If(CInt(x("VRSTA")) = 0, x("RAC"), x("PLA"))).ToString("0") & ":" & CDec(x("SALDO")).ToString("0")))
                Assert.Equal(CDec((New Date(Godina - 1, 12, 31) - New Date(Godina - 1, 2, 1)).Days), CDec(dt.Rows(2)("DANI")))
            Finally
                k.Close()
                k.Dispose()
            End Try
        End Using
    End Sub

End Class
