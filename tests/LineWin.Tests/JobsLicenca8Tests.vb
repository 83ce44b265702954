Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The IQVIA export behind its licence option (ZENDELOR, JobsLicencaTests.SaLicencom): the customers' contracts' Export IQVIA
' opens the period screen (UpitnaDatumiForm 3000), whose Export writes the files of what the stand-in cloud server
' (stubs/CloudServer, FZO.vb) gives from what was kept (the goods tests' seed, JobsUpitiTests.Podaci).
Public Class JobsLicenca8Tests
    Implements IDisposable

    Private server As CloudServer.Server
    Private ReadOnly folder As String

    Public Sub New()
        Prijavi()
        folder = JobsUpitiTests.Podaci()
        Dim pisi = Sub(porodica As String, tabela As String, kolone As String(), redovi As Object()())
                       Dim ds As New DataSet(porodica)
                       Dim t = ds.Tables.Add(tabela)
                       For Each k In kolone
                           t.Columns.Add(k)
                       Next
                       For Each r In redovi
                           t.Rows.Add(r)
                       Next
                       ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
                   End Sub
        Dim g = Now.Year
        ' A1 and A2 have an FZO code, U1 none; contract 1 runs in March, contract 2 ended in January; invoice 1 of March
        ' under contract 1, invoice 2 of April.
        pisi("MojaFirma", "MojaFirma", {"JIB", "PIB", "Adresa", "ZIP", "GradIme"}, {New Object() {"4200000000009", "200000000009", "Titova 1", "71000", "Sarajevo"}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_PAKOVANJE", "ART_FZO"},
             {New Object() {"A1", "Mlijeko", "l", "1", "E", "10", "F1;1"}, New Object() {"A2", "Hljeb", "kom", "1", "E", "20", "F2;0.5"}, New Object() {"U1", "Servis racunara", "h", "2", "E", Nothing, Nothing}})
        pisi("TenderiZag", "tblTenderiZag", {"UG_ID", "UG_TIP", "UG_BROJUGOVORA", "UG_DATUMUGOVORA", "UG_ZAVRSETKA", "UG_ZAKUPACID", "UG_TOTALVRIJEDNOST"},
             {New Object() {1, 0, "U-1", g & "-03-01", g & "-12-31", "K1", "100"}, New Object() {2, 0, "U-2", g & "-01-01", g & "-01-31", "K1", "50"}})
        pisi("TenderiSta", "tblTenderiSta", {"UGS_ID", "UG_ID", "UGS_SIFRA", "UGS_TRAZENAKOLICINA", "UGS_UGOVORENAVPC", "UGS_UGOVORENAMPC", "UGS_NAPOMENA"},
             {New Object() {11, 1, "A1", "50", "2", "2.34", "L-7"}, New Object() {12, 2, "A2", "10", "1", "1.17", ""}})
        Dim ds2 As New DataSet("Robno")
        For Each t In {({"tblRMZag", "RMZ_ID,RMZ_VD,RMZ_SKLADISTE,RMZ_DOK,RMZ_DATDOK,RMZ_PARTNER,RMZ_REAL_UGOVORID", "1,21,1,F-1," & g & "-03-10,K1,1", "2,21,1,F-2," & g & "-04-02,K1,0"}),
                        ({"tblRMSta", "RMS_ID,RMZ_ID,RMS_SIFRA,RMS_IZLAZ,RMS_VPC,RMS_IZLAZVPV,RMS_POPUSTPOS,RMS_POPUSTV", "21,1,A1,4,2,8,0,0", "22,2,A2,1,1,1,0,0"})}
            Dim tb = ds2.Tables.Add(t(0))
            For Each k In t(1).Split(","c) : tb.Columns.Add(k) : Next
            tb.Rows.Add(t(2).Split(","c)) : tb.Rows.Add(t(3).Split(","c))
        Next
        ds2.WriteXml(Path.Combine(folder, "Robno.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        GL_ROBNO = 1
        JobsUpitiTests.Ucitaj()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        GL_ROBNO = 0
    End Sub

    ''' <summary>Runs the call; its folder dialog gets the folder and OK as a person picks it, any other window is closed
    ''' (JobsGKExportTests' reading); gives the texts of the windows it closed.</summary>
    Private Shared Function IzaberiFolder(ByVal fbd As FolderBrowserDialog, ByVal put As String, ByVal poziv As Action) As List(Of String)
        Dim polje = Function(ime As String) GetType(FolderBrowserDialog).GetField(ime, BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim poruke As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   Dim ok = CType(polje("okButton").GetValue(fbd), Button)
                                   If ok IsNot Nothing AndAlso ok.FindForm() Is m Then
                                       polje("selectedPath").SetValue(fbd, put)
                                       ok.PerformClick()
                                   Else
                                       poruke.Add(m.Text)
                                       m.Close()
                                   End If
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return poruke
    End Function

    ' ZENDELOR: Export IQVIA for March: a cancelled folder writes nothing; in the picked folder the identity (the company),
    ' the products with an FZO code (A1, A2, not U1), the customers, the contract in force (1, its LOT item; not 2), the
    ' purchase of March (invoice 1 under contract 1, its line; not 2) and their zip.
    <Fact>
    Public Sub IQVIAExportWritesTheKeptProductsContractsAndPurchasesOfThePeriod()
        Dim izlaz = Path.Combine(Path.GetTempPath(), "JobsLicenca8_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(izlaz)
        JobsLicencaTests.SaLicencom("ZENDELOR",
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    Dim u = Otvori(Of UgovoriTenderiForm)(f, f.rpALATI, f.ALUgovoriKupci)
                    Dim hu = u.Handle
                    GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(u, New Object() {EventArgs.Empty})
                    JobsStalnaTests.KlikStavke(u.btnExportIQVIA)
                    Dim e = f.MdiChildren.OfType(Of UpitnaDatumiForm)().Single()
                    GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(e, New Object() {EventArgs.Empty})
                    e.deOdDatum.EditValue = New Date(Now.Year, 3, 1)
                    e.deDoDatum.EditValue = New Date(Now.Year, 3, 31)
                    Assert.Equal(1, ZatvoriPoruke(Sub() Klik(e.btnPrintaj)))
                    Assert.False(e.lblExportPoruka.Visible)
                    Assert.Empty(IzaberiFolder(e.FBD, izlaz, Sub() Klik(e.btnPrintaj)))
                    Assert.Equal("Gotovo!", e.lblExportPoruka.Text)
                    e.Close()
                    u.Close()
                End Using
            End Sub)
        Dim ime = "MFZZ" & Now.Year & "0331"
        Dim redovi = Function(slovo As String) File.ReadAllLines(Path.Combine(izlaz, slovo & ime & ".txt")).Skip(1).Select(Function(r) r.Split("|"c)).ToList()
        Assert.Equal({"4200000000009", "TITOVA 1", "71000", "200000000009"}, redovi("I").Single().Where(Function(x, i) {0, 2, 4, 6}.Contains(i)).ToArray())
        Assert.Equal({"A1|10", "A2|20"}, redovi("P").Select(Function(r) r(0) & "|" & r(7)).ToArray())
        Assert.Equal({"D1", "K1"}, redovi("C").Select(Function(r) r(0)).ToArray())
        Assert.Equal({"1|U-1|" & Now.Year & ".03.01|4200000000009"}, redovi("E").Select(Function(r) r(0) & "|" & r(1) & "|" & r(2) & "|" & r(7)).ToArray())
        Assert.Equal({"11|1|A1|50|L-7"}, redovi("D").Select(Function(r) r(0) & "|" & r(1) & "|" & r(2) & "|" & r(3) & "|" & r(6)).ToArray())
        Assert.Equal({"1|F-1|K1|1"}, redovi("A").Select(Function(r) r(0) & "|" & r(1) & "|" & r(3) & "|" & r(4)).ToArray())
        Assert.Equal({"1|21|A1|4|8"}, redovi("X").Select(Function(r) r(0) & "|" & r(1) & "|" & r(2) & "|" & r(3) & "|" & r(5)).ToArray())
        Assert.True(File.Exists(Path.Combine(izlaz, ime & ".zip")))
    End Sub
End Class
