Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' More jobs of the AL page (tools) and of the code lists it shares: the ribbon click of MainForm opens the screen, the
' screen takes its input, and the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps and answers
' what was sent. The start and seed are JobsAlatiTests' (a wholesale warehouse, the unit 1 Centrala, buyer K1, A1-A3).
Public Class JobsAlati2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsAlatiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>A second partner (K2), saved as PartneriForm saves one.</summary>
    Private Shared Sub DrugiPartner()
        classPartneri.QueuePartneri(1)
        Dim p = classPartneri.cachePartneri.NewRow
        p("P_SIFRA") = "K2" : p("P_NAZIV") = "Market d.o.o." : p("P_TIP") = 254 : p("P_Aktivno") = 1
        Call New classPartneri().SnimiAsync(True, p)
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Rows.Find("K2") IsNot Nothing
                               End Function))
    End Sub

    ' The CRM routes (ALCRMMenu -> ALCRMRute -> CRMRuteForm): a route without its day is refused; Monday of week 1 of the
    ' representative 1 with K2 then K1 ticked, and Friday of week 2 with K1, are saved; the list names the representative
    ' and each route's customers in their order with their names; the second route is deleted (yes) and the reopened
    ' screen lists the first alone.
    <Fact>
    Public Sub CrmRoutesSaveTwoRoutesWithTheirCustomersInOrderAndWarnOfAMissingDay()
        JobsAlatiTests.Sifre()
        DrugiPartner()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = JobsAlatiTests.Pokreni(Of CRMRuteForm)(f, f.rpALATI, f.ALCRMRute)
            Assert.Equal(0, r.gvZag.RowCount)
            Dim oznaci = Sub(sifra As String)
                             r.GView.SelectRow(r.GView.LocateByValue(0, r.colP_SIFRA, sifra))
                         End Sub
            For Each ruta In {({"0", "1", "K2", "K1"}), ({"4", "2", "K1"})}
                Klik(r.btnNovi)
                Assert.True(JobsAlatiTests.Unesi(r.txtObrJed, "1"))
                Assert.Equal("Centrala", r.lbnObrJed.Text)
                r.cboSedmica.SelectedIndex = CInt(ruta(1)) - 1
                If ruta(0) = "0" Then Assert.Equal(1, ZatvoriPoruke(Sub() Klik(r.btnPrintaj)))
                r.cboDani.SelectedIndex = CInt(ruta(0))
                For Each sifra In ruta.Skip(2)
                    oznaci(sifra)
                Next
                Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(r.btnPrintaj))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Next
            Assert.Equal(2, r.gvZag.RowCount)
            Dim ds = CType(r.GCC.DataSource, DataTable).DataSet
            Assert.Equal({"1|1|Centrala", "5|2|Centrala"}, ds.Tables("Zaglavlja").Rows.Cast(Of DataRow)().Select(Function(x) x("Dan") & "|" & x("Sedmica") & "|" & x("KomercijalistIme")).OrderBy(Function(x) x).ToArray())
            Dim ponedjeljak = ds.Tables("Zaglavlja").Select("Dan = 1")(0)
            Assert.Equal({"1 K2 Market d.o.o.", "2 K1 Kupac d.o.o."}, ponedjeljak.GetChildRows("ZagSta").Select(Function(x) x("OrderID") & " " & x("PartnerID") & " " & x("PartnerNaziv")).OrderBy(Function(x) x).ToArray())
            r.gvZag.FocusedRowHandle = r.gvZag.LocateByValue(0, r.colDan, 5S)
            Assert.Equal(1, JobsAlatiTests.Odgovori(Sub() Klik(r.btnBrisi)).Count)
            Assert.Equal(1, r.gvZag.RowCount)
            r.Close()
            r = JobsAlatiTests.Pokreni(Of CRMRuteForm)(f, f.rpALATI, f.ALCRMRute)
            Assert.Equal(1, r.gvZag.RowCount)
            Assert.Equal(1, CInt(r.gvZag.GetRowCellValue(0, r.colDan)))
            ' The route's editor ticks its customers again, in their order.
            Klik(r.btnIzmjeni)
            Dim tabela = CType(r.GCPartneri.DataSource, DataTable)
            Assert.Equal({"K1 2", "K2 1"}, tabela.Select("SelectID = 'True'").Select(Function(x) x("P_SIFRA") & " " & x("OrderID")).OrderBy(Function(x) x).ToArray())
            Klik(r.btnIzlaz)
            r.Close()
        End Using
    End Sub

    ' The CRM showcases (ALCRMMenu -> ALCRMVitrine -> CRMVitrineForm): a showcase without the partner it stands at is
    ' refused; V-001 at K1 and V-002 at K2 are saved and listed with their partner's name; V-002's status is changed; the
    ' reopened screen lists both, V-002 with its new status; V-001 is deleted (yes).
    <Fact>
    Public Sub CrmShowcasesSaveTwoAtTheirPartnersAnEditAndWarnOfAMissingPartner()
        JobsAlatiTests.Sifre()
        DrugiPartner()
        Using f As New MainForm
            Dim h = f.Handle
            Dim v = JobsAlatiTests.Pokreni(Of CRMVitrineForm)(f, f.rpALATI, f.ALCRMVitrine)
            Assert.Equal(0, v.GView.RowCount)
            For Each vitrina In {({"V-001", "K1"}), ({"V-002", "K2"})}
                Klik(v.btnNovi)
                v.txtVIT_SerBr.Text = vitrina(0)
                v.MRUVIT_Vrsta.Text = "Rashladna"
                v.MRUVIT_Status.Text = "Aktivna"
                If vitrina(1) = "K1" Then Assert.Equal(1, ZatvoriPoruke(Sub() Klik(v.btnPrintaj)))
                v.GLEPartneri.EditValue = vitrina(1)
                Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(v.btnPrintaj))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Next
            Assert.Equal({"V-001|Kupac d.o.o.", "V-002|Market d.o.o."}, Enumerable.Range(0, v.GView.RowCount).Select(Function(i) v.GView.GetRowCellValue(i, v.colVIT_SerBr) & "|" & v.GView.GetRowCellValue(i, v.colPARTNER)).OrderBy(Function(x) x).ToArray())
            v.GView.FocusedRowHandle = v.GView.LocateByValue(0, v.colVIT_SerBr, "V-002")
            Klik(v.btnIzmjeni)
            Assert.Equal("V-002", v.txtVIT_SerBr.Text)
            v.MRUVIT_Status.Text = "Na servisu"
            Klik(v.btnPrintaj)
            Klik(v.btnIzlaz)
            v = JobsAlatiTests.Pokreni(Of CRMVitrineForm)(f, f.rpALATI, f.ALCRMVitrine)
            Assert.Equal({"V-001|Aktivna|K1", "V-002|Na servisu|K2"}, Enumerable.Range(0, v.GView.RowCount).Select(Function(i) v.GView.GetRowCellValue(i, v.colVIT_SerBr) & "|" & v.GView.GetRowCellValue(i, v.colVIT_Status) & "|" & v.GView.GetRowCellValue(i, v.colVIT_Smjestaj)).OrderBy(Function(x) x).ToArray())
            v.GView.FocusedRowHandle = v.GView.LocateByValue(0, v.colVIT_SerBr, "V-001")
            Assert.Equal(1, JobsAlatiTests.Odgovori(Sub() Klik(v.btnBrisi)).Count)
            Assert.Equal(1, v.GView.RowCount)
            Klik(v.btnIzlaz)
            v = JobsAlatiTests.Pokreni(Of CRMVitrineForm)(f, f.rpALATI, f.ALCRMVitrine)
            Assert.Equal("V-002", v.GView.GetRowCellValue(0, v.colVIT_SerBr))
            Assert.Equal(1, v.GView.RowCount)
            Klik(v.btnIzlaz)
        End Using
    End Sub

    ''' <summary>Every control inside c.</summary>
    Private Shared Iterator Function Kontrole(ByVal c As Control) As IEnumerable(Of Control)
        For Each d As Control In c.Controls
            Yield d
            For Each x In Kontrole(d)
                Yield x
            Next
        Next
    End Function

    ''' <summary>
    ''' Runs the call; the first modal window it opens (an input box, a save dialog) gets the text in its editable field and
    ''' its accepting button pressed as a person does; gives the number of such windows.
    ''' </summary>
    Friend Shared Function UpisiUProzor(ByVal tekst As String, ByVal poziv As Action) As Integer
        Dim broj = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                   If m Is Nothing Then Exit Sub
                                   broj += 1
                                   Dim polje = Kontrole(m).FirstOrDefault(Function(c) (TypeOf c Is TextBox AndAlso Not CType(c, TextBox).ReadOnly) OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
                                   polje.Text = tekst
                                   Dim dugme = Kontrole(m).OfType(Of Button)().First(Function(b) b.DialogResult = DialogResult.OK OrElse {"OK", "Save", "Open"}.Contains(b.Text.Replace("&", "")))
                                   dugme.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return broj
    End Function

    ' The document manager (ALDocumnetManager -> DocumentManager) beyond the upload: an offer uploaded into the contracts'
    ' folder gets its description (the input box), is saved to a file on disk (Save as) with its bytes, the folders are
    ' synchronised (no message); the reopened screen lists the offer with its description.
    <Fact>
    Public Sub DocumentManagerDescribesADocumentAndSavesItToDisk()
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsAlati2Dok_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "ponuda.txt"), "Ponuda za 2027")
        File.WriteAllText(Path.Combine(folder, "uvjeti.txt"), "Uvjeti isporuke")
        Using f As New MainForm
            Dim h = f.Handle
            Dim d = JobsAlatiTests.Pokreni(Of DocumentManager)(f, f.rpALATI, f.ALDocumnetManager)
            Dim u = d.Handle
            Dim uUgovore = Sub()
                               For i = 1 To 20
                                   If Convert.ToString(d.TLV.FocusedNode.GetValue("Direktorij")) = "Ugovori" Then Exit For
                                   d.TLV.MoveNext()
                               Next
                           End Sub
            uUgovore()
            For Each ime In {"ponuda.txt", "uvjeti.txt"}
                Assert.Equal(0, JobsAlatiTests.IzaberiDatoteku(Path.Combine(folder, ime), Sub() Klik(d.btnUpload)).Count)
            Next
            d.GView.FocusedRowHandle = d.GView.LocateByValue(0, d.colNaziv, "ponuda.txt")
            Assert.Equal(1, UpisiUProzor("Ponuda kupcu K1", Sub() Klik(d.btnOpis)))
            Assert.Equal("Ponuda kupcu K1", d.GView.GetFocusedRowCellValue("Opis"))
            Dim kopija = Path.Combine(folder, "kopija_ponude.txt")
            Assert.Equal(1, UpisiUProzor(kopija, Sub() Klik(d.btnSnimiKao)))
            Assert.Equal("Ponuda za 2027", File.ReadAllText(kopija))
            Assert.Equal(0, JobsAlatiTests.TekstoviPoruka(Sub() Klik(d.btnSync)).Count)
            d.Close()
            d = JobsAlatiTests.Pokreni(Of DocumentManager)(f, f.rpALATI, f.ALDocumnetManager)
            uUgovore()
            Assert.Equal({"ponuda.txt|Ponuda kupcu K1", "uvjeti.txt|"}, Enumerable.Range(0, d.GView.RowCount).Select(Function(i) d.GView.GetRowCellValue(i, d.colNaziv) & "|" & d.GView.GetRowCellValue(i, "Opis")).OrderBy(Function(x) x).ToArray())
            d.Close()
        End Using
    End Sub

    ' The CRM journal of a kind of documents (ALCRMMenu -> ALCRMZurnal -> CRMVrstaDokumentaForm): with no kind chosen
    ' nothing is asked; the wholesale invoices list the two lines of K1's invoice (number, article, quantity, price,
    ' partner's name); the wholesale pro-formas none.
    <Fact>
    Public Sub CrmJournalOfADocumentKindListsTheInvoicesLines()
        JobsAlatiTests.Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                JobsAlatiTests.Faktura(f)
                Dim z = JobsAlatiTests.Pokreni(Of CRMVrstaDokumentaForm)(f, f.rpALATI, f.ALCRMZurnal)
                Klik(z.btnOsvjezi)
                Assert.Equal(0, z.GView.RowCount)
                z.cboVrstaDokumenta.EditValue = CShort(VrsteDokumenata.VeleprodajneFakture)
                Klik(z.btnOsvjezi)
                Assert.Equal({"000001|A1|Mlijeko|2|10|Kupac d.o.o.", "000001|A2|Hljeb|3|5|Kupac d.o.o."}, Enumerable.Range(0, z.GView.RowCount).Select(Function(i) z.GView.GetRowCellValue(i, z.colDOK) & "|" & z.GView.GetRowCellValue(i, z.colSifra) & "|" & z.GView.GetRowCellValue(i, z.colNaziv) & "|" & CDec(z.GView.GetRowCellValue(i, z.colIzlaz)) & "|" & CDec(z.GView.GetRowCellValue(i, z.colVPC)) & "|" & z.GView.GetRowCellValue(i, z.colPartner)).OrderBy(Function(x) x).ToArray())
                z.cboVrstaDokumenta.EditValue = CShort(VrsteDokumenata.VeleprodajniPredracuni)
                Klik(z.btnOsvjezi)
                Assert.Equal(0, z.GView.RowCount)
                Klik(z.btnIzlaz)
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' The same journal's list of kinds names the retail price change as the price change screen does, not as the
    ' wholesale calculations.
    <Fact>
    Public Sub CrmJournalNamesThePriceChangeKindApartFromWholesaleCalculations()
        Using f As New MainForm
            Dim h = f.Handle
            Dim z = JobsAlatiTests.Pokreni(Of CRMVrstaDokumentaForm)(f, f.rpALATI, f.ALCRMZurnal)
            Dim vrste = CType(z.cboVrstaDokumenta.Properties.DataSource, DataTable)
            Dim naziv = Function(v As VrsteDokumenata) CStr(vrste.Select("VM = " & CShort(v))(0)("DM"))
            Assert.Equal(LR(1320, -1), naziv(VrsteDokumenata.MaloprodajneNivelacije))
            Assert.NotEqual(naziv(VrsteDokumenata.VeleprodajneKalkulacije), naziv(VrsteDokumenata.MaloprodajneNivelacije))
            Klik(z.btnIzlaz)
        End Using
    End Sub

    ' The contract templates (ALUgovoriTemplate -> UgovoriTemplateForm; Novi/Izmjeni -> UgovoriTemplateSingle): a template
    ' without its text is refused; an employment contract (kind 0) and a restricted annex (kind 1) are saved and listed
    ' with their kind's name; the annex opens again with its kind, flag and text; the employment contract is deleted (yes)
    ' and the reopened list holds the annex alone.
    <Fact>
    Public Sub ContractTemplatesSaveTwoKindsOpenOneAgainAndWarnOfAMissingText()
        Using f As New MainForm
            Dim h = f.Handle
            Dim u = JobsAlatiTests.Pokreni(Of UgovoriTemplateForm)(f, f.rpALATI, f.ALUgovoriTemplate)
            Assert.Equal(0, u.GView.RowCount)
            Dim urednik = Function() Application.OpenForms.OfType(Of UgovoriTemplateSingle)().Single()
            For Each predlozak In {({"0", "Ugovor o radu", "Ugovor o radu broj "}), ({"1", "Aneks ugovora", "Aneks broj "})}
                Klik(u.btnNovi)
                Dim s = urednik()
                s.cboTip.EditValue = CShort(predlozak(0))
                s.txtNaziv.Text = predlozak(1)
                s.ceSecure.Checked = (predlozak(0) = "1")
                If predlozak(0) = "0" Then Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
                s.REC.Text = predlozak(2) & "1"
                Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(s.btnSnimi))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                Assert.True(SacekajDok(Function() Not Application.OpenForms.OfType(Of UgovoriTemplateSingle)().Any()))
            Next
            Assert.Equal({"Aneks ugovora|" & GetUgovorTemplateTipNaziv(1S), "Ugovor o radu|" & GetUgovorTemplateTipNaziv(0S)}, Enumerable.Range(0, u.GView.RowCount).Select(Function(i) u.GView.GetRowCellValue(i, u.colUT_NAZIV) & "|" & u.GView.GetRowCellValue(i, u.colTIPNAZIV)).OrderBy(Function(x) x).ToArray())
            u.GView.FocusedRowHandle = u.GView.LocateByValue(0, u.colUT_NAZIV, "Aneks ugovora")
            Klik(u.btnIzmjeni)
            Dim a = urednik()
            Assert.Equal("Aneks ugovora", a.txtNaziv.Text)
            Assert.Equal(1, CInt(a.cboTip.EditValue))
            Assert.True(a.ceSecure.Checked)
            Assert.Contains("Aneks broj 1", a.REC.Text)
            a.Close()
            u.GView.FocusedRowHandle = u.GView.LocateByValue(0, u.colUT_NAZIV, "Ugovor o radu")
            Assert.Equal(1, JobsAlatiTests.Odgovori(Sub() Klik(u.btnBrisi)).Count)
            Klik(u.btnIzlaz)
            u = JobsAlatiTests.Pokreni(Of UgovoriTemplateForm)(f, f.rpALATI, f.ALUgovoriTemplate)
            Assert.Equal(1, u.GView.RowCount)
            Assert.Equal("Aneks ugovora", u.GView.GetRowCellValue(0, u.colUT_NAZIV))
            Klik(u.btnIzlaz)
        End Using
    End Sub

    ' The policies' editor (SIFPoslovnePolitike -> PolitikeForm(0)): a policy without a name is refused; two customers'
    ' policies (5 % wholesale, 10 % retail) are saved; the reopened screen lists both with their discounts, the suppliers'
    ' policies (SIFPoslovnePolitikeDOB) none.
    <Fact>
    Public Sub PolicyEditorSavesTwoCustomerPoliciesAndWarnsOfAMissingName()
        classPolitike.QueuePolitike_Stream(1)
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = JobsAlatiTests.Pokreni(Of PolitikeForm)(f, f.rpSIF, f.SIFPoslovnePolitike)
            Assert.Equal(0, p.GView.RowCount)
            Klik(p.btnNovi)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnSnimi)))
            For Each pol In {({"Rabat veleprodaja", "5", "0"}), ({"Akcija maloprodaja", "0", "10"})}
                Klik(p.btnNovi)
                p.POL_NAZIV_2.Text = pol(0)
                p.POL_VP_2.EditValue = CDec(pol(1))
                p.POL_MP_2.EditValue = CDec(pol(2))
                Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(p.btnSnimi))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Next
            Assert.Equal(2, p.GView.RowCount)
            Klik(p.btnIzlaz)
            p = JobsAlatiTests.Pokreni(Of PolitikeForm)(f, f.rpSIF, f.SIFPoslovnePolitike)
            Assert.Equal({"Akcija maloprodaja|0|10", "Rabat veleprodaja|5|0"}, Enumerable.Range(0, p.GView.RowCount).Select(Function(i) p.GView.GetRowCellValue(i, "POL_NAZIV") & "|" & CDec(p.GView.GetRowCellValue(i, "POL_VP")) & "|" & CDec(p.GView.GetRowCellValue(i, "POL_MP"))).OrderBy(Function(x) x).ToArray())
            Klik(p.btnIzlaz)
            p = JobsAlatiTests.Pokreni(Of PolitikeForm)(f, f.rpSIF, f.SIFPoslovnePolitikeDOB)
            Assert.Equal(0, p.GView.RowCount)
            Klik(p.btnIzlaz)
        End Using
    End Sub

    ' The policies' list prints for a user whose surname is empty (US_PREZIME blank): the footer shows the first name.
    <Fact>
    Public Sub PolicyListPrintsForAUserWithoutSurname()
        classPolitike.QueuePolitike_Stream(1)
        Dim prezime = GetUser.Prezime
        GetUser.Prezime = ""
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim p = JobsAlatiTests.Pokreni(Of PolitikeForm)(f, f.rpSIF, f.SIFPoslovnePolitike)
                Assert.Contains(GetUser.Ime, JobsBezMenija2Tests.TekstPregleda(Sub() Klik(p.btnPrintaj)))
                Klik(p.btnIzlaz)
            End Using
        Finally
            GetUser.Prezime = prezime
        End Try
    End Sub

    ' The vouchers (SIFVauceri -> VauceriForm) name their issuer: a voucher of K1 and one of K2 are saved; the reopened
    ' screen lists each with its issuer's name, and the header's editor shows it.
    <Fact>
    Public Sub VouchersListAndLoadTheirIssuersName()
        JobsAlatiTests.Sifre()
        DrugiPartner()
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        Using f As New MainForm
            Dim h = f.Handle
            Dim v = JobsAlatiTests.Pokreni(Of VauceriForm)(f, f.rpSIF, f.SIFVauceri)
            For Each vaucer In {({"Bon 20", "K1"}), ({"Bon 50", "K2"})}
                Klik(v.btnNovoZaglavlje)
                v.txtNaziv.Text = vaucer(0)
                v.ceVrijednost.EditValue = 20D
                v.deVrijediOd.EditValue = New Date(2026, 1, 1)
                v.deVrijediDo.EditValue = New Date(2026, 12, 31)
                v.GViewSklad.SelectRow(0)
                ZatvoriPoruke(Sub() JobsAlatiTests.Unesi(v.txtIzdavac, vaucer(1)))
                Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(v.btnSnimiZag))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                Assert.True(SacekajDok(Function() Enumerable.Range(0, v.GVZag.RowCount).All(Function(i) CInt(v.GVZag.GetRowCellValue(i, v.colVZ_ID)) > 0)))
            Next
            Sacekaj(5)
            v.Close()
            v = JobsAlatiTests.Pokreni(Of VauceriForm)(f, f.rpSIF, f.SIFVauceri)
            Assert.True(SacekajDok(Function() v.GVZag.RowCount = 2))
            Assert.Equal({"Bon 20|Kupac d.o.o.", "Bon 50|Market d.o.o."}, Enumerable.Range(0, 2).Select(Function(i) v.GVZag.GetRowCellValue(i, v.colVZ_NAZIV) & "|" & v.GVZag.GetRowCellValue(i, v.colPartner)).OrderBy(Function(x) x).ToArray())
            v.GVZag.FocusedRowHandle = v.GVZag.LocateByValue(0, v.colVZ_NAZIV, "Bon 50")
            Klik(v.btnIzmjeniZaglavlje)
            Assert.Equal("K2", v.txtIzdavac.Text)
            Assert.Equal("Market d.o.o.", v.lbnIzdavac.Text)
            Klik(v.btnOtkaziZag)
            v.Close()
        End Using
    End Sub

    ' The CRM showcases (ALCRMMenu -> ALCRMVitrine -> CRMVitrineForm): V-001 at K1 saved with a note; on the reopened screen
    ' its edit shows the note and a change of its status keeps it; a new showcase's editor then starts without it.
    <Fact>
    Public Sub CrmShowcaseEditShowsAndKeepsItsNote()
        JobsAlatiTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim v = JobsAlatiTests.Pokreni(Of CRMVitrineForm)(f, f.rpALATI, f.ALCRMVitrine)
            Klik(v.btnNovi)
            v.txtVIT_SerBr.Text = "V-001"
            v.MRUVIT_Status.Text = "Aktivna"
            v.GLEPartneri.EditValue = "K1"
            v.txtNapomena.Text = "Uz ulaz"
            Assert.Empty(JobsAlatiTests.TekstoviPoruka(Sub() Klik(v.btnPrintaj)))
            Klik(v.btnIzlaz)
            v = JobsAlatiTests.Pokreni(Of CRMVitrineForm)(f, f.rpALATI, f.ALCRMVitrine)
            v.GView.FocusedRowHandle = v.GView.LocateByValue(0, v.colVIT_SerBr, "V-001")
            Klik(v.btnIzmjeni)
            Assert.Equal("Uz ulaz", v.txtNapomena.Text)
            v.MRUVIT_Status.Text = "Na servisu"
            Assert.Empty(JobsAlatiTests.TekstoviPoruka(Sub() Klik(v.btnPrintaj)))
            Klik(v.btnNovi)
            Assert.Equal("", v.txtNapomena.Text)
            Klik(v.btnIzlaz)
            Klik(v.btnIzlaz)
            v = JobsAlatiTests.Pokreni(Of CRMVitrineForm)(f, f.rpALATI, f.ALCRMVitrine)
            Assert.Equal("Na servisu|Uz ulaz", v.GView.GetRowCellValue(0, v.colVIT_Status) & "|" & v.GView.GetRowCellValue(0, v.colVIT_Napomena))
            Klik(v.btnIzlaz)
        End Using
    End Sub

End Class
