Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' An invoice's serial numbers (VP Fakture, cm_SerBr -> EvidencijaSerBrForm) taken from the stock and given back, against the
' stand-in cloud server (stubs/CloudServer, SerijskiBrojevi.vb). The seed is JobsUpitiTests' (its invoice of K1: A1 4 and A2
' 10 from warehouse 1) with serial numbers received on warehouse 1: S-1 1 of A1, S-2 2 of A2. The left grid lists the
' stock of the chosen line's article, the right one the numbers taken on the line.
Public Class JobsPodforme11Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly staro As Integer()

    Public Sub New()
        Prijavi()
        Dim folder = JobsUpitiTests.Podaci()
        Dim ds As New DataSet("SerBr")
        Dim t = ds.Tables.Add("tblSerBr")
        For Each k In "SB_ID,SB_SIFRA,SB_SERBR,SB_SKLAD,SB_ULAZ,SB_IZLAZ,SB_TIP,SB_ZAGID".Split(","c)
            t.Columns.Add(k)
        Next
        t.Rows.Add("1,A1,S-1,1,1,0,0,0".Split(","c)) : t.Rows.Add("2,A2,S-2,1,2,0,0,0".Split(","c))
        ds.WriteXml(Path.Combine(folder, "SerBr.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        JobsUpitiTests.Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        GL_ROBNO = staro(0) : GL_PRO = staro(1)
        server.Stop()
    End Sub

    ''' <summary>The invoice's serial-number screen with the line of the article linija chosen; posao runs on it, then it is
    ''' closed unsaved.</summary>
    Private Shared Sub NaLiniji(ByVal linija As String, ByVal posao As Action(Of EvidencijaSerBrForm))
        JobsUpitiTests.Dokumenti()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            h = fak.Handle
            JobsPOSTests.Ucitana(fak)
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1))
            fak.cm_SerBr.PerformClick()
            Dim s = f.MdiChildren.OfType(Of EvidencijaSerBrForm)().Single()
            h = s.Handle
            ' The number grids' own windows, as showing the screen makes them (a grid without one lists no row added later).
            For Each g In {s.GCSerBr1, s.GCSerBr2}
                h = g.Controls.OfType(Of DataGridView)().Single().Handle
            Next
            JobsPOSTests.Ucitana(s)
            Assert.True(SacekajDok(Function() s.GVSta.RowCount = 2 AndAlso JobsPOSTests.Polje(Of DataTable)(s, "dtSerBr2") IsNot Nothing))
            ' The other line first, so that choosing this one lists its numbers whichever line the screen opened on.
            For Each sifra In {If(linija = "A1", "A2", "A1"), linija}
                s.GVSta.FocusedRowHandle = s.GVSta.LocateByValue(0, s.colRMS_SIFRA, sifra)
            Next
            Assert.True(SacekajDok(Function() s.gvSerBr1.RowCount = 1))
            posao(s)
            ZatvoriPoruke(Sub() s.Close())
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

    ''' <summary>The numbers the right grid (taken on the line) and the left one (in stock) list, each as "number|quantity".</summary>
    Private Shared Function Brojevi(ByVal s As EvidencijaSerBrForm) As String()
        Return {s.gvSerBr2, s.gvSerBr1}.Select(Function(v) String.Join(",", Enumerable.Range(0, v.RowCount).Select(Function(i) CStr(v.GetRowCellValue(i, "SB_SERBR")) & "|" & CDec(v.GetRowCellValue(i, "SB_STANJE")).ToString("0")))).ToArray()
    End Function

    ''' <summary>A click (dva: a double click) on a grid's first row as a person makes it, the pointer over the row.</summary>
    Private Shared Sub KlikNaRed(ByVal g As DevExpress.XtraGrid.GridControl, Optional ByVal dva As Boolean = False)
        Dim dgv = g.Controls.OfType(Of DataGridView)().Single()
        Assert.True(SacekajDok(Function() dgv.RowCount > 0))
        Dim r = dgv.GetCellDisplayRectangle(0, 0, False)
        Cursor.Position = g.PointToScreen(New Drawing.Point(dgv.Left + r.X + r.Width \ 2, dgv.Top + r.Y + r.Height \ 2))
        Klik(g)
        If dva Then GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {EventArgs.Empty})
    End Sub

    ' A2's line (10): S-2 typed with 1, then its 1 left in stock double-clicked over: S-2's row holds the 2, not the line's
    ' remaining 9 plus the 1.
    <Fact>
    Public Sub StockRowMovedOntoItsNumbersRowAddsItsOwnQuantity()
        NaLiniji("A2", Sub(s)
                           s.ceSerBrKol.EditValue = 1D
                           JobsPOSTests.Unesi(s.txtSerBrSerijski, "S-2")
                           Assert.Equal(0, ZatvoriPoruke(Sub() Klik(s.btnSerBrPrenesi)))
                           Assert.Equal({"S-2|1", "S-2|1"}, Brojevi(s))
                           KlikNaRed(s.GCSerBr1, True)
                           Assert.Equal({"S-2|2", ""}, Brojevi(s))
                       End Sub)
    End Sub

    ' A2's line (10): S-2 typed with 5, more than its 2 in stock: the 2 are taken and S-2 leaves the stock.
    <Fact>
    Public Sub TypedNumberTakesNoMoreThanItsStock()
        NaLiniji("A2", Sub(s)
                           s.ceSerBrKol.EditValue = 5D
                           JobsPOSTests.Unesi(s.txtSerBrSerijski, "S-2")
                           Assert.Equal(0, ZatvoriPoruke(Sub() Klik(s.btnSerBrPrenesi)))
                           Assert.Equal({"S-2|2", ""}, Brojevi(s))
                       End Sub)
    End Sub

    ' A scanned code (01 article, 10 number, 15 date) whose date is no day (25-01-00): the number is read, the date left empty.
    <Fact>
    Public Sub ScannedCodeWithoutAValidDateGivesItsNumber()
        NaLiniji("A1", Sub(s)
                           ' The barcodes, which the start loads with the articles (the scan's article is looked up among them).
                           classArtikal.QueueArtikalBarkodovi(1)
                           JobsPOSTests.Unesi(s.txtSerBrSerijski, "(01)123(10)L-7(15)250100")
                           Assert.Equal("L-7", s.txtSerBrSerijski.Text)
                           Assert.Null(s.deRokTrajanja.EditValue)
                       End Sub)
    End Sub

    ' A1's line: S-1 double-clicked over and back: the stock lists it again with its 1.
    <Fact>
    Public Sub NumberDoubleClickedBackIsInStockAgain()
        NaLiniji("A1", Sub(s)
                           KlikNaRed(s.GCSerBr1, True)
                           Assert.Equal({"S-1|1", ""}, Brojevi(s))
                           KlikNaRed(s.GCSerBr2, True)
                           Assert.Equal({"", "S-1|1"}, Brojevi(s))
                       End Sub)
    End Sub

    ' A2's line: S-2 double-clicked over (2), 1 of it given back with the return button, then 5 typed for the 1 left: the
    ' stock lists the 1, then the 2 and the line none (not 6 and -4).
    <Fact>
    Public Sub NumberGivenBackWithTheButtonIsInStockAgain()
        NaLiniji("A2", Sub(s)
                           KlikNaRed(s.GCSerBr1, True)
                           Assert.Equal({"S-2|2", ""}, Brojevi(s))
                           For Each par In {({1D, "S-2|1", "S-2|1"}), ({5D, "", "S-2|2"})}
                               KlikNaRed(s.GCSerBr2)
                               s.ceSerBrKol.EditValue = par(0)
                               Klik(s.btnSerBrVrati)
                               Assert.Equal({par(1), par(2)}, Brojevi(s))
                           Next
                       End Sub)
    End Sub

End Class
