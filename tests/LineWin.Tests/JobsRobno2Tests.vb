Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The retail page's goods jobs whose answers the stand-in cloud server now works out from the kept documents (Robno2.vb):
' the store receives its goods through the program's own retail calculation (JobsInventureTests' seed and calculation),
' then an inventory is counted and printed through its screen, and a second calculation of the same supplier's invoice
' is refused. The licence flag GL_ROBNO is set by the tests (the stand-in licence server refuses).
Public Class JobsRobno2Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsInventureTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        JobsInventureTests.Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
    End Sub

    ' A field as a person fills it: the text, then leaving the field (Validating, Validated); gives the number of messages it showed (closed).
    Private Shared Function Unesi(ByVal polje As Control, ByVal tekst As String) As Integer
        polje.Text = tekst
        Dim e As New CancelEventArgs()
        Return ZatvoriPoruke(Sub()
                                 GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
                                 If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
                             End Sub)
    End Function

    ' btnMPInventura: after the store received A1 10 and A2 20, a new inventory (its dialog: the header only) gets a note
    ' and A1 counted 8 and A2 20 through the line mask; its print (btnPrint) previews both lines with the articles' names
    ' under the note (the lines' order is their saves', which run side by side).
    <Fact>
    Public Sub InventoryPrintShowsTheCountedLinesWithTheirArticles()
        Using f As New MainForm
            Dim h = f.Handle
            JobsInventureTests.Kalkulacija(f)
            Dim n = Otvori(Of InventuraForm)(f, f.rpMP, f.btnMPInventura)
            JobsInventureTests.Ucitana(n)
            Assert.True(SacekajDok(Function() n.GCZag.DataSource IsNot Nothing))
            Dim napravljen = False
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       Dim d = Application.OpenForms.OfType(Of NivelacijaServisiForm)().FirstOrDefault()
                                       If d Is Nothing OrElse napravljen Then Exit Sub
                                       napravljen = True
                                       d.cboVrsta.SelectedIndex = 0
                                       Klik(d.btnKreiraj)
                                   End Sub
                t.Start()
                Klik(n.btnNovoZaglavlje)
                t.Stop()
            End Using
            Assert.True(napravljen)
            Assert.True(SacekajDok(Function() n.GVZag.RowCount = 1))
            ZatvoriPoruke(Sub() Klik(n.btnIzmjeniZaglavlje))
            n.txtNapomena.Text = "Godisnji popis"
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSnimiZag)))
            Assert.True(SacekajDok(Function() Convert.ToString(n.GVZag.GetFocusedRowCellValue(n.colRMZ_NAPOMENA)) = "Godisnji popis"))
            ZatvoriPoruke(Sub() Klik(n.btnNovaStavka))
            For Each s In {({"A1", 8D}), ({"A2", 20D})}
                Unesi(n.txtSifra, CStr(s(0)))
                n.ceInvStanje.EditValue = s(1)
                Unesi(n.ceInvStanje, CStr(s(1)))
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnSnimiSta)))
            Next
            Assert.True(SacekajDok(Function() n.GVSta.RowCount = 2))
            Assert.True(SacekajStavke(n.GVSta))
            ZatvoriPoruke(Sub() Klik(n.btnOtkaziSta))
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(n.btnPrint))
            Assert.Contains("Mlijeko", tekst)
            Assert.Contains("Hljeb", tekst)
            Assert.Contains("Godisnji popis", tekst)
            ZatvoriPoruke(Sub() n.Close())
        End Using
    End Sub

    ' btnMPKalkulacije: after the calculation of the supplier's invoice F-17, a second header of the same invoice is
    ' refused with a warning and not saved; with its own invoice number it is saved.
    <Fact>
    Public Sub SecondCalculationOfTheSameSupplierInvoiceIsRefused()
        Using f As New MainForm
            Dim h = f.Handle
            JobsInventureTests.Kalkulacija(f)
            Dim k = Otvori(Of KalkulacijeForm)(f, f.rpMP, f.btnMPKalkulacije)
            JobsInventureTests.Ucitana(k)
            Assert.True(SacekajDok(Function() k.GVZag.RowCount = 1))
            Klik(k.btnNovoZaglavlje)
            Unesi(k.txtDobavljac, "D1")
            Unesi(k.txtKontoPar, "4320")
            Unesi(k.txtKontoUlazniPDV, "2700")
            Unesi(k.txtFakturaDobav, "F-17")
            k.txtBroj.Text = "2"
            k.deDatumFaktura.EditValue = Today
            k.ceNetoFaktVrijednostEUR.EditValue = 10D
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
            Sacekaj(10)
            Assert.Equal(1, k.GVZag.RowCount)
            Unesi(k.txtFakturaDobav, "F-18")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(k.btnSnimiZag)))
            Assert.True(SacekajDok(Function() k.GVZag.RowCount = 2))
            ZatvoriPoruke(Sub() k.Close())
        End Using
    End Sub

End Class
