Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the AL page (tools) not run before: the ribbon click of MainForm opens the screen, the screen takes its
' input, and the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps and answers what was sent.
Public Class JobsAlatiTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ' What the documents start from and the program has no save of (as JobsFaktureTests): a wholesale warehouse (1) with the
    ' signed-in user's right, the unit, the articles' prices there and the tariff; the server's seed (the company's record is the server's own).
    Friend Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsAlati_" & Guid.NewGuid().ToString("N"))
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
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO"}, {New Object() {1, "Veleprodaja centar", 1, 1}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"}, {New Object() {1, GetUser.UserID, 1, 4}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO"},
             {New Object() {1, "A1", "8", "10", "11.70", "true"}, New Object() {1, "A2", "4", "5", "5.85", "true"}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO", "TAR_Aktivno"}, {New Object() {"E", "PDV 17%", 17, 1}})
        Return folder
    End Function

    ' The buyer, the buyers' account and the two articles, saved through the program's own code-list saves.
    Friend Shared Sub Sifre()
        OsvjeziMojaFirma(gFirmaGUID)
        classSklad.QueueSklad(1)
        classSklad.QueueSkladUserRights(1)
        classCjenovnik.QueueSkladCijene_Stream(1)
        classObrJed.QueueObrJed(1)
        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)
        classKonta.QueueKonta(1)
        Dim k = classKonta.cacheKonta.NewRow()
        k("K_KONTO") = "2110" : k("K_OPISKONTA") = "Kupci u zemlji" : k("K_TIPKONTA") = "152"
        classKonta.Snimi(True, k)
        classPartneri.QueuePartneri(1)
        Dim p = classPartneri.cachePartneri.NewRow
        p("P_SIFRA") = "K1" : p("P_NAZIV") = "Kupac d.o.o." : p("P_TIP") = 254 : p("P_Aktivno") = 1
        Dim cp As New classPartneri()
        cp.SnimiAsync(True, p)
        classArtikal.QueueArtikli(1)
        For Each a In {({"A1", "Mlijeko", "l"}), ({"A2", "Hljeb", "kom"}), ({"A3", "Kutija", "kom"})}
            Dim r = classArtikal.cacheArtikli.NewRow()
            r("ART_SIFRA") = a(0) : r("ART_NAZIV") = a(1) : r("ART_JM") = a(2) : r("ART_GRUPA") = 1 : r("ART_TARIFA") = "E" : r("ART_VRSTA") = 0 : r("ART_AKTIVNO") = True
            Using c As New classArtikal
                c.Snimi(r)
            End Using
        Next
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Rows.Find("K1") IsNot Nothing
                               End Function))
        classKonta.QueueKonta(1)
        classTarife.QueueTarife(1)
        classArtikal.QueueArtikli(1)
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated).
    Friend Shared Function Unesi(ByVal polje As Control, ByVal tekst As String) As Boolean
        polje.Text = tekst
        Dim e As New CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
        Return Not e.Cancel
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Runs a form's Load, which a shown main window's MDI child gets (the test's main window stays hidden).</summary>
    Friend Shared Function Ucitaj(Of T As Form)(ByVal forma As T) As T
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Return forma
    End Function

    Friend Shared Function Pokreni(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Return Ucitaj(Otvori(Of T)(f, strana, komanda))
    End Function

    ''' <summary>Runs the call, closes each modal window it opens and gives their texts.</summary>
    Friend Shared Function TekstoviPoruka(ByVal poziv As Action) As List(Of String)
        Dim tekstovi As New List(Of String)
        Dim zatvoreni As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not zatvoreni.Contains(x))
                                   If f Is Nothing Then Exit Sub
                                   zatvoreni.Add(f)
                                   tekstovi.Add(f.GetType().Name & ": " & f.Text & " " & String.Join(" | ", f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(p) p.FieldType Is GetType(String)).Select(Function(p) CStr(p.GetValue(f)))))
                                   f.Close()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return tekstovi
    End Function

    ' The automatic invoices' template (ALAutoTemplate -> FaktureSchedule) of the wholesale warehouse: a header without
    ' buyer is refused, the header with buyer, account and unit is saved with its schedule (daily, enabled), two lines
    ' are saved; a new screen reads the template and its lines back, and the automatic invoices' overview (ALAutoFakture
    ' -> AutoFakturePregledForm) lists the template's job with its buyer, enabled; its schedule editor switches it off.
    <Fact>
    Public Sub AutomaticInvoiceTemplateSavesAHeaderWithTwoLinesThatTheOverviewLists()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim s = Pokreni(Of FaktureSchedule)(f, f.rpALATI, f.ALAutoTemplate)
            Assert.True(SacekajDok(Function() s.TLV.FocusedNode IsNot Nothing))
            Assert.Equal("1", s.TLV.FocusedNode.GetDisplayText(s.tlvSKL_ID))
            Assert.True(SacekajDok(Function() s.GCZag.DataSource IsNot Nothing))
            Assert.Equal(0, s.GVZag.RowCount)
            Klik(s.btnNovoZaglavlje)
            Dim poruke = TekstoviPoruka(Sub() Klik(s.btnSnimiZag))
            Assert.Equal(1, poruke.Count)
            Assert.Equal(0, s.GVZag.RowCount)
            ' The buyer's field shows a notice of the partner (as the invoice's does).
            ZatvoriPoruke(Sub() Unesi(s.txtKupac, "K1"))
            Unesi(s.txtKontoPar, "2110")
            Unesi(s.txtObrJed, "1")
            ' From 3 March next year (a day the schedule editor's dd/MM text reads the same in any culture), without end.
            s.deDatumOd.EditValue = New Date(Today.Year + 1, 3, 3)
            s.ceBezKrajnjegDatuma.Checked = True
            poruke = TekstoviPoruka(Sub() Klik(s.btnSnimiZag))
            Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Assert.True(SacekajDok(Function() s.GVZag.RowCount = 1 AndAlso CInt(s.GVZag.GetFocusedRowCellValue(s.colRMZ_ID)) > 0))
            Klik(s.btnNovaStavka)
            For Each st In {({"A1", 2D, 10D}), ({"A2", 3D, 5D})}
                Assert.True(Unesi(s.txtSifra, CStr(st(0))))
                s.ceKolicina.EditValue = st(1)
                Unesi(s.ceKolicina, CStr(st(1)))
                s.ceVPC.EditValue = st(2)
                Unesi(s.ceVPC, CStr(st(2)))
                poruke = TekstoviPoruka(Sub() Klik(s.btnSnimiSta))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Next
            Assert.True(SacekajDok(Function() s.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(s.GVSta.GetRowCellValue(i, s.colRMS_ID)) > 0)))
            Klik(s.btnOtkaziSta)
            Sacekaj(5)
            ZatvoriPoruke(Sub() s.Close())
            s = Pokreni(Of FaktureSchedule)(f, f.rpALATI, f.ALAutoTemplate)
            Assert.True(SacekajDok(Function() s.GVZag.RowCount = 1))
            Assert.Equal("K1", s.GVZag.GetFocusedRowCellValue(s.colRMZ_PARTNER))
            Assert.True(SacekajDok(Function() s.GVSta.RowCount = 2))
            Assert.Equal({"A1|2", "A2|3"}, Enumerable.Range(0, 2).Select(Function(i) s.GVSta.GetRowCellValue(i, s.colRMS_SIFRA) & "|" & CDec(s.GVSta.GetRowCellValue(i, s.colRMS_IZLAZ))).OrderBy(Function(x) x).ToArray())
            ZatvoriPoruke(Sub() s.Close())
            Dim a = Pokreni(Of AutoFakturePregledForm)(f, f.rpALATI, f.ALAutoFakture)
            Assert.Equal(1, a.GView.RowCount)
            Assert.Equal("Kupac d.o.o.", a.GView.GetRowCellValue(0, a.colP_NAZIV))
            Assert.Equal(True, a.GView.GetRowCellValue(0, a.colSCH_ENABLED))
            ' The job's schedule editor (Izmjeni -> FaktureSCHForm) reads the template's schedule; switched off and saved.
            Dim uredjeno As Boolean = False
            Dim gotovo As Boolean = False
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       Dim e = Application.OpenForms.OfType(Of FaktureSCHForm)().FirstOrDefault()
                                       If e Is Nothing OrElse Not e.Visible OrElse gotovo Then Exit Sub
                                       gotovo = True
                                       uredjeno = e.ceOmogucen.Checked
                                       e.ceOmogucen.Checked = False
                                       Klik(e.btnSnimi)
                                       If e.DialogResult <> DialogResult.OK Then e.Close()
                                   End Sub
                t.Start()
                Klik(a.btnIzmjeni)
                t.Stop()
            End Using
            Assert.True(uredjeno)
            Assert.Equal(False, a.GView.GetRowCellValue(0, a.colSCH_ENABLED))
            a.Close()
            a = Pokreni(Of AutoFakturePregledForm)(f, f.rpALATI, f.ALAutoFakture)
            Assert.Equal(False, a.GView.GetRowCellValue(0, a.colSCH_ENABLED))
            a.Close()
        End Using
    End Sub

    ''' <summary>Runs the call, answers each message box it opens (yes to a question, else closes it) and gives their texts.</summary>
    Friend Shared Function Odgovori(ByVal poziv As Action) As List(Of String)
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

    ' A contract with a customer (ALUgovoriKupci -> UgovoriTenderiForm) beyond its save: of its two items, one is changed
    ' (quantity 100 -> 150) and one deleted (the question answered yes); the reopened screen reads back the one item with
    ' its new quantity, and the contract's print (ALUgovorPrint) names the contract and its partner.
    <Fact>
    Public Sub ContractItemIsChangedAnotherDeletedAndTheContractPrinted()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            ' The screen as a person has it, with its handle before it loads: under Mono, Invoke on a form without one runs
            ' on the calling thread, so the load's and the saves' answers would change the bound tables off the screen's thread.
            Dim ugovori = Function()
                              Dim s = Otvori(Of UgovoriTenderiForm)(f, f.rpALATI, f.ALUgovoriKupci)
                              Dim hs = s.Handle
                              Return Ucitaj(s)
                          End Function
            Dim u = ugovori()
            Assert.True(SacekajDok(Function() TypeOf u.GCZag.DataSource Is DataTable))
            Klik(u.btnNovoZaglavlje)
            u.txtBroj.Text = "UG-7"
            u.deDatum.EditValue = New Date(gUserGodina, 3, 1)
            u.MRUNaslov.Text = "Godisnja isporuka"
            ZatvoriPoruke(Sub() Unesi(u.txtPartner, "K1"))
            Dim poruke = TekstoviPoruka(Sub() Klik(u.btnSnimiZag))
            Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Assert.True(SacekajDok(Function() CInt(u.GVZag.GetRowCellValue(0, u.colUG_ID)) > 0))
            Dim id = CInt(u.GVZag.GetRowCellValue(0, u.colUG_ID))
            Klik(u.btnNovaStavka)
            For Each stavka In {({"A1", "100"}), ({"A2", "4"})}
                Unesi(u.txtSifra, stavka(0))
                u.ceKolicina.EditValue = CDec(stavka(1))
                u.ceVPC.EditValue = 2.5D
                poruke = TekstoviPoruka(Sub() Klik(u.btnSnimiSta))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Next
            Assert.True(SacekajDok(Function() u.GVSta.RowCount = 2 AndAlso {0, 1}.All(Function(i) CInt(u.GVSta.GetRowCellValue(i, u.colUGS_ID)) > 0)))
            Klik(u.btnOtkaziSta)
            Dim red = Function(sifra As String) {0, 1}.First(Function(i) CStr(u.GVSta.GetRowCellValue(i, u.colUGS_SIFRA)) = sifra)
            ' The change: A1's quantity.
            u.GVSta.FocusedRowHandle = red("A1")
            Klik(u.btnIzmjeniStavku)
            Assert.Equal("A1", u.txtSifra.Text)
            Assert.Equal(100D, CDec(u.ceKolicina.EditValue))
            u.ceKolicina.EditValue = 150D
            poruke = TekstoviPoruka(Sub() Klik(u.btnSnimiSta))
            Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Assert.True(SacekajFakturu(u))
            ' The delete: A2, as the Delete key in the items' grid asks for it.
            u.GVSta.ClearSelection()
            u.GVSta.FocusedRowHandle = red("A2")
            u.GVSta.SelectRow(u.GVSta.FocusedRowHandle)
            Assert.Equal(1, Odgovori(Sub() GetType(DevExpress.XtraGrid.Views.Base.BaseView).GetMethod("OnHostKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.FlattenHierarchy).Invoke(u.GVSta, New Object() {New KeyEventArgs(Keys.Delete)})).Count)
            Assert.Equal(1, u.GVSta.RowCount)
            Sacekaj(5)
            ' The print of the focused contract opens its preview.
            Dim prije = Application.OpenForms.Count
            GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(u.btnPrint_Ugovor_Standard, New Object() {Nothing})
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            u.Close()
            u = ugovori()
            Assert.True(SacekajDok(Function() u.GVZag.RowCount = 1))
            Assert.True(SacekajDok(Function() u.GVSta.RowCount = 1))
            Assert.Equal("A1", CStr(u.GVSta.GetRowCellValue(0, u.colUGS_SIFRA)))
            Assert.Equal(150D, CDec(u.GVSta.GetRowCellValue(0, u.colUGS_TRAZENAKOLICINA)))
            u.Close()
            Using r As New ALUgovorPrint(id, 0, 0)
                Assert.Contains("UGOVOR BROJ:UG-7", r.lblTekstTopRich.Html)
                Assert.Contains("Kupac d.o.o.", r.lblTekstTopRich.Html)
            End Using
        End Using
    End Sub

    ' A contract's two items selected together (with the grid's multiple selection) and deleted, the Delete key's question
    ' answered yes: the list and the server keep neither.
    <Fact>
    Public Sub ContractsTwoSelectedItemsAreBothDeleted()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim u = Otvori(Of UgovoriTenderiForm)(f, f.rpALATI, f.ALUgovoriKupci)
            Dim hs = u.Handle
            Ucitaj(u)
            Assert.True(SacekajDok(Function() TypeOf u.GCZag.DataSource Is DataTable))
            Klik(u.btnNovoZaglavlje)
            u.txtBroj.Text = "UG-8"
            u.deDatum.EditValue = New Date(gUserGodina, 3, 1)
            u.MRUNaslov.Text = "Godisnja isporuka"
            ZatvoriPoruke(Sub() Unesi(u.txtPartner, "K1"))
            Assert.Empty(TekstoviPoruka(Sub() Klik(u.btnSnimiZag)))
            Assert.True(SacekajDok(Function() CInt(u.GVZag.GetRowCellValue(0, u.colUG_ID)) > 0))
            Dim id = CInt(u.GVZag.GetRowCellValue(0, u.colUG_ID))
            Klik(u.btnNovaStavka)
            For Each sifra In {"A1", "A2"}
                Unesi(u.txtSifra, sifra)
                u.ceKolicina.EditValue = 4D
                u.ceVPC.EditValue = 2.5D
                Assert.Empty(TekstoviPoruka(Sub() Klik(u.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() u.GVSta.RowCount = 2 AndAlso {0, 1}.All(Function(i) CInt(u.GVSta.GetRowCellValue(i, u.colUGS_ID)) > 0)))
            Klik(u.btnOtkaziSta)
            Assert.True(SacekajFakturu(u))
            u.GVSta.OptionsSelection.MultiSelect = True
            u.GVSta.SelectRow(0)
            u.GVSta.SelectRow(1)
            Assert.Equal(1, Odgovori(Sub() JobsDokumenti2Tests.Tipka(u.GVSta, Keys.Delete)).Count)
            Assert.Equal(0, u.GVSta.RowCount)
            Assert.Equal(0, classServisiRM.Tenderi_PopulateGridSta(id).Rows.Count)
            u.Close()
        End Using
    End Sub

    ' The splits (ALRascjepi -> NormativiForm(1)): titled as the tools page's work orders, a header without product is
    ' refused, a split of A1 into A2 and A3 is saved; the reopened screen reads it back, and the production page's norms
    ' (the same screen of kind 0, btnPRONormativi) do not list it.
    <Fact>
    Public Sub SplitsSaveAProductWithTwoPartsThatTheNormsOfProductionDoNotList()
        Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                ' With its handle before it loads, as the contract screen above: Mono runs Invoke on the caller without one.
                Dim rascjepi = Function()
                                   Dim s = Otvori(Of NormativiForm)(f, f.rpALATI, f.ALRascjepi)
                                   Dim hs = s.Handle
                                   Return Ucitaj(s)
                               End Function
                Dim n = rascjepi()
                Assert.Equal(LR(2559, -1) & " (" & LR(1365, -1) & ")", n.Text)
                Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
                Assert.Equal(0, n.GVZag.RowCount)
                Klik(n.btnNovoZaglavlje)
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnSnimiZag)))
                Assert.True(Unesi(n.txtSifra2, "A1"))
                Dim poruke = TekstoviPoruka(Sub() Klik(n.btnSnimiZag))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1 AndAlso CInt(n.GVZag.GetFocusedRowCellValue(n.colNOZ_ID)) > 0))
                Klik(n.btnNovaStavka)
                For Each st In {({"A2", 0.6D}), ({"A3", 0.4D})}
                    Assert.True(Unesi(n.txtSifra, st(0)))
                    n.ceKolicina.EditValue = st(1)
                    poruke = TekstoviPoruka(Sub() Klik(n.btnSnimiSta))
                    Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                    Assert.True(SacekajDok(Function() Enumerable.Range(0, n.GVSta.RowCount).All(Function(i) CInt(n.GVSta.GetRowCellValue(i, n.colNOS_ID)) > 0)))
                Next
                Klik(n.btnOtkaziSta)
                Sacekaj(10)
                n.Close()
                n = rascjepi()
                Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
                Assert.Equal("A1", n.GVZag.GetFocusedRowCellValue(n.colNOZ_SIFRA))
                Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2))
                Assert.Equal({"A2", "A3"}, Enumerable.Range(0, 2).Select(Function(i) CStr(n.GVSta.GetRowCellValue(i, n.colNOS_SIFRA))).OrderBy(Function(x) x).ToArray())
                n.Close()
                n = Pokreni(Of NormativiForm)(f, f.rpPRO, f.btnPRONormativi)
                Assert.Equal(LR(1917, -1), n.Text)
                Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
                Sacekaj(5)
                Assert.Equal(0, n.GVZag.RowCount)
                n.Close()
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ''' <summary>
    ''' Runs the call; the file dialog it opens (the document manager's OpenDLG) gets the file's path and its Open button
    ''' as a person picks the file, each message box is closed; gives the message boxes' texts.
    ''' </summary>
    Friend Shared Function IzaberiDatoteku(ByVal putanja As String, ByVal poziv As Action) As List(Of String)
        Dim poruke As New List(Of String)
        Dim polje = Function(ime As String) CType(GetType(FileDialog).GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(classDocumentManager.OpenDLG), Control)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   If classDocumentManager.OpenDLG IsNot Nothing AndAlso polje("fileNameComboBox").FindForm() Is m Then
                                       polje("fileNameComboBox").Text = putanja
                                       CType(polje("openSaveButton"), Button).PerformClick()
                                   Else
                                       poruke.Add(String.Join(" | ", m.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(m)))))
                                       m.Close()
                                   End If
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return poruke
    End Function

    ' The document manager (ALDocumnetManager -> DocumentManager): two files uploaded into the contracts' folder, a file of a
    ' type it refuses (.exe) warned of; the folder lists both, one is deleted (the question answered yes); the reopened
    ' screen lists the one left, whose bytes come back as uploaded.
    <Fact>
    Public Sub DocumentManagerUploadsTwoFilesRefusesAnExeAndDeletesOne()
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsAlatiDok_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "ugovor.txt"), "Ugovor o isporuci")
        File.WriteAllText(Path.Combine(folder, "cijene.csv"), "A1;10" & vbCrLf & "A2;5")
        File.WriteAllText(Path.Combine(folder, "alat.exe"), "MZ")
        Using f As New MainForm
            Dim h = f.Handle
            Dim d = Pokreni(Of DocumentManager)(f, f.rpALATI, f.ALDocumnetManager)
            Dim u = d.Handle
            For i = 1 To 20
                If Convert.ToString(d.TLV.FocusedNode.GetValue("Direktorij")) = "Ugovori" Then Exit For
                d.TLV.MoveNext()
            Next
            Assert.Equal("Ugovori", d.IzabraniFolder())
            Assert.Equal(0, d.GView.RowCount)
            For Each ime In {"ugovor.txt", "cijene.csv"}
                Dim poruke = IzaberiDatoteku(Path.Combine(folder, ime), Sub() Klik(d.btnUpload))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Next
            Assert.Equal(1, IzaberiDatoteku(Path.Combine(folder, "alat.exe"), Sub() Klik(d.btnUpload)).Count)
            Assert.Equal({"cijene.csv", "ugovor.txt"}, Enumerable.Range(0, d.GView.RowCount).Select(Function(i) CStr(d.GView.GetRowCellValue(i, d.colNaziv))).OrderBy(Function(x) x).ToArray())
            d.GView.FocusedRowHandle = d.GView.LocateByValue(0, d.colNaziv, "cijene.csv")
            Assert.Equal(1, Odgovori(Sub() Klik(d.btnBrisi)).Count)
            Assert.Equal(1, d.GView.RowCount)
            d.Close()
            d = Pokreni(Of DocumentManager)(f, f.rpALATI, f.ALDocumnetManager)
            For i = 1 To 20
                If Convert.ToString(d.TLV.FocusedNode.GetValue("Direktorij")) = "Ugovori" Then Exit For
                d.TLV.MoveNext()
            Next
            Assert.Equal(1, d.GView.RowCount)
            Assert.Equal("ugovor.txt", d.GView.GetRowCellValue(0, d.colNaziv))
            Assert.Equal("Ugovor o isporuci", Text.Encoding.UTF8.GetString(classDocumentManager.DownloadDocument("Ugovori/ugovor.txt")))
            d.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Waits, as a person waits for a screen (the invoice's, the contract's) to show what it loads before the next
    ''' step, until the screen's own background threads (the years, the headers, the focused invoice's lines, a line
    ''' article's stock and last purchase, the saves) have come back: a step taken before that races them (a new line
    ''' before the lines' table is there, the years' answer while the header is entered, the screen closed under a late
    ''' answer).
    ''' </summary>
    Friend Shared Function SacekajFakturu(Of F As Form)(ByVal fak As F) As Boolean
        Dim niti = GetType(F).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(p) p.FieldType Is GetType(Threading.Thread)).ToList()
        Return SacekajDok(Function() niti.All(Function(p)
                                                  Dim t = CType(p.GetValue(fak), Threading.Thread)
                                                  Return t Is Nothing OrElse Not t.IsAlive
                                              End Function))
    End Function

    ''' <summary>A wholesale invoice of K1 with two lines (A1 2 @ 10, A2 3 @ 5), entered on its own screen as the VP page's test does.</summary>
    Friend Shared Sub Faktura(ByVal f As MainForm)
        Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
        Dim hf = fak.Handle
        Ucitaj(fak)
        Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing) AndAlso SacekajFakturu(fak))
        Klik(fak.btnNovoZaglavlje)
        ZatvoriPoruke(Sub() Unesi(fak.txtKupac, "K1"))
        Unesi(fak.txtKontoPar, "2110")
        Unesi(fak.txtObrJed, "1")
        Klik(fak.btnSnimiZag)
        ' The saved header is focused and its (still empty) lines load on the screen's thread: their grid is bound before a line is added.
        Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0 AndAlso fak.GCSta.DataSource IsNot Nothing) AndAlso SacekajFakturu(fak))
        Klik(fak.btnNovaStavka)
        For Each st In {({"A1", 2D, 10D}), ({"A2", 3D, 5D})}
            Assert.True(Unesi(fak.txtSifra, CStr(st(0))))
            Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
            fak.ceKolicina.EditValue = st(1)
            Unesi(fak.ceKolicina, CStr(st(1)))
            fak.ceVPC.EditValue = st(2)
            Unesi(fak.ceVPC, CStr(st(2)))
            Odgovori(Sub() Klik(fak.btnSnimiSta))
        Next
        Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(fak.GVSta.GetRowCellValue(i, fak.colRMS_ID)) > 0)))
        Klik(fak.btnOtkaziSta)
        Sacekaj(10)
        Assert.True(SacekajFakturu(fak))
        ZatvoriPoruke(Sub() fak.Close())
    End Sub

    ' The FEFO book (btnALKnjigaRokova -> KnjigaRokovaForm): a wholesale invoice of two lines, entered on its own screen as
    ' the VP page's test does, is listed for its warehouse and month with its lines; the first line gets an expiry date
    ' (KnjigaRokovaSingle), which the reopened book reads back.
    <Fact>
    Public Sub FefoBookListsTheMonthsInvoiceAndKeepsALinesExpiryDate()
        Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Faktura(f)
                Dim k = Pokreni(Of KnjigaRokovaForm)(f, f.rpALATI, f.btnALKnjigaRokova)
                Assert.Equal(1, k.GVFAZ.RowCount)
                Assert.Equal("000001", k.GVFAZ.GetRowCellValue(0, k.colFAZDOK))
                Assert.Equal("Kupac d.o.o.", k.GVFAZ.GetRowCellValue(0, k.colFAZPARTNER))
                Assert.Equal(2, k.GVSTA.RowCount)
                Assert.Equal({"A1|2", "A2|3"}, Enumerable.Range(0, 2).Select(Function(i) k.GVSTA.GetRowCellValue(i, k.colSTASIFRA) & "|" & CDec(k.GVSTA.GetRowCellValue(i, k.colStAIZLAZ))).OrderBy(Function(x) x).ToArray())
                k.GVSTA.FocusedRowHandle = k.GVSTA.LocateByValue(0, k.colSTASIFRA, "A1")
                Klik(k.cmdModify)
                Dim r = Application.OpenForms.OfType(Of KnjigaRokovaSingle)().Single()
                Dim rok = New Date(Today.Year + 1, 6, 30)
                r.dtRok.EditValue = rok
                Klik(r.btnSnimi)
                Assert.Equal(FormatDateTime(rok, DateFormat.ShortDate), k.GVSTA.GetRowCellValue(k.GVSTA.FocusedRowHandle, k.colSTAROK))
                k.Close()
                k = Pokreni(Of KnjigaRokovaForm)(f, f.rpALATI, f.btnALKnjigaRokova)
                Assert.Equal(FormatDateTime(rok, DateFormat.ShortDate), k.GVSTA.GetRowCellValue(k.GVSTA.LocateByValue(0, k.colSTASIFRA, "A1"), k.colSTAROK))
                Assert.Equal("", NullToPrazno(k.GVSTA.GetRowCellValue(k.GVSTA.LocateByValue(0, k.colSTASIFRA, "A2"), k.colSTAROK)))
                k.Close()
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub


    ' The FEFO book moved to a month without documents (the invoice is this month's): no document and no line is listed.
    <Fact>
    Public Sub FefoBookShowsNoLinesForAMonthWithoutDocuments()
        Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Faktura(f)
                Dim k = Pokreni(Of KnjigaRokovaForm)(f, f.rpALATI, f.btnALKnjigaRokova)
                Assert.Equal(2, k.GVSTA.RowCount)
                k.cboMjesec.EditValue = (Month(Now) Mod 12 + 1).ToString
                Assert.Equal(0, k.GVFAZ.RowCount)
                Assert.Equal(0, k.GVSTA.RowCount)
                k.Close()
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' The automatic invoices' template (ALAutoTemplate -> FaktureSchedule) run daily on every weekday: the header opened
    ' again on a new screen shows the schedule as weekly, every week, Monday to Friday (not every day, weekends too).
    <Fact>
    Public Sub AutomaticInvoiceTemplateOnEveryWeekdayIsSavedAsMondayToFriday()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim s = Pokreni(Of FaktureSchedule)(f, f.rpALATI, f.ALAutoTemplate)
            Assert.True(SacekajDok(Function() s.GCZag.DataSource IsNot Nothing))
            Klik(s.btnNovoZaglavlje)
            ZatvoriPoruke(Sub() Unesi(s.txtKupac, "K1"))
            Unesi(s.txtKontoPar, "2110")
            Unesi(s.txtObrJed, "1")
            s.deDatumOd.EditValue = New Date(Today.Year + 1, 3, 3)
            s.ceBezKrajnjegDatuma.Checked = True
            s.rgPonavljanje.EditValue = 0
            s.DnevnoPonavljanje.Controls.OfType(Of RadioButton)().Single(Function(r) r.Text = "Every weekday").Checked = True
            Dim poruke = TekstoviPoruka(Sub() Klik(s.btnSnimiZag))
            Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Assert.True(SacekajDok(Function() CInt(s.GVZag.GetFocusedRowCellValue(s.colRMZ_ID)) > 0))
            ZatvoriPoruke(Sub() s.Close())
            s = Pokreni(Of FaktureSchedule)(f, f.rpALATI, f.ALAutoTemplate)
            Assert.True(SacekajDok(Function() s.GVZag.RowCount = 1))
            Klik(s.btnIzmjeniZaglavlje)
            Assert.Equal(1, CInt(s.rgPonavljanje.EditValue))
            Assert.Equal({1, CInt(DevExpress.XtraScheduler.WeekDays.WorkDays)}, {s.SedmicnoPonavljanje.RecurrenceInfo.Periodicity, CInt(s.SedmicnoPonavljanje.RecurrenceInfo.WeekDays)})
            Klik(s.btnOtkaziZag)
            ZatvoriPoruke(Sub() s.Close())
        End Using
    End Sub

End Class
