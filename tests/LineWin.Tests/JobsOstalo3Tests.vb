Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The invoices against pro-formas (AL page, ALKontole_FaktPred -> FakturePredacuniKontrola) once an invoice is linked to the
' pro-forma it was made from: the link is the one the retail till sends for a receipt made from a pro-forma
' (classPOSKasa.PoveziPredracunIzPOSa, CloudRMPOS2 OznaciPredracunIzPOSa), which the stand-in cloud server keeps on the
' pro-forma (PredracunFakture.vb); the till's seed is JobsPOSTests' (warehouse 2, till 1), the other test's JobsKnjizenjeTests'.
' Also the KUF book of a posted incoming invoice: its supplier's (UlazneKnjizenje.vb).
Public Class JobsOstalo3Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsKnjizenjeTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>The ids of a grid's rows (RMZ_ID).</summary>
    Private Shared Function Idovi(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView) As Integer()
        Return Enumerable.Range(0, gv.RowCount).Select(Function(i) CInt(gv.GetRowCellValue(i, "RMZ_ID"))).ToArray()
    End Function

    ''' <summary>Clicks a bar item of the till with InputBox's answer typed into the modal window it opens (OK).</summary>
    Private Shared Sub KlikniSaOdgovorom(ByVal dugme As Object, ByVal odgovor As String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Return
                                   Dim sve As Func(Of Control, IEnumerable(Of Control)) = Nothing
                                   sve = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(d) {d}.Concat(sve(d)))
                                   Dim tb = sve(m).OfType(Of TextBox)().FirstOrDefault()
                                   Dim ok = sve(m).OfType(Of Button)().FirstOrDefault(Function(x) x.DialogResult = DialogResult.OK OrElse x.Text.Replace("&", "").ToUpper() = "OK")
                                   If tb Is Nothing OrElse ok Is Nothing Then m.Close() : Return
                                   tb.Text = odgovor
                                   ok.PerformClick()
                               End Sub
            t.Start()
            dugme.GetType().GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dugme, New Object() {Nothing})
            t.Stop()
        End Using
    End Sub

    ' MP "POS kasa": two retail pro-formas of the till's lines (milk and two breads), saved as the till saves a bill
    ' (SnimiRacunSync); "from pro-forma" with the receipt still open is refused, once it is sold with no number loads
    ' nothing, with the first's number its two lines, whose sale is linked to it (PoveziPredracunIzPOSa): the
    ' invoices-against-pro-formas control lists the first sale with no pro-forma and the second with that one only; the
    ' other way round (Obrnuto) the linked one with the second sale and the other with none.
    <Fact>
    Public Sub InvoiceMadeFromAProFormaIsListedWithItAndTheOtherWayRound()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsPOSTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Dim staro = GL_PRO
        GL_PRO = 1
        Const kljuc As String = "Software\lorneTra\LineWin"
        Using rk = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(kljuc)
            rk.SetValue("ELPOSProdavnica", "2") : rk.SetValue("ELPOSKasa", "1")
        End Using
        Try
            Assert.Equal(0, ZatvoriPoruke(Sub()
                                              JobsPOSTests.Ucitaj()
                                              InicijalizacijaPosKase()
                                          End Sub))
            Using f As New MainForm
                Dim h = f.Handle
                Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                Assert.Equal(0, ZatvoriPoruke(Sub() JobsPOSTests.Ucitana(kasa)))
                GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(kasa.txtSifra, New Object() {EventArgs.Empty})
                For Each a In {Tuple.Create("A1", 1D), Tuple.Create("A2", 2D)}
                    kasa.ceKolicina.EditValue = a.Item2
                    JobsPOSTests.Unesi(kasa.txtSifra, a.Item1)
                Next
                Dim stavke = CType(kasa.GCC.DataSource, DataTable).Copy()
                Dim brojevi As New List(Of String), predracuni As New List(Of Integer)
                For i = 1 To 2
                    Dim dok = ""
                    Dim np = classNaciniPlacanja.VratiDefaultNacinPlacanja(VrsteSkladista.MaloprodajnoSkladiste)
                    np.Rows(0)("NP_RMZ_ID") = NewInt() : np.Rows(0)("RMZ_UPLATA") = 4D : np.AcceptChanges()
                    predracuni.Add(New classPOSKasa().SnimiRacunSync(JobsPOSTests.Polje(Of KupacPrimalacStrukturaPOS)(kasa, "myKupac"), stavke.Copy(), np,
                                                                2, 1, "", "", 0, VrsteDokumenata.MaloprodajniPredracuni, 0, 0, dok, 0, "", "", "", Nothing, 0D, -1))
                    brojevi.Add(dok)
                Next
                Dim povezan = predracuni(0), slobodan = predracuni(1)
                Assert.True(povezan > 0 AndAlso slobodan > 0 AndAlso brojevi(0) <> "" AndAlso brojevi(0) <> brojevi(1))
                Dim klikni = Sub(dugme As Object) dugme.GetType().GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dugme, New Object() {Nothing})

                ' A receipt is open: "close the current receipt" (LR 2823), and its sale frees the till.
                Assert.Equal(1, ZatvoriPoruke(Sub() klikni(kasa.btnIzPredracuna)))
                Assert.Equal(0, ZatvoriPoruke(Sub() klikni(kasa.btnPrint)))
                Dim prodaja = JobsPOSTests.Polje(Of Integer)(kasa, "zagID")
                KlikniSaOdgovorom(kasa.btnIzPredracuna, "")
                Assert.Equal(0, CType(kasa.GCC.DataSource, DataTable).Rows.Count)
                KlikniSaOdgovorom(kasa.btnIzPredracuna, brojevi(0))
                Dim ucitano = CType(kasa.GCC.DataSource, DataTable)
                Assert.Equal({"A1", "A2"}, ucitano.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("RMS_SIFRA"))).ToArray())
                Assert.Equal(0, ZatvoriPoruke(Sub() klikni(kasa.btnPrint)))
                Dim faktura = JobsPOSTests.Polje(Of Integer)(kasa, "zagID")
                Assert.True(prodaja > 0 AndAlso faktura > prodaja)
                kasa.Close()

                Dim p = JobsAlatiTests.Pokreni(Of FakturePredacuniKontrola)(f, f.rpALATI, f.ALKontole_FaktPred)
                Assert.Equal({prodaja, faktura}, Idovi(p.GVFAZ))
                Assert.Empty(Idovi(p.GVPRED))
                p.GVFAZ.FocusedRowHandle = 1
                Assert.Equal({povezan}, Idovi(p.GVPRED))
                Assert.Equal(faktura, CInt(p.GVPRED.GetRowCellValue(0, "RMZ_OTAC_ID")))
                p.chkObrnuto.Checked = True
                Assert.Equal({povezan, slobodan}, Idovi(p.GVPRED).OrderBy(Function(x) x).ToArray())
                For Each par In {Tuple.Create(slobodan, New Integer() {}), Tuple.Create(povezan, {faktura})}
                    p.GVPRED.FocusedRowHandle = Array.IndexOf(Idovi(p.GVPRED), par.Item1)
                    Assert.Equal(par.Item2, Idovi(p.GVFAZ))
                Next
                p.Close()
            End Using
        Finally
            GL_PRO = staro
            Microsoft.Win32.Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSProdavnica", False)
            Microsoft.Win32.Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSKasa", False)
        End Try
    End Sub

    ' An incoming invoice of D1, whose KUF book is 2 (P_PDVKNJIGAKUF, as the partners' screen keeps it), posted from its
    ' list (JobsFU2Tests' seed and ProknjizenaUlazna): the KUF's print of book 2 lists it, that of book 1 none.
    <Fact>
    Public Sub PostedIncomingInvoiceIsInItsSuppliersKufBook()
        server.Stop()
        Dim folder = JobsFU2Tests.Podaci()
        Dim partneri As New DataSet()
        partneri.ReadXml(Path.Combine(folder, "Partneri.xml"))
        partneri.Tables(0).Columns.Add("P_PDVKNJIGAKUF")
        partneri.Tables(0).Select("P_SIFRA = 'D1'")(0)("P_PDVKNJIGAKUF") = "2"
        partneri.WriteXml(Path.Combine(folder, "Partneri.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            JobsFU2Tests.ProknjizenaUlazna(f)
            JobsFU2Tests.UJeziku(Sub()
                                     For Each par In {Tuple.Create("2", 1), Tuple.Create("1", 0)}
                                         Using r As New GKKUFKIFReport("KUF", New Date(Now.Year, 1, 1), New Date(Now.Year, 12, 31), par.Item1, "", "")
                                             Assert.Equal(par.Item2, r.RmIzvjestaji1.Tables("KUFKIF").Rows.Count)
                                         End Using
                                     Next
                                 End Sub)
        End Using
    End Sub

End Class
