Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The goods documents of the VP, PRO and MP pages other than invoices, as the program runs them: the ribbon click of
' MainForm opens the screen, the screen takes two items and once a mistake its code checks, and the stand-in cloud
' server (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
' The licence flags GL_ROBNO and GL_PRO are set by the tests (the stand-in licence server refuses).
Public Class JobsRMTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        GL_PRO = 1
        Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
        GL_PRO = 0
    End Sub

    ' What the documents start from and the program gives no screen to enter here (SkladForm has no save): the
    ' warehouses of each page (1 and 4 wholesale, 2 retail, 3 production) and the signed-in user's right on them,
    ' a supplier, the suppliers' and the input VAT accounts, a tariff, a unit, two articles and their prices in each
    ' warehouse; written as the server's seed (rows only).
    Private Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsRM_" & Guid.NewGuid().ToString("N"))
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
             {New Object() {1, "Veleprodaja centar", 1, 1, "1"}, New Object() {2, "Prodavnica 1", 2, 1, "1"}, New Object() {3, "Pogon proizvodnje", 3, 1, "1"}, New Object() {4, "Veleprodaja 2", 1, 1, "1"}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"},
             Enumerable.Range(1, 4).Select(Function(i) New Object() {i, GetUser.UserID, i, 4}).ToArray())
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno"}, {New Object() {"D1", "Dobavljac d.o.o.", "2", 1}})
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"},
             {New Object() {"4320", "Dobavljaci u zemlji", "153", 1}, New Object() {"2700", "Ulazni PDV", "0", 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO"}, {New Object() {"E", "PDV 17%", "17"}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO"},
             {New Object() {"A1", "Mlijeko", "l", "1", "E", "346", "true"}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346", "true"}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA"},
             (From s In {1, 2, 3, 4} From a In {({"A1", "1.00", "1.71", "2.00"}), ({"A2", "0.50", "0.85", "1.00"})} Select New Object() {s, a(0), a(1), a(2), a(3), "true", "true", "0"}).ToArray())
        ' The firm's settings the documents read (home currency, the proposed suppliers' accounts, in the VAT system), as its settings
        ' screen saves them.
        pisi("MojaFirma", "MojaFirma", {"KontoDobavljacBHPravno", "KontoDobavljacSTPravno", "USistemuPDV"}, {New Object() {"4320", "4320", "true"}})
        Return folder
    End Function

    Private Shared Sub Ucitaj()
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classPartneri.QueuePartneri(1)
        classKonta.QueueKonta(1)
        classObrJed.QueueObrJed(1)
        classArtikal.QueueArtikli(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        classTarife.QueueTarife(1)
        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)
        OsvjeziMojaFirma(gFirmaGUID)
        ' The prices come on the refresh's own thread: the seeded ones of the four warehouses.
        SacekajDok(Function() classCjenovnik.cacheSkladCijene IsNot Nothing AndAlso classCjenovnik.cacheSkladCijene.Columns.Contains("SKC_WEB_IDE") AndAlso
                              classCjenovnik.cacheSkladCijene.Select("SKC_WEB_IDE = true").Length = 8)
    End Sub

    ' The screen's Load as Windows Forms raises it when the (here hidden) main window shows its MDI child.
    Private Shared Sub Ucitana(ByVal forma As Form)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Sacekaj(5)
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated); gives the number of
    ' messages it showed (closed), -1 when the field kept the focus.
    Private Shared Function Unesi(ByVal polje As Control, ByVal tekst As String) As Integer
        polje.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        Dim n = ZatvoriPoruke(Sub()
                                  GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
                                  If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
                              End Sub)
        Return If(e.Cancel, -1, n)
    End Function

    ' A receipt calculation in wholesale warehouse 1: the header without its supplier is refused with a warning; with
    ' supplier, accounts and invoice it saves; two lines (quantity, purchase price and selling price) get their margins
    ' computed; a new screen's reload reads the header and its two lines back.
    <Fact>
    Public Sub KalkulacijaSavesAReceiptWithTwoLinesAndWarnsOfAMissingSupplier()
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije)
            Ucitana(k)
            Assert.True(SacekajDok(Function() k.GCZag.DataSource IsNot Nothing))
            Klik(k.btnNovoZaglavlje)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
            Assert.Equal(0, Unesi(k.txtDobavljac, "D1"))
            Assert.Equal("Dobavljac d.o.o.", k.lbnDobavljac.Text)
            Assert.Equal(0, Unesi(k.txtKontoPar, "4320"))
            Assert.Equal(0, Unesi(k.txtKontoUlazniPDV, "2700"))
            Assert.Equal(0, Unesi(k.txtFakturaDobav, "F-17"))
            k.txtBroj.Text = "1"
            k.deDatumFaktura.EditValue = Today
            k.ceNetoFaktVrijednostEUR.EditValue = 117D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
            Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso CInt(k.GVZag.GetFocusedRowCellValue(k.colRMZ_ID)) > 0))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnNovaStavka)))
            For Each s In {({"A1", 10D, 1.2D, 1.71D, 42.5D}), ({"A2", 20D, 0.6D, 0.85D, 41.7D})}
                Assert.Equal(0, Unesi(k.txtSifraA, s(0)))
                k.ceKolicinaA.EditValue = s(1)
                Assert.Equal(0, Unesi(k.ceKolicinaA, CStr(s(1))))
                k.ceFCA.EditValue = s(2)
                Assert.Equal(0, Unesi(k.ceFCA, CStr(s(2))))
                ' The selling price of the price list (the screen proposes it from the last purchase's info, which the
                ' stand-in server does not compute), and the margin the screen works out from it.
                k.ceVPCA.EditValue = s(3)
                Assert.Equal(0, Unesi(k.ceVPCA, CStr(s(3))))
                Assert.Equal(s(4), Math.Round(CDec(k.ceMarzaPosA.EditValue), 1))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiSta)))
            Next
            ZatvoriPoruke(Sub() Klik(k.btnOtkaziSta))
            Sacekaj(10)
            ZatvoriPoruke(Sub() k.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije)
            Ucitana(k)
            Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1))
            Assert.Equal("D1", k.GVZag.GetFocusedRowCellValue(k.colRMZ_PARTNER))
            Assert.True(SacekajDok(Function() k.GVSta.RowCount = 2))
            Dim a2 = k.GVSta.LocateByValue(0, k.colRMS_SIFRA, "A2")
            Assert.Equal(20D, CDec(k.GVSta.GetRowCellValue(a2, "RMS_ULAZ")))
            Assert.Equal(0.85D, CDec(k.GVSta.GetRowCellValue(a2, "RMS_VPC")))
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

    ' A price levelling in wholesale warehouse 1: the new header is made by the server from the date, warehouse and
    ' the code typed in the dialog (A1, whose line it makes); a line without its code is refused with a warning; a
    ' second line A2 with its new price saves; a new screen's reload reads the header and both lines back.
    <Fact>
    Public Sub NivelacijaMakesItsHeaderOnTheServerAndSavesANewPrice()
        Using f As New MainForm
            Dim h = f.Handle
            Dim n = Otvori(Of NivelacijaForm)(f, f.rpVP, f.btnVPNivlecijaRS)
            Ucitana(n)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
            Assert.True(NoviNaServeru(Sub() Klik(n.btnNovoZaglavlje), 2, "A1"))
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            Assert.Equal("1", CStr(n.GVZag.GetFocusedRowCellValue(n.colRMZ_DOK)))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 1))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnNovaStavka)))
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnSnimiSta)))
            Assert.Equal(0, Unesi(n.txtSifra, "A2"))
            n.ceNovaCijena.EditValue = 1.1D
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSnimiSta)))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2))
            ZatvoriPoruke(Sub() Klik(n.btnOtkaziSta))
            Sacekaj(10)
            ZatvoriPoruke(Sub() n.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim n = Otvori(Of NivelacijaForm)(f, f.rpVP, f.btnVPNivlecijaRS)
            Ucitana(n)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2))
            Assert.Equal({"A1", "A2"}, Enumerable.Range(0, 2).Select(Function(i) CStr(n.GVSta.GetRowCellValue(i, n.colRMS_SIFRA))).OrderBy(Function(x) x).ToArray())
            Dim a2 = n.GVSta.LocateByValue(0, n.colRMS_SIFRA, "A2")
            Assert.Equal(1.1D, CDec(n.GVSta.GetRowCellValue(a2, n.colRMS_VPC)))
            ZatvoriPoruke(Sub() n.Close())
        End Using
    End Sub

    ' A wholesale levelling's new price is its line's VPC too: A2 (VPC 0.85) at a new price of 5 shows VPC 5 and a margin
    ' of 5 less its purchase price, the margin that the line saves.
    <Fact>
    Public Sub NivelacijaWholesaleMarginComesFromTheNewPrice()
        Using f As New MainForm
            Dim h = f.Handle
            Dim n = Otvori(Of NivelacijaForm)(f, f.rpVP, f.btnVPNivlecijaRS)
            Ucitana(n)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
            Assert.True(NoviNaServeru(Sub() Klik(n.btnNovoZaglavlje), 2, "A1"))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 1))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnNovaStavka)))
            Assert.Equal(0, Unesi(n.txtSifra, "A2"))
            n.ceNovaCijena.EditValue = 5D
            Assert.Equal(0, ZatvoriPoruke(Sub() GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(n.ceNovaCijena, New Object() {New System.ComponentModel.CancelEventArgs()})))
            Assert.Equal(5D, CDec(n.txtVPC.Text))
            Assert.Equal(5D - CDec(n.txtNC.Text), CDec(n.txtMarza.Text))
            ZatvoriPoruke(Sub() Klik(n.btnOtkaziSta))
            Sacekaj(10)
            ZatvoriPoruke(Sub() n.Close())
        End Using
    End Sub

    ' The dialog that has the server make a levelling header: its kind and codes, then Kreiraj.
    Private Shared Function NoviNaServeru(ByVal otvori As Action, ByVal vrsta As Integer, ByVal sifre As String) As Boolean
        Dim napravljen = False
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim d = Application.OpenForms.OfType(Of NivelacijaServisiForm)().FirstOrDefault()
                                   If d Is Nothing OrElse napravljen Then Exit Sub
                                   napravljen = True
                                   d.cboVrsta.SelectedIndex = vrsta
                                   d.memSifre.Text = sifre
                                   Klik(d.btnKreiraj)
                               End Sub
            t.Start()
            otvori()
            t.Stop()
        End Using
        Return napravljen
    End Function

    ' The calculations, levellings and stock-takings of the VP, MP and PRO pages are one screen each, of another kind:
    ' each item opens its screen on its page's warehouse (VP 1, MP 2, PRO 3).
    <Fact>
    Public Sub DocumentItemsOfEachPageOpenTheirScreenOnThatPagesWarehouse()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPKalkulacije), 1), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPKalkulacije), 2), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROKalkulacije), 3),
                             Tuple.Create(CObj(f.rpVP), CObj(f.btnVPNivlecijaRS), 1), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPNivelacija), 2),
                             Tuple.Create(CObj(f.rpVP), CObj(f.btnVPInventura), 1), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPInventura), 2), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROInventura), 3)}
                KlikniMeni(f, par.Item1, par.Item2)
                Dim forma = f.MdiChildren.Single()
                Ucitana(forma)
                Assert.Equal(par.Item3, CInt(forma.GetType().GetField("_Konto", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(forma)))
                ZatvoriPoruke(Sub() forma.Close())
                forma.Dispose()
            Next
        End Using
    End Sub

End Class
