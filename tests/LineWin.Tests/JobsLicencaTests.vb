Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs that the program opens only under a licence option, run behind it: the stand-in licence server refuses, so each
' test grants its option itself (modMain's set of options) and takes it back; the main window opens the job, the stand-in
' cloud server (stubs/CloudServer, Licencirano.vb) answers it from what was kept.
Public Class JobsLicencaTests
    Implements IDisposable

    Private server As CloudServer.Server
    ' The warehouses, partners and articles of the goods tests (JobsUpitiTests): the server's seed.
    Private ReadOnly folder As String

    Public Sub New()
        Prijavi()
        folder = JobsUpitiTests.Podaci()
        Pokreni()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>The stand-in server (re)started on the seed folder as it is now.</summary>
    Private Sub Pokreni()
        If server IsNot Nothing Then server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    ''' <summary>A family's tables in the seed folder.</summary>
    Private Sub Pisi(ByVal porodica As String, ParamArray tabele As DataTable())
        Dim ds As New DataSet(porodica)
        ds.Tables.AddRange(tabele)
        ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
    End Sub

    Private Shared Function Tabela(ByVal ime As String, ByVal kolone As String(), ParamArray redovi As Object()()) As DataTable
        Dim t As New DataTable(ime)
        For Each k In kolone
            t.Columns.Add(k)
        Next
        For Each r In redovi
            t.Rows.Add(r)
        Next
        Return t
    End Function

    ''' <summary>Runs the job with the licence options granted (as the licence server's answer would), then takes back those it added.</summary>
    Friend Shared Sub SaLicencom(ByVal opcije As String(), ByVal posao As Action)
        Dim skup = CType(GetType(MainForm).Assembly.GetType("LineWin.modMain").GetField("mLicenceOpcije", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), HashSet(Of String))
        Dim dodane = opcije.Where(Function(o) skup.Add(o)).ToList()
        Try
            posao()
        Finally
            For Each o In dodane
                skup.Remove(o)
            Next
        End Try
    End Sub

    Friend Shared Sub SaLicencom(ByVal opcija As String, ByVal posao As Action)
        SaLicencom({opcija}, posao)
    End Sub

    Private Shared Function Ucitaj(Of T As Form)(ByVal forma As T) As T
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Return forma
    End Function

    ''' <summary>A field as a person fills it: the text, then leaving the field (Validating, Validated).</summary>
    Friend Shared Sub Unesi(ByVal polje As Control, ByVal tekst As String)
        polje.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        ZatvoriPoruke(Sub()
                          GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
                          If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
                      End Sub)
    End Sub

    ''' <summary>The rows (texts by row, left to right) of the preview the command opens; none when it opens none.</summary>
    Private Shared Function Ispisano(ByVal komanda As Action) As List(Of String())
        Dim prije = Application.OpenForms.Cast(Of Form)().ToList()
        Assert.Equal(0, ZatvoriPoruke(komanda))
        Dim p = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(x) Not prije.Contains(x))
        If p Is Nothing Then Return New List(Of String())
        Dim svi = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        Dim pogled = p.Controls.Cast(Of Control)().Single(Function(c) c.GetType().Name = "PagesView")
        Dim ps = pogled.GetType().GetField("_ps", svi).GetValue(pogled)
        Dim stavke As New List(Of Object)
        For Each strana In CType(ps.GetType().GetProperty("Document", svi).GetValue(ps), IEnumerable)
            stavke.AddRange(CType(strana.GetType().GetField("Items", svi).GetValue(strana), IEnumerable).Cast(Of Object)())
        Next
        p.Close()
        Dim polje = Function(o As Object, ime As String) o.GetType().GetField(ime, svi).GetValue(o)
        Return stavke.Where(Function(i) CInt(polje(i, "RowKey")) >= 0 AndAlso polje(i, "Text") IsNot Nothing).GroupBy(Function(i) CInt(polje(i, "RowKey"))).
            Select(Function(g) g.OrderBy(Function(i) CType(polje(i, "Bounds"), Drawing.RectangleF).X).Select(Function(i) CStr(polje(i, "Text")).Trim()).ToArray()).ToList()
    End Function

    Private Shared Sub Fokus(ByVal c As Control, ByVal dogadjaj As String)
        GetType(Control).GetMethod(dogadjaj, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' STATPrivate: VP, MP and PRO Statistika open the shared statistics screen (not the goods-card pivot). Excel with nothing
    ' loaded does nothing; the posted invoices give K1's two lines, all documents also the retail one, the pro-formas A2's.
    <Fact>
    Public Sub StatisticsItemsOpenTheStatisticsOfThePostedUnpostedOrProFormaLines()
        ' K1's posted wholesale invoice (A1 4 x 2, A2 10 x 1), an unposted retail one (A1 1 x 2) and a wholesale pro-forma (A2 5 x 1).
        Dim datum = Today.ToString("yyyy-MM-dd")
        Pisi("Robno", Tabela("tblRMZag", {"RMZ_ID", "RMZ_VD", "RMZ_SKLADISTE", "RMZ_DOK", "RMZ_DATDOK", "RMZ_PARTNER", "RMZ_KNJIZENO"},
                             New Object() {1, 21, 1, "1", datum, "K1", 1}, New Object() {2, 21, 2, "2", datum, "K1", 0}, New Object() {3, 31, 1, "3", datum, "K1", 0}),
                      Tabela("tblRMSta", {"RMS_ID", "RMZ_ID", "RMS_SIFRA", "RMS_IZLAZ", "RMS_VPC", "RMS_IZLAZVPV"},
                             New Object() {4, 1, "A1", 4, 2, 8}, New Object() {5, 1, "A2", 10, 1, 10}, New Object() {6, 2, "A1", 1, 2, 2}, New Object() {7, 3, "A2", 5, 1, 5}))
        Pokreni()
        SaLicencom("STATPrivate",
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    For Each par In {Tuple.Create(CObj(f.rpVP), CObj(f.btnVPStatistika)), Tuple.Create(CObj(f.rpMP), CObj(f.btnMPStatistika)), Tuple.Create(CObj(f.rpPRO), CObj(f.btnPROStatistika))}
                        Dim st = Ucitaj(Otvori(Of StatistikaRMForm)(f, par.Item1, par.Item2))
                        Assert.Empty(f.MdiChildren.OfType(Of KarticeRobnoPivot)())
                        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(st.btnExport)))
                        Assert.Equal(0, st.gvStatistika.RowCount)
                        Dim linije = Function() Enumerable.Range(0, st.gvStatistika.RowCount).Select(Function(i) String.Join("|", st.gvStatistika.GetRowCellValue(i, "SKL_ID"), st.gvStatistika.GetRowCellValue(i, "ART_SIFRA"),
                                                                                                                          CDec(st.gvStatistika.GetRowCellValue(i, "KOLICINA")).ToString("0.##"), CDec(st.gvStatistika.GetRowCellValue(i, "VPV")).ToString("0.##"))).OrderBy(Function(x) x).ToArray()
                        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(st.btnUcitaj)))
                        Assert.Equal({"1|A1|4|8", "1|A2|10|10"}, linije())
                        Assert.Equal("Mlijeko", st.gvStatistika.GetRowCellValue(st.gvStatistika.LocateByValue(0, st.gvStatistika.Columns("ART_SIFRA"), "A1"), "ART_NAZIV"))
                        st.cboKnjizeno.SelectedIndex = 2
                        Klik(st.btnUcitaj)
                        Assert.Equal({"1|A1|4|8", "1|A2|10|10", "2|A1|1|2"}, linije())
                        st.chkPredracuni.Checked = True
                        Klik(st.btnUcitaj)
                        Assert.Equal({"1|A2|5|5"}, linije())
                        Klik(st.btnIzlaz)
                        Assert.True(st.IsDisposed)
                    Next
                End Using
            End Sub)
    End Sub

    ' ZENDELOR: the backup (Osnovni -> BackUp) is confirmed and the screen closes; its request reaches the document
    ' manager, which then lists the day's backup of the company, under BackUp, with the kept data in it.
    <Fact>
    Public Sub BackUpIsKeptInTheDocumentManagerUnderTheLicence()
        SaLicencom("ZENDELOR",
            Sub()
                Using f As New MainForm
                    Dim b = Ucitaj(Otvori(Of BackUpForm)(f, Nothing, f.OsnovniBackUp))
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(b.cmdZipBackUp)))
                    Assert.True(b.IsDisposed)
                    Dim ime = GetFirma.FirmaIme & "_" & Today.ToString("yyyyMMdd") & ".xml"
                    Dim iskoristeno = 0
                    Assert.True(SacekajDok(Function() classDocumentManager.ListByIndexTable(iskoristeno).Select("Folder = 'BackUp'").Length = 1))
                    Dim d = Ucitaj(Otvori(Of DocumentManager)(f, f.rpALATI, f.ALDocumnetManager))
                    Assert.Equal(ime, d.GView.GetRowCellValue(d.GView.LocateByValue(0, d.colNaziv, ime), d.colNaziv))
                    Assert.Contains("Veleprodaja centar", Text.Encoding.UTF8.GetString(classDocumentManager.DownloadDocument("BackUp/" & ime)))
                    d.Close()
                End Using
            End Sub)
    End Sub
    ' PelriTec: the volunteers' ledger order (VolonteriForm, options: ledger order) with no header chosen posts nothing; for
    ' March's two workers it makes the order OBVO (costs against obligations) and the transfer VONL that moves each
    ' obligation onto the transit account 204911.
    <Fact>
    Public Sub VolunteersLedgerOrderIsPostedWithItsTransferUnderPelriTec()
        SaLicencom("PelriTec",
            Sub()
                JobsStalnaTests.Radnik("W1", "Ana Anic")
                JobsStalnaTests.Radnik("W2", "Bojan Bojic")
                Using f As New MainForm
                    Dim v = JobsStalnaTests.Volonteri(f, 803)
                    Assert.Equal(0, ZatvoriPoruke(Sub() v.comboOpcije.SelectedIndex = 3))
                    v.Close()
                    Dim zagId = classVOL.SnimiZag(-1, Today.Year, 803, 400D, 0.5D, 30D, "4300", "5300", "4310", "5310", 10D, 5D, "4320", "5320", "4330", "5330")
                    v = JobsStalnaTests.Volonteri(f, 803)
                    Assert.True(SacekajDok(Function() v.GVSta.RowCount = 2))
                    Assert.Equal(1, ZatvoriPoruke(Sub() v.comboOpcije.SelectedIndex = 3))
                    v.Close()
                End Using
                Dim salda = Function(vn As String) classGKDnevni.PopulateGrid(vn, "000001", CShort(Today.Year), 0).Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("GKM_VN")) = vn).GroupBy(Function(r) CStr(r("GKM_KONTO"))).
                                                    ToDictionary(Function(g) g.Key, Function(g) g.Sum(Function(r) CDec(r("GKM_DUGUJE")) - CDec(r("GKM_POTRAZUJE"))))
                Assert.Equal(60D, salda("OBVO")("5300"))
                Assert.Equal(-10D, salda("OBVO")("4330"))
                Dim prijenos = salda("VONL")
                Assert.Equal({"204911", "4300", "4310", "4320", "4330"}, prijenos.Keys.OrderBy(Function(x) x).ToArray())
                Assert.Equal({-94D, 60D, 4D, 20D, 10D}, prijenos.OrderBy(Function(x) x.Key).Select(Function(x) x.Value).ToArray())
            End Sub)
    End Sub

    ' PelriTec: a new payroll proposes the base 841.74; in a worker's line the taxable base can be given: a text that is no
    ' number sets it to 0, 600 gives the tax of 10 % of it (60) and the net, kept with the line.
    <Fact>
    Public Sub PayrollUnderPelriTecProposesItsBaseAndTakesAGivenTaxableBase()
        SaLicencom("PelriTec",
            Sub()
                Using f As New MainForm
                    JobsFUPlaTests.NapraviPartnera("R1", "Marko Markovic", 256, 2D)
                    JobsFUPlaTests.NapraviPartnera("R2", "Ana Anic", 256, 1.5D)
                    Dim os = JobsFUPlaTests.Pokreni(Of PlateOsnoviceForm)(f, f.rpPLACE, f.btnPLAOsnovice)
                    Klik(os.btnNovi)
                    os.txtNaziv.Text = "Redovan rad"
                    os.cboVrsta.SelectedIndex = 0
                    os.cboTipObracuna.SelectedIndex = 0
                    Klik(os.btnPrintaj)
                    os.Close()
                    Dim o = JobsFUPlaTests.Pokreni(Of ObracunPlataForm)(f, f.rpPLACE, f.btnPlateObracun)
                    Klik(o.btnNovoZaglavlje)
                    Assert.Equal(841.74D, CDec(o.cePLZ_OSNOV.EditValue))
                    o.txtPLZ_GODINA.Text = "2026"
                    o.lookupPLZ_MJESEC.EditValue = 3S
                    o.cePLZ_OSNOV.EditValue = 500D
                    o.cboVrstaIsplate.SelectedIndex = 0
                    Klik(o.btnSnimiZaglavlje)
                    o.LookUpOsnovice.EditValue = CType(o.LookUpOsnovice.Properties.DataSource, DataTable).Rows(0)("VM")
                    o.ceIznosOsnovice.EditValue = 184D
                    Klik(o.btnSnimiOsnovice)
                    Dim stavke = CType(o.GCSta.DataSource, DataTable)
                    Assert.Equal(2, stavke.Rows.Count)
                    o.GVSta.FocusedRowHandle = stavke.Rows.IndexOf(stavke.Rows.Cast(Of DataRow).Single(Function(r) CStr(r("PLS_RADNIK")) = "R2"))
                    Klik(o.btnIzmjeniStavku)
                    Dim s = Ucitaj(f.MdiChildren.OfType(Of ObracunPlataSingleForm)().Single())
                    Assert.False(s.txtOsnovicePoreza.Properties.ReadOnly)
                    For Each osnovica In {"x", "600"}
                        Fokus(s.txtOsnovicePoreza, "OnGotFocus")
                        s.txtOsnovicePoreza.Text = osnovica
                        Fokus(s.txtOsnovicePoreza, "OnLostFocus")
                    Next
                    Assert.Equal("457.50", CDec(s.txtNeto.Text).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
                    Klik(s.btnSnimiRadnik)
                    Assert.True(SacekajDok(Function() s.IsDisposed OrElse Not s.Visible))
                    Dim r2 = classPlateSTA.PopulateGrid(CInt(o.GVObracuni.GetFocusedRowCellValue(o.colPLZ_IDzag))).Rows.Cast(Of DataRow).Single(Function(r) CStr(r("PLS_RADNIK")) = "R2")
                    Assert.Equal(600D, CDec(r2("PLS_OPOREZIVI_DOHODAK")))
                    Assert.Equal(457.5D, CDec(r2("PLS_NETO")))
                    o.Close()
                End Using
            End Sub)
    End Sub
    ' The calculations' customs prints (VP Kalkulacije, with the PRO flag): the articles' customs tariffs A1 401, A2 1905; a
    ' new calculation with no lines prints nothing; the receipt of A1 (10 at 1.20) and A2 (20 at 0.60) prints its import
    ' specification, material record and discharge list (what the invoice took out: A1 4, A2 10) by tariff.
    <Fact>
    Public Sub CalculationsCustomsPrintsListItsLinesByCustomsTariff()
        Pisi("Artikli", Tabela("tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO", "ART_POS_PLUKASE", "ART_CARINSKATARIFA"},
                               New Object() {"A1", "Mlijeko", "l", "1", "E", "346", "true", "1", "401"}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346", "true", "2", "1905"}))
        Pisi("CarinskeTarife", Tabela("tblTarifeCarina", {"CT_ID", "CT_NAZIV", "CT_JM"}, New Object() {"401", "Mlijeko i vrhnje", "l"}, New Object() {"1905", "Kruh i peciva", "kg"}))
        Pokreni()
        Dim staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        Try
            JobsUpitiTests.Ucitaj()
            JobsUpitiTests.Dokumenti()
            Using f As New MainForm
                Dim h = f.Handle
                Dim k = Ucitaj(Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije))
                Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso k.GVSta.RowCount = 2))
                Dim prva = CInt(k.GVZag.GetFocusedRowCellValue(k.colRMZ_ID))
                Klik(k.btnNovoZaglavlje)
                Unesi(k.txtDobavljac, "D1") : Unesi(k.txtKontoPar, "4320") : Unesi(k.txtKontoUlazniPDV, "2700") : Unesi(k.txtFakturaDobav, "F-18")
                k.txtBroj.Text = "2"
                k.deDatumFaktura.EditValue = Today
                k.ceNetoFaktVrijednostEUR.EditValue = 10D
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
                Assert.True(SacekajDok(Function() k.GVZag.RowCount = 2 AndAlso k.GVSta.RowCount = 0))
                Assert.Empty(Ispisano(Sub() JobsStalnaTests.KlikStavke(k.btnPrintUlazSpedicija)))
                k.GVZag.FocusedRowHandle = 1 - k.GVZag.LocateByValue(0, k.colRMZ_ID, prva)
                k.GVZag.FocusedRowHandle = k.GVZag.LocateByValue(0, k.colRMZ_ID, prva)
                Assert.True(SacekajDok(Function() k.GVSta.RowCount = 2))
                Dim redovi = Function(stavka As DevExpress.XtraBars.BarItem) Ispisano(Sub() JobsStalnaTests.KlikStavke(stavka)).Where(Function(r) r.Contains("401") OrElse r.Contains("1905")).Select(Function(r) String.Join("|", r)).ToArray()
                Assert.Equal({"1|1905|Kruh i peciva|kg|20.00|12.00||", "2|401|Mlijeko i vrhnje|l|10.00|12.00||"}, redovi(k.btnPrintUlazSpedicija))
                Assert.Equal({"1905|Kruh i peciva|kg|20.00", "401|Mlijeko i vrhnje|l|10.00"}, redovi(k.btnPrintEvidencijaMaterijala))
                Assert.Equal({"1905|Kruh i peciva|kg|10.00", "401|Mlijeko i vrhnje|l|4.00"}, redovi(k.btnPrintRazduzniList))
                ZatvoriPoruke(Sub() k.Close())
            End Using
        Finally
            GL_ROBNO = staro(0) : GL_PRO = staro(1)
        End Try
    End Sub
End Class
