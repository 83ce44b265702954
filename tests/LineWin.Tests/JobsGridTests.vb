Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The grids as a person uses them: a click on a row's check mark, a payment method picked in an
' invoice's payment grid, and the filter row typed into. The screens are opened from the main window's ribbon against the
' stand-in server; the grid is driven through its own window (its DataGridView's mouse and editing control, its filter box).
Public Class JobsGridTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server
    Private ReadOnly glavne As New List(Of MainForm)

    Public Sub New()
        Prijavi()
        ' The invoices' seed (JobsAlatiTests) and two ways of payment.
        Dim folder = JobsAlatiTests.Podaci()
        File.WriteAllText(Path.Combine(folder, "NaciniPlacanja.xml"), "<NaciniPlacanja><tblNaciniPlacanja><NP_ID>1</NP_ID><NP_NAZIV>Gotovina</NP_NAZIV><NP_TIP>0</NP_TIP><NP_AKTIVNO>1</NP_AKTIVNO></tblNaciniPlacanja>" &
                          "<tblNaciniPlacanja><NP_ID>2</NP_ID><NP_NAZIV>Kartica</NP_NAZIV><NP_TIP>1</NP_TIP><NP_AKTIVNO>1</NP_AKTIVNO></tblNaciniPlacanja></NaciniPlacanja>")
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In glavne
            CType(GetType(MainForm).GetField("cOnLineOffLine", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), classOnlineChack)?.ZaustaviTajmer()
        Next
        server.Stop()
    End Sub

    Private Function Glavna() As MainForm
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        glavne.Add(f)
        ZatvoriPoruke(Sub() f.Show())
        Sacekaj(10)
        Return f
    End Function

    Private Shared Function OtvoriSa(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Return CType(GetType(JobsSifTests).GetMethod("OtvoriSa", BindingFlags.NonPublic Or BindingFlags.Static).MakeGenericMethod(GetType(T)).Invoke(Nothing, {f, strana, komanda}), T)
    End Function

    ''' <summary>The grid's window: the DataGridView a person clicks and types into.</summary>
    Private Shared Function Mreza(ByVal gc As DevExpress.XtraGrid.GridControl) As DataGridView
        Return gc.Controls.OfType(Of DataGridView)().Single()
    End Function

    ''' <summary>The payment orders' screen with three orders saved (as JobsSifTests makes them): Prvi 10, Drugi 1234, Treci 75.</summary>
    Private Function Virmani(ByVal f As MainForm) As VirmaniForm
        Dim v = OtvoriSa(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
        For Each par In {({"Prvi", "10"}), ({"Drugi", "1234"}), ({"Treci", "75"})}
            Klik(v.btnNovi)
            v.txtVI_UPLATIO.Text = "Kupac d.o.o."
            v.txtVI_PRIM.Text = par(0)
            v.ceVI_KM.EditValue = Decimal.Parse(par(1), Globalization.CultureInfo.InvariantCulture)
            Klik(v.btnIzmjeni)
        Next
        Assert.Equal(3, v.GView.RowCount)
        Return v
    End Function

    Private Shared Function Primaoci(ByVal v As VirmaniForm) As String()
        Return Enumerable.Range(0, v.GView.RowCount).Select(Function(i) CStr(v.GView.GetRowCellValue(i, v.colVI_PRIM))).OrderBy(Function(x) x).ToArray()
    End Function

    ' Point 1: the check marks (GridCheckMarkSelection) are clicked where the rows show (the filter row above them, the
    ' orders grouped by kind): the first and the third order shown are ticked, and the delete removes those two.
    <Fact>
    Public Sub VirmaniClickTicksTheClickedOrdersAndTheDeleteRemovesThem()
        Using f = Glavna()
            Dim v = Virmani(f)
            Dim dgv = Mreza(v.GControl)
            ' The screen's check column joins the grid once its posted refresh has run (as a person sees it).
            Assert.True(SacekajDok(Function() dgv.Columns.OfType(Of DataGridViewCheckBoxColumn)().Any()))
            Dim kvacica = dgv.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) TypeOf c Is DataGridViewCheckBoxColumn AndAlso c.Name = "").Index
            Dim prim = dgv.Columns(v.colVI_PRIM.Name).Index
            Dim redovi = Enumerable.Range(0, dgv.RowCount).Where(Function(r) CStr(dgv.Rows(r).Cells(prim).Value) <> "").ToList()
            Dim kliknuti As New List(Of String)
            For Each r In {redovi(0), redovi(2)}
                Dim celija = dgv.GetCellDisplayRectangle(kvacica, r, False)
                Dim e As New MouseEventArgs(MouseButtons.Left, 1, celija.Left + celija.Width \ 2, celija.Top + celija.Height \ 2, 0)
                For Each m In {"OnMouseDown", "OnMouseUp"}
                    GetType(DataGridView).GetMethod(m, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dgv, New Object() {e})
                Next
                kliknuti.Add(CStr(dgv.Rows(r).Cells(prim).Value))
            Next
            Assert.Equal(2, Oznake(v).SelectedCount)
            Assert.Equal(kliknuti, Enumerable.Range(0, 2).Select(Function(i) CStr(CType(Oznake(v).GetSelectedRow(i), DataRowView)("VI_PRIM"))))
            Dim ostaje = {"Drugi", "Prvi", "Treci"}.Except(kliknuti).Single()
            Assert.Equal(1, JobsAlatiTests.Odgovori(Sub() Klik(v.btnBrisi)).Count)
            Assert.Equal({ostaje}, Primaoci(v))
            Klik(v.btnIzlaz)
            Assert.Equal({ostaje}, Primaoci(OtvoriSa(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)))
        End Using
    End Sub

    Private Shared Function Oznake(ByVal v As VirmaniForm) As GridCheckMarkSelection
        Return CType(GetType(VirmaniForm).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(v), GridCheckMarkSelection)
    End Function

    ' Point 3: the filter row's box over the amount ("n2", shown 1,234.00) takes the amount as typed and keeps its order.
    <Fact>
    Public Sub VirmaniFilterRowFindsTheTypedAmount()
        Using f = Glavna()
            Dim v = Virmani(f)
            Dim kutija = v.GControl.Controls.OfType(Of Panel)().SelectMany(Function(p) p.Controls.OfType(Of TextBox)()).
                Single(Function(t) t.Left = Mreza(v.GControl).GetColumnDisplayRectangle(Mreza(v.GControl).Columns(v.colVI_KM.Name).Index, False).Left + Mreza(v.GControl).Left)
            kutija.Text = "1234"
            Assert.Equal({"Drugi"}, Primaoci(v))
            kutija.Text = ""
            Assert.Equal(3, v.GView.RowCount)
            Klik(v.btnIzlaz)
        End Using
    End Sub

    ' Point 2: in a new wholesale invoice's payment grid (GVNacinPlacanja) an amount that is no number adds no line; then the
    ' new line's method cell offers the ways of payment, "Kartica" is picked and 50 typed as its amount; the saved header's
    ' payment lines, read back through the program's own read, hold Kartica (2) with 50.
    <Fact>
    Public Sub FaktureSavesThePaymentMethodPickedInItsGrid()
        JobsAlatiTests.Sifre()
        classNaciniPlacanja.QueueNaciniPlacanja(1)
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f = Glavna()
                Dim fak = OtvoriSa(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
                Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing) AndAlso JobsAlatiTests.SacekajFakturu(fak))
                Klik(fak.btnNovoZaglavlje)
                ZatvoriPoruke(Sub() JobsAlatiTests.Unesi(fak.txtKupac, "K1"))
                JobsAlatiTests.Unesi(fak.txtKontoPar, "2110")
                JobsAlatiTests.Unesi(fak.txtObrJed, "1")
                Dim dgv = Mreza(fak.GCNacinPlacanja)
                Assert.True(SacekajDok(Function() dgv.RowCount = 1 AndAlso dgv.Columns.Count > 0))
                Dim uredi = Function(red As Integer, kolona As DevExpress.XtraGrid.Columns.GridColumn) As Control
                                dgv.Focus()
                                dgv.CurrentCell = dgv.Rows(red).Cells(dgv.Columns(kolona.Name).Index)
                                Assert.True(dgv.BeginEdit(False))
                                Return dgv.EditingControl
                            End Function
                uredi(0, fak.colRMZ_UPLATA).Text = "abc"
                dgv.EndEdit()
                Sacekaj(3)
                Assert.Equal(0, fak.GVNacinPlacanja.RowCount)
                Dim nacin = CType(uredi(0, fak.colNP_ID), ComboBox)
                Assert.Equal({"Gotovina", "Kartica"}, nacin.Items.Cast(Of String)())
                nacin.SelectedIndex = nacin.Items.IndexOf("Kartica")
                dgv.EndEdit()
                Sacekaj(3)
                Assert.Equal(1, fak.GVNacinPlacanja.RowCount)
                Assert.Equal("Kartica", dgv.Rows(0).Cells(dgv.Columns(fak.colNP_ID.Name).Index).Value)
                uredi(0, fak.colRMZ_UPLATA).Text = "50"
                dgv.EndEdit()
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0) AndAlso JobsAlatiTests.SacekajFakturu(fak))
                Dim placanja = classRMZag.PopulateGridNacinaPlacanjaShared(CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)))
                Assert.Equal({"2|50"}, placanja.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("NP_ID")) & "|" & CDec(r("RMZ_UPLATA")).ToString("0.##", Globalization.CultureInfo.InvariantCulture)))
                ZatvoriPoruke(Sub() fak.Close())
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

End Class
