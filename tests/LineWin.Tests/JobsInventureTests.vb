Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The retail page's periodic inventory as the program runs it: the goods come into the store through the program's own
' retail calculation (KalkulacijeForm, btnMPKalkulacije), the periodic inventory (btnMPPeriodInventure ->
' InventurePeriodicneForm) makes its header through its dialog (NivelacijaServisiForm), and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) works its lines out of the kept documents (Inventure.vb); the counted
' quantities are saved and read back through the screen's own reload. The licence flag GL_ROBNO is set by the tests
' (the stand-in licence server refuses).
Public Class JobsInventureTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
    End Sub

    ' What the documents start from and the program gives no screen to enter here: a wholesale warehouse (1) and the
    ' retail store (2) with the user's right on them, a supplier and its account, the input VAT account, a tariff, a unit,
    ' an article group, two articles and their prices in each warehouse; the server's seed (rows only).
    Friend Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsInventure_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim pisi = Sub(porodica As String, tabela As String, kolone As String(), redovi As Object()())
                       Dim ds As New DataSet(porodica)
                       Dim t = ds.Tables.Add(tabela)
                       For Each k In kolone
                           t.Columns.Add(k)
                       Next
                       For Each r In redovi
                           t.Rows.Add(r)
                       Next
                       ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
                   End Sub
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO", "SKH_OBRJED"},
             {New Object() {1, "Veleprodaja centar", 1, 1, "1"}, New Object() {2, "Prodavnica 1", 2, 1, "1"}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"},
             Enumerable.Range(1, 2).Select(Function(i) New Object() {i, GetUser.UserID, i, 4}).ToArray())
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno", "P_PLUKASE"}, {New Object() {"D1", "Dobavljac d.o.o.", "2", 1, 11}})
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"},
             {New Object() {"4320", "Dobavljaci u zemlji", "153", 1}, New Object() {"2700", "Ulazni PDV", "0", 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO"}, {New Object() {"E", "PDV 17%", "17"}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno", "OJ_PLUKASE"}, {New Object() {"1", "Centrala", 1, 1}})
        pisi("GrupeArtikala", "tblArtGrupe", {"AGP_ID", "AGP_NAZIV", "AGP_Aktivno"}, {New Object() {1, "Namirnice", 1}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO", "ART_POS_PLUKASE"},
             {New Object() {"A1", "Mlijeko", "l", "1", "E", "346", "true", "1"}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346", "true", "2"}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA"},
             (From s In {1, 2} From a In {({"A1", "1.00", "1.71", "2.00"}), ({"A2", "0.50", "0.85", "1.00"})} Select New Object() {s, a(0), a(1), a(2), a(3), "true", "true", "0"}).ToArray())
        pisi("MojaFirma", "MojaFirma", {"KontoDobavljacBHPravno", "KontoDobavljacSTPravno", "USistemuPDV"}, {New Object() {"4320", "4320", "true"}})
        Return folder
    End Function

    Friend Shared Sub Ucitaj()
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classPartneri.QueuePartneri(1)
        classKonta.QueueKonta(1)
        classObrJed.QueueObrJed(1)
        classArtikliKategorije.QueueGrupeArtikala(1)
        classArtikal.QueueArtikli(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        classTarife.QueueTarife(1)
        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)
        OsvjeziMojaFirma(gFirmaGUID)
        SacekajDok(Function() classCjenovnik.cacheSkladCijene IsNot Nothing AndAlso classCjenovnik.cacheSkladCijene.Columns.Contains("SKC_WEB_IDE") AndAlso
                              classCjenovnik.cacheSkladCijene.Select("SKC_WEB_IDE = true").Length = 4)
    End Sub

    ' The screen's Load as Windows Forms raises it when the (here hidden) main window shows its MDI child.
    Friend Shared Sub Ucitana(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Sacekaj(5)
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated); gives the number of messages it showed (closed).
    Private Shared Function Unesi(ByVal polje As Control, ByVal tekst As String) As Integer
        polje.Text = tekst
        Dim e As New CancelEventArgs()
        Return ZatvoriPoruke(Sub()
                                 GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
                                 If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
                             End Sub)
    End Function

    ' The retail calculation of store 2 made through its screen: A1 10 and A2 20 from the supplier D1.
    Friend Shared Sub Kalkulacija(ByVal f As MainForm)
        Dim k = Otvori(Of KalkulacijeForm)(f, f.rpMP, f.btnMPKalkulacije)
        Ucitana(k)
        Assert.True(SacekajDok(Function() k.GCZag.DataSource IsNot Nothing))
        Klik(k.btnNovoZaglavlje)
        Unesi(k.txtDobavljac, "D1")
        Unesi(k.txtKontoPar, "4320")
        Unesi(k.txtKontoUlazniPDV, "2700")
        Unesi(k.txtFakturaDobav, "F-17")
        k.txtBroj.Text = "1"
        k.deDatumFaktura.EditValue = Today
        k.ceNetoFaktVrijednostEUR.EditValue = 29.25D
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
        Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso CInt(k.GVZag.GetFocusedRowCellValue(k.colRMZ_ID)) > 0))
        ZatvoriPoruke(Sub() Klik(k.btnNovaStavka))
        For Each s In {({"A1", 10D, 1.2D, 2D}), ({"A2", 20D, 0.6D, 1D})}
            Unesi(k.txtSifraA, s(0))
            k.ceKolicinaA.EditValue = s(1)
            Unesi(k.ceKolicinaA, CStr(s(1)))
            k.ceFCA.EditValue = s(2)
            Unesi(k.ceFCA, CStr(s(2)))
            k.ceMPCA.EditValue = s(3)
            Unesi(k.ceMPCA, CStr(s(3)))
            ZatvoriPoruke(Sub() Klik(k.btnSnimiSta))
        Next
        Assert.True(SacekajDok(Function() k.GVSta.RowCount = 2))
        ZatvoriPoruke(Sub() Klik(k.btnOtkaziSta))
        Sacekaj(10)
        ZatvoriPoruke(Sub() k.Close())
        k.Dispose()
    End Sub

    ' The new header's dialog (modal): first "Upisane sifre" with no code (the mistake: one warning), then "Sve sifre";
    ' gives the warnings shown.
    Friend Shared Function NovaInventura(ByVal otvori As Action) As Integer
        Dim korak = 0, poruke = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso TypeOf x IsNot NivelacijaServisiForm)
                                   If m IsNot Nothing Then
                                       m.Close()
                                       poruke += 1
                                       Exit Sub
                                   End If
                                   Dim d = Application.OpenForms.OfType(Of NivelacijaServisiForm)().FirstOrDefault()
                                   If d Is Nothing OrElse korak > 1 Then Exit Sub
                                   korak += 1
                                   d.cboVrsta.SelectedIndex = If(korak = 1, 1, 0)
                                   d.memSifre.Text = ""
                                   ' The warning opens over the dialog: a timer of its own closes it (this tick waits in the click).
                                   Using z As New Timer With {.Interval = 100}
                                       AddHandler z.Tick, Sub()
                                                              Dim w = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso TypeOf x IsNot NivelacijaServisiForm)
                                                              If w Is Nothing Then Exit Sub
                                                              w.Close()
                                                              poruke += 1
                                                          End Sub
                                       z.Start()
                                       Klik(d.btnKreiraj)
                                       z.Stop()
                                   End Using
                               End Sub
            t.Start()
            otvori()
            t.Stop()
        End Using
        Return poruke
    End Function

    Friend Shared Function Red(ByVal p As InventurePeriodicneForm, ByVal i As Integer) As String
        Return String.Join("|", {"INV_SIFRA", "INV_PRETHODNOSTANJE", "INV_ULAZ", "INV_IZLAZ", "INV_KNJIGSTANJE", "INV_STANJE", "INV_Razlike", "INV_RazlikeSaldo"}.Select(
                           Function(k) If(k = "INV_SIFRA", CStr(p.GVSta.GetRowCellValue(i, k)), CDec(p.GVSta.GetRowCellValue(i, k)).ToString("0.##"))))
    End Function

    ' btnMPPeriodInventure: after the store received A1 10 and A2 20, a new periodic inventory (once with no code named:
    ' one warning) lists both with their input and book stock; A1 counted 8, A2 20 are saved (one confirmation) and the
    ' screen opened again reads them back with A1's shortage of 2 (-4.00 at its retail price 2.00).
    <Fact>
    Public Sub PeriodicInventoryComputesTheBookStockAndKeepsTheCount()
        Using f As New MainForm
            Dim h = f.Handle
            Kalkulacija(f)
            Dim p = Otvori(Of InventurePeriodicneForm)(f, f.rpMP, f.btnMPPeriodInventure)
            Ucitana(p)
            Assert.True(SacekajDok(Function() p.GCZag.DataSource IsNot Nothing))
            Assert.Equal(0, p.GVZag.RowCount)
            Assert.Equal(1, NovaInventura(Sub() Klik(p.btnNovoZaglavlje)))
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso p.GVSta.RowCount = 2))
            Assert.Equal({"A1|0|10|0|10|0|-10|-20", "A2|0|20|0|20|0|-20|-20"}, Enumerable.Range(0, 2).Select(Function(i) Red(p, i)).ToArray())
            p.GVSta.SetRowCellValue(0, "INV_STANJE", 8D)
            p.GVSta.SetRowCellValue(1, "INV_STANJE", 20D)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnSnimiSve)))
            ZatvoriPoruke(Sub() p.Close())
            p.Dispose()

            p = Otvori(Of InventurePeriodicneForm)(f, f.rpMP, f.btnMPPeriodInventure)
            Ucitana(p)
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso p.GVSta.RowCount = 2))
            Assert.Equal({"A1|0|10|0|10|8|-2|-4", "A2|0|20|0|20|20|0|0"}, Enumerable.Range(0, 2).Select(Function(i) Red(p, i)).ToArray())
            ZatvoriPoruke(Sub() p.Close())
            p.Dispose()
        End Using
    End Sub

    ' btnMPStatistika (without the statistics licence: the goods-card pivot) on the retail store: its only warehouse is
    ' store 2; with none ticked it warns; ticked, this year's lines are the retail calculation's A1 10 and A2 20 in.
    <Fact>
    Public Sub RetailStatisticsListTheStoresCardLines()
        Using f As New MainForm
            Dim h = f.Handle
            Kalkulacija(f)
            Dim p = Otvori(Of KarticeRobnoPivot)(f, f.rpMP, f.btnMPStatistika)
            Ucitana(p)
            Assert.Equal("2", String.Join(",", Enumerable.Range(0, p.gvSkladista.RowCount).Select(Function(i) Convert.ToString(p.gvSkladista.GetRowCellValue(i, "SKL_ID")))))
            p.gvSkladista.ClearSelection()
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnUcitaj)))
            p.gvSkladista.SelectAll()
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnUcitaj)))
            Dim redovi = Enumerable.Range(0, p.gvKartice.RowCount).Select(Function(i) String.Join("|", p.gvKartice.GetRowCellValue(i, "RMS_SIFRA"), p.gvKartice.GetRowCellValue(i, "VDNaziv"),
                                                                                                    CDec(p.gvKartice.GetRowCellValue(i, "RMS_ULAZ")).ToString("0.##"), CDec(p.gvKartice.GetRowCellValue(i, "RMS_IZLAZ")).ToString("0.##"))).OrderBy(Function(x) x).ToArray()
            Assert.Equal({"A1|62|10|0", "A2|62|20|0"}, redovi)
            ZatvoriPoruke(Sub() p.Close())
            p.Dispose()
        End Using
    End Sub

End Class
