Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The invoices against pro-formas (AL page, ALKontole_FaktPred -> FakturePredacuniKontrola) once an invoice is linked to the
' pro-forma it was made from: the link is the one the program sends (classPOSKasa.PoveziPredracunIzPOSa, CloudRMPOS2
' OznaciPredracunIzPOSa), which the stand-in cloud server keeps on the pro-forma (PredracunFakture.vb). The start and seed are
' JobsKnjizenjeTests' (warehouse 1, buyer K1, A1 and A2), so that the invoice and the pro-formas are saved on their screens.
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

    ''' <summary>A pro-forma of K1 saved on the VP page's pro-formas (FaktureForm from btnVPPredracuni); gives its id.</summary>
    Private Shared Function Predracun(ByVal f As MainForm) As Integer
        Dim fak = JobsKnjizenjeTests.Fakture(f, f.rpVP, f.btnVPPredracuni)
        Dim prije = fak.GVZag.RowCount
        Klik(fak.btnNovoZaglavlje)
        JobsKnjizenjeTests.Odgovori(Sub()
                                        JobsKnjizenjeTests.Unesi(fak.txtKupac, "K1")
                                        JobsKnjizenjeTests.Unesi(fak.txtKontoPar, "2110")
                                        JobsKnjizenjeTests.Unesi(fak.txtObrJed, "1")
                                        Klik(fak.btnSnimiZag)
                                    End Sub)
        Assert.True(SacekajDok(Function() fak.GVZag.RowCount = prije + 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
        Dim id = CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID))
        Sacekaj(10)
        ZatvoriPoruke(Sub() fak.Close())
        Return id
    End Function

    ''' <summary>The ids of a grid's rows (RMZ_ID).</summary>
    Private Shared Function Idovi(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView) As Integer()
        Return Enumerable.Range(0, gv.RowCount).Select(Function(i) CInt(gv.GetRowCellValue(i, "RMZ_ID"))).ToArray()
    End Function

    ' A posted wholesale invoice of K1 and two pro-formas of K1, the first linked to the invoice as the till links it: the
    ' control lists the invoice with that pro-forma only; the other way round (Obrnuto) both pro-formas, the linked one
    ' with the invoice and the one never invoiced with none.
    <Fact>
    Public Sub InvoiceMadeFromAProFormaIsListedWithItAndTheOtherWayRound()
        JobsKnjizenjeTests.Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                JobsKnjizenjeTests.ProknjizenaVPFaktura(f)
                Dim povezan = Predracun(f)
                Dim slobodan = Predracun(f)
                Dim p = JobsAlatiTests.Pokreni(Of FakturePredacuniKontrola)(f, f.rpALATI, f.ALKontole_FaktPred)
                Dim faktura = Idovi(p.GVFAZ).Single()
                p.Close()
                classPOSKasa.PoveziPredracunIzPOSa(faktura, povezan)

                p = JobsAlatiTests.Pokreni(Of FakturePredacuniKontrola)(f, f.rpALATI, f.ALKontole_FaktPred)
                Assert.Equal({faktura}, Idovi(p.GVFAZ))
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
