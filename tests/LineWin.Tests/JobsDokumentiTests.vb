Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The goods documents of the VP, PRO and MP pages that move or count stock (transfers, stock-takings), as the program
' runs them: the ribbon click of MainForm opens the screen (its window made, as a shown main window makes it: the
' service answers come back to it through Invoke), the screen takes two items and once a mistake its code checks, and
' the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload
' reads it back. The licence flags GL_ROBNO and GL_PRO are set by the tests (the stand-in licence server refuses).
Public Class JobsDokumentiTests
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

    Private Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsDok_" & Guid.NewGuid().ToString("N"))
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

    ' Another document (a stock entry outside the purchase, OstaliForm) in wholesale warehouse 1: the header without its
    ' accompanying document is refused with a warning; with it, it saves; two lines (quantities in) save; a new screen's
    ' reload reads the header and its two lines back.
    <Fact>
    Public Sub OstaliDokumentSavesAHeaderAndTwoLines()
        Using f As New MainForm
            Dim h = f.Handle
            Dim o = Otvorena(Of OstaliForm)(f, f.rpVP, f.btnVPOstaliDokumenti)
            Assert.True(SacekajDok(Function() o.GCZag.DataSource IsNot Nothing AndAlso o.btnNovoZaglavlje.Enabled))
            Klik(o.btnNovoZaglavlje)
            o.txtBroj.Text = "1"
            o.deDatum.EditValue = Today
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(o.btnSnimiZag)))
            o.txtTipDok.Text = "Zapisnik 3"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(o.btnSnimiZag)))
            Assert.True(SacekajDok(Function() o.GVZag.RowCount = 1 AndAlso CInt(o.GVZag.GetFocusedRowCellValue(o.colRMZ_ID)) > 0))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(o.btnNovaStavka)))
            For Each s In {({"A1", 5D}), ({"A2", 6D})}
                Assert.Equal(0, Unesi(o.txtSifra, CStr(s(0))))
                o.ceUlaz.EditValue = s(1)
                Assert.Equal(0, Unesi(o.ceUlaz, CStr(s(1))))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(o.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() o.GVSta.RowCount = 2))
            ZatvoriPoruke(Sub() Klik(o.btnOtkaziSta))
            Sacekaj(10)
            ZatvoriPoruke(Sub() o.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim o = Otvorena(Of OstaliForm)(f, f.rpVP, f.btnVPOstaliDokumenti)
            Assert.True(SacekajDok(Function() o.GVZag.RowCount = 1))
            Assert.Equal("Zapisnik 3", CStr(o.GVZag.GetFocusedRowCellValue("RMZ_DOKPRATECI")))
            Assert.True(SacekajDok(Function() o.GVSta.RowCount = 2))
            Dim a2 = o.GVSta.LocateByValue(0, o.colRMS_SIFRA, "A2")
            Assert.Equal(6D, CDec(o.GVSta.GetRowCellValue(a2, "RMS_ULAZ")))
            ZatvoriPoruke(Sub() o.Close())
        End Using
    End Sub

    ' The transfers and the other documents of the VP, MP and PRO pages are one screen each, of another kind: each item
    ' opens its screen on its page's warehouse (VP 1, MP 2, PRO 3), and the screen's header list reaches its grid.
    <Fact>
    Public Sub TransferAndOtherDocumentItemsOfEachPageOpenOnThatPagesWarehouse()
        Using f As New MainForm
            Dim h = f.Handle
            For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPPrijenosnice), 1), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPPrijenosnice), 2), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROPrijenosnice), 3),
                             Tuple.Create(CObj(f.rpVP), CObj(f.btnVPOstaliDokumenti), 1), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPOstaliDokumenti), 2), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROOstaliDokumenti), 3)}
                KlikniMeni(f, par.Item1, par.Item2)
                Dim forma = f.MdiChildren.Single()
                Dim fh = forma.Handle
                Ucitana(forma)
                Assert.Equal(par.Item3, CInt(forma.GetType().GetField("_Konto", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(forma)))
                Dim grid = CType(forma.GetType().GetField("_GCZag", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(forma), Control)
                Assert.True(SacekajDok(Function() grid.GetType().GetProperty("DataSource").GetValue(grid) IsNot Nothing))
                ZatvoriPoruke(Sub() forma.Close())
                forma.Dispose()
            Next
        End Using
    End Sub

    ''' <summary>Runs the call, answers each message box it opens (yes to a question, else closes it) and gives their texts.</summary>
    Private Shared Function Tekstovi(ByVal poziv As Action) As List(Of String)
        Dim lista As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   lista.Add(String.Join(" | ", m.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(m)))))
                                   Dim da = Dugmad(m).FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text.Replace("&", "") = "Yes")
                                   If da Is Nothing Then m.Close() Else da.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return lista
    End Function

    Private Shared Iterator Function Dugmad(ByVal c As Control) As IEnumerable(Of Button)
        For Each d As Control In c.Controls
            If TypeOf d Is Button Then Yield CType(d, Button)
            For Each b In Dugmad(d)
                Yield b
            Next
        Next
    End Function

    ' The screen of the ribbon item with its window and its Load.
    Private Shared Function Otvorena(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Dim forma = Otvori(Of T)(f, strana, komanda)
        Dim h = forma.Handle
        Ucitana(forma)
        Return forma
    End Function

    ' A transfer from wholesale warehouse 1 to warehouse 4: the header without its receiving warehouse is refused with a
    ' warning; with it, it saves (the server names the receiving side's header); two lines save; a new screen's reload
    ' reads the header (receiving warehouse 4) and its two lines back.
    <Fact>
    Public Sub PrijenosnicaMovesTwoArticlesToAnotherWarehouse()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvorena(Of PrijenosniceForm)(f, f.rpVP, f.btnVPPrijenosnice)
            Assert.True(SacekajDok(Function() p.GCZag.DataSource IsNot Nothing))
            Klik(p.btnNovoZaglavlje)
            p.txtBroj.Text = "1"
            p.deDatum.EditValue = Today
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
            p.cboKonto2.EditValue = 4S
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso CInt(p.GVZag.GetFocusedRowCellValue(p.colRMZ_ID)) > 0))
            ' The receiving side's header the server made for it.
            Assert.True(CInt(p.GVZag.GetFocusedRowCellValue(p.colRMZ_OTAC_ID)) > 0)
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnNovaStavka)))
            For Each s In {({"A1", 3D}), ({"A2", 4D})}
                Assert.Equal(0, Unesi(p.txtSifra, CStr(s(0))))
                p.ceKolicina.EditValue = s(1)
                Assert.Equal(0, Unesi(p.ceKolicina, CStr(s(1))))
                ' The source warehouse has no stock of it: the screen asks whether to move more than the stock (yes).
                Assert.StartsWith(LR(346) & " " & CStr(s(0)), Assert.Single(Tekstovi(Sub() Klik(p.btnSnimiSta))))
            Next
            Assert.True(SacekajDok(Function() p.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(p.GVSta.GetRowCellValue(i, p.colRMS_ID)) > 0)))
            ZatvoriPoruke(Sub() Klik(p.btnOtkaziSta))
            Sacekaj(10)
            ZatvoriPoruke(Sub() p.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvorena(Of PrijenosniceForm)(f, f.rpVP, f.btnVPPrijenosnice)
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1))
            Assert.Equal(4, CInt(p.GVZag.GetFocusedRowCellValue("RMZ_SKLADISTE2")))
            Assert.True(SacekajDok(Function() p.GVSta.RowCount = 2))
            Dim a2 = p.GVSta.LocateByValue(0, p.colRMS_SIFRA, "A2")
            Assert.Equal(4D, CDec(p.GVSta.GetRowCellValue(a2, "RMS_IZLAZ")))
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ' A stock-taking in wholesale warehouse 1: the new header is made by the server (header only); a line without its
    ' code is refused with a warning; the counted quantities of A1 and A2 save; a new screen's reload reads the header
    ' and both lines back.
    <Fact>
    Public Sub InventuraSavesTheCountedQuantitiesOfTwoArticles()
        Using f As New MainForm
            Dim h = f.Handle
            Dim n = Otvorena(Of InventuraForm)(f, f.rpVP, f.btnVPInventura)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
            Assert.True(NoviNaServeru(Sub() Klik(n.btnNovoZaglavlje), 0, ""))
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            Assert.Equal("1", CStr(n.GVZag.GetFocusedRowCellValue(n.colRMZ_DOK)))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnNovaStavka)))
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnSnimiSta)))
            For Each s In {({"A1", 5D}), ({"A2", 7D})}
                Assert.Equal(0, Unesi(n.txtSifra, CStr(s(0))))
                n.ceInvStanje.EditValue = s(1)
                Assert.Equal(0, Unesi(n.ceInvStanje, CStr(s(1))))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2))
            ZatvoriPoruke(Sub() Klik(n.btnOtkaziSta))
            Sacekaj(10)
            ZatvoriPoruke(Sub() n.Close())
        End Using
        Using f As New MainForm
            Dim h = f.Handle
            Dim n = Otvorena(Of InventuraForm)(f, f.rpVP, f.btnVPInventura)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2))
            Dim a2 = n.GVSta.LocateByValue(0, n.colRMS_SIFRA, "A2")
            Assert.Equal(7D, CDec(n.GVSta.GetRowCellValue(a2, "RMS_GARANCIJA")))
            ZatvoriPoruke(Sub() n.Close())
        End Using
    End Sub

    ' The dialog that has the server make an inventory header: its kind and codes, then Kreiraj.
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

    ' The stock-taking's differences from a CSV file (ImportCSV, the file btnImportRazlikeCSV picks): a blank line and a
    ' line of a code alone (no ';', no difference) are passed over, and A1's difference 3 reaches its line.
    <Fact>
    Public Sub InventuraImportPassesOverLinesWithoutASeparator()
        Dim csv = Path.Combine(Path.GetTempPath(), "InvRazlike_" & Guid.NewGuid().ToString("N") & ".csv")
        File.WriteAllLines(csv, {"SIFRA;RAZLIKA", "A1;3", "   ", "A2"})
        Using f As New MainForm
            Dim h = f.Handle
            Dim n = Otvorena(Of InventuraForm)(f, f.rpVP, f.btnVPInventura)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
            Assert.True(NoviNaServeru(Sub() Klik(n.btnNovoZaglavlje), 0, ""))
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnNovaStavka)))
            Assert.Equal(0, Unesi(n.txtSifra, "A1"))
            n.ceInvStanje.EditValue = 5D
            Assert.Equal(0, Unesi(n.ceInvStanje, "5"))
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSnimiSta)))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 1) AndAlso SacekajStavke(n.GVSta))
            ZatvoriPoruke(Sub() Klik(n.btnOtkaziSta))
            Assert.Equal(0, ZatvoriPoruke(Sub() GetType(InventuraForm).GetMethod("ImportCSV", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(n, New Object() {csv})))
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 1 AndAlso Convert.ToString(n.GVSta.GetRowCellValue(0, "RMS_ULAZ")) = "3"))
            ZatvoriPoruke(Sub() n.Close())
        End Using
    End Sub

    ' A user with the right only to read the other documents (OstaliDokumenti 1) gets no new header, new line or copy on
    ' a screen with a document; one who may add and change (3) may change it.
    <Fact>
    Public Sub OstaliDokumentOffersAReadOnlyUserNothingThatChangesIt()
        Dim prava = GetUser.UserRights(gFirmaGUID)
        Dim staro = prava.OstaliDokumenti
        Using f As New MainForm
            Dim h = f.Handle
            Dim o = Otvorena(Of OstaliForm)(f, f.rpVP, f.btnVPOstaliDokumenti)
            Assert.True(SacekajDok(Function() o.GCZag.DataSource IsNot Nothing AndAlso o.btnNovoZaglavlje.Enabled))
            Klik(o.btnNovoZaglavlje)
            o.txtBroj.Text = "1"
            o.deDatum.EditValue = Today
            o.txtTipDok.Text = "Zapisnik 3"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(o.btnSnimiZag)))
            Assert.True(SacekajDok(Function() o.GVZag.RowCount = 1 AndAlso CInt(o.GVZag.GetFocusedRowCellValue(o.colRMZ_ID)) > 0))
            ZatvoriPoruke(Sub() o.Close())
            o = Otvorena(Of OstaliForm)(f, f.rpVP, f.btnVPOstaliDokumenti)
            Assert.True(SacekajDok(Function() o.GVZag.RowCount = 1 AndAlso o.btnIzmjeniZaglavlje.Enabled))
            Dim dugmad = GetType(OstaliForm).GetMethod("ButtonsEnabled", BindingFlags.NonPublic Or BindingFlags.Instance)
            Try
                prava.OstaliDokumenti = 1
                dugmad.Invoke(o, Nothing)
                Assert.False(o.btnNovoZaglavlje.Enabled OrElse o.btnNovaStavka.Enabled OrElse o.btnServisKopiranjeDokumenta.Enabled OrElse o.btnIzmjeniZaglavlje.Enabled)
                prava.OstaliDokumenti = 3
                dugmad.Invoke(o, Nothing)
                Assert.True(o.btnIzmjeniZaglavlje.Enabled AndAlso o.btnNovaStavka.Enabled)
            Finally
                prava.OstaliDokumenti = staro
            End Try
            ZatvoriPoruke(Sub() o.Close())
        End Using
    End Sub

    ' A transfer's number of its receiving side (cm_TKM, kept on that side's header and shown in RMZ_TKM2): once given
    ' (P-2) beside the transfer's own (T-1), the prompt to change it offers P-2.
    <Fact>
    Public Sub PrijenosnicaOffersTheReceivingSidesNumberToChange()
        Using f As New MainForm
            Dim h = f.Handle
            Dim p = Otvorena(Of PrijenosniceForm)(f, f.rpVP, f.btnVPPrijenosnice)
            Assert.True(SacekajDok(Function() p.GCZag.DataSource IsNot Nothing))
            Klik(p.btnNovoZaglavlje)
            p.txtBroj.Text = "1"
            p.deDatum.EditValue = Today
            p.cboKonto2.EditValue = 4S
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnSnimiZag)))
            Assert.True(SacekajDok(Function() p.GVZag.RowCount = 1 AndAlso CInt(p.GVZag.GetFocusedRowCellValue(p.colRMZ_OTAC_ID)) > 0))
            Dim meni = Function(ime As String) New Action(Sub() GetType(PrijenosniceForm).GetMethod(ime, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p, New Object() {Nothing, EventArgs.Empty}))
            Upit(meni("cm_TKMPolazno_Click"), "T-1")
            Upit(meni("cm_TKM_Click"), "P-2")
            Assert.Equal("P-2", Upit(meni("cm_TKM_Click"), Nothing))
            ZatvoriPoruke(Sub() p.Close())
        End Using
    End Sub

    ''' <summary>Runs the call; the InputBox it opens gets the answer typed (OK), or is closed when it is Nothing; gives
    ''' the text the box offered.</summary>
    Private Shared Function Upit(ByVal poziv As Action, ByVal odgovor As String) As String
        Dim ponuda As String = Nothing
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   Dim sve As Func(Of Control, IEnumerable(Of Control)) = Nothing
                                   sve = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(d) {d}.Concat(sve(d)))
                                   Dim tb = sve(m).OfType(Of TextBox)().FirstOrDefault()
                                   If ponuda Is Nothing AndAlso tb IsNot Nothing Then ponuda = tb.Text
                                   If odgovor Is Nothing OrElse tb Is Nothing Then m.Close() : Exit Sub
                                   tb.Text = odgovor
                                   Dugmad(m).First(Function(b) b.DialogResult = DialogResult.OK OrElse b.Text.Replace("&", "").ToUpper() = "OK").PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return ponuda
    End Function

End Class
