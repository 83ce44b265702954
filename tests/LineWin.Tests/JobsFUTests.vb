Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the FU page (service invoices and pro-formas, the service price list, incoming invoices) as the
' program runs them: the ribbon click of MainForm opens the screen, the screen takes two items and once a mistake
' its code checks, and the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved;
' the program's own reload reads it back.
Public Class JobsFUTests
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

    ' What the jobs start from: warehouse 1 (the one the service invoices use), a buyer and a supplier, the buyers'
    ' and the income account, a unit, two services of the price list in their group and the company's currency and
    ' supplier account, written as the server's seed (rows only).
    Friend Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsFU_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim pisi = Sub(porodica As String, tabela As String, kolone As String(), redovi As Object()())
                       Dim ds As New DataSet(Path.GetFileName(porodica))
                       Dim t = ds.Tables.Add(tabela)
                       For Each k In kolone
                           t.Columns.Add(k)
                       Next
                       For Each r In redovi
                           t.Rows.Add(r)
                       Next
                       ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
                   End Sub
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno"}, {New Object() {"K1", "Kupac d.o.o.", "254", 1}, New Object() {"D1", "Dobavljac d.o.o.", "254", 1}})
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"}, {New Object() {"2110", "Kupci u zemlji", "152", 1}, New Object() {"6110", "Prihodi od usluga", Nothing, 1}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO", "TAR_Aktivno"}, {New Object() {"E", "PDV 17%", "17", 1}})
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO"}, {New Object() {1, "Usluge", 1, 1}})
        pisi("GrupeArtikala", "tblArtGrupe", {"AGP_ID", "AGP_NAZIV"}, {New Object() {"1", "Usluge"}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_MASA", "ART_MASABRUTO"},
             {New Object() {"U1", "Servis racunara", "h", "1", "E", "50", "58.5"}, New Object() {"U2", "Odrzavanje mreze", "h", "1", "E", "30", "35.1"}})
        Directory.CreateDirectory(Path.Combine(folder, DemoFirma))
        pisi(Path.Combine(DemoFirma, "MojaFirma"), "MojaFirma", {"KontoDobavljacBHPravno"}, {New Object() {"4320"}})
        Return folder
    End Function

    ''' <summary>Opens the screen from its ribbon item and runs its Load, which a shown main window's MDI child gets (the test's main window stays hidden).</summary>
    Friend Shared Function Pokreni(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Dim s = Otvori(Of T)(f, strana, komanda)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {EventArgs.Empty})
        Return s
    End Function

    Private Shared Sub NapustiPolje(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated).
    Private Shared Sub Unesi(ByVal polje As Control, ByVal tekst As String)
        polje.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
    End Sub

    ' An invoice (btnFaktureUsluga) and a pro-forma (btnPredracuniUsluga) of services: the same screen, the kind
    ' of document differs. Each takes a header (once refused without its buyer) and two service lines; a new
    ' opening of the screen lists only the documents of its kind, with their lines, and the print dialog opens for
    ' the focused one and its Print shows the preview.
    <Fact>
    Public Sub ServiceInvoiceAndProFormaSaveTwoLinesWarnOfAMissingBuyerAndPrint()
        classPartneri.QueuePartneri(1) : classKonta.QueueKonta(1) : classObrJed.QueueObrJed(1)
        classTarife.QueueTarife(1) : classArtikliKategorije.QueueGrupeArtikala(1) : classArtikal.QueueArtikli(1)
        classSklad.QueueSklad(1) : OsvjeziMojaFirma(gFirmaGUID)
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.btnFaktureUsluga), "F-1", LR(1490)), Tuple.Create(CObj(f.btnPredracuniUsluga), "P-1", LR(1492))}
                Dim s = Pokreni(Of FUFaktureForm)(f, f.rpFU, par.Item1)
                Assert.Equal(par.Item3, s.Text)
                Assert.Equal(0, s.GVZag.RowCount)
                Klik(s.btnNovoZaglavlje)
                s.txtBroj.Text = par.Item2
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimiZag)))
                Assert.Equal(0, s.GVZag.RowCount)
                s.txtKontoPar.Text = "2110" : NapustiPolje(s.txtKontoPar)
                s.txtKupac.Text = "K1" : NapustiPolje(s.txtKupac)
                s.txtObrJed.Text = "1" : NapustiPolje(s.txtObrJed)
                Assert.Equal("Kupac d.o.o.", s.lbnKupac.Text)
                Klik(s.btnSnimiZag)
                Assert.True(SacekajDok(Function() CInt(s.GVZag.GetFocusedRowCellValue(s.colID)) > 0))
                For Each stavka In {({"U1", "2"}), ({"U2", "3"})}
                    Klik(s.btnNovaStavka)
                    Unesi(s.txtSifra, stavka(0))
                    s.ceKolicina.EditValue = CDec(stavka(1))
                    NapustiPolje(s.ceKolicina)
                    Klik(s.btnSnimiSta)
                Next
                Dim id = CInt(s.GVZag.GetFocusedRowCellValue(s.colID))
                Assert.True(SacekajDok(Function() classRMSta.PopulateGridStaFakt(id).Rows.Count = 2))
                Assert.True(SacekajStavke(s.GVSta))
                s.Close()

                Dim ponovo = Pokreni(Of FUFaktureForm)(f, f.rpFU, par.Item1)
                Assert.Equal(1, ponovo.GVZag.RowCount)
                Assert.Equal(par.Item2, ponovo.GVZag.GetFocusedRowCellValue(ponovo.colDOK))
                Assert.Equal("Kupac d.o.o.", ponovo.GVZag.GetFocusedRowCellValue(ponovo.colKUPAC))
                Assert.Equal({"U1", "U2"}, Enumerable.Range(0, ponovo.GVSta.RowCount).Select(Function(i) CStr(ponovo.GVSta.GetRowCellValue(i, ponovo.colRMS_SIFRA))).OrderBy(Function(x) x).ToArray())
                Assert.Equal(100D + 90D, Enumerable.Range(0, ponovo.GVSta.RowCount).Sum(Function(i) CDec(ponovo.GVSta.GetRowCellValue(i, ponovo.colRMS_IZLAZVPV))))
                Klik(ponovo.btnPrint)
                Dim print = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
                Assert.Equal(CInt(ponovo.GVZag.GetFocusedRowCellValue(ponovo.colID)), print.myFazID)
                Dim prije = Application.OpenForms.Cast(Of Form)().ToList()
                Klik(print.btnPrint)
                Dim pregled = Application.OpenForms.Cast(Of Form)().Except(prije).Single()
                pregled.Close()
                If Not print.IsDisposed Then print.Close()
                ponovo.Close()
            Next
        End Using
    End Sub

    ' The service price list (btnFUCjenovnik): two services with their income account and prices, once one without
    ' a name (refused with a warning); a new opening of the list shows both with their prices, and the invoices'
    ' article cache knows them.
    <Fact>
    Public Sub ServicePriceListSavesTwoServicesAndWarnsOfAMissingName()
        classKonta.QueueKonta(1) : classTarife.QueueTarife(1) : classArtikal.QueueArtikli(1)
        Using f As New MainForm
            Dim h = f.Handle
            Dim c = Pokreni(Of FUCjenovnikForm)(f, f.rpFU, f.btnFUCjenovnik)
            For Each usluga In {({"K10", "Konsalting", "100"}), ({"K11", "Obuka", "40"}), ({"K12", "", "10"})}
                Klik(c.btnNovi)
                c.txtSifra.Text = usluga(0)
                c.txtNaziv.Text = usluga(1)
                c.txtJM.Text = "h"
                c.LookupTarifa.EditValue = "E"
                c.ceBezPDV.EditValue = CDec(usluga(2))
                c.ceSaPDV.EditValue = CDec(usluga(2)) * 1.17D
                c.txtKontoPrihoda.Text = "6110" : NapustiPolje(c.txtKontoPrihoda)
                If usluga(1) = "" Then
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(c.btnPrintaj)))
                Else
                    Klik(c.btnPrintaj)
                End If
            Next
            Sacekaj(10)
            c.Close()
            Dim ponovo = Pokreni(Of FUCjenovnikForm)(f, f.rpFU, f.btnFUCjenovnik)
            Dim lista = CType(ponovo.GControl.DataSource, DataView).ToTable()
            Assert.Equal({"K10", "K11"}, lista.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ART_SIFRA"))).OrderBy(Function(x) x).ToArray())
            Assert.Equal(100D, CDec(lista.Select("ART_SIFRA = 'K10'")(0)("CIJENABEZ")))
            Assert.Equal("Prihodi od usluga", lista.Select("ART_SIFRA = 'K11'")(0)("K_OPISKONTA"))
            ponovo.Close()
        End Using
        classArtikal.QueueArtikli(1)
        Assert.Equal("Obuka", classArtikal.cacheArtikli.Rows.Find("K11")("ART_NAZIV"))
    End Sub

    ' An incoming invoice (btnUlazneFakture) of a supplier with two cost lines on a cost centre, once saved without
    ' its supplier (refused with a warning); a new opening of the list shows it, and opening it reads both lines.
    ' The supplier account comes from the company's record (MojaFirma, seeded), as the screen takes it.
    <Fact>
    Public Sub IncomingInvoiceSavesTwoCostLinesAndWarnsOfAMissingSupplier()
        classPartneri.QueuePartneri(1) : classObrJed.QueueObrJed(1) : classArtikliKategorije.QueueGrupeArtikala(1) : classArtikal.QueueArtikli(1)
        classDrzaveKantoniOpcine.QueueDrzave(1) : classDrzaveKantoniOpcine.QueueKantoni(1) : classDrzaveKantoniOpcine.QueueGradovi(1)
        OsvjeziMojaFirma(gFirmaGUID)
        Using f As New MainForm
            Dim h = f.Handle
            Dim u = Pokreni(Of UlazneFaktureForm)(f, f.rpFU, f.btnUlazneFakture)
            Klik(u.btnNovi)
            u.txtBrojRacuna.Text = "UR-77"
            u.deDatum.EditValue = Today
            Unesi(u.txtObrJed, "1")
            u.ceIznosSaPDV.EditValue = 234D
            u.cePDVDa.EditValue = 34D
            For Each trosak In {({"U1", "120"}), ({"U2", "80"})}
                Unesi(u.txtSifra, trosak(0))
                u.ceKolicina.EditValue = 1D
                u.ceIznosTroska.EditValue = CDec(trosak(1))
                Klik(u.btnSniniSta)
            Next
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnSnimi)))
            Unesi(u.txtDobavljac, "D1")
            Assert.Equal("4320", u.lblKontoPartnera.Text)
            Klik(u.btnSnimi)
            u.Close()

            Dim ponovo = Pokreni(Of UlazneFaktureForm)(f, f.rpFU, f.btnUlazneFakture)
            Assert.True(SacekajDok(Function() ponovo.GView.RowCount = 1))
            Assert.Equal("UR-77", ponovo.GView.GetRowCellValue(0, "RMZ_DOKPRATECI"))
            Assert.Equal("Dobavljac d.o.o.", ponovo.GView.GetRowCellValue(0, "PARTNERNAZIV"))
            Klik(ponovo.btnIzmjeni)
            Assert.Equal({"U1", "U2"}, Enumerable.Range(0, ponovo.GVSta.RowCount).Select(Function(i) CStr(ponovo.GVSta.GetRowCellValue(i, ponovo.colRMS_SIFRA))).ToArray())
            Assert.Equal(200D, Enumerable.Range(0, ponovo.GVSta.RowCount).Sum(Function(i) CDec(ponovo.GVSta.GetRowCellValue(i, ponovo.colRMS_ULAZVPV))))
            Assert.Equal("Dobavljac d.o.o.", ponovo.lbnDobavljac.Text)
            ponovo.Close()
        End Using
    End Sub

    ' The non-deductible VAT label of an incoming invoice (lblPDVNe) moves the VAT typed into the non-deductible field and
    ' makes the cost the whole gross; a second click, with no deductible VAT left, keeps the amount moved.
    <Fact>
    Public Sub IncomingInvoiceKeepsTheNonDeductibleVatOnASecondClickOfItsLabel()
        Using f As New MainForm
            Dim h = f.Handle
            Dim u = Pokreni(Of UlazneFaktureForm)(f, f.rpFU, f.btnUlazneFakture)
            Klik(u.btnNovi)
            u.ceIznosSaPDV.EditValue = 117D
            u.cePDVDa.EditValue = 17D
            Klik(u.lblPDVNe)
            Assert.Equal(17D, CDec(u.cePDVNe.EditValue))
            Klik(u.lblPDVNe)
            Assert.Equal(17D, CDec(u.cePDVNe.EditValue))
            Assert.Equal(0D, CDec(u.cePDVDa.EditValue))
            Assert.Equal(117D, CDec(u.ceIznosTroska.EditValue))
            u.Close()
        End Using
    End Sub

End Class
