Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The production work order's prints (PRO Radni nalozi, RadniNalogForm: RMRadniNalogReport, its sort sent encrypted to
' CloudRM Report_RadniNalog), run from the main window against the stand-in cloud server (stubs/CloudServer), which reads
' the sort with the program's own DecryptString and answers from the work orders it keeps. The seed is JobsUpitiTests'
' with two more articles priced in production warehouse 3 (A3 Sol, A4 Secer). And the retail calculation's KCM form.
Public Class JobsListeRM4Tests
    Implements IDisposable

    Private server As CloudServer.Server
    Private ReadOnly staro As Integer()

    Public Sub New()
        Prijavi()
        Dim folder = JobsUpitiTests.Podaci()
        For Each par In {Tuple.Create("Artikli", "tblArtikli"), Tuple.Create("SkladCijene_Stream", "tblSkladCijene")}
            Dim ds As New DataSet(par.Item1)
            ds.ReadXml(Path.Combine(folder, par.Item1 & ".xml"))
            Dim t = ds.Tables(par.Item2)
            For Each a In {({"A3", "Sol", "kg"}), ({"A4", "Secer", "kg"})}
                ' Not web prices: JobsUpitiTests.Ucitaj waits for the seed's eight.
                If par.Item1 = "Artikli" Then t.Rows.Add(a(0), a(1), a(2), "1", "E", "346", "true", "5") Else t.Rows.Add(3, a(0), "1.00", "1.71", "2.00", "true", "false", "0", "0", "50")
            Next
            ds.WriteXml(Path.Combine(folder, par.Item1 & ".xml"), XmlWriteMode.IgnoreSchema)
        Next
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        JobsUpitiTests.Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = staro(0) : GL_PRO = staro(1)
    End Sub

    ''' <summary>A new work order of warehouse 3 with the product A1 (10), saved.</summary>
    Private Shared Sub Nalog(ByVal r As RadniNalogForm, ByVal broj As String)
        ZatvoriPoruke(Sub() Klik(r.btnNovoZaglavlje))
        r.LookUpSkladistaNa.EditValue = 3S
        Assert.Equal(1, JobsProizvodnjaTests.Proizvodi(Sub() Klik(r.btnNoviArtikal), "A1", 10D))
        r.txtBroj.Text = broj
        Assert.True(JobsProizvodnjaTests.Ucitan(r))
        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnSnimiZag)))
        Assert.True(SacekajDok(Function() CInt(r.GVZag.GetFocusedRowCellValue(r.colRMZ_ID)) > 0 AndAlso r.LookUpZaSifru.Properties.DataSource IsNot Nothing AndAlso CType(r.LookUpZaSifru.Properties.DataSource, DataTable).Rows.Count = 1))
    End Sub

    ''' <summary>The focused work order's material lines for its product, each code and quantity.</summary>
    Private Shared Sub Stavke(ByVal r As RadniNalogForm, ParamArray ByVal materijal As Object()())
        For Each s In materijal
            ZatvoriPoruke(Sub() Klik(r.btnNovaStavka))
            JobsLicencaTests.Unesi(r.txtSifra, CStr(s(0)))
            r.ceKolicina.EditValue = s(1)
            JobsLicencaTests.Unesi(r.ceKolicina, CStr(s(1)))
            r.LookUpZaSifru.EditValue = CType(r.LookUpZaSifru.Properties.DataSource, DataTable).Rows(0)("RMS_ID")
            ZatvoriPoruke(Sub() Klik(r.btnSnimiSta))
        Next
        Assert.True(SacekajDok(Function() r.GVSta.RowCount = materijal.Length AndAlso Enumerable.Range(0, materijal.Length).All(Function(i) CInt(r.GVSta.GetRowCellValue(i, "RMS_ID")) > 0)))
        ZatvoriPoruke(Sub() Klik(r.btnOtkaziSta))
        Sacekaj(10)
    End Sub

    ' The work order's print (PRO Radni nalozi -> Print, RMRadniNalogReport, Report_RadniNalog): an order with no lines yet
    ' prints nothing; order 1 (A1 Mlijeko 10 of A2 Hljeb 3 and A3 Sol 2) with its lines sorted by name descending prints
    ' its product and Sol before Hljeb, and not order 2's material A4 Secer; its material requisition (Print ->
    ' Trebovanje, RMNormativReport, Report_RadniNalog_TrebMaterijala) its two materials alone.
    <Fact>
    Public Sub WorkOrderPrintsItsOwnLinesInTheSortSent()
        Using f As New MainForm
            Dim h = f.Handle
            Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
            JobsInventureTests.Ucitana(r)
            Assert.True(JobsProizvodnjaTests.Ucitan(r))
            Nalog(r, "1")
            Stavke(r, New Object() {"A2", 3D}, New Object() {"A3", 2D})
            Nalog(r, "2")
            Dim prije = Application.OpenForms.Count
            ZatvoriPoruke(Sub() Klik(r.btnPrint))
            Assert.Equal(prije, Application.OpenForms.Count)
            Stavke(r, New Object() {"A4", 5D})
            r.GVZag.FocusedRowHandle = r.GVZag.LocateByValue(0, r.colRMZ_DOK, "1")
            Assert.True(SacekajDok(Function() r.GVSta.RowCount = 2))
            r.GVSta.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().First(Function(c) c.FieldName = "ART_NAZIV").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnPrint))))
            Assert.True(tekst.IndexOf("Mlijeko") >= 0 AndAlso tekst.IndexOf("Sol") >= 0 AndAlso tekst.IndexOf("Sol") < tekst.IndexOf("Hljeb"), tekst)
            Assert.DoesNotContain("Secer", tekst)
            tekst = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(r.btnPrintTrebovanje))
            Assert.True(tekst.IndexOf("Hljeb") >= 0 AndAlso tekst.IndexOf("Sol") >= 0 AndAlso Not tekst.Contains("Mlijeko") AndAlso Not tekst.Contains("Secer"), tekst)
            ZatvoriPoruke(Sub() r.Close())
        End Using
    End Sub

    ' The retail calculation's KCM form (MP Kalkulacije -> btnPrintObrazacKCV_KCM: ObrazacKCM, the retail branch beside
    ' JobsListeRM3Tests' KCV, its sort sent encrypted to PrintReportsKalkulacija) of JobsInventureTests' calculation on its seed (A1
    ' Mlijeko, A2 Hljeb in store 2) with the lines sorted by name descending: Mlijeko prints before Hljeb.
    <Fact>
    Public Sub RetailCalculationsKCMFormFollowsTheSortSent()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsInventureTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsInventureTests.Ucitaj()
        Using f As New MainForm
            Dim h = f.Handle
            JobsInventureTests.Kalkulacija(f)
            Dim k = Otvori(Of KalkulacijeForm)(f, f.rpMP, f.btnMPKalkulacije)
            JobsInventureTests.Ucitana(k)
            Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1 AndAlso k.GVSta.RowCount = 2))
            k.GVSta.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().First(Function(c) c.FieldName = "ART_NAZIV").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() JobsStalnaTests.KlikStavke(k.btnPrintObrazacKCV_KCM))
            Assert.Contains("Obrazac KCM", tekst)
            Assert.True(tekst.IndexOf("Hljeb") >= 0 AndAlso tekst.IndexOf("Mlijeko") < tekst.IndexOf("Hljeb") AndAlso tekst.IndexOf("Mlijeko") >= 0, tekst)
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

    ' A user whose right on work orders is Izmjena (3, modify: the level whose change of a header or line the screen lets
    ' through) has a saved order's change-header and change-line commands enabled, and its header opens for change with
    ' no warning. The user's right is put back.
    <Fact>
    Public Sub WorkOrderOfAUserWithTheModifyRightCanBeChanged()
        Using f As New MainForm
            Dim h = f.Handle
            Dim prava = GetUser.UserRights(gFirmaGUID)
            Dim staro = prava.RadniNalozi
            prava.RadniNalozi = PravaPristupa.Izmjena
            Try
                Dim r = Otvori(Of RadniNalogForm)(f, f.rpPRO, f.btnPRORadniNalozi)
                JobsInventureTests.Ucitana(r)
                Assert.True(JobsProizvodnjaTests.Ucitan(r))
                Nalog(r, "1")
                Stavke(r, New Object() {"A2", 3D})
                Assert.True(SacekajDok(Function() r.btnIzmjeniZaglavlje.Enabled AndAlso r.btnIzmjeniStavku.Enabled))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(r.btnIzmjeniZaglavlje)))
                Assert.True(SacekajDok(Function() r.GVArtikli.RowCount = 1))
                ZatvoriPoruke(Sub() Klik(r.btnOtkaziZag))
                ZatvoriPoruke(Sub() r.Close())
            Finally
                prava.RadniNalozi = staro
            End Try
        End Using
    End Sub

End Class
