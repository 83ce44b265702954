Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The closing and risk screens whose chosen partners the program sends its server encrypted (key & EncryptString(list,
' key)): each run from its ribbon item on orders posted through the journal's own save; the stand-in reads the list
' (Store.Desifrirano / SifreIzListe) and answers for the chosen partners only (stubs/CloudServer/Zatvaranja.vb).
Public Class JobsListeGKTests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Runs the call; the save dialog it opens gets the file's path and its Save button as a person saves it.</summary>
    Private Shared Sub Sacuvaj(ByVal putanja As String, ByVal poziv As Action)
        Dim sve As Func(Of Control, IEnumerable(Of Control)) = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(sve(x)))
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   sve(m).OfType(Of ComboBox)().First(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown).Text = putanja
                                   sve(m).OfType(Of Button)().First(Function(x) x.Text.Replace("&", "") = "Save").PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
    End Sub

    ' The risk analysis by due-date groups (GKIzvjestajGrupeAnalizaRizika -> GKZatvaranjePoGrupama -> AnalizaRizikaGrupeRpt,
    ' CloudRMServisi6 GK_AnalizaRizikaPoGrupama) of today's invoices to P1 (unit 1, 100), P2 (unit 2, 200) and P3 (unit 3,
    ' 300): with no unit ticked a warning and no print; units 1 and 2 print P1 and P2, not P3. The CSV export (Print's menu)
    ' of partners P1 and P3 ticked writes their invoices, not P2's.
    <Fact>
    Public Sub RiskAnalysisAndExportGiveTheChosenUnitsAndPartners()
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsListeGK_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim ds As New DataSet("ObrJed")
        Dim t = ds.Tables.Add("tblObrJed")
        For Each k In {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno", "OJ_PLUKASE"}
            t.Columns.Add(k)
        Next
        For Each i In {1, 2, 3}
            t.Rows.Add(CStr(i), "Jedinica " & i, 1, i)
        Next
        ds.WriteXml(Path.Combine(folder, "ObrJed.xml"), XmlWriteMode.IgnoreSchema)
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        classObrJed.QueueObrJed(1)
        JobsGKUpitTests.NaloziSPartnerima()
        Dim d = {CStr(Today.Year), CStr(Today.Month), CStr(Today.Day)}
        JobsGKUpitTests.Knjizi({"10", "8", d(0), d(1), d(2), "2110", "P1", "Kupac Jedan", "100", "0", "1", "Jedinica 1"}, {"10", "8", d(0), d(1), d(2), "2110", "P2", "Kupac Dva", "200", "0", "2", "Jedinica 2"},
                               {"10", "8", d(0), d(1), d(2), "2110", "P3", "Ostali Tri", "300", "0", "3", "Jedinica 3"}, {"10", "8", d(0), d(1), d(2), "6110", "", "", "0", "600"})
        Dim csv = Path.Combine(folder, "ios.csv")
        Using f As New MainForm
            Dim z = JobsGKUpitTests.Prikazi(Of GKZatvaranjePoGrupama)(f, f.GKIzvjestajGrupeAnalizaRizika)
            z.gViewObrJed.ClearSelection()
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(z.btnPrintaj)))
            For Each i In Enumerable.Range(0, z.gViewObrJed.RowCount).Where(Function(x) CInt(z.gViewObrJed.GetDataRow(x)("OJ_PLUKASE")) < 3)
                z.gViewObrJed.SelectRow(i)
            Next
            Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(z.btnPrintaj))
            Assert.Contains("Kupac Jedan", tekst) : Assert.Contains("Kupac Dva", tekst) : Assert.DoesNotContain("Ostali Tri", tekst)
            Dim izbor = CType(GetType(GKZatvaranjePoGrupama).GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(z), GridCheckMarkSelection)
            For Each i In Enumerable.Range(0, z.GView.RowCount).Where(Function(x) {"P1", "P3"}.Contains(CStr(z.GView.GetDataRow(x)("P_SIFRA"))))
                izbor.SelectRow(i, True)
            Next
            Sacuvaj(csv, Sub() GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(z.popupPrint_CSV, New Object() {Nothing}))
            z.Close()
        End Using
        Dim redovi = File.ReadAllLines(csv).Skip(1).Where(Function(x) x.Trim() <> "").ToList()
        Assert.Equal({"P1", "P3"}, redovi.Select(Function(x) x.Split(";"c)(0)).Distinct().OrderBy(Function(x) x))
        Assert.Contains(redovi, Function(x) x.StartsWith("P3;") AndAlso x.Contains(";300"))
        Directory.Delete(folder, True)
    End Sub

    ' The manual closing (gkKupciRucnoZatvaranje -> GKZatvaranjeManual, GK_Rucno_*): P1's invoices DOK-5 (50) and DOK-3
    ' (300), not P2's DOK-3 (200), and its free payment DOK-7 (100); Vezi for P2, who has no payment, changes nothing; the
    ' payment linked to DOK-3 leaves it 200 open, is listed under it and is free no more.
    <Fact>
    Public Sub ManualClosingListsTheChosenPartnersInvoicesAndLinksAPayment()
        JobsGKUpitTests.NaloziSPartnerima()
        JobsGKUpitTests.Konta({"2040", "Blagajna", "151"})
        JobsGKUpitTests.Knjizi({"30", "7", JobsGKUpitTests.G, "3", "20", "2040", "", "", "100", "0"}, {"30", "7", JobsGKUpitTests.G, "3", "20", "2110", "P1", "Kupac Jedan", "0", "100"})
        Using f As New MainForm
            Dim z = JobsGKUpitTests.Prikazi(Of GKZatvaranjeManual)(f, f.gkKupciRucnoZatvaranje)
            Dim redovi = Function(g As DevExpress.XtraGrid.Views.Grid.GridView) Enumerable.Range(0, g.RowCount).Select(Function(i) CStr(g.GetDataRow(i)("RACUN")) & ":" & CDec(g.GetDataRow(i)(If(g Is z.GVRacuni, "OTVORENO", "IZNOS"))).ToString("0")).ToList()
            Dim partner = Sub(sifra As String) z.GVPartneri.FocusedRowHandle = Enumerable.Range(0, z.GVPartneri.RowCount).First(Function(i) CStr(z.GVPartneri.GetDataRow(i)("P_SIFRA")) = sifra)
            partner("P2")
            Klik(z.btnVezi)
            Assert.Equal({"DOK-3:200"}, redovi(z.GVRacuni))
            partner("P1")
            Assert.Equal({"DOK-5:50", "DOK-3:300"}, redovi(z.GVRacuni))
            Assert.Equal({"DOK-7:100"}, redovi(z.GVSlobodne))
            z.GVRacuni.FocusedRowHandle = 1
            z.GVSlobodne.FocusedRowHandle = 0
            Klik(z.btnVezi)
            Assert.True(SacekajDok(Function()
                                       z.UcitajRacune()
                                       Return redovi(z.GVSlobodne).Count = 0
                                   End Function))
            z.GVRacuni.FocusedRowHandle = 1
            Assert.Equal({"DOK-5:50", "DOK-3:200"}, redovi(z.GVRacuni))
            Assert.Equal({"DOK-7:100"}, redovi(z.GVVezane))
            z.Close()
        End Using
    End Sub

    ''' <summary>Runs the call; the dialog of type T it opens gets the action, then is closed if still open; other modal windows (message boxes) are closed and counted.</summary>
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

    ''' <summary>A screen's check-mark selection of its grid.</summary>
    Private Shared Function Izbor(ByVal forma As Form) As GridCheckMarkSelection
        Dim polje = forma.GetType().GetField("selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance)
        If polje Is Nothing Then polje = forma.GetType().GetField("_selektiranO", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return CType(polje.GetValue(forma), GridCheckMarkSelection)
    End Function

    ' The payment's closing of invoices (GKUnosPodataka -> GKDnevniForm -> GKSingleForm, the partner's label ->
    ' GKZatvaranjeForm, GK_ZatvaranjeRacuna) of P1's payment of 350 on a customer account: P1's invoices DOK-5 (50) and DOK-3
    ' (300) are listed, not P2's DOK-3 (200); closing with none ticked warns; both ticked are shown closed (50, 300, total 350)
    ' and become the journal's two credit lines of 50 and 300.
    <Fact>
    Public Sub PaymentClosingListsTheChosenPartnersInvoices()
        JobsGKTests.SifreZaNalog()
        Using f As New MainForm
            Dim d = JobsGKUpitTests.Prikazi(Of GKDnevniForm)(f, f.GKUnosPodataka)
            JobsGKUpitTests.NaloziSPartnerima()
            Klik(d.btnNovi)
            Dim s = f.MdiChildren.OfType(Of GKSingleForm)().Single()
            GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {EventArgs.Empty})
            s.LookUpVN.EditValue = "10"
            JobsGKExportTests.Potvrdi(s.LookUpVN)
            s.txtBrojNaloga.Text = "11"
            s.deDatumNaloga.EditValue = Today
            s.txtKonto.Text = "2110"
            JobsGKExportTests.Potvrdi(s.txtKonto)
            s.txtPartner.Text = "P1"
            JobsGKExportTests.Potvrdi(s.txtPartner)
            s.deDatumDok.EditValue = Today
            s.cePotrazuje.EditValue = 350D
            Dim racuni As List(Of String) = Nothing, zatvoreni As List(Of String) = Nothing
            Assert.Equal(1, UDijalogu(Of GKZatvaranjeForm)(Sub() Klik(s.lblPartner),
                                                           Sub(z)
                                                               racuni = Enumerable.Range(0, z.GView.RowCount).Select(Function(i) CStr(z.GView.GetRowCellValue(i, "PARTNER") & ":" & z.GView.GetRowCellValue(i, "RACUN") & ":" & CDec(z.GView.GetRowCellValue(i, "IZNOS")).ToString("0"))).ToList()
                                                               Klik(z.btnZatvaranje)
                                                               Izbor(z).SelectRow(0, True) : Izbor(z).SelectRow(1, True)
                                                               zatvoreni = Enumerable.Range(0, 2).Select(Function(i) z.GView.GetRowCellDisplayText(i, z.colZATVORENO)).Concat({z.txtZatvoreneUplate.Text}).ToList()
                                                               Klik(z.btnZatvaranje)
                                                           End Sub))
            Assert.Equal({"P1:DOK-5:50", "P1:DOK-3:300"}, racuni)
            Assert.Equal({"50.00", "300.00", "350.00"}, zatvoreni)
            ' Each closed invoice's line is saved on a thread of its own (GKDnevniForm.SnimiStavkuThreadStart): both are waited for.
            Dim linije As List(Of String) = Nothing
            SacekajDok(Function()
                           linije = classGKDnevni.PopulateGrid("10", "11", CShort(Now.Year), 0).Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("GKM_NALOG")) = "11").Select(Function(r) CStr(r("GKM_PARTNER") & ":" & r("GKM_KONTO") & ":" & r("GKM_DOK") & ":" & CDec(r("GKM_POTRAZUJE")).ToString("0"))).ToList()
                           Return linije.Count >= 2
                       End Function)
            Assert.Equal({"P1:2110:DOK-3:300", "P1:2110:DOK-5:50"}, linije.OrderBy(Function(x) x))
            s.Close()
            d.Close()
        End Using
    End Sub

    ' The suppliers' payment orders (ALVirmani -> VirmaniForm, option "Virmani - dobavljaci" -> VirmaniDobavForm,
    ' GK_ZatvaranjeRacuna of the supplier sent encrypted) of P1, who is owed DOK-4 (150) and DOK-9 (80), P2 DOK-9 (60):
    ' P1's two invoices are listed, not P2's; "transfer" with none ticked warns; both ticked become two orders on the screen.
    <Fact>
    Public Sub SupplierPaymentOrdersAreMadeOfTheChosenSuppliersTickedInvoices()
        JobsGKUpitTests.NaloziSPartnerima()
        JobsGKUpitTests.Knjizi({"10", "9", JobsGKUpitTests.G, "3", "12", "5010", "", "", "140", "0"}, {"10", "9", JobsGKUpitTests.G, "3", "12", "4320", "P1", "Kupac Jedan", "0", "80"},
                               {"10", "9", JobsGKUpitTests.G, "3", "12", "4320", "P2", "Kupac Dva", "0", "60"})
        Using f As New MainForm
            Dim v = Otvori(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
            GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(v, New Object() {EventArgs.Empty})
            Dim racuni As List(Of String) = Nothing
            Assert.Equal(1, UDijalogu(Of VirmaniDobavForm)(Sub() v.comboOpcije.SelectedIndex = 5,
                                                           Sub(z)
                                                               z.txtDobavljac.Text = "P1"
                                                               JobsBezMenija2Tests.NapustiPolje(z.txtDobavljac)
                                                               Klik(z.btnOsvjezi)
                                                               racuni = Enumerable.Range(0, z.GView.RowCount).Select(Function(i) CStr(z.GView.GetRowCellValue(i, "RACUN") & ":" & CDec(z.GView.GetRowCellValue(i, "OTVORENO")).ToString("0"))).ToList()
                                                               Klik(z.btnPrenesi)
                                                               Izbor(z).SelectRow(0, True) : Izbor(z).SelectRow(1, True)
                                                               Klik(z.btnPrenesi)
                                                           End Sub))
            Assert.Equal({"DOK-4:150", "DOK-9:80"}, racuni)
            Dim redovi = CType(v.GControl.DataSource, DataTable).Rows.Cast(Of DataRow)()
            Assert.Equal({"DOK-4:150", "DOK-9:80"}, redovi.Select(Function(r) r("VI_PNB") & ":" & CDec(r("VI_KM")).ToString("0")).OrderBy(Function(x) x))
            v.Close()
        End Using
    End Sub

    ' The suppliers' payment orders (as above) of P1's listed invoice DOK-4 (150), ticked, with the supplier's code then
    ' changed to P2 and no refresh: the order pays P1, whose invoice it is, not P2.
    <Fact>
    Public Sub SupplierPaymentOrderPaysTheSupplierWhoseInvoicesAreListed()
        JobsGKUpitTests.NaloziSPartnerima()
        Using f As New MainForm
            Dim v = Otvori(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
            GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(v, New Object() {EventArgs.Empty})
            Assert.Equal(0, UDijalogu(Of VirmaniDobavForm)(Sub() v.comboOpcije.SelectedIndex = 5,
                                                           Sub(z)
                                                               z.txtDobavljac.Text = "P1"
                                                               JobsBezMenija2Tests.NapustiPolje(z.txtDobavljac)
                                                               Klik(z.btnOsvjezi)
                                                               Izbor(z).SelectRow(0, True)
                                                               z.txtDobavljac.Text = "P2"
                                                               JobsBezMenija2Tests.NapustiPolje(z.txtDobavljac)
                                                               Klik(z.btnPrenesi)
                                                           End Sub))
            Dim redovi = CType(v.GControl.DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
            Assert.Equal({"DOK-4"}, redovi.Select(Function(r) CStr(r("VI_PNB"))))
            Assert.StartsWith("Kupac Jedan,", CStr(redovi(0)("VI_PRIM")))
            v.Close()
        End Using
    End Sub

End Class
