Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Issue 20: screens that no menu opens, run from the screen that opens them as a person does (a button or a label of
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
        z.Rows.Add(1, 1, 31, "P-1", New Date(Today.Year, 1, 1), "K1", False)
        z.Rows.Add(2, 1, 31, "P-2", Today, "K1", False)
        z.Rows.Add(3, 1, 31, "P-0", New Date(Today.Year - 1, 6, 1), "K1", False)
        z.Rows.Add(4, 1, 21, "F-1", Today, "K1", False)
        Dim s = ds.Tables.Add("tblRMSta")
        s.Columns.Add("RMS_ID", GetType(Integer)) : s.Columns.Add("RMZ_ID", GetType(Integer)) : s.Columns.Add("RMS_SIFRA")
        s.Columns.Add("RMS_IZLAZVPV", GetType(Decimal)) : s.Columns.Add("RMS_IZLAZMPV", GetType(Decimal))
        s.Rows.Add(11, 1, "U1", 100D, 117D) : s.Rows.Add(12, 1, "U2", 90D, 105.3D) : s.Rows.Add(13, 2, "U1", 40D, 46.8D) : s.Rows.Add(14, 4, "U1", 50D, 58.5D)
        ds.WriteXml(Path.Combine(folder, DemoFirma, "Robno.xml"), XmlWriteMode.WriteSchema)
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

End Class
