Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The incoming invoices (FU page, btnUlazneFakture) posted into the general ledger as the program runs it: the
' invoice is saved on its screen, the input VAT account is given through the screen's options, the screen's Knjizi
' opens the goods documents' posting dialog, and the stand-in cloud server (stubs/CloudServer/UlazneKnjizenje.vb)
' makes the order's lines from the kept invoice; the trial balance, the KUF and the VAT return read them back.
Public Class JobsFU2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' What the posting of invoices starts from (JobsKnjizenjeTests), and for the incoming ones: the supplier D1, the
    ' suppliers' (type 153), input VAT and two cost accounts, two services bought with their cost account, the order
    ' type 20 and the company's suppliers' account.
    Friend Shared Function Podaci() As String
        Dim folder = JobsKnjizenjeTests.Podaci()
        Dim dodaj = Sub(porodica As String, redovi As Object()())
                        Dim datoteka = Path.Combine(folder, porodica & ".xml")
                        Dim ds As New DataSet()
                        ds.ReadXml(datoteka)
                        For Each r In redovi
                            ds.Tables(0).Rows.Add(r)
                        Next
                        ds.WriteXml(datoteka, XmlWriteMode.IgnoreSchema)
                    End Sub
        dodaj("Partneri", {New Object() {"D1", "Dobavljac d.o.o.", "254", "4200000000002", 1}})
        dodaj("Konta", {New Object() {"4320", "Dobavljaci u zemlji", "153", 1}, New Object() {"2700", "Ulazni PDV", Nothing, 1},
                        New Object() {"5400", "Troskovi telefona", Nothing, 1}, New Object() {"5500", "Troskovi zakupa", Nothing, 1}})
        dodaj("Artikli", {New Object() {"T1", "Telefon", "kom", "1", "E", Nothing, Nothing, "0", "0", "5400"}, New Object() {"T2", "Zakup", "kom", "1", "E", Nothing, Nothing, "0", "0", "5500"}})
        dodaj("VrsteNaloga", {New Object() {"20", "Ulazne fakture", 1}})
        Dim firma = Path.Combine(folder, DemoFirma, "MojaFirma.xml")
        Dim mf As New DataSet()
        mf.ReadXml(firma)
        mf.Tables(0).Columns.Add("KontoDobavljacBHPravno")
        mf.Tables(0).Rows(0)("KontoDobavljacBHPravno") = "4320"
        mf.WriteXml(firma, XmlWriteMode.IgnoreSchema)
        Return folder
    End Function

    ''' <summary>Runs the call; the input box it opens gets its proposal accepted (OK); gives how many boxes were answered.</summary>
    Private Shared Function Prihvati(ByVal poziv As Action) As Integer
        Dim n = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   n += 1
                                   Dim ok = m.Controls.Cast(Of Control)().OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = DialogResult.OK OrElse b.Text.Replace("&", "") = "OK")
                                   If ok Is Nothing Then m.Close() Else ok.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return n
    End Function

    ''' <summary>
    ''' An incoming invoice of D1 (UR-1: gross 240, deductible VAT 34, non-deductible 6; cost lines T1 120, T2 86) saved
    ''' on its screen, then posted from its list on order 20-1: first refused for want of the input VAT account (a
    ''' warning), which the screen's option 3 then asks for (2700 proposed, accepted); the posting dialog warns once
    ''' without the order's number. The posted invoice leaves the list.
    ''' </summary>
    Friend Shared Sub ProknjizenaUlazna(ByVal f As MainForm)
        Dim u = JobsKnjizenjeTests.Pokreni(Of UlazneFaktureForm)(f, f.rpFU, f.btnUlazneFakture)
        Klik(u.btnNovi)
        u.txtBrojRacuna.Text = "UR-1"
        u.deDatum.EditValue = Today
        JobsKnjizenjeTests.Unesi(u.txtDobavljac, "D1")
        JobsKnjizenjeTests.Unesi(u.txtObrJed, "1")
        u.ceIznosSaPDV.EditValue = 240D
        u.cePDVDa.EditValue = 34D
        u.cePDVNe.EditValue = 6D
        For Each trosak In {({"T1", "120"}), ({"T2", "86"})}
            JobsKnjizenjeTests.Unesi(u.txtSifra, trosak(0))
            u.ceKolicina.EditValue = 1D
            u.ceIznosTroska.EditValue = CDec(trosak(1))
            Klik(u.btnSniniSta)
        Next
        Klik(u.btnSnimi)
        u.Close()

        u = JobsKnjizenjeTests.Pokreni(Of UlazneFaktureForm)(f, f.rpFU, f.btnUlazneFakture)
        Try
            Assert.True(SacekajDok(Function() u.GView.RowCount = 1))
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnKnjizi)))
            Assert.Equal(1, Prihvati(Sub() u.cboOpcije.EditValue = CShort(3)))
            Dim poruke = JobsKnjizenjeTests.Proknjizi(Of KnjizenjeRobnoForm)(Sub() Klik(u.btnKnjizi),
                                                                              Sub(d)
                                                                                  d.lueVN.EditValue = "20"
                                                                                  d.txtNalog.Text = "1"
                                                                              End Sub, Function(d) d.btnKnjizi)
            Assert.Equal(1, poruke)
            Assert.Equal(0, u.GView.RowCount)
        Finally
            Sacekaj(10)
            u.Close()
        End Try
    End Sub

    ' An incoming invoice posted from its list (as ProknjizenaUlazna): the trial balance of the year shows the order
    ' the server made from the kept invoice: each cost line's account debited with its amount (the non-deductible VAT
    ' in them), the input VAT account with the deductible VAT, the suppliers' account credited with the gross. A new
    ' opening of the screen keeps the input VAT account and lists no invoice.
    <Fact>
    Public Sub PostedIncomingInvoiceShowsAsAnOrderInTheTrialBalance()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            ProknjizenaUlazna(f)
            Assert.Contains("20-1-" & Now.Year, classGKDnevni.PopulateTreeListView(0, 0, CShort(Now.Year)).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("LokalniID"))))
            Dim b = JobsKnjizenjeTests.Pokreni(Of GKBrutoBilansForm)(f, f.rpGK, f.GKBrutoBilans)
            Try
                b.deOdDatum.EditValue = New Date(Now.Year, 1, 1)
                b.deDoDatum.EditValue = New Date(Now.Year, 12, 31)
                Using r = CType(b.NapraviIzvjestaj(), GKBrutoBilans)
                    Assert.Equal({"2700:34.00/0.00", "4320:0.00/240.00", "5400:120.00/0.00", "5500:86.00/0.00"}, JobsKnjizenjeTests.Stanja(r.RmIzvjestaji1.Tables("BrutoBilans")))
                End Using
            Finally
                b.Close()
            End Try
            Dim u = JobsKnjizenjeTests.Pokreni(Of UlazneFaktureForm)(f, f.rpFU, f.btnUlazneFakture)
            Sacekaj(10)
            Assert.Equal(0, u.GView.RowCount)
            ' The input VAT account is kept: what the screen's Load and the warehouses' proposal read.
            Assert.Equal("2700", classSklad.PrijedlogKontaPretporeza(1, True))
            u.Close()
        End Using
    End Sub

    ' The take-back of the incoming invoices' orders (btnPovratUlazneFakture): the list of the year gives the order
    ' 20-1 the invoice was posted on; its question closed unanswered takes nothing back, answered yes the order leaves
    ' the ledger and its list, and the invoice comes back to the incoming invoices' list.
    <Fact>
    Public Sub TakingBackTheOrderReturnsTheIncomingInvoiceToItsList()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            ProknjizenaUlazna(f)
            Dim p = JobsKnjizenjeTests.Pokreni(Of GKPovratNalogaForm)(f, f.rpFU, f.btnPovratUlazneFakture)
            Try
                Assert.Equal(1, p.GVNalozi.RowCount)
                Assert.Equal({"20", "1"}, {"VN", "NALOG"}.Select(Function(c) CStr(p.GVNalozi.GetRowCellValue(0, c))).ToArray())
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPovrat)))
                Assert.Equal(1, p.GVNalozi.RowCount)
                Assert.Equal(1, JobsKnjizenjeTests.Odgovori(Sub() Klik(p.btnPovrat)))
                Assert.Equal(0, p.GVNalozi.RowCount)
            Finally
                p.Close()
            End Try
            Assert.DoesNotContain("20-1-" & Now.Year, classGKDnevni.PopulateTreeListView(0, 0, CShort(Now.Year)).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("LokalniID"))))
            Dim u = JobsKnjizenjeTests.Pokreni(Of UlazneFaktureForm)(f, f.rpFU, f.btnUlazneFakture)
            Assert.True(SacekajDok(Function() u.GView.RowCount = 1))
            Assert.Equal("UR-1", u.GView.GetRowCellValue(0, "RMZ_DOKPRATECI"))
            Sacekaj(10)
            u.Close()
        End Using
    End Sub

    ' The KUF (gkKUF) of the year after the incoming invoice is posted: one row, the supplier with the invoice's base
    ' (gross less both VATs), its deductible VAT and gross; the KIF (gkKIF) stays empty.
    <Fact>
    Public Sub KufShowsThePostedIncomingInvoicesVat()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            ProknjizenaUlazna(f)
            For Each par In {Tuple.Create(CObj(f.gkKUF), 1), Tuple.Create(CObj(f.gkKIF), 0)}
                Dim k = JobsKnjizenjeTests.Pokreni(Of GKKUFKIFForm)(f, f.rpGK, par.Item1)
                Try
                    Assert.Equal(par.Item2, k.GView.RowCount)
                    If par.Item2 = 1 Then
                        Assert.Equal("D1", k.GView.GetRowCellValue(0, "P_SIFRA"))
                        Assert.Equal("Dobavljac d.o.o.", k.GView.GetRowCellValue(0, "PARTNER"))
                        Assert.Equal("UR-1", k.GView.GetRowCellValue(0, "DOK"))
                        Assert.Equal({200D, 34D, 240D}, {"PDV1", "PDV2", "IZNOS"}.Select(Function(c) CDec(k.GView.GetRowCellValue(0, c))).ToArray())
                    End If
                Finally
                    k.Close()
                End Try
            Next
        End Using
    End Sub

    ' The VAT return (gkPDVPrijava) for the year: the purchases' base (21) and the input VAT (41) of the posted
    ' incoming invoice; nothing was sold (11, 51).
    <Fact>
    Public Sub VatReturnTotalsThePostedIncomingInvoicesBaseAndInputVat()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            ProknjizenaUlazna(f)
            Dim b = JobsKnjizenjeTests.Pokreni(Of GKBrutoBilansForm)(f, f.rpGK, f.gkPDVPrijava)
            Dim jezik = gLanguage
            Try
                b.deOdDatum.EditValue = New Date(Now.Year, 1, 1)
                b.deDoDatum.EditValue = New Date(Now.Year, 12, 31)
                ' The report reads the language that the main window's language menu sets (as JobsKnjizenjeTests).
                gLanguage = "Bosanski"
                Using r = CType(b.NapraviIzvjestaj(), GKPDVObrazacReport)
                    Dim p = r.RmIzvjestaji1.Tables("PDVObrazac").Rows(0)
                    Assert.Equal({0D, 0D, 200D, 34D}, {"P11", "P51", "P21", "P41"}.Select(Function(c) CDec(p(c))).ToArray())
                End Using
            Finally
                gLanguage = jezik
                b.Close()
            End Try
        End Using
    End Sub

    ''' <summary>Clicks the VAT book's Print and, on its panel for the year, Print: the preview opens (closed again).</summary>
    Private Shared Sub Ispisi(ByVal k As GKKUFKIFForm)
        Klik(k.btnPrintaj)
        k.deOdDatuma.EditValue = New Date(Now.Year, 1, 1)
        k.deDoDatuma.EditValue = New Date(Now.Year, 12, 31)
        Dim prije = Application.OpenForms.Cast(Of Form)().ToList()
        Klik(k.btnPrintPrint)
        Application.OpenForms.Cast(Of Form)().Except(prije).Single().Close()
    End Sub

    ''' <summary>Runs the call with the language that the main window's language menu sets (its default), which the test's hidden main window never builds; the reports read it.</summary>
    Friend Shared Sub UJeziku(ByVal poziv As Action)
        Dim jezik = gLanguage
        gLanguage = "Bosanski"
        Try
            poziv()
        Finally
            gLanguage = jezik
        End Try
    End Sub

    ' The KUF's print (gkKUF: Print, then Print on its panel) opens its preview; the report's rows, as it reads them
    ' for the year, give the posted incoming invoice under the headings the report names: the supplier's invoice
    ' number, name and tax number, the amount without VAT, with it, the VAT in it, the deductible and non-deductible
    ' VAT; its totals the deductible VAT of the book and of the ledger (the input VAT account).
    <Fact>
    Public Sub KufPrintGivesThePostedIncomingInvoiceUnderItsHeadings()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            ProknjizenaUlazna(f)
            Dim k = JobsKnjizenjeTests.Pokreni(Of GKKUFKIFForm)(f, f.rpGK, f.gkKUF)
            Try
                UJeziku(Sub() Ispisi(k))
            Finally
                k.Close()
            End Try
            UJeziku(Sub()
                        Using r As New GKKUFKIFReport("KUF", New Date(Now.Year, 1, 1), New Date(Now.Year, 12, 31), "%", "", "")
                            Dim red = r.RmIzvjestaji1.Tables("KUFKIF").Rows.Cast(Of DataRow)().Single()
                            Assert.Equal({"1", "UR-1", "Dobavljac d.o.o.", "4200000000002"}, {"F01", "F02", "F04", "F05"}.Select(Function(c) CStr(red(c))).ToArray())
                            Assert.Equal({200D, 240D, 0D, 40D, 34D, 6D}, {"F06", "F07", "F08", "F09", "F10", "F11"}.Select(Function(c) CDec(red(c))).ToArray())
                            Assert.Equal({FormatNumber(34D, 2), FormatNumber(34D, 2)}, {r.txtPDV.Text, r.txtF27.Text})
                        End Using
                    End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' An advance invoice of services (FUFaktureForm, kind of invoice "Avansna faktura"; U1 2 h, U2 3 h: gross 222.30)
    ''' listed by the advance invoices' reversal (btnFUServisStronoAvansneFakture) with its buyer and amount; Create with
    ''' no row chosen warns, with it chosen makes the reversal (a new invoice of the lines negated). Gives the advance
    ''' invoice's and the reversal's ids.
    ''' </summary>
    Private Shared Function StorniranaAvansna(ByVal f As MainForm) As Integer()
        Dim s = JobsKnjizenjeTests.Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
        Klik(s.btnNovoZaglavlje)
        s.txtBroj.Text = "AV-1"
        s.ComboVrstaFakture.SelectedIndex = 1
        s.txtKontoPar.Text = "2110" : JobsKnjizenjeTests.NapustiPolje(s.txtKontoPar)
        s.txtKupac.Text = "K1" : JobsKnjizenjeTests.NapustiPolje(s.txtKupac)
        s.txtObrJed.Text = "1" : JobsKnjizenjeTests.NapustiPolje(s.txtObrJed)
        Klik(s.btnSnimiZag)
        Assert.True(SacekajDok(Function() CInt(s.GVZag.GetFocusedRowCellValue(s.colID)) > 0))
        Dim id = CInt(s.GVZag.GetFocusedRowCellValue(s.colID))
        For Each stavka In {({"U1", "2"}), ({"U2", "3"})}
            Klik(s.btnNovaStavka)
            JobsKnjizenjeTests.Unesi(s.txtSifra, stavka(0))
            s.ceKolicina.EditValue = CDec(stavka(1))
            JobsKnjizenjeTests.NapustiPolje(s.ceKolicina)
            Klik(s.btnSnimiSta)
        Next
        Assert.True(SacekajDok(Function() classRMSta.PopulateGridStaFakt(id).Rows.Count = 2))
        Assert.True(SacekajStavke(s.GVSta))
        s.Close()

        Dim a = JobsKnjizenjeTests.Pokreni(Of ALServisStornoAvansneFakture)(f, f.rpFU, f.btnFUServisStronoAvansneFakture)
        Assert.Equal(1, a.GView.RowCount)
        Assert.Equal({"AV-1", "K1", "Kupac d.o.o."}, {"RMZ_DOK", "RMZ_PARTNER", "P_NAZIV"}.Select(Function(c) CStr(a.GView.GetRowCellValue(0, c))).ToArray())
        Assert.Equal(222.3D, CDec(a.GView.GetRowCellValue(0, "IZNOS")))
        a.GView.ClearSelection()
        Assert.Equal(1, ZatvoriPoruke(Sub() Klik(a.btnKreiraj)))
        a.GView.SelectRow(0)
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnKreiraj)))
        Assert.True(a.IsDisposed OrElse Not a.Visible)

        ' The service invoices now list the reversal beside the advance invoice.
        s = JobsKnjizenjeTests.Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
        Assert.Equal(2, s.GVZag.RowCount)
        Dim storno = Enumerable.Range(0, 2).Select(Function(i) CInt(s.GVZag.GetRowCellValue(i, s.colID))).Single(Function(x) x <> id)
        Sacekaj(10)
        s.Close()
        Return {id, storno}
    End Function

    ' An advance invoice reversed (StorniranaAvansna): the reversal's lines are the advance invoice's negated, and
    ' the advance invoice, marked reversed, leaves the list of those to reverse.
    <Fact>
    Public Sub AdvanceInvoiceIsListedReversedByANegatedCopyAndLeavesTheList()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim ids = StorniranaAvansna(f)
            Assert.Equal(-190D, classRMSta.PopulateGridStaFakt(ids(1)).Rows.Cast(Of DataRow)().Sum(Function(r) CDec(r("RMS_IZLAZVPV"))))
            Dim ponovo = JobsKnjizenjeTests.Pokreni(Of ALServisStornoAvansneFakture)(f, f.rpFU, f.btnFUServisStronoAvansneFakture)
            Assert.Equal(0, ponovo.GView.RowCount)
            ponovo.Close()
        End Using
    End Sub

    ' The advance invoices' links to their reversals (btnFUAvansneStornoAvansne) after a reversal: the advance invoice
    ' is linked ("Da") to it, nothing is unlinked; linking it again is refused (a message), the release unlinks them,
    ' which a new opening shows ("Ne", the reversal among the unlinked); the link binds them again.
    <Fact>
    Public Sub AdvanceInvoiceIsReleasedFromItsReversalAndLinkedAgain()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim ids = StorniranaAvansna(f)
            Dim p = JobsKnjizenjeTests.Pokreni(Of ALAvansneFakturePovezivanje)(f, f.rpFU, f.btnFUAvansneStornoAvansne)
            Assert.Equal({"AV-1", "Da", CStr(ids(1))}, {"RMZ_DOK", "POVEZANA", "RMZ_OTAC_ID"}.Select(Function(c) CStr(p.GVAvansne.GetRowCellValue(0, c))).ToArray())
            Assert.Equal(ids(1), CInt(p.GVStornePovezane.GetRowCellValue(0, "RMZ_ID")))
            Assert.Equal(-222.3D, CDec(p.GVStornePovezane.GetRowCellValue(0, "IZNOS")))
            Assert.Equal(0, p.GVStorneNepovezane.RowCount)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnUp)))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnDown)))
            Assert.Equal(0, p.GVStornePovezane.RowCount)
            p.Close()

            p = JobsKnjizenjeTests.Pokreni(Of ALAvansneFakturePovezivanje)(f, f.rpFU, f.btnFUAvansneStornoAvansne)
            Assert.Equal("Ne", CStr(p.GVAvansne.GetRowCellValue(0, "POVEZANA")))
            Assert.Equal(ids(1), CInt(p.GVStorneNepovezane.GetRowCellValue(0, "RMZ_ID")))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnUp)))
            Assert.Equal(0, p.GVStorneNepovezane.RowCount)
            p.Close()
            p = JobsKnjizenjeTests.Pokreni(Of ALAvansneFakturePovezivanje)(f, f.rpFU, f.btnFUAvansneStornoAvansne)
            Assert.Equal("Da", CStr(p.GVAvansne.GetRowCellValue(0, "POVEZANA")))
            Assert.Equal(1, p.GVStornePovezane.RowCount)
            p.Close()
        End Using
    End Sub

    ' The extended KIF print (gkKIF: Print, "extended" checked) after the service invoice is posted (as
    ' JobsKnjizenjeTests): the preview opens; the report's rows give the invoice under the KIF's headings (the
    ' amount, the base, the VAT), and its recapitulation the income of the book and of the ledger's income accounts,
    ' the VAT of the book and of the ledger (the output VAT account).
    <Fact>
    Public Sub ExtendedKifPrintRecapitulatesTheBookAgainstTheLedger()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            JobsKnjizenjeTests.ProknjizenaFaktura(f)
            Dim k = JobsKnjizenjeTests.Pokreni(Of GKKUFKIFForm)(f, f.rpGK, f.gkKIF)
            Try
                k.ceProsireni.Checked = True
                UJeziku(Sub() Ispisi(k))
            Finally
                k.Close()
            End Try
            UJeziku(Sub()
                        Using r As New GKKIFProsireniReport(New Date(Now.Year, 1, 1), New Date(Now.Year, 12, 31), "%", 0, "", 0)
                            Dim red = r.RmIzvjestaji1.Tables("KUFKIF").Rows.Cast(Of DataRow)().Single()
                            Assert.Equal({"F-1", "Kupac d.o.o."}, {"F02", "F04"}.Select(Function(c) CStr(red(c))).ToArray())
                            Assert.Equal({222.3D, 190D, 32.3D}, {"F06", "F10", "F11"}.Select(Function(c) CDec(red(c))).ToArray())
                            Assert.Equal({FormatNumber(190D, 2), FormatNumber(190D, 2), FormatNumber(32.3D, 2), FormatNumber(32.3D, 2)}, {r.txtPrihodi.Text, r.txtSestica.Text, r.txtPDV.Text, r.txtF47.Text})
                        End Using
                    End Sub)
        End Using
    End Sub

    ' An advance invoice (number 000005, this year) reversed with last year's 31 December as the reversal's date: the
    ' reversal takes the first number of last year's series, not the next one of this year's (000006).
    <Fact>
    Public Sub AdvanceInvoiceReversalIsNumberedInTheYearOfItsDate()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim s = JobsKnjizenjeTests.Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
            Klik(s.btnNovoZaglavlje)
            s.txtBroj.Text = "000005"
            s.ComboVrstaFakture.SelectedIndex = 1
            s.txtKontoPar.Text = "2110" : JobsKnjizenjeTests.NapustiPolje(s.txtKontoPar)
            s.txtKupac.Text = "K1" : JobsKnjizenjeTests.NapustiPolje(s.txtKupac)
            s.txtObrJed.Text = "1" : JobsKnjizenjeTests.NapustiPolje(s.txtObrJed)
            Klik(s.btnSnimiZag)
            Assert.True(SacekajDok(Function() CInt(s.GVZag.GetFocusedRowCellValue(s.colID)) > 0))
            Dim id = CInt(s.GVZag.GetFocusedRowCellValue(s.colID))
            Klik(s.btnNovaStavka)
            JobsKnjizenjeTests.Unesi(s.txtSifra, "U1")
            s.ceKolicina.EditValue = 2D
            JobsKnjizenjeTests.NapustiPolje(s.ceKolicina)
            Klik(s.btnSnimiSta)
            Assert.True(SacekajDok(Function() classRMSta.PopulateGridStaFakt(id).Rows.Count = 1))
            s.Close()

            Dim a = JobsKnjizenjeTests.Pokreni(Of ALServisStornoAvansneFakture)(f, f.rpFU, f.btnFUServisStronoAvansneFakture)
            a.deDatum.EditValue = New Date(Now.Year - 1, 12, 31)
            a.GView.SelectRow(0)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(a.btnKreiraj)))
            Dim p = JobsKnjizenjeTests.Pokreni(Of ALAvansneFakturePovezivanje)(f, f.rpFU, f.btnFUAvansneStornoAvansne)
            Assert.Equal("000001", CStr(p.GVStornePovezane.GetRowCellValue(0, "RMZ_DOK")))
            p.Close()
        End Using
    End Sub

End Class
