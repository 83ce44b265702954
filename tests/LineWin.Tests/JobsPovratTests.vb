Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' The take-back of a posted goods order (Povrat naloga) as the program runs it: a wholesale invoice posted from its
' list (JobsKnjizenjeTests), then the VP page's btnVPPovratNaloga lists the year's posted orders (the stand-in's
' Knjizenje.vb from the kept invoice's marks), shows the order's documents of the warehouse and takes the order back.
Public Class JobsPovratTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsKnjizenjeTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' The invoice posted on order 10-2 is listed (kind 10, order 2 of the year); Prikazi shows it among the order's
    ' documents of warehouse 1; Povrat (confirmed) takes the order back: the orders' list is empty, the invoice is
    ' listed again as unposted and the trial balance of the year has nothing.
    <Fact>
    Public Sub TakenBackOrderLeavesTheLedgerAndTheInvoiceIsPostableAgain()
        JobsKnjizenjeTests.Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                JobsKnjizenjeTests.ProknjizenaVPFaktura(f)

                Dim p = JobsKnjizenjeTests.Pokreni(Of RMPovratNalogaForm)(f, f.rpVP, f.btnVPPovratNaloga)
                Try
                    Assert.True(SacekajDok(Function() p.gvVN.RowCount = 1))
                    Assert.Equal("10", CStr(p.gvVN.GetFocusedRowCellValue("VN")))
                    Assert.True(SacekajDok(Function() p.gvNalozi.RowCount = 1))
                    Assert.Equal("2", CStr(p.gvNalozi.GetFocusedRowCellValue("NALOG")))
                    p.lueSkladiste.EditValue = 1
                    Klik(p.btnPrikazi)
                    Dim dokumenti = CType(p.gcDokumenti.DataSource, DataTable)
                    Assert.Equal(1, dokumenti.Rows.Count)
                    Assert.Equal("K1", CStr(dokumenti.Rows(0)("RMZ_PARTNER")))
                    Assert.Equal(1, JobsKnjizenjeTests.Odgovori(Sub() Klik(p.btnPovrat)))
                    Assert.True(SacekajDok(Function() p.gvNalozi.RowCount = 0))
                Finally
                    p.Close()
                End Try

                Dim fak = JobsKnjizenjeTests.Fakture(f)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.btnKnjizi.Enabled))
                Sacekaj(10)
                ZatvoriPoruke(Sub() fak.Close())

                ' The order is no longer among the ledger's orders.
                Assert.DoesNotContain("10-2-" & Now.Year, classGKDnevni.PopulateTreeListView(0, 0, CShort(Now.Year)).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("LokalniID"))))
                Dim b = JobsKnjizenjeTests.Pokreni(Of GKBrutoBilansForm)(f, f.rpGK, f.GKBrutoBilans)
                Try
                    b.deOdDatum.EditValue = New Date(Now.Year, 1, 1)
                    b.deDoDatum.EditValue = New Date(Now.Year, 12, 31)
                    Using r = CType(b.NapraviIzvjestaj(), GKBrutoBilans)
                        Dim t = r.RmIzvjestaji1.Tables("BrutoBilans")
                        Assert.True(t Is Nothing OrElse t.Rows.Count = 0)
                    End Using
                Finally
                    b.Close()
                End Try
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

End Class
