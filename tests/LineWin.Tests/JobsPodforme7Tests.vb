Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' Sub-dialogs of the price lists, reached only from their hosts: the host is opened from its ribbon item, the dialog from
' the host's own control, and what the dialog did is read back. The seed and code lists are JobsAlatiTests' (wholesale
' warehouse 1 with A1 and A2 priced, articles A1-A3); the dialog drivers are JobsServisTests' and JobsAlatiTests'.
Public Class JobsPodforme7Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsAlatiTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        JobsHotelTests.SacekajUcitavanja()
        server.Stop()
    End Sub

    ''' <summary>The VP price list (CjenovnikForm) of warehouse 1, its two prices shown.</summary>
    Private Shared Function Cjenovnik(ByVal f As MainForm) As CjenovnikForm
        Dim h = f.Handle
        Dim c = JobsAlatiTests.Pokreni(Of CjenovnikForm)(f, f.rpVP, f.btnVPCjenovnik)
        Assert.True(SacekajDok(Function() c.GView.RowCount = 2))
        Return c
    End Function

    ' AL "cijene dobavljaca" -> CjenDobavBeldeliaForm, our price list of warehouse 1 (the firm's setting the screen's
    ' warehouse panel keeps): its menu "min/max" -> CjenDobavMinMax for A1, then for A2, each saved; with the auto-filter
    ' row focused the menu opens nothing. The prices reloaded, each dialog shows what was saved for its article.
    <Fact>
    Public Sub SupplierPriceListsMinMaxKeepsEachArticlesLimitsInTheWarehouse()
        JobsAlatiTests.Sifre()
        Dim kljuc = FirmaSettingsEnum.CD_.ToString & "LokalniCjenovnik"
        FirmaSettings.Add(New classFirmaSettings With {.Naziv = kljuc, .Value1 = "1", .Value2 = "", .uBazi = 0}, kljuc)
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim d = JobsAlatiTests.Pokreni(Of CjenDobavBeldeliaForm)(f, f.rpALATI, f.ALCjeneDobavljaca)
                Assert.True(SacekajDok(Function() d.gvCijene.RowCount = 2))
                d.gvCijene.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle
                ZatvoriPoruke(Sub() d.cm_OdredjivanjeMinimumMaximum.PerformClick())
                Assert.Empty(Application.OpenForms.OfType(Of CjenDobavMinMax)())
                For Each s In {({"A1", 2D, 10D}), ({"A2", 5D, 40D})}
                    d.gvCijene.FocusedRowHandle = d.gvCijene.LocateByValue(0, d.colSKC_SIFRA, s(0))
                    Assert.Equal(1, JobsServisTests.UDijalogu(Of CjenDobavMinMax)(Sub() d.cm_OdredjivanjeMinimumMaximum.PerformClick(),
                                                                               Sub(m)
                                                                                   Assert.Equal(1, m.gView.RowCount)
                                                                                   m.gView.FocusedRowHandle = 0
                                                                                   m.gView.SetRowCellValue(0, m.colMINIMUM, s(1))
                                                                                   m.gView.SetRowCellValue(0, m.colMAXIMUM, s(2))
                                                                                   Klik(m.btnSnimi)
                                                                                   m.Close()
                                                                               End Sub))
                Next
                classCjenovnik.QueueSkladCijene_Stream(1)
                For Each s In {({"A1", 2D, 10D}), ({"A2", 5D, 40D})}
                    d.gvCijene.FocusedRowHandle = d.gvCijene.LocateByValue(0, d.colSKC_SIFRA, s(0))
                    JobsServisTests.UDijalogu(Of CjenDobavMinMax)(Sub() d.cm_OdredjivanjeMinimumMaximum.PerformClick(),
                                                                Sub(m)
                                                                    Assert.Equal({1D, CDec(s(1)), CDec(s(2))}, {CDec(m.gView.GetRowCellValue(0, m.colSKLADISTE)), CDec(m.gView.GetRowCellValue(0, m.colMINIMUM)), CDec(m.gView.GetRowCellValue(0, m.colMAXIMUM))})
                                                                    m.Close()
                                                                End Sub)
                Next
                d.Close()
            End Using
        Finally
            FirmaSettings.Remove(kljuc)
        End Try
    End Sub

    ''' <summary>Runs the call; the save dialog it opens gets the path in its file name box and its Save button, as a person saves.</summary>
    Private Shared Sub Sacuvaj(ByVal putanja As String, ByVal poziv As Action)
        Dim svi As Func(Of Control, IEnumerable(Of Control)) = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(svi(x)))
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   t.Stop()
                                   svi(m).OfType(Of ComboBox)().First(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown).Text = putanja
                                   svi(m).OfType(Of Button)().First(Function(x) x.Text.Replace("&", "") = "Save").PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
    End Sub

    ' VP price list -> option 13 -> CjenovnikLabeleForm of warehouse 1: A2 added, then all the rest (A1); the remove with
    ' nothing on the print list does nothing; the declarations' CSV has both; the print hands the chosen lines to the labels' dialog (RMLabeleUpitnaForm),
    ' whose first layout (3x7), with the discount left empty (taken as 0), previews both articles' labels; the chosen
    ' layout is kept in the firm's settings when the dialog closes.
    <Fact>
    Public Sub PriceListLabelsHandTheChosenArticlesToTheLabelsDialog()
        JobsAlatiTests.Sifre()
        ' The till PLU of each article (the labels' list reads it), saved as the article screen saves it.
        For Each a In {({"A1", 101}), ({"A2", 102}), ({"A3", 103})}
            Dim r = classArtikal.cacheArtikli.Rows.Cast(Of DataRow)().Single(Function(x) CStr(x("ART_SIFRA")) = CStr(a(0)))
            r("ART_POS_PLUKASE") = a(1)
            Using c As New classArtikal
                c.Snimi(r)
            End Using
        Next
        classArtikal.QueueArtikli(1)
        ' The article groups, as the program's start loads them (the declarations name each article's group).
        classArtikliKategorije.QueueGrupeArtikala(1)
        Dim robno = GL_ROBNO
        GL_ROBNO = 1
        Try
            Using f As New MainForm
                Dim c = Cjenovnik(f)
                c.cboOpcije.EditValue = 13S
                Dim l = Application.OpenForms.OfType(Of CjenovnikLabeleForm)().Single()
                Assert.True(SacekajDok(Function() l.GView.RowCount = 2))
                Klik(l.btnRemove)
                Assert.Equal(0, l.GVPrint.RowCount)
                l.GView.FocusedRowHandle = l.GView.LocateByValue(0, l.colSKC_SIFRA, "A2")
                Klik(l.btnAdd)
                Assert.Equal(1, l.GView.RowCount)
                Klik(l.btnAll)
                Assert.Equal(0, l.GView.RowCount)
                Assert.Equal(2, l.GVPrint.RowCount)
                ' The declarations' CSV of the print list (one line per article, saved where the save dialog is pointed).
                Dim fajl = Path.Combine(Path.GetTempPath(), "Deklaracije_" & Guid.NewGuid().ToString("N") & ".csv")
                Sacuvaj(fajl, Sub() Klik(l.btnCSV))
                Dim linije = File.ReadAllLines(fajl, Text.Encoding.Unicode)
                Assert.Equal({"A2;Hljeb", "A1;Mlijeko"}, linije.Select(Function(x) String.Join(";", x.Split(";"c).Take(2))))
                File.Delete(fajl)
                Dim predano As DataTable = Nothing
                Dim tekst = ""
                JobsServisTests.UDijalogu(Of RMLabeleUpitnaForm)(Sub() Klik(l.btnPrintaj),
                                                               Sub(u)
                                                                   predano = u.myDT
                                                                   Assert.Equal(1S, u.mySklad)
                                                                   u.rgLabele.SelectedIndex = 0
                                                                   u.cePopustPos.EditValue = Nothing
                                                                   tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(u.btnPrint))
                                                                   Assert.Equal(0D, u.cePopustPos.EditValue)
                                                                   u.Close()
                                                               End Sub)
                Assert.Equal("0", FirmaSettings(FirmaSettingsEnum.LabeleUpitnaTipLabele.ToString).Value1)
                Assert.Contains("Hljeb", tekst)
                Assert.Contains("Mlijeko", tekst)
                Assert.Equal({"A2 Hljeb 5 1 102", "A1 Mlijeko 10 1 101"}, predano.Rows.Cast(Of DataRow)().Select(Function(r) r("SKC_SIFRA") & " " & r("ART_NAZIV") & " " & CDec(r("SKC_CIJENA")).ToString("0.##") & " " & r("KOL") & " " & r("PLU")))
                l.Close()
                ZatvoriPoruke(Sub() c.Close())
            End Using
        Finally
            GL_ROBNO = robno
        End Try
    End Sub

    ' VP price list -> option 29 (EDI export), answered "no" (articles only) -> ValtatraExcelForm: the sheet ARTIKLI with
    ' the warehouse's two articles and their prices.
    <Fact>
    Public Sub PriceListEdiExportShowsTheWarehousesArticlesInTheSheet()
        JobsAlatiTests.Sifre()
        Dim robno = GL_ROBNO
        GL_ROBNO = 1
        Try
            Using f As New MainForm
                Dim c = Cjenovnik(f)
                c.GView.FocusedRowHandle = 0
                Assert.Equal(1, ZatvoriPoruke(Sub() c.cboOpcije.EditValue = 29S))
                Dim v = f.MdiChildren.OfType(Of ValtatraExcelForm)().Single()
                JobsAlatiTests.Ucitaj(v)
                Dim list = v.ExcelKontrola.Document.Worksheets(0)
                Assert.Equal("ARTIKLI", list.Name)
                Dim d = list.GetDataRange()
                Dim celije = Function(i As Integer) String.Join(" ", Enumerable.Range(0, 4).Select(Function(k) d(i, k).Value.ToString())) & " " & CDec(d(i, 4).Value.ToString()).ToString("0.##") & " " & CDec(d(i, 5).Value.ToString()).ToString("0.##")
                Assert.Equal("SIFRA NAZIV JM TARIFA VPC MPC", String.Join(" ", Enumerable.Range(0, d.ColumnCount).Select(Function(k) d(0, k).Value.ToString())))
                Assert.Equal({"A1 Mlijeko l E 10 " & 11.7D.ToString("0.##"), "A2 Hljeb kom E 5 " & 5.85D.ToString("0.##")}, Enumerable.Range(1, d.RowCount - 1).Select(celije).OrderBy(Function(x) x))
                v.Close()
                ZatvoriPoruke(Sub() c.Close())
            End Using
        Finally
            GL_ROBNO = robno
        End Try
    End Sub

    ' VP price list -> option 13 -> CjenovnikLabeleForm: every article moved to the print list, then "add" with no
    ' article left in the list adds nothing and the print list keeps both.
    <Fact>
    Public Sub PriceListLabelsAddWithNoArticleLeftAddsNothing()
        JobsAlatiTests.Sifre()
        ' The till PLU of each article, which the labels' list reads.
        For Each a In {({"A1", 101}), ({"A2", 102}), ({"A3", 103})}
            Dim r = classArtikal.cacheArtikli.Rows.Cast(Of DataRow)().Single(Function(x) CStr(x("ART_SIFRA")) = CStr(a(0)))
            r("ART_POS_PLUKASE") = a(1)
            Using c As New classArtikal
                c.Snimi(r)
            End Using
        Next
        classArtikal.QueueArtikli(1)
        Dim robno = GL_ROBNO
        GL_ROBNO = 1
        Try
            Using f As New MainForm
                Dim c = Cjenovnik(f)
                c.cboOpcije.EditValue = 13S
                Dim l = Application.OpenForms.OfType(Of CjenovnikLabeleForm)().Single()
                Assert.True(SacekajDok(Function() l.GView.RowCount = 2))
                Klik(l.btnAll)
                Assert.Equal(0, l.GView.RowCount)
                Klik(l.btnAdd)
                Assert.Equal(2, l.GVPrint.RowCount)
                l.Close()
                ZatvoriPoruke(Sub() c.Close())
            End Using
        Finally
            GL_ROBNO = robno
        End Try
    End Sub

    ' VP "cjenovnik" -> CjenovnikForm, its menu "suspicious prices" (12) with happy hour on for both prices of warehouse 1,
    ' A2 priced below cost: the colouring leaves each price's happy-hour flag as it was.
    <Fact>
    Public Sub PriceListSuspiciousColouringKeepsTheHappyHourFlags()
        JobsAlatiTests.Sifre()
        Dim robno = GL_ROBNO
        GL_ROBNO = 1
        Try
            Using f As New MainForm
                Dim c = Cjenovnik(f)
                Dim red = Function(s As String) classCjenovnik.cacheSkladCijene.Select("SKC_SKLADISTE=1 AND SKC_SIFRA='" & s & "'")(0)
                red("A1")("SKC_HAPPYHOUR") = 1S
                red("A2")("SKC_HAPPYHOUR") = 1S
                red("A2")("SKC_NC") = 6D
                c.cboOpcije.EditValue = 12S
                Assert.Equal({1S, 1S}, {CShort(red("A1")("SKC_HAPPYHOUR")), CShort(red("A2")("SKC_HAPPYHOUR"))})
                ZatvoriPoruke(Sub() c.Close())
            End Using
        Finally
            GL_ROBNO = robno
        End Try
    End Sub

End Class
