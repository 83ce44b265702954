Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' A wholesale invoice's line under its article's minimum margin (FaktureForm's line check), which the licence option MABO
' lets through: the main window opens VP Fakture, the stand-in cloud server keeps the goods tests' seed (JobsUpitiTests.Podaci)
' with A1's price list keeping a minimum margin of 30 % on its purchase price 1.00.
Public Class JobsLicenca10Tests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        Dim folder = JobsUpitiTests.Podaci()
        Dim ds As New DataSet("SkladCijene_Stream")
        Dim t = ds.Tables.Add("tblSkladCijene")
        For Each k In {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO", "SKC_WEB_IDE", "SKC_MINMARZA"}
            t.Columns.Add(k)
        Next
        For Each s In {1, 2, 3, 4}
            t.Rows.Add(s, "A1", "1.00", "1.71", "2.00", "true", "true", "30")
            t.Rows.Add(s, "A2", "0.50", "0.85", "1.00", "true", "true", "0")
        Next
        ds.WriteXml(Path.Combine(folder, "SkladCijene_Stream.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1 : GL_PRO = 1
        JobsUpitiTests.Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0 : GL_PRO = 0
    End Sub

    ''' <summary>A field as a person fills it: the text, then leaving the field (Validating, Validated), yes to its questions.</summary>
    Private Shared Sub Unesi(ByVal polje As Control, ByVal tekst As String)
        polje.Text = tekst
        Dim e As New CancelEventArgs()
        Poruke(Sub()
                   GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
                   If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
               End Sub)
    End Sub

    ''' <summary>Runs the call, answers each message box it opens (yes to a question, else closes it) and gives their texts.</summary>
    Private Shared Function Poruke(ByVal poziv As Action) As List(Of String)
        Dim lista As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   lista.Add(String.Join(" | ", m.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(m)))))
                                   Dim da = Dugmad(m).FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text.Replace("&", "") = "Yes")
                                   If da Is Nothing Then m.Close() Else da.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return lista
    End Function

    Private Shared Iterator Function Dugmad(ByVal c As Control) As IEnumerable(Of Button)
        For Each d As Control In c.Controls
            If TypeOf d Is Button Then Yield CType(d, Button)
            For Each b In Dugmad(d)
                Yield b
            Next
        Next
    End Function

    ' MABO: a line of A1 (purchase price 1.00, minimum margin 30 %) at VPC 1.20 (margin 20 %) is refused with the minimum
    ' margin's warning and one at 1.40 (40 %) is saved; under MABO the line at 1.20 is saved too.
    <Fact>
    Public Sub InvoiceLineUnderTheMinimumMarginIsRefusedUnlessMABO()
        Using f As New MainForm
            Dim h = f.Handle
            Dim fak = Otvori(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
            Dim hf = fak.Handle
            GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fak, New Object() {EventArgs.Empty})
            Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing))
            Klik(fak.btnNovoZaglavlje)
            Unesi(fak.txtKupac, "K1")
            Unesi(fak.txtKontoPar, "2110")
            Unesi(fak.txtObrJed, "1")
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
            Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
            Dim stavka = Function(vpc As Decimal) As List(Of String)
                             Klik(fak.btnNovaStavka)
                             Unesi(fak.txtSifra, "A1")
                             ' The purchase price the margin is reckoned on, and the stock the line's info thread brings.
                             Assert.Equal(1D, CDec(fak.ceNC.EditValue))
                             Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
                             fak.ceKolicina.EditValue = 1D
                             Unesi(fak.ceKolicina, "1")
                             fak.ceVPC.EditValue = vpc
                             Unesi(fak.ceVPC, CStr(vpc))
                             Return Poruke(Sub() Klik(fak.btnSnimiSta))
                         End Function
            Assert.Equal({LR(1157, -1)}, stavka(1.2D).Select(Function(p) p.Split("|"c)(0).Trim()).ToArray())
            Assert.Equal(0, fak.GVSta.RowCount)
            stavka(1.4D)
            Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 1))
            JobsLicencaTests.SaLicencom("MABO", Sub() stavka(1.2D))
            Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2))
            Assert.Equal({1.2D, 1.4D}, Enumerable.Range(0, 2).Select(Function(i) CDec(fak.GVSta.GetRowCellValue(i, fak.colRMS_VPC))).OrderBy(Function(x) x).ToArray())
            Klik(fak.btnOtkaziSta)
            Sacekaj(10)
            ZatvoriPoruke(Sub() fak.Close())
        End Using
    End Sub

End Class
