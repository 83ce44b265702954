Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' Events of the invoice screens reach the handlers written or joined for them (fifth group). Each test
' raises the event on the real screen as Windows Forms does (a field's Validated, a menu item's click) and checks what
' the job rests on: the due date a customer gives, the copy and storno the stand-in cloud server (in-process,
' 127.0.0.1, seeded as JobsFUTests seeds it) keeps with their lines, the template print opened for the chosen invoices.
Public Class Events5Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsFUTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' A field as a person leaves it: Validating, then Validated unless a handler cancelled.
    Private Shared Sub Unesi(ByVal polje As Control, ByVal tekst As String)
        polje.Text = tekst
        Dim e As New CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Sub NapustiPolje(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Sub KlikStavke(ByVal item As DevExpress.XtraBars.BarItem)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, New Object() {Nothing})
    End Sub

    ' The invoice wizard's customer: one with 30 agreed payment days puts the due date 30 days after the document
    ' date; one with none gives the firm's initial days.
    <Fact>
    Public Sub FaktureServisiFormCustomerGivesItsAgreedPaymentDays()
        Dim dt As New DataTable("tblPartneri")
        For Each k In {"P_SIFRA", "P_NAZIV", "P_UPOZORENJE"}
            dt.Columns.Add(k, GetType(String))
        Next
        dt.Columns.Add("P_AKTIVNO", GetType(Boolean))
        dt.Columns.Add("P_DOGOVORENIDPO", GetType(Short))
        dt.Rows.Add("K1", "Kupac d.o.o.", "", True, 30S)
        dt.Rows.Add("K2", "Kupac dva d.o.o.", "", True, 0S)
        dt.PrimaryKey = New DataColumn() {dt.Columns("P_SIFRA")}
        classPartneri.cachePartneri = dt
        Using f As New FaktureServisiForm()
            f.deDatum.EditValue = New Date(2024, 3, 1)
            Unesi(f.txtKupac, "K1")
            Assert.Equal("Kupac d.o.o.", f.lbnKupac.Text)
            Assert.Equal("30", f.txtDPODani.Text)
            Assert.Equal(New Date(2024, 3, 31), CDate(f.deDPO.EditValue))
        End Using
        Using f As New FaktureServisiForm()
            f.deDatum.EditValue = New Date(2024, 3, 1)
            Unesi(f.txtKupac, "K2")
            Dim dani As Integer = modMain.GetFirma.InicijalniDPO
            Assert.Equal(CStr(dani), f.txtDPODani.Text)
            Assert.Equal(New Date(2024, 3, 1).AddDays(dani), CDate(f.deDPO.EditValue))
        End Using
    End Sub

    ' The service invoices' copy and storno (list menu): a saved invoice of two services (U1 2, U2 3) gives a new
    ' invoice, focused, whose lines the stand-in keeps as the original's (5 out), the storno's with the opposite sign
    ' (-5) and the original's BF as its RF; a new opening of the screen lists the three invoices.
    <Fact>
    Public Sub FUFaktureFormCopyAndStornoMakeNewInvoicesWithItsLines()
        classPartneri.QueuePartneri(1) : classKonta.QueueKonta(1) : classObrJed.QueueObrJed(1)
        classTarife.QueueTarife(1) : classArtikliKategorije.QueueGrupeArtikala(1) : classArtikal.QueueArtikli(1)
        classSklad.QueueSklad(1) : OsvjeziMojaFirma(gFirmaGUID)
        Using f As New MainForm
            Dim h = f.Handle
            Dim s = JobsFUTests.Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
            Klik(s.btnNovoZaglavlje)
            s.txtBroj.Text = "F-1"
            s.txtKontoPar.Text = "2110" : NapustiPolje(s.txtKontoPar)
            s.txtKupac.Text = "K1" : NapustiPolje(s.txtKupac)
            s.txtObrJed.Text = "1" : NapustiPolje(s.txtObrJed)
            s.txtBF.Text = "BF-7"
            Klik(s.btnSnimiZag)
            Assert.True(SacekajDok(Function() CInt(s.GVZag.GetFocusedRowCellValue(s.colID)) > 0))
            For Each stavka In {({"U1", "2"}), ({"U2", "3"})}
                Klik(s.btnNovaStavka)
                Unesi(s.txtSifra, stavka(0))
                s.ceKolicina.EditValue = CDec(stavka(1))
                NapustiPolje(s.ceKolicina)
                Klik(s.btnSnimiSta)
            Next
            Dim prvi = CInt(s.GVZag.GetFocusedRowCellValue(s.colID))
            Dim izlaz = Function(id As Integer) classRMSta.PopulateGridStaFakt(id).Rows.Cast(Of DataRow)().Sum(Function(r) CDec(r("RMS_IZLAZ")))
            Assert.True(SacekajDok(Function() classRMSta.PopulateGridStaFakt(prvi).Rows.Count = 2))
            Assert.True(SacekajStavke(s.GVSta))
            Dim n = 1
            For Each par In {Tuple.Create(s.cm_kopiranje, 5D, ""), Tuple.Create(s.cm_KreirajStornoDok, -5D, "BF-7")}
                s.GVZag.FocusedRowHandle = s.GVZag.LocateByValue(0, s.colID, prvi)
                Assert.Equal(0, ZatvoriPoruke(Sub() par.Item1.PerformClick()))
                n += 1
                Assert.Equal(n, s.GVZag.RowCount)
                Dim novi = CInt(s.GVZag.GetFocusedRowCellValue(s.colID))
                Assert.True(novi > 0 AndAlso novi <> prvi)
                Assert.Equal("2|" & par.Item2, classRMSta.PopulateGridStaFakt(novi).Rows.Count & "|" & izlaz(novi))
                Assert.Equal(par.Item3, NullToPrazno(New classRMZag(novi).P27_RMZ_RF))
            Next
            ZatvoriPoruke(Sub() s.Close())
            Dim ponovo = JobsFUTests.Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
            Assert.Equal(3, ponovo.GVZag.RowCount)
            ZatvoriPoruke(Sub() ponovo.Close())
        End Using
    End Sub

    ' The invoices' template print (ribbon item and list menu): two selected invoices go to the template choice as
    ' "21,22" (in the grid's order) of the invoice kind (5); one focused invoice alone.
    <Fact>
    Public Sub FaktureFormTemplatePrintOpensTheChoiceForTheSelectedInvoices()
        Dim zag As New DataTable("Zag")
        zag.Columns.Add("RMZ_ID", GetType(Integer))
        zag.Columns.Add("RMZ_SKLADISTE", GetType(Short))
        zag.Columns.Add("RMZ_DOK", GetType(String))
        zag.Rows.Add(21, 1S, "000001")
        zag.Rows.Add(22, 1S, "000002")
        Using f As New FaktureForm(VrsteDokumenata.VeleprodajneFakture, VrsteSkladista.VeleprodajnoSkladiste)
            Dim h = f.Handle
            ' Offline: the focused invoice's lines (read on a thread for a focused row) are not the test's.
            gOnlineOffLine = 0
            f.GCZag.DataSource = zag
            f.GVZag.OptionsSelection.MultiSelect = True
            ' The grid's own order (its sort) decides which invoice a row handle shows.
            Dim id = Function(rh As Integer) CStr(f.GVZag.GetRowCellValue(rh, f.colRMZ_ID))
            For Each par In {Tuple.Create(CObj(f.btnUgovori_Template), New Integer() {0, 1}, "21,22"), Tuple.Create(CObj(f.cm_FaktureTemplate), New Integer() {1}, id(1))}
                f.GVZag.ClearSelection()
                f.GVZag.FocusedRowHandle = par.Item2.Last()
                For Each r In par.Item2
                    f.GVZag.SelectRow(r)
                Next
                ZatvoriPoruke(Sub() If TypeOf par.Item1 Is ToolStripItem Then CType(par.Item1, ToolStripItem).PerformClick() Else KlikStavke(CType(par.Item1, DevExpress.XtraBars.BarItem)))
                Dim u = Application.OpenForms.OfType(Of UgovoriTempleMedju)().Single()
                Try
                    Assert.Equal(5S, u.myPrint_Tip)
                    Assert.Equal(par.Item3, String.Join(",", u.myPrint_Zags.Split(","c).OrderBy(Function(x) x)))
                Finally
                    ZatvoriPoruke(Sub() u.Close())
                End Try
            Next
            gOnlineOffLine = 1
            ' The focused invoice's lines, read on a thread when the focus moved, come back before the screen goes.
            Sacekaj(10)
        End Using
    End Sub

End Class
