Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The controls of the AL page (ALKontole) and more tools' jobs: the ribbon click of MainForm opens the screen, and the
' stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1; the controls in Kontrole.vb) answers from what was
' kept. The start and seed are JobsKnjizenjeTests' (warehouse 1, buyer K1, A1 and A2 with their prices, order type 10),
' so that a wholesale invoice can be saved and posted as the program does it.
Public Class JobsAlati3Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        ' The loyalty club's member (card 100001), whose save (MALKorisniciKartica) names no columns: the server's seed.
        Dim folder = JobsKnjizenjeTests.Podaci()
        Dim ds As New DataSet("Kontakte")
        Dim t = ds.Tables.Add("Kontakti")
        For Each k In {"KontaktID", "BrojKartice", "GrupaKartice", "Ime", "Prezime", "Adresa", "GradID", "GRAD"}
            t.Columns.Add(k)
        Next
        t.Rows.Add(1, "100001", 1, "Ana", "Anic", "Titova 1", 0, "")
        ds.WriteXml(Path.Combine(folder, "Kontakte.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>The rows of a grid's table as "a|b|..." of the columns named, sorted.</summary>
    Private Shared Function Redovi(ByVal izvor As Object, ParamArray kolone As String()) As String()
        Dim t = If(TypeOf izvor Is DataView, CType(izvor, DataView).ToTable(), CType(izvor, DataTable))
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", kolone.Select(Function(k) If(TypeOf r(k) Is Decimal, CDec(r(k)).ToString("0.00", Globalization.CultureInfo.InvariantCulture), Convert.ToString(r(k)))))).OrderBy(Function(x) x).ToArray()
    End Function

    ''' <summary>Signs in the codes, then a posted wholesale invoice of K1 (A1 2 x 10 at NC 8, A2 3 x 5 at NC 4: gross 40.95) on order 10-2, as JobsKnjizenjeTests posts it; runs the test with the main window.</summary>
    Private Shared Sub SProknjizenomFakturom(ByVal test As Action(Of MainForm))
        JobsKnjizenjeTests.Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                JobsKnjizenjeTests.ProknjizenaVPFaktura(f)
                test(f)
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' The control of purchase prices (ALKontole -> ALKontole_UprisjecenjeNC -> UprosjecenjeNC) of the posted invoice: as
    ' its help text says, only orders and lines of margin zero or below are listed (none), all orders give 10-2, all
    ' lines its two lines; the price list's NC is taken as the new NC and Calc sums the outgoing value 2 x 8 + 3 x 4.
    <Fact>
    Public Sub PurchasePriceControlListsThePostedOrderAndItsLinesWithThePriceListsNc()
        SProknjizenomFakturom(Sub(f)
                                  Dim u = JobsAlatiTests.Pokreni(Of UprosjecenjeNC)(f, f.rpALATI, f.ALKontole_UprisjecenjeNC)
                                  Assert.Equal(0, u.GViewTree.RowCount)
                                  u.cbSviNalozi.Checked = True
                                  Assert.Equal({"10|2"}, Redovi(u.GCCTree.DataSource, "RMZ_VN", "RMZ_NALOG"))
                                  Assert.Equal(0, u.GView.RowCount)
                                  u.cbSveStavke.Checked = True
                                  Assert.Equal({"A1|Mlijeko|2.00|8.00|10.00", "A2|Hljeb|3.00|4.00|5.00"}, Redovi(u.GControl.DataSource, "RMS_SIFRA", "ART_NAZIV", "RMS_IZLAZ", "RMS_NC", "RMS_VPC"))
                                  u.rbNC.SelectedIndex = 1
                                  Assert.Equal({8D, 4D}, Enumerable.Range(0, 2).Select(Function(i) CDec(u.GView.GetRowCellValue(i, u.colNovaNC))).OrderByDescending(Function(x) x).ToArray())
                                  Klik(u.cmdCalc)
                                  Assert.Contains("NV Izlaz   :" & FormatNumber(28, 2).PadLeft(12), u.lblTotal.Text)
                                  u.Close()
                              End Sub)
    End Sub

    ' The same control's corrected NC posted from its options: A1's new NC typed as 9, the option Multi knjiženje picked
    ' from the list (the InputBox's count answered 0: the focused order alone); the screen opened again lists A1 at NC 9.
    <Fact>
    Public Sub PurchasePriceControlPostsTheNewNcFromItsOptions()
        SProknjizenomFakturom(Sub(f)
                                  Dim u = JobsAlatiTests.Pokreni(Of UprosjecenjeNC)(f, f.rpALATI, f.ALKontole_UprisjecenjeNC)
                                  u.cbSviNalozi.Checked = True
                                  u.cbSveStavke.Checked = True
                                  u.GView.SetRowCellValue(u.GView.LocateByValue(0, u.colSifra, "A1"), u.colNovaNC, 9D)
                                  JobsIzvjestajiTests.Imenovano("0", Sub() u.cboOpcije.ItemIndex = 4)
                                  u.Close()
                                  u = JobsAlatiTests.Pokreni(Of UprosjecenjeNC)(f, f.rpALATI, f.ALKontole_UprisjecenjeNC)
                                  u.cbSviNalozi.Checked = True
                                  u.cbSveStavke.Checked = True
                                  Assert.Equal({"A1|9.00", "A2|4.00"}, Redovi(u.GControl.DataSource, "RMS_SIFRA", "RMS_NC"))
                                  u.Close()
                              End Sub)
    End Sub

    ' The control of goods against the ledger (ALKontole -> ALKontroleRM_GK -> AL_KontrolaRMGK): the year's orders give
    ' 10-2 with the buyer's account balanced against the invoice's gross; January shows nothing, this month the order;
    ' its details (AL_KontrolaRMGK2) list the order's three ledger lines and its invoice with the value out.
    <Fact>
    Public Sub GoodsAgainstLedgerControlComparesThePostedOrderWithItsInvoice()
        SProknjizenomFakturom(Sub(f)
                                  Dim k = JobsAlatiTests.Pokreni(Of AL_KontrolaRMGK)(f, f.rpALATI, f.ALKontroleRM_GK)
                                  Klik(k.btnNalozi)
                                  Assert.Equal({"10|2|2110|40.95|40.95|0.00|21"}, Redovi(k.GridControl2.DataSource, "VN", "NALOG", "KONTO", "GK", "RM", "RAZLIKA", "VRSTA"))
                                  k.cboMjesec.SelectedIndex = 0
                                  Klik(k.btnPrikazi)
                                  Assert.Equal(If(Now.Month = 1, 1, 0), k.GridView2.RowCount)
                                  k.cboMjesec.SelectedIndex = Now.Month - 1
                                  Klik(k.btnPrikazi)
                                  Assert.Equal(1, k.GridView2.RowCount)
                                  Klik(k.btnDetalji)
                                  Dim d = f.MdiChildren.OfType(Of AL_KontrolaRMGK2)().Single()
                                  JobsAlatiTests.Ucitaj(d)
                                  Assert.Equal({"2110|40.95|0.00", "4700|0.00|5.95", "6120|0.00|35.00"}, Redovi(d.GCGK.DataSource, "GKM_KONTO", "GKM_DUGUJE", "GKM_POTRAZUJE"))
                                  Assert.Equal({"000001|21|28.00|40.95"}, Redovi(d.GCRM.DataSource, "RMZ_DOK", "RMZ_VD", "IZLAZNV", "IZLAZMPV"))
                                  d.Close()
                                  k.Close()
                              End Sub)
    End Sub

    ' The payments' control (ALKontole -> ALKontole_UplateMP -> FaktureNPForm): the posted invoice has no payment kept, so
    ' its order and the invoice (bill 40.95, paid 0) are listed.
    <Fact>
    Public Sub PaymentsControlListsThePostedInvoiceWithoutPayments()
        SProknjizenomFakturom(Sub(f)
                                  Dim n = JobsAlatiTests.Pokreni(Of FaktureNPForm)(f, f.rpALATI, f.ALKontole_UplateMP)
                                  Assert.Equal({"10|2"}, Redovi(n.GCCTree.DataSource, "RMZ_VN", "RMZ_NALOG"))
                                  Assert.Equal({"000001|K1|40.95|0.00"}, Redovi(n.GControl.DataSource, "RMZ_DOK", "RMZ_PARTNER", "Racun", "Uplate"))
                                  n.Close()
                              End Sub)
    End Sub

    ' The invoices against pro-formas (ALKontole -> ALKontole_FaktPred -> FakturePredacuniKontrola): the posted invoice is
    ' listed with no pro-forma made out to it; the other way round there is no pro-forma, and so no invoice.
    <Fact>
    Public Sub InvoicesAgainstProFormasListTheInvoiceWithoutAProForma()
        SProknjizenomFakturom(Sub(f)
                                  Dim p = JobsAlatiTests.Pokreni(Of FakturePredacuniKontrola)(f, f.rpALATI, f.ALKontole_FaktPred)
                                  Assert.Equal({"000001|K1|1"}, Redovi(p.GCFAZ.DataSource, "RMZ_DOK", "RMZ_PARTNER", "RMZ_SKLADISTE"))
                                  Assert.Equal(0, p.GVPRED.RowCount)
                                  p.chkObrnuto.Checked = True
                                  Assert.Equal(0, p.GVPRED.RowCount)
                                  Assert.Equal(0, p.GVFAZ.RowCount)
                                  p.Close()
                              End Sub)
    End Sub

    ' The ledger's check (ALKontole -> ALKontrole_Knjizenja): the posted order is balanced, so the page the program shows
    ' (MyNotePad; without an editor, a message) has its table's header and no order.
    <Fact>
    Public Sub LedgerCheckFindsNoUnbalancedOrder()
        SProknjizenomFakturom(Sub(f)
                                  Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() KlikniMeni(f, f.rpALATI, f.ALKontrole_Knjizenja))
                                  Assert.Equal(1, poruke.Count)
                                  Assert.Contains("<th>RAZLIKA</th></tr></table>", poruke(0))
                              End Sub)
    End Sub

    ' The price control (ALKontole -> ALKontole_Cijene -> ALKontrolaCijenaForm) lays out the prices the program keeps:
    ' warehouse 1's two articles with their retail prices.
    <Fact>
    Public Sub PriceControlLaysOutTheWarehousesPrices()
        JobsKnjizenjeTests.Sifre()
        Assert.True(SacekajDok(Function() classCjenovnik.cacheSkladCijene IsNot Nothing AndAlso classCjenovnik.cacheSkladCijene.Rows.Count = 2))
        Using f As New MainForm
            Dim h = f.Handle
            Dim c = JobsAlatiTests.Pokreni(Of ALKontrolaCijenaForm)(f, f.rpALATI, f.ALKontole_Cijene)
            Assert.Equal({"1|A1|11.70", "1|A2|5.85"}, Redovi(c.PGC.DataSource, "SKC_SKLADISTE", "SKC_SIFRA", "SKC_CIJENASA"))
            c.Close()
        End Using
    End Sub

    ' The CRM map (ALCRMMenu -> ALCRMMapa -> CRMMapa): visits without a representative, a period over three months and a
    ' movement over ten days are refused with their warnings; five days of the representative list no visit (the visits
    ' come from the phone app; none is kept); the partners' layer shows the partner saved with coordinates (K2) alone.
    <Fact>
    Public Sub CrmMapWarnsOfAMissingRepresentativeAndLongPeriodsAndShowsThePartnersWithCoordinates()
        JobsKnjizenjeTests.Sifre()
        Dim p = classPartneri.cachePartneri.NewRow
        p("P_SIFRA") = "K2" : p("P_NAZIV") = "Market d.o.o." : p("P_TIP") = 254 : p("P_Aktivno") = 1
        p("P_LATITUDE") = 43.85D : p("P_LONGITUDE") = 18.41D : p("P_TEL") = "033 123 456" : p("P_ULICA") = "Titova 1"
        Call New classPartneri().SnimiAsync(True, p)
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Rows.Find("K2") IsNot Nothing
                               End Function))
        Using f As New MainForm
            Dim h = f.Handle
            Dim m = JobsAlatiTests.Pokreni(Of CRMMapa)(f, f.rpALATI, f.ALCRMMapa)
            Dim poruke = Function(dugme As Control) JobsAlatiTests.TekstoviPoruka(Sub() Klik(dugme))
            Assert.Contains("Odaberite komercijalistu!", poruke(m.btnOsvjeziKomercijalistu).Single())
            m.LookUpKomercijalisti.EditValue = "admin"
            m.deOdDatuma.EditValue = Today.AddDays(-200) : m.deDodatuma.EditValue = Today
            Assert.Contains("duži od 3 mjeseca", poruke(m.btnOsvjeziKomercijalistu).Single())
            Assert.Contains("duži od 10 dana", poruke(m.btnKretanjeKoemrc).Single())
            m.deOdDatuma.EditValue = Today.AddDays(-5)
            Assert.Empty(poruke(m.btnOsvjeziKomercijalistu))
            Assert.Equal(0, CType(m.GCPartneri.DataSource, DataTable).Rows.Count)
            m.TogglePartneri.EditValue = True
            Dim partneri = m.Mapa.Layers.OfType(Of DevExpress.XtraMap.VectorItemsLayer)().Select(Function(l) TryCast(l.Data, DevExpress.XtraMap.ListSourceDataAdapter)).
                Where(Function(a) a IsNot Nothing AndAlso a.DataSource IsNot Nothing AndAlso a.DataSource.GetType().GetGenericArguments().FirstOrDefault()?.Name = "CRMPartneri").Single()
            Assert.Equal({"K2|Market d.o.o.|033 123 456|Titova 1"}, CType(partneri.DataSource, IEnumerable).Cast(Of Object)().Select(Function(x) x.Partner & "|" & x.PartnerNaziv & "|" & x.Tel & "|" & x.Adresa).ToArray())
            m.Close()
        End Using
    End Sub

    ' The automatic invoices' overview (ALAutoFakture -> AutoFakturePregledForm), "repair the selected job" (the picture,
    ' as the options' PopraviTekuciJob): the question is asked; with no job listed nothing is sent and nothing shown.
    <Fact>
    Public Sub RepairOfTheCurrentJobAsksFirstAndWithoutAJobDoesNothing()
        Using f As New MainForm
            Dim h = f.Handle
            Dim a = JobsAlatiTests.Pokreni(Of AutoFakturePregledForm)(f, f.rpALATI, f.ALAutoFakture)
            Assert.Equal(0, a.GView.RowCount)
            Dim odgovori = JobsAlatiTests.Odgovori(Sub() Klik(a.PictureEdit1))
            Assert.Contains("popraviti selektirani Scheduler", odgovori.Single())
            Assert.Equal(0, a.GView.RowCount)
            a.Close()
        End Using
    End Sub

    ' The fiscal settings (btnPOMFiskalni -> FiskalnePostavkeForm) of this machine: an NSC printer saved without its
    ' reply folder is saved with a warning; with both folders it is saved, and the reopened screen reads the printer and
    ' its folders back (FiskalnePostavke.xml of the company, removed afterwards).
    <Fact>
    Public Sub FiscalSettingsSaveAPrinterWithItsFoldersAndWarnOfAMissingOne()
        Dim postavke = (String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID) & "FiskalnePostavke.xml").Replace("\", Path.DirectorySeparatorChar)
        Directory.CreateDirectory(Path.GetDirectoryName(postavke))
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsAlati3NSC_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim s = JobsAlatiTests.Pokreni(Of FiskalnePostavkeForm)(f, f.rpALATI, f.btnPOMFiskalni)
                s.rgPrinteri.EditValue = CShort(FiskalniPrinter.NSC)
                s.txtOUT.Text = folder
                s.txtIN.Text = ""
                Assert.Equal(2, JobsAlatiTests.TekstoviPoruka(Sub() Klik(s.btnSnimi)).Count)
                s.txtIN.Text = folder
                Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(s.btnSnimi))
                Assert.Contains("SNIMLJENO!", poruke.Single())
                s.Close()
                s = JobsAlatiTests.Pokreni(Of FiskalnePostavkeForm)(f, f.rpALATI, f.btnPOMFiskalni)
                Assert.Equal(CShort(FiskalniPrinter.NSC), CShort(s.rgPrinteri.EditValue))
                Assert.Equal({folder, folder}, {s.txtOUT.Text, s.txtIN.Text})
                s.Close()
            End Using
        Finally
            File.Delete(postavke)
        End Try
    End Sub

    ' The loyalty cards (ALProgramVjernosti -> ALEvsazaCard -> MALPotrosackeKartice; Upis bodova -> MALUpisBodova): points
    ' without a card are refused; 50 and then 20 points are written to card 100001 with their remarks; the card's
    ' overview lists both.
    <Fact>
    Public Sub LoyaltyCardGetsTwoEntriesOfPointsAndWarnsOfAMissingCard()
        JobsKnjizenjeTests.Sifre()
        classKontakti.QueueKontakti()
        Assert.True(SacekajDok(Function() classKontakti.cacheKontakti IsNot Nothing AndAlso classKontakti.cacheKontakti.Rows.Count = 1))
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = JobsAlatiTests.Pokreni(Of MALPotrosackeKartice)(f, f.rpALATI, f.ALEvsazaCard)
            Klik(k.btnUpisBodova)
            Dim u = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of MALUpisBodova)().Single())
            Assert.Contains("Morate upisati karticu", JobsAlatiTests.TekstoviPoruka(Sub() Klik(u.btnUpis)).Single())
            For Each upis In {({"50", "Nagrada"}), ({"20", "Rodjendan"})}
                JobsAlatiTests.Unesi(u.txtNaKarticu, "100001")
                u.txtNapomena.Text = upis(1)
                u.ceBodovi.EditValue = CDec(upis(0))
                Assert.Contains("Upis novih bodova", JobsAlatiTests.TekstoviPoruka(Sub() Klik(u.btnUpis)).Single())
                Sacekaj(5)
            Next
            u.Close()
            k.txtSifra.Text = "100001"
            Klik(k.btnOsvjezi)
            Assert.Equal({"100001|1|20.00|Rodjendan", "100001|1|50.00|Nagrada"}, Redovi(k.GControl.DataSource, "MAL_KARTICA", "MAL_POTROSACID", "MAL_BROJBODOVA", "MAL_NAPOMENA"))
            k.Close()
        End Using
    End Sub

    ' Upis bodova (MALUpisBodova): card 100001 checked, then a card that no member holds typed over it: the points are
    ' refused as written to no card, and card 100001 gets none.
    <Fact>
    Public Sub PointsAreNotWrittenToTheEarlierCardWhenAnUnknownCardIsTyped()
        JobsKnjizenjeTests.Sifre()
        classKontakti.QueueKontakti()
        Assert.True(SacekajDok(Function() classKontakti.cacheKontakti IsNot Nothing AndAlso classKontakti.cacheKontakti.Rows.Count = 1))
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = JobsAlatiTests.Pokreni(Of MALPotrosackeKartice)(f, f.rpALATI, f.ALEvsazaCard)
            Klik(k.btnUpisBodova)
            Dim u = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of MALUpisBodova)().Single())
            JobsAlatiTests.Unesi(u.txtNaKarticu, "100001")
            Sacekaj(5)
            JobsAlatiTests.Unesi(u.txtNaKarticu, "999999")
            u.txtNapomena.Text = "Nagrada"
            u.ceBodovi.EditValue = 50D
            Assert.Contains("Morate upisati karticu", JobsAlatiTests.TekstoviPoruka(Sub() Klik(u.btnUpis)).Single())
            u.Close()
            k.txtSifra.Text = "100001"
            Klik(k.btnOsvjezi)
            Assert.Empty(Redovi(k.GControl.DataSource, "MAL_KARTICA", "MAL_BROJBODOVA"))
            k.Close()
        End Using
    End Sub

    ' The loyalty club's members (ALProgramVjernosti -> ALEvsazaKorisnici -> MALKorisniciKartica): the seeded member is
    ' listed; a new member (card 100002) is saved and listed after the reload; the first member's points are read (none).
    <Fact>
    Public Sub LoyaltyMembersSaveANewMemberAndShowAMembersPoints()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            ' The list is read on a worker that hands it to the screen (Invoke): the screen's handle first.
            Dim k = Otvori(Of MALKorisniciKartica)(f, f.rpALATI, f.ALEvsazaKorisnici)
            Dim hk = k.Handle
            JobsAlatiTests.Ucitaj(k)
            Assert.True(SacekajDok(Function() k.GView.RowCount = 1))
            Klik(k.btnNovi)
            k.GView.SetFocusedRowCellValue("BrojKartice", "100002")
            k.GView.SetFocusedRowCellValue("Ime", "Marko")
            k.GView.SetFocusedRowCellValue("Prezime", "Maric")
            k.GView.SetFocusedRowCellValue("Adresa", "Titova 2")
            Assert.Empty(JobsAlatiTests.TekstoviPoruka(Sub() Klik(k.btnSnimi)))
            Assert.True(SacekajDok(Function() Redovi(k.GControl.DataSource, "KontaktID", "BrojKartice", "Prezime").SequenceEqual({"1|100001|Anic", "2|100002|Maric"})))
            k.GView.FocusedRowHandle = k.GView.LocateByValue(0, k.GView.Columns("BrojKartice"), "100001")
            Klik(k.btnBodovi)
            Assert.Equal("100001 - Anic Ana: " & FMDec(0, 2), k.lblBodovi.Text)
            Assert.Equal(0, CType(k.GCBodovi.DataSource, DataTable).Rows.Count)
            k.Close()
        End Using
    End Sub

End Class
