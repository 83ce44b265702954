Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Screens that no menu opens, run from the screen that opens them as a person does (a button or a label of
' the host); the stand-in cloud server (stubs/CloudServer, BezMenija.vb) answers from its kept rows.
Public Class JobsBezMenijaTests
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

    ' JobsFUTests' start (warehouse 1, buyer K1, services U1 and U2) and, kept as the goods documents, three wholesale
    ' pro-formas of warehouse 1 (one of last year) and an invoice, with their lines.
    Private Shared Function Podaci() As String
        Dim folder = JobsFUTests.Podaci()
        Dim ds As New DataSet("Robno")
        Dim z = ds.Tables.Add("tblRMZag")
        z.Columns.Add("RMZ_ID", GetType(Integer)) : z.Columns.Add("RMZ_SKLADISTE", GetType(Short)) : z.Columns.Add("RMZ_VD", GetType(Short))
        z.Columns.Add("RMZ_DOK") : z.Columns.Add("RMZ_DATDOK", GetType(Date)) : z.Columns.Add("RMZ_PARTNER") : z.Columns.Add("RMZ_KNJIZENO", GetType(Boolean))
        z.Columns.Add("RMZ_OBRJED").DefaultValue = "1"
        ' The header's other values as a header the program saved has them (no value left empty).
        For Each v In GetType(classRMZag).GetProperties().Where(Function(x) x.Name.StartsWith("P") AndAlso x.Name.Length > 4 AndAlso x.Name(3) = "_"c AndAlso x.PropertyType.IsValueType)
            If Not z.Columns.Contains(v.Name.Substring(4)) Then z.Columns.Add(v.Name.Substring(4), v.PropertyType).DefaultValue = If(v.PropertyType Is GetType(Date), CObj(Today), Activator.CreateInstance(v.PropertyType))
        Next
        z.Rows.Add(1, 1, 31, "P-1", New Date(Today.Year, 1, 1), "K1", False)
        z.Rows.Add(2, 1, 31, "P-2", Today, "K1", False)
        z.Rows.Add(3, 1, 31, "P-0", New Date(Today.Year - 1, 6, 1), "K1", False)
        z.Rows.Add(4, 1, 21, "F-1", Today, "K1", False)
        Dim s = ds.Tables.Add("tblRMSta")
        s.Columns.Add("RMS_ID", GetType(Integer)) : s.Columns.Add("RMZ_ID", GetType(Integer)) : s.Columns.Add("RMS_SIFRA")
        s.Columns.Add("RMS_IZLAZVPV", GetType(Decimal)) : s.Columns.Add("RMS_IZLAZMPV", GetType(Decimal))
        s.Rows.Add(11, 1, "U1", 100D, 117D) : s.Rows.Add(12, 1, "U2", 90D, 105.3D) : s.Rows.Add(13, 2, "U1", 40D, 46.8D) : s.Rows.Add(14, 4, "U1", 50D, 58.5D)
        s.Rows.Add(15, 4, "U2", 30D, 35.1D) : s.Rows.Add(16, 4, "U2", 20D, 23.4D)
        ds.WriteXml(Path.Combine(folder, DemoFirma, "Robno.xml"), XmlWriteMode.WriteSchema)
        ' The partners again, with five workers (type 256): their start and leave days, one disabled (rank I).
        Dim p As New DataSet("Partneri")
        Dim t = p.Tables.Add("tblPartneri")
        For Each k In {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno", "P_DOSAO", "P_OTISAO", "P_RANG"}
            t.Columns.Add(k)
        Next
        t.Rows.Add("K1", "Kupac d.o.o.", "254", 1) : t.Rows.Add("D1", "Dobavljac d.o.o.", "254", 1)
        t.Rows.Add("W1", "Radnik 1", "256", 1, "2020-01-01") : t.Rows.Add("W2", "Radnik 2", "256", 1, "2025-01-01", Nothing, "I")
        t.Rows.Add("W3", "Radnik 3", "256", 1, "2026-03-01", "2026-12-31") : t.Rows.Add("W4", "Radnik 4", "256", 1, "2020-01-01", "2026-02-28")
        t.Rows.Add("W5", "Radnik 5", "256", 1, "2026-04-01", Nothing, "I")
        p.WriteXml(Path.Combine(folder, "Partneri.xml"), XmlWriteMode.IgnoreSchema)
        ' A real-estate object, for the real-estate ledger entry.
        File.WriteAllText(Path.Combine(folder, "RealObjekti.xml"), "<RealObjekti><tblObjekti><OB_ID>1</OB_ID><OB_NAZIV>Poslovni prostor A</OB_NAZIV></tblObjekti></RealObjekti>")
        File.WriteAllText(Path.Combine(folder, "SkladUserRights.xml"), String.Format("<SkladUserRights><tblSkladUserRights><SUR_ID>1</SUR_ID><SUR_USERID>{0}</SUR_USERID><SUR_SKLADISTE>1</SUR_SKLADISTE><SUR_VRSTAPRAVA>4</SUR_VRSTAPRAVA></tblSkladUserRights></SkladUserRights>", GetUser.UserID))
        Return folder
    End Function

    ''' <summary>Runs the call; the modal window of type T it opens is handed to the action (and closed after it if still open), any other modal window is closed and counted.</summary>
    Private Shared Function UDijalogu(Of T As Form)(ByVal poziv As Action, ByVal radnja As Action(Of T)) As Integer
        Dim poruke As Integer = 0, greska As Exception = Nothing
        Dim vidjeni As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using tajmer As New Timer With {.Interval = 100}
            AddHandler tajmer.Tick, Sub()
                                        Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not vidjeni.Contains(x))
                                        If f Is Nothing Then Exit Sub
                                        vidjeni.Add(f)
                                        If Not TypeOf f Is T Then poruke += 1 : f.Close() : Exit Sub
                                        f.BeginInvoke(New Action(Sub()
                                                                     Try
                                                                         radnja(CType(f, T))
                                                                     Catch ex As Exception
                                                                         greska = ex
                                                                     End Try
                                                                     If Not f.IsDisposed Then f.Close()
                                                                 End Sub))
                                    End Sub
            tajmer.Start()
            poziv()
            tajmer.Stop()
        End Using
        If greska IsNot Nothing Then Throw New Exception("In the dialog", greska)
        Return poruke
    End Function

    ' FUFaktureForm's services, "copying pro-formas" (btnKopriranjePredracuna): the dialog lists the warehouse's pro-formas
    ' of this year with their partner and totals (not last year's, not the invoice); "create" with none ticked warns and
    ' copies nothing; with both ticked, each is copied with its lines under the new date and the screen's list reloads.
    <Fact>
    Public Sub FuProFormasAreCopiedUnderANewDate()
        classPartneri.QueuePartneri(1) : classKonta.QueueKonta(1) : classObrJed.QueueObrJed(1)
        classTarife.QueueTarife(1) : classArtikliKategorije.QueueGrupeArtikala(1) : classArtikal.QueueArtikli(1)
        classSklad.QueueSklad(1) : OsvjeziMojaFirma(gFirmaGUID)
        Using f As New MainForm
            Dim h = f.Handle
            Dim s = JobsFUTests.Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnPredracuniUsluga)
            Dim prije = s.GVZag.RowCount
            Dim lista As DataTable = Nothing
            Dim upozorenja = UDijalogu(Of FUKopiranjePredracuna)(Sub() GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s.btnKopriranjePredracuna, New Object() {Nothing}),
                Sub(k)
                    lista = CType(k.GControl.DataSource, DataTable).Copy()
                    k.GView.ClearSelection()
                    Klik(k.btnKreiraj)
                    Sacekaj(5)
                    k.GView.SelectAll()
                    k.deNoviDatum.EditValue = Today.AddDays(1)
                    Klik(k.btnKreiraj)
                End Sub)
            Assert.Equal(1, upozorenja)
            Assert.Equal({"P-1", "P-2"}, lista.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("RMZ_DOK"))).OrderBy(Function(x) x).ToArray())
            Assert.Equal({190D, 40D}, lista.Rows.Cast(Of DataRow)().OrderBy(Function(r) CStr(r("RMZ_DOK"))).Select(Function(r) CDec(r("RMS_IZLAZVPV"))).ToArray())
            Assert.All(lista.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal("Kupac d.o.o.", r("PARTNERNAZIV")))
            Assert.True(SacekajDok(Function() s.GVZag.RowCount = prije + 2))
            Dim kopije = CType(s.GCZag.DataSource, DataTable).Rows.Cast(Of DataRow)().Where(Function(r) CDate(r("RMZ_DATDOK")).Date = Today.AddDays(1)).ToList()
            Assert.Equal({"P-1", "P-2"}, kopije.Select(Function(r) CStr(r("RMZ_DOK"))).OrderBy(Function(x) x).ToArray())
            Assert.Equal({2, 1}, kopije.OrderBy(Function(r) CStr(r("RMZ_DOK"))).Select(Function(r) classRMSta.PopulateGridStaFakt(CInt(r("RMZ_ID"))).Rows.Count).ToArray())
            s.Close()
        End Using
    End Sub

    ' ArtikliForm's volume label opens the volume calculator (ArtikliPreracunZapremine): 50 x 40 x 30 cm give 0.06 m3,
    ' which its "transfer" puts in the article's volume; a height that is no number counts as 0 (volume 0).
    <Fact>
    Public Sub ArticleVolumeIsWorkedOutFromItsDimensions()
        classTarife.QueueTarife(1) : classArtikliKategorije.QueueGrupeArtikala(1) : classArtikal.QueueArtikli(1) : classSklad.QueueSklad(1)
        Using f As New MainForm
            Dim h = f.Handle
            Dim a = JobsFUTests.Pokreni(Of ArtikliForm)(f, f.rpSIF, f.SIFArtikli)
            Klik(a.btnNovi)
            Dim unesi = Sub(c As DevExpress.XtraEditors.CalcEdit, v As Object)
                            c.EditValue = v
                            Dim e As New System.ComponentModel.CancelEventArgs()
                            GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
                            GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
                        End Sub
            Dim otvori = Sub() GetType(DevExpress.XtraLayout.LayoutControlItem).GetMethod("RaiseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(a.lblZapremina, Nothing)
            Dim nula As String = Nothing
            Assert.Equal(0, UDijalogu(Of ArtikliPreracunZapremine)(otvori,
                Sub(z)
                    unesi(z.ceDuzina, 50D) : unesi(z.ceSirina, 40D) : unesi(z.ceVisina, "x")
                    nula = z.lbnZapremina.Text
                    unesi(z.ceVisina, 30D)
                    Klik(z.btnPrenesi)
                End Sub))
            Assert.Equal(0D, CDec(nula))
            Assert.Equal(0.06D, CDec(a.ceZapremina.EditValue))
            a.Close()
        End Using
    End Sub

    ' FaktureForm's lines menu "split" (cm_Split) opens FaktureSplitForm over the focused invoice's three lines: "save"
    ' with none ticked warns; with two ticked the service moves them to a new invoice, which the list gains.
    <Fact>
    Public Sub InvoiceLinesAreSplitIntoANewInvoice()
        classSklad.QueueSklad(1) : classSklad.QueueSkladUserRights(1) : classObrJed.QueueObrJed(1) : classPartneri.QueuePartneri(1)
        classKonta.QueueKonta(1) : classTarife.QueueTarife(1) : classArtikal.QueueArtikli(1) : OsvjeziMojaFirma(gFirmaGUID)
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = JobsFUTests.Pokreni(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
                h = fak.Handle
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 3))
                Dim upozorenja = UDijalogu(Of FaktureSplitForm)(Sub() fak.cm_Split.PerformClick(),
                    Sub(d)
                        Klik(d.btnSave)
                        Sacekaj(5)
                        Dim izbor = CType(GetType(FaktureSplitForm).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d), GridCheckMarkSelection)
                        For Each i In Enumerable.Range(0, d.GVSta.RowCount).Where(Function(x) CStr(d.GVSta.GetRowCellValue(x, "RMS_SIFRA")) = "U2")
                            izbor.SelectRow(i, True)
                        Next
                        Klik(d.btnSave)
                    End Sub)
                Assert.Equal(1, upozorenja)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 2))
                Dim novi = CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID))
                Assert.NotEqual(4, novi)
                Assert.Equal({"U2", "U2"}, classRMSta.PopulateGridStaFakt(novi).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("RMS_SIFRA"))).ToArray())
                Assert.Equal({"U1"}, classRMSta.PopulateGridStaFakt(4).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("RMS_SIFRA"))).ToArray())
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' GKDnevniForm's "new real-estate entry" (btnNovireal, GKSingleReal, with its service and object; the journal still
    ' empty) and "new Galrania entry" (btnNoviGalrania, GKSingleGalrania): each posts an order of type 10 (1 and 2) of two
    ' lines, debit 2020 and credit 4320, and refuses a line without account with a warning; the journal shows both.
    <Fact>
    Public Sub GalraniaAndRealEstateEntriesPostAnOrderOfTwoLinesEach()
        classVrsteNaloga.QueueVrsteNaloga(1)
        Dim vn = classVrsteNaloga.cacheVrsteNaloga.NewRow()
        vn("VN") = "10" : vn("VN_NAZIV") = "Izvodi" : vn("VN_Aktivno") = 1
        classVrsteNaloga.Snimi(True, vn)
        classOpisiKnjizenja.QueueOpisi(1) : classObrJed.QueueObrJed(1) : classKonta.QueueKonta(1) : classArtikal.QueueArtikli(1)
        For Each par In {({"2020", "Kupci u zemlji"}), ({"4320", "Dobavljaci u zemlji"})}
            Dim k = classKonta.cacheKonta.NewRow()
            k("K_KONTO") = par(0) : k("K_OPISKONTA") = par(1)
            classKonta.Snimi(True, k)
        Next
        Sacekaj(10)
        ' The journal's table as the main window's start (its exchange) builds it.
        classGKDnevni.cachoGKMaster_CreateStructure()
        Dim potvrdi = Sub(c As Control)
                          GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New System.ComponentModel.CancelEventArgs})
                          GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
                      End Sub
        Dim pro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                For Each unos In {Tuple.Create("1", GetType(GKSingleReal)), Tuple.Create("2", GetType(GKSingleGalrania))}
                    Dim d = JobsAlatiTests.Pokreni(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
                    GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(If(unos.Item2 Is GetType(GKSingleReal), d.btnNovireal, d.btnNoviGalrania), New Object() {Nothing})
                    Dim s = JobsAlatiTests.Ucitaj(f.MdiChildren.Single(Function(x) x.GetType() Is unos.Item2))
                    ' The screen's controls (two classes of the same fields).
                    Dim c = Function(ime As String) As Object
                                Return unos.Item2.GetProperty(ime, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(s)
                            End Function
                    c("LookUpVN").EditValue = "10"
                    potvrdi(c("LookUpVN"))
                    c("txtBrojNaloga").Text = unos.Item1
                    c("deDatumNaloga").EditValue = New Date(Now.Year, 3, 15)
                    For Each stavka In {({"2020", "100", "0"}), ({"4320", "0", "100"})}
                        c("txtKonto").Text = stavka(0)
                        potvrdi(c("txtKonto"))
                        c("txtDokument").Text = "IZV-7"
                        c("deDatumDok").EditValue = New Date(Now.Year, 3, 15)
                        c("MruOpisKnjizenja").Text = "Izvod 7"
                        c("ceDuguje").EditValue = CDec(stavka(1))
                        c("cePotrazuje").EditValue = CDec(stavka(2))
                        ' The real-estate entry's service and object (the seeded service U1 and object 1).
                        If unos.Item2 Is GetType(GKSingleReal) Then c("cboUsluga").EditValue = "U1" : c("cboObjekat").EditValue = c("cboObjekat").Properties.DataSource.Rows(0)("OB_ID")
                        Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(c("btnSnimi")))
                        Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                        Sacekaj(5)
                    Next
                    c("txtKonto").Text = ""
                    c("ceDuguje").EditValue = 50D
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(c("btnSnimi"))))
                    s.Close()
                    d.Close()
                    Sacekaj(10)
                Next
                Dim dn = JobsAlatiTests.Pokreni(Of GKDnevniForm)(f, f.rpGK, f.GKUnosPodataka)
                Assert.True(SacekajDok(Function() dn.GViewTree.RowCount = 2))
                Assert.Equal({"1", "2"}, Enumerable.Range(0, 2).Select(Function(i) CStr(dn.GViewTree.GetRowCellValue(i, dn.collGKM_NALOG))).OrderBy(Function(x) x).ToArray())
                ' Each order, focused in the tree, shows its own two lines: debit 100 on 2020, credit 100 on 4320.
                For i = 0 To 1
                    dn.GViewTree.FocusedRowHandle = i
                    Dim nalog = CStr(dn.GViewTree.GetRowCellValue(i, dn.collGKM_NALOG))
                    Assert.True(SacekajDok(Function() dn.GView.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(j) CStr(dn.GView.GetRowCellValue(j, dn.colGKM_NALOG)) = nalog)))
                    Assert.Equal({100D, 100D}, {Enumerable.Range(0, 2).Sum(Function(j) CDec(dn.GView.GetRowCellValue(j, dn.colGKM_DUGUJE))), Enumerable.Range(0, 2).Sum(Function(j) CDec(dn.GView.GetRowCellValue(j, dn.colGKM_POTRAZUJE)))})
                Next
                dn.Close()
            End Using
        Finally
            GL_PRO = pro
        End Try
    End Sub

    ' ObracunPlataForm's levy label opens the disabled-workers levy calculator (ObracunPlataInvalidi) for the header's
    ' March 2026: of the five workers three work that month (one left in February, one starts in April), one of them
    ' disabled; at one place per employee the two missing places at the average 1300 and 25 % give 650, which its
    ' "transfer" puts in the header's levy.
    <Fact>
    Public Sub DisabledWorkersLevyIsWorkedOutFromTheWorkersOfTheMonth()
        classPartneri.QueuePartneri(1)
        Using f As New MainForm
            Dim h = f.Handle
            Dim o = JobsFUPlaTests.Pokreni(Of ObracunPlataForm)(f, f.rpPLACE, f.btnPlateObracun)
            Klik(o.btnNovoZaglavlje)
            o.txtPLZ_GODINA.Text = "2026"
            o.lookupPLZ_MJESEC.EditValue = 3S
            Dim brojevi As Decimal() = Nothing
            Assert.Equal(0, UDijalogu(Of ObracunPlataInvalidi)(Sub() Klik(o.lblPLZ_INVAL_IZNOS),
                Sub(d)
                    brojevi = {CDec(d.ceBrojZaposlenih.EditValue), CDec(d.ceBrojInvalidaUFirmi.EditValue), CDec(d.ceIznosNakdnade.EditValue)}
                    d.ceSvakih.EditValue = 1D
                    GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d.ceSvakih, New Object() {New System.ComponentModel.CancelEventArgs()})
                    Klik(d.btnPrenesi)
                End Sub))
            Assert.Equal({3D, 1D, 0D}, brojevi)
            Assert.Equal(650D, CDec(o.cePLZ_INVAL_IZNOS.EditValue))
            o.Close()
        End Using
    End Sub

    ' The same calculator with the employees per required place set to 0: no place is required, so the levy by the average
    ' wage is 0.
    <Fact>
    Public Sub DisabledWorkersLevyRequiresNoPlaceAtZeroEmployeesPerPlace()
        classPartneri.QueuePartneri(1)
        Using f As New MainForm
            Dim h = f.Handle
            Dim o = JobsFUPlaTests.Pokreni(Of ObracunPlataForm)(f, f.rpPLACE, f.btnPlateObracun)
            Klik(o.btnNovoZaglavlje)
            o.txtPLZ_GODINA.Text = "2026"
            o.lookupPLZ_MJESEC.EditValue = 3S
            Dim brojevi As Decimal() = Nothing
            Assert.Equal(0, UDijalogu(Of ObracunPlataInvalidi)(Sub() Klik(o.lblPLZ_INVAL_IZNOS),
                Sub(d)
                    d.ceSvakih.EditValue = 0D
                    GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d.ceSvakih, New Object() {New System.ComponentModel.CancelEventArgs()})
                    brojevi = {CDec(d.ceBrojInvalidaPotrebih.EditValue), CDec(d.ceIznosNakdnade.EditValue)}
                End Sub))
            Assert.Equal({0D, 0D}, brojevi)
            o.Close()
        End Using
    End Sub

End Class
