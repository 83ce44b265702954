' Sub-dialogs reached only from other screens: the host is opened from its ribbon item, the dialog from the
' host's own control, and what the dialog did is read back on it or on the host. Seeds and screen helpers are the
' siblings' (JobsHotelTests, JobsGKUpitTests, JobsPOSTests, JobsServisTests, JobsAlatiTests), called, not copied.
Public Class JobsPodforme4Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test in the class shares this server. Two tests stop it and start another on a
    ''' different data folder, and Dispose stops only the one held here, so any replacement must be
    ''' stored back into this field.
    ''' </summary>
    Private server As CloudServer.Server

    Public Sub New()
        ' The folder path ends in a backslash because the firm's folder is later built by plain
        ' concatenation (gMyDocFolder & gFirmaGUID), not Path.Combine.
        gMyDocFolder = IO.Path.Combine(IO.Path.GetTempPath(), "JobsPodforme4Docs") & "\"
        Prijavi()
        ' The server listens on the port of the client's own cloud base address, so both sides
        ' agree on it. It serves the hotel seed's warehouses and the users file next to the test
        ' assembly.
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsHotelTests.Skladista(), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stops whichever server the field holds now, which after a swap inside a test is the
        ' replacement.
        server.Stop()
    End Sub

    <Fact>
    Public Sub HotelJournalLinksAStayToTheHotelsInvoice()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            ' The seeds must run in this order: hotel, types and categories, rooms, then stays.
            ' The stay ids come back in the order of the guest codes G1, G2. The next line charges
            ' drinks 2 and 1 to those stays.
            Dim ids = JobsHotelTests.Boravci(f, {"G1", "G2"})
            JobsHotelTests.Pica(f, ids, {2, 1})
            ' Ana's drinks invoiced to her in the hotel's warehouse.
            Dim h = Otvori(Of HotelFaktureForm)(f, f.rpHOTEL, f.hotKreiranjeFakture)
            h.txtKupac.Text = "G1"
            h.GView.ClearSelection()
            ' The row is chosen by its debit of 7 rather than by position, since grid order is not
            ' fixed. ClearSelection first means only that line is invoiced.
            h.GView.SelectRow(JobsHotelTests.Redovi(h.GView).FindIndex(Function(r) CDec(r("Z_DUGUJE")) = 7D))
            Dim broj = 0
            ' Kreiraj's return value is the new invoice's id. It is matched later against RMZ_ID
            ' in the linking dialog.
            ZatvoriPoruke(Sub() broj = h.Kreiraj())
            h.Close()
            ' The journal's option 5: the stays and the warehouse's invoices; Ana's stay linked to her invoice.
            Dim z = Otvori(Of HotelZurnalForm)(f, f.rpHOTEL, f.hotZurnal)
            ' Setting option 5 (a Short) makes the linking dialog appear. It is looked up among
            ' open forms, and Single fails if there is not exactly one.
            z.cboOpcije.EditValue = 5S
            Dim p = Windows.Forms.Application.OpenForms.OfType(Of HotelFakturePovezi)().Single()
            Dim stays = JobsHotelTests.Redovi(p.GVDnevnik)
            ' Both sides are sorted, so the check proves only that exactly the seeded stays are
            ' listed, in whatever order the grid holds them.
            Assert.Equal(ids.OrderBy(Function(x) x), stays.Select(Function(r) CInt(r("POSS_ID"))).OrderBy(Function(x) x))
            Assert.Equal({broj}, JobsHotelTests.Redovi(p.GVFakture).Select(Function(r) CInt(r("RMZ_ID"))))
            ' The index found in the Redovi list is used directly as the grid's row handle.
            p.GVDnevnik.FocusedRowHandle = stays.FindIndex(Function(r) CInt(r("POSS_ID")) = ids(0))
            p.GVFakture.FocusedRowHandle = 0
            ' Linking must raise exactly one message, which ZatvoriPoruke closes and counts.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPovezi)))
            ' NullToPrazno turns a stay without an invoice into "", so the unlinked second stay
            ' compares equal to "". Keys are stay ids; a duplicate would make ToDictionary throw.
            Dim veze = JobsHotelTests.Redovi(p.GVDnevnik).ToDictionary(Function(r) CInt(r("POSS_ID")), Function(r) NullToPrazno(r("POSS_FAKTURA_ID")))
            Assert.Equal(CStr(broj), veze(ids(0)))
            Assert.Equal("", veze(ids(1)))
            p.Close()
            z.Close()
        End Using
    End Sub

    <Fact>
    Public Sub VisitWindowTakesTheGuestOfAKeptStayFromTheBrowse()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            Dim ids = JobsHotelTests.Boravci(f, {"G1", "G2"})
            Dim w As PosjeteSingleWin = Nothing
            ' Opening may raise messages, so it runs inside ZatvoriPoruke. w is assigned inside
            ' the lambda, which is why it is declared Nothing first.
            ZatvoriPoruke(Sub() w = Otvori(Of PosjeteSingleWin)(f, f.rpHOTEL, f.hotCheckIn))
            ' Clicking the guest-name label opens the browse of kept stays.
            Klik(w.lblGostIme)
            Dim b = Windows.Forms.Application.OpenForms.OfType(Of PosjeteSingleBrowse)().Single()
            Dim redovi = JobsHotelTests.Redovi(b.GView)
            Assert.Equal({"Ana Anic", "Marko Maric"}, redovi.Select(Function(r) CStr(r("POSS_OSOBAIME"))).OrderBy(Function(x) x))
            ' The second guest's row is focused by name, not position, because the grid's order is
            ' not asserted.
            b.GView.FocusedRowHandle = redovi.FindIndex(Function(r) CStr(r("POSS_OSOBAIME")) = "Marko Maric")
            Klik(b.btnSnimi)
            ' Saving the browse disposes it and carries the stay's guest name and country 1 into
            ' the visit window.
            Assert.True(b.IsDisposed)
            Assert.Equal("Marko Maric", w.txtOsobaIme.Text)
            Assert.Equal(1, CInt(w.cboDrzava.EditValue))
            ' Closing the window can prompt, so it also runs inside ZatvoriPoruke.
            ZatvoriPoruke(Sub() w.Close())
        End Using
    End Sub

    <Fact>
    Public Sub VisitWindowCopiesTheReservationIntoTheChosenRoom()
        Using f = JobsHotelTests.Glavna()
            JobsHotelTests.Hotel(f)
            JobsHotelTests.TipoviKategorije(f)
            JobsHotelTests.SobeHotela(f)
            ' A new stay of Ana, saved by the copy button, then the copy into the second room.
            Dim w As PosjeteSingleWin = Nothing
            ZatvoriPoruke(Sub() w = Otvori(Of PosjeteSingleWin)(f, f.rpHOTEL, f.hotCheckIn))
            ' Rooms are taken from the lookup's own data source. Row 0 gets the new stay and row 1
            ' receives the copy, so no room id is hard-coded.
            Dim sobe = CType(w.gboSoba.Properties.DataSource, DataTable)
            w.txtOsobaIme.Text = "Ana Anic"
            w.gboGost.EditValue = "G1"
            w.cboTip.EditValue = "DBL"
            w.cboKat.EditValue = "LUX"
            w.gboSoba.EditValue = sobe.Rows(0)("VM")
            w.gboUsluga.EditValue = "N1"
            w.cboDrzava.EditValue = 1
            ' Zero messages: the copy button saves the stay and opens the room master.
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(w.btnCopyRez)))
            Dim m = Windows.Forms.Application.OpenForms.OfType(Of PosjeteMaster)().Single()
            Dim redovi = JobsHotelTests.Redovi(m.GView)
            ' The master lists every room the lookup has.
            Assert.Equal(sobe.Rows.Count, redovi.Count)
            ' The check-mark selection is a private field reached through JobsPOSTests.Polje. The
            ' room is found by matching SOB_ID to the VM of lookup row 1.
            JobsPOSTests.Polje(Of GridCheckMarkSelection)(m, "selektiranO").SelectRow(redovi.FindIndex(Function(r) CInt(r("SOB_ID")) = CInt(sobe.Rows(1)("VM"))), True)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(m.btnSave)))
            ' A save with no messages closes the master.
            Assert.True(m.IsDisposed)
            ZatvoriPoruke(Sub() w.Close())
            ' The guest browse of a new visit: Ana's stay twice.
            ZatvoriPoruke(Sub() w = Otvori(Of PosjeteSingleWin)(f, f.rpHOTEL, f.hotCheckIn))
            Klik(w.lblGostIme)
            Dim b = Windows.Forms.Application.OpenForms.OfType(Of PosjeteSingleBrowse)().Single()
            ' The same name appears twice, for the saved stay and its copy. The list is not sorted
            ' because both values are equal.
            Assert.Equal({"Ana Anic", "Ana Anic"}, JobsHotelTests.Redovi(b.GView).Select(Function(r) CStr(r("POSS_OSOBAIME"))))
            b.Close()
            ZatvoriPoruke(Sub() w.Close())
        End Using
    End Sub

    <Fact>
    Public Sub PaymentWaysKeepTheZingSettingsAndWarnOfEmptyFields()
        ' The firm's documents folder, where the settings file goes.
        Dim folder = gMyDocFolder & gFirmaGUID
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        ' The folder is recreated empty, so no settings file from an earlier run can satisfy the
        ' reopened dialog.
        IO.Directory.CreateDirectory(folder)
        Using f = JobsHotelTests.Glavna()
            Dim n = JobsHotelTests.OtvoriStavku(Of NaciniPlacanjaForm)(f, f.rpSIF, f.SIFNaciniPlacanja)
            Klik(n.btnPostavkeZing)
            ' The settings dialog opens as an MDI child of the main form, so it is found among
            ' MdiChildren and then loaded by Ucitaj.
            Dim z = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of NacinPlacanjaZingF)().Single())
            ' No user name and no PIN: the warning, the window stays.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(z.btnSnimi)))
            Assert.False(z.IsDisposed)
            z.txtKorisnickoIme.Text = "kasa1"
            z.txtPIN.Text = "4321"
            z.chkPOSQR.Checked = True
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(z.btnSnimi)))
            Assert.True(z.IsDisposed)
            ' Opened again from the payment ways: the kept settings.
            Klik(n.btnPostavkeZing)
            z = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of NacinPlacanjaZingF)().Single())
            ' The server text is never typed by the test. It is expected back as shown, next to
            ' the typed user name and PIN.
            Assert.Equal({"localhost:8910", "kasa1", "4321"}, {z.txtServer.Text, z.txtKorisnickoIme.Text, z.txtPIN.Text})
            Assert.True(z.chkPOSQR.Checked)
            z.Close()
            n.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PaymentWaysWarnOfAZingPinWithLetters()
        Dim folder = gMyDocFolder & gFirmaGUID
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        ' Starting from an empty folder is what lets the missing POSZing.xml below prove that
        ' nothing was written.
        IO.Directory.CreateDirectory(folder)
        Using f = JobsHotelTests.Glavna()
            Dim n = JobsHotelTests.OtvoriStavku(Of NaciniPlacanjaForm)(f, f.rpSIF, f.SIFNaciniPlacanja)
            Klik(n.btnPostavkeZing)
            Dim z = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of NacinPlacanjaZingF)().Single())
            z.txtKorisnickoIme.Text = "kasa1"
            z.txtPIN.Text = "12a4"
            ' The PIN is kept as a number: the warning, the window stays and nothing is saved.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(z.btnSnimi)))
            Assert.False(z.IsDisposed)
            Assert.False(IO.File.Exists(IO.Path.Combine(folder, "POSZing.xml")))
            z.Close()
            n.Close()
        End Using
    End Sub

    <Fact>
    Public Sub GKJournalChangesTheDescriptionOfTheChosenLinesWithTheirPartner()
        ' Pending loads are awaited before the server is stopped and replaced.
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
        server = StandInServer()
        ' G is the sibling's year, used for the dates and for GKM_GODINA.
        Dim G = JobsGKUpitTests.G
        JobsGKUpitTests.Konta({"2110", "Kupci u zemlji", "152"}, {"6110", "Prihodi od prodaje", ""})
        ' Order 10-2 (2110 P1 debit 100 / 6110 credit 100) through the journal's own synchronous save, with the lines' balance.
        classGKDnevni.cachoGKMaster_CreateStructure()
        Dim t = classGKDnevni.cachoGKMaster.Clone()
        For Each s In {({"2110", "P1", "Kupac Jedan", "100"}), ({"6110", "", "", "-100"})}
            Dim r = t.NewRow()
            ' Ids are temporary and negative: with 0 rows the first line gets -1, and with 1 row
            ' the second gets -2.
            r("GKM_ID") = -t.Rows.Count - 1 : r("GKM_VN") = "10" : r("GKM_NALOG") = "2" : r("GKM_DATNALOG") = New Date(CInt(G), 4, 1) : r("GKM_GODINA") = CShort(G)
            r("GKM_KONTO") = s(0) : r("GKM_PARTNER") = s(1) : r("PARTNER") = s(2) : r("GKM_OPIS") = "Izvod" : r("GKM_DATDOK") = New Date(CInt(G), 4, 1)
            ' A signed amount splits into sides. For example, 100 gives debit 100 and credit 0,
            ' while -100 gives debit 0 and credit 100; the balance keeps the sign.
            r("GKM_DUGUJE") = Math.Max(CDec(s(3)), 0D) : r("GKM_POTRAZUJE") = Math.Max(-CDec(s(3)), 0D) : r("GKM_SALDO") = CDec(s(3))
            t.Rows.Add(r)
            Dim poruka = ""
            ' Each line is saved synchronously as it is added, and an empty poruka means the save
            ' succeeded.
            Call New classSnimiGKDnevni(True, Drow_DS(r, False)).SnimiStakvuSync(poruka)
            Assert.Equal("", poruka)
        Next
        Using f As New MainForm
            Dim d = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
            ' The journal loads in the background, so SacekajDok polls until both lines appear.
            Assert.True(SacekajDok(Function() d.GView.RowCount = 2))
            d.GView.SelectAll()
            ' First no text (the warning, the dialog stays), then "Uplata" with each line's partner.
            Assert.Equal(1, JobsServisTests.UDijalogu(Of PromjenaOpisaUpitna)(Sub() d.cm_update_opis.PerformClick(),
                                                                               Sub(u)
                                                                                   Klik(u.btnSnimi)
                                                                                   Assert.False(u.IsDisposed)
                                                                                   u.txtOpis.Text = "Uplata"
                                                                                   u.cePartner.Checked = True
                                                                                   Klik(u.btnSnimi)
                                                                               End Sub))
            Assert.True(SacekajDok(Function() d.GView.RowCount = 2))
            Dim opisi = Enumerable.Range(0, 2).Select(Function(i) CStr(d.GView.GetRowCellValue(i, d.colGKM_OPIS))).OrderBy(Function(x) x)
            ' The sorted descriptions are "Uplata" for the 6110 line, which has no partner, and
            ' "Uplata" followed by the partner name for the 2110 line.
            Assert.Equal({"Uplata", "Uplata Kupac Jedan"}, opisi)
            d.Close()
        End Using
    End Sub

    <Fact>
    Public Sub POSTillTakesALyonessCardOfMoreThanEightDigitsStartingWith77()
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
        ' The POS seed is served instead of the hotel seed, on the same port.
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsPOSTests.Podaci(), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Const kljuc As String = "Software\lorneTra\LineWin"
        Using rk = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(kljuc)
            ' The shop and till numbers are written before the till is initialised, which reads
            ' them.
            rk.SetValue("ELPOSProdavnica", "2")
            rk.SetValue("ELPOSKasa", "1")
        End Using
        Dim pro = GL_PRO
        ' The licence flag is set to 1 for this test and restored in Finally even if an assertion
        ' fails.
        GL_PRO = 1
        Try
            ZatvoriPoruke(Sub()
                              ' Loading and till initialisation can raise messages, so both run
                              ' inside ZatvoriPoruke.
                              JobsPOSTests.Ucitaj()
                              InicijalizacijaPosKase()
                          End Sub)
            Using f As New MainForm
                Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                ZatvoriPoruke(Sub() JobsPOSTests.Ucitana(kasa))
                Dim pocetni = kasa.btnLyonessReminder.Text
                ' A card not starting with 77 is cleared and the dialog stays; then a card of ten digits.
                JobsServisTests.UDijalogu(Of LyonessKarticaUnos)(Sub() Klik(kasa.btnLyonessReminder),
                                                               Sub(l)
                                                                   JobsPOSTests.Unesi(l.lyonessKartica, "123456789")
                                                                   Assert.Equal("", l.lyonessKartica.Text)
                                                                   Assert.False(l.IsDisposed)
                                                                   ' Mono's Close validates the children again, which here would close again without end: the field
                                                                   ' is left (Unesi) as a person leaves it, and the closing does not validate it a second time.
                                                                   l.lyonessKartica.CausesValidation = False
                                                                   JobsPOSTests.Unesi(l.lyonessKartica, "7712345678")
                                                               End Sub)
                ' The accepted card becomes both the button's text and the till's private field
                ' lyonessCardIDpolje.
                Assert.Equal("7712345678", kasa.btnLyonessReminder.Text)
                Assert.Equal("7712345678", JobsPOSTests.Polje(Of String)(kasa, "lyonessCardIDpolje"))
                kasa.Close()
            End Using
        Finally
            GL_PRO = pro
            ' The ?. skips a missing key, and False stops DeleteValue from throwing on a missing
            ' value.
            Microsoft.Win32.Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSProdavnica", False)
            Microsoft.Win32.Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSKasa", False)
        End Try
    End Sub

End Class
