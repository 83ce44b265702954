Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The calculations' sub-dialogs (issue "Every job works"): the calculations' screen is opened from its ribbon item with a
' receipt from supplier D1 saved (JobsPodformeTests.NovaKalkulacija, the goods documents' seed of JobsRMTests), the dialog
' from the screen's own control. Added to that seed: two barcodes, a customer account and supplier D1's ledger lines.
Public Class JobsPodforme5Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        Dim folder = CStr(JobsPodformeTests.RM("Podaci"))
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
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO", "ART_POS_PLUKASE"},
             {New Object() {"A1", "Mlijeko", "l", "1", "E", "346", "true", 101}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346", "true", 102}})
        pisi("BarKode", "tblArtikalBarKodovi", {"ART_BARKOD", "ART_SIFRA"}, {New Object() {"3870001", "A1"}, New Object() {"3870002", "A2"}})
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"},
             {New Object() {"4320", "Dobavljaci u zemlji", "153", 1}, New Object() {"2700", "Ulazni PDV", "0", 1}, New Object() {"2110", "Kupci u zemlji", "152", 1}})
        ' D1 as supplier: an invoice of 117 and a payment of 50; as customer: an invoice of 30 and a payment of 10; K1's line is not D1's.
        pisi("GKStavke", "tblGKMaster", {"GKM_ID", "GKM_PARTNER", "GKM_KONTO", "GKM_DUGUJE", "GKM_POTRAZUJE", "GKM_DATDOK"},
             {New Object() {1, "D1", "4320", 0, 117, Today.ToString("yyyy-MM-dd")}, New Object() {2, "D1", "4320", 50, 0, Today.ToString("yyyy-MM-dd")}, New Object() {3, "D1", "2110", 30, 0, Today.ToString("yyyy-MM-dd")},
              New Object() {4, "D1", "2110", 0, 10, Today.ToString("yyyy-MM-dd")}, New Object() {5, "K1", "4320", 0, 99, Today.ToString("yyyy-MM-dd")}})
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsPodformeTests.RM("Ucitaj")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Shared Sub KlikBar(ByVal b As DevExpress.XtraBars.BarItem)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {Nothing})
    End Sub

    ''' <summary>The calculations' screen with a saved receipt (licence flags of the goods pages set for the call, then put back).</summary>
    Private Shared Sub SKalkulacijom(ByVal rad As Action(Of MainForm, KalkulacijeForm))
        Dim staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim k = JobsPodformeTests.NovaKalkulacija(f)
                rad(f, k)
                Sacekaj(10)
                If Not k.IsDisposed Then ZatvoriPoruke(Sub() k.Close())
            End Using
        Finally
            GL_ROBNO = staro(0) : GL_PRO = staro(1)
        End Try
    End Sub

    ' The mobile readers' file (the ribbon's "mobile readers", type UNITECH barcode,quantity): a file that is not there is
    ' refused with a message and the dialog stays; the file of three barcodes gives the receipt two lines (A1 2, A2 3), and
    ' the barcode no article has is listed.
    <Fact>
    Public Sub MobileReadersFileGivesTheReceiptItsLines()
        Dim fajl = Path.Combine(Path.GetTempPath(), "JobsPodforme5_" & Guid.NewGuid().ToString("N") & ".txt")
        File.WriteAllLines(fajl, {"3870001,2", "3870002,3", "3879999,1"})
        SKalkulacijom(Sub(f, k)
                          Dim pogresno As List(Of String) = Nothing, poruke As List(Of String) = Nothing
                          Dim ostao = False
                          JobsPodformeTests.UDijalogu(Of RMCitaciForm)(Sub() KlikBar(k.btnMobilniCitaci),
                              Sub(d)
                                  Try
                                      d.txtDatoteka.Text = fajl & ".nema"
                                      pogresno = JobsAlatiTests.TekstoviPoruka(Sub() Klik(d.btnPrihvati))
                                      ostao = d.Visible
                                      d.txtDatoteka.Text = fajl
                                      poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(d.btnPrihvati))
                                  Finally
                                      If Not d.IsDisposed AndAlso d.Visible Then d.Close()
                                  End Try
                              End Sub)
                          Assert.Single(pogresno)
                          Assert.True(ostao)
                          Assert.Single(poruke)
                          Assert.Contains("3879999", poruke(0))
                          Assert.True(SacekajDok(Function() k.GVSta.RowCount = 2))
                          Dim kolicina = Function(sifra As String) CDec(k.GVSta.GetRowCellValue(k.GVSta.LocateByValue(0, k.GVSta.Columns("RMS_SIFRA"), sifra), "RMS_ULAZ"))
                          Assert.Equal({2D, 3D}, {kolicina("A1"), kolicina("A2")})
                      End Sub)
    End Sub

    ' The supplier's short info (the header's supplier name): D1's ledger as customer (invoices 30, payments 10, balance 20)
    ' and as supplier (debit 50, credit 117, balance -67); K1's line is left out.
    <Fact>
    Public Sub SupplierInfoShowsItsLedgerBalances()
        SKalkulacijom(Sub(f, k)
                          Dim iznosi As String() = Nothing
                          JobsPodformeTests.UDijalogu(Of PartnerInfoForm)(Sub() Klik(k.lbnDobavljac),
                              Sub(d)
                                  Try
                                      SacekajDok(Function() d.lblDPot.Text <> FormatNumber(0, 2))
                                      iznosi = {d.lblKDug, d.lblKPot, d.lblKSal, d.lblDDug, d.lblDPot, d.lblDSal}.Select(Function(l) l.Text).ToArray()
                                  Finally
                                      Klik(d.btnZatvori)
                                  End Try
                              End Sub)
                          Assert.Equal({30, 10, 20, 50, 117, -67}.Select(Function(x) FormatNumber(x, 2)).ToArray(), iznosi)
                      End Sub)
    End Sub

    ' The receipt's free quantities to other warehouses (the ribbon's "distribute free quantities"): of the receipt's A1 10 and A2 20
    ' in warehouse 1, warehouses 2..4 are offered (not 1); A1 4 to warehouse 4 leaves 6, a further 7 to warehouse 2 (11, more than
    ' received) is put back to 0, then 3 there leaves 3; A2 5 to warehouse 4. Its save makes the transfers; opened again, the
    ' warehouses show what went to them.
    <Fact>
    Public Sub ReceiptsFreeQuantitiesGoToOtherWarehouses()
        SKalkulacijom(Sub(f, k)
                          ZatvoriPoruke(Sub() Klik(k.btnNovaStavka))
                          For Each st In {({"A1", 10D, 1.2D, 1.71D}), ({"A2", 20D, 0.6D, 0.85D})}
                              JobsPodformeTests.RM("Unesi", k.txtSifraA, st(0))
                              For Each p In {Tuple.Create(CObj(k.ceKolicinaA), st(1)), Tuple.Create(CObj(k.ceFCA), st(2)), Tuple.Create(CObj(k.ceVPCA), st(3))}
                                  Dim polje As Object = p.Item1
                                  polje.EditValue = p.Item2
                                  JobsPodformeTests.RM("Unesi", polje, CStr(p.Item2))
                              Next
                              Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiSta)))
                          Next
                          Assert.True(SacekajStavke(k.GVSta) AndAlso k.GVSta.RowCount = 2)
                          ZatvoriPoruke(Sub() Klik(k.btnOtkaziSta))
                          Sacekaj(10)
                          ZatvoriPoruke(Sub() k.Close())
                          ' The distribution is offered in the year view (not the journal) of the screen opened again: this year, from the years' list.
                          k = Posao.Otvori(Of KalkulacijeForm)(f, f.rpVP, f.btnVPKalkulacije)
                          JobsPodformeTests.RM("Ucitana", k)
                          Dim godina = CStr(Today.Year)
                          Assert.True(SacekajDok(Function() CType(k.cboGodina.Properties.DataSource, DataTable).Select("DD = '" & godina & "'").Length = 1))
                          k.cboGodina.EditValue = godina
                          Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso k.btnRasporedSlobodniKolicina.Enabled))
                          Dim raspored = Function()
                                           KlikBar(k.btnRasporedSlobodniKolicina)
                                           Dim d = f.MdiChildren.OfType(Of KalkulacijaRasporedPRI)().Single()
                                           JobsPodformeTests.RM("Ucitana", d)
                                           Return d
                                       End Function
                          Dim r = raspored()
                          Dim gv = r.gvArtikalInfo
                          Dim artikal = Sub(sifra As String) r.GVSta.FocusedRowHandle = r.GVSta.LocateByValue(0, r.colRMS_SIFRA, sifra)
                          Dim prenesi = Sub(skladiste As Integer, kolicina As Decimal)
                                            gv.FocusedRowHandle = gv.LocateByValue(0, r.colSKLADISTE, skladiste)
                                            gv.SetFocusedRowCellValue(r.colPRENOS, kolicina)
                                        End Sub
                          Assert.Equal(2, r.GVSta.RowCount)
                          artikal("A1")
                          Assert.Equal({2, 3, 4}, Enumerable.Range(0, gv.RowCount).Select(Function(i) CInt(gv.GetRowCellValue(i, r.colSKLADISTE))).OrderBy(Function(x) x).ToArray())
                          prenesi(4, 4D)
                          Assert.Equal(FormatNumber(6, gK), r.lbnPreostalo.Text)
                          prenesi(2, 7D)
                          Assert.Equal(0D, CDec(gv.GetFocusedRowCellValue(r.colPRENOS)))
                          Assert.Equal(FormatNumber(6, gK), r.lbnPreostalo.Text)
                          prenesi(2, 3D)
                          Assert.Equal(FormatNumber(3, gK), r.lbnPreostalo.Text)
                          artikal("A2")
                          prenesi(4, 5D)
                          Dim poruke = JobsAlatiTests.TekstoviPoruka(Sub() Klik(r.btnSnimi))
                          Assert.Single(poruke)
                          Assert.Contains("GOTOVO!", poruke(0))
                          r.Close()
                          r = raspored()
                          gv = r.gvArtikalInfo
                          Dim stanje = Function(sifra As String) As Decimal()
                                           artikal(sifra)
                                           Return {2, 3, 4}.Select(Function(sk) CDec(gv.GetRowCellValue(gv.LocateByValue(0, r.colSKLADISTE, sk), r.colSTANJE))).ToArray()
                                       End Function
                          Assert.Equal({3D, 0D, 4D}, stanje("A1"))
                          Assert.Equal({0D, 0D, 5D}, stanje("A2"))
                          r.Close()
                          Sacekaj(10)
                          ZatvoriPoruke(Sub() k.Close())
                      End Sub)
    End Sub

End Class
