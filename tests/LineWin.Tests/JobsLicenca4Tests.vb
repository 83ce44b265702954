Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports LineWin

' The invoices' jobs that the program opens or changes only under a licence option, run behind it (issue 32): each test
' grants its option itself (modMain's set of options) and takes it back; the main window opens the job, the stand-in cloud
' server (stubs/CloudServer) answers it from what was kept, and its mail service (Posta.vb) delivers the mails sent.
Public Class JobsLicenca4Tests
    Implements IDisposable

    Private server As CloudServer.Server
    ' JobsUpitiTests' warehouses, partners and articles, the company's mail sender (its SMTPFrom setting).
    Private ReadOnly folder As String

    Public Sub New()
        Prijavi()
        folder = JobsUpitiTests.Podaci()
        Pisi("FirmaSettings", Tabela("FirmaSettings", {"Naziv", "Value1", "Value2"}, New Object() {"SMTPFrom", "racuni@firma.example", ""}))
        Pokreni()
        If Directory.Exists(CloudServer.Store.PostaFolder) Then Directory.Delete(CloudServer.Store.PostaFolder, True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Sub Pokreni()
        If server IsNot Nothing Then server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Private Sub Pisi(ByVal porodica As String, ParamArray tabele As DataTable())
        Dim ds As New DataSet(porodica)
        ds.Tables.AddRange(tabele)
        ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
    End Sub

    Private Shared Function Tabela(ByVal ime As String, ByVal kolone As String(), ParamArray redovi As Object()()) As DataTable
        Dim t As New DataTable(ime)
        For Each k In kolone
            t.Columns.Add(k)
        Next
        For Each r In redovi
            t.Rows.Add(r)
        Next
        Return t
    End Function

    ''' <summary>Runs the job with the licence option granted (as the licence server's answer would), then takes it back.</summary>
    Private Shared Sub SaLicencom(ByVal opcija As String, ByVal posao As Action)
        Dim opcije = CType(GetType(MainForm).Assembly.GetType("LineWin.modMain").GetField("mLicenceOpcije", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), HashSet(Of String))
        Dim imala = opcije.Contains(opcija)
        opcije.Add(opcija)
        Try
            posao()
        Finally
            If Not imala Then opcije.Remove(opcija)
        End Try
    End Sub

    Private Shared Function Ucitaj(Of T As Form)(ByVal forma As T) As T
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Return forma
    End Function

    ''' <summary>The mails delivered so far, oldest first: "To|Cc|Subject" (a subject's quoted-printable word decoded).</summary>
    Private Shared Function Poslano() As List(Of String)
        If Not Directory.Exists(CloudServer.Store.PostaFolder) Then Return New List(Of String)
        Dim zaglavlje = Function(eml As String, ime As String) Regex.Match(eml, "^" & ime & ": (.*?)\r?$", RegexOptions.Multiline).Groups(1).Value
        Return New DirectoryInfo(CloudServer.Store.PostaFolder).GetFiles("*.eml").OrderBy(Function(x) x.LastWriteTimeUtc).Select(Function(x) File.ReadAllText(x.FullName)).
            Select(Function(e) zaglavlje(e, "To") & "|" & zaglavlje(e, "Cc") & "|" & Dekodiraj(zaglavlje(e, "Subject"))).ToList()
    End Function

    Private Shared Function Dekodiraj(ByVal v As String) As String
        Dim q = Regex.Match(v, "^=\?utf-8\?Q\?(.*)\?=$", RegexOptions.IgnoreCase)
        If Not q.Success Then Return v
        Dim b As New List(Of Byte)
        Dim t = q.Groups(1).Value
        Dim i = 0
        While i < t.Length
            If t(i) = "="c Then
                b.Add(Convert.ToByte(t.Substring(i + 1, 2), 16)) : i += 3
            Else
                b.Add(CByte(If(t(i) = "_"c, 32, AscW(t(i))))) : i += 1
            End If
        End While
        Return Text.Encoding.UTF8.GetString(b.ToArray())
    End Function

    ' ElektronskeFakture: the automatic invoices' templates (ALAutoTemplate -> FaktureSchedule) mail their partner's card with
    ' Ctrl+M (overdue debt), O (card), B (database status), N (year's end), U (licence expiry) and R (overpayment): to K1's
    ' e-mail, a copy to its contact person or to the fixed address. K2's template has no e-mail: a warning, nothing sent.
    <Fact>
    Public Sub TemplatesNoticesAreMailedToThePartnerUnderElektronskeFakture()
        Pisi("Partneri", Tabela("tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno", "P_PLUKASE", "P_EMAIL", "P_KONTAKTOSOBA"},
                                New Object() {"K1", "Kupac d.o.o.", "254", 1, 12, "k1@kupac.example", "nabava@kupac.example"}, New Object() {"K2", "Drugi d.o.o.", "254", 1, 13, "", ""}))
        Pokreni()
        ' The two templates of warehouse 1, as the template screen saves them.
        Dim c As New CloudRMSCH.CloudRMSCHClient
        c.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMSCH"))
        For Each p In {"K1", "K2"}
            c.SaveZag(New CloudRMSCH.SCHSnimiZagRequest(gFirmaGUID, True, New CloudRMSCH.classSCHZag With {.P02_RMZ_SKLADISTE = 1, .P09_RMZ_VD = 21, .P13_RMZ_PARTNER = p}, Nothing))
        Next
        c.Close()
        JobsUpitiTests.Ucitaj()
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Columns.Contains("P_EMAIL") AndAlso classPartneri.cachePartneri.Rows.Find("K1") IsNot Nothing
                               End Function))
        SaLicencom("ElektronskeFakture",
            Sub()
                Using f As New MainForm
                    Dim h = f.Handle
                    Dim s = Ucitaj(Otvori(Of FaktureSchedule)(f, f.rpALATI, f.ALAutoTemplate))
                    Assert.True(SacekajDok(Function() s.GVZag.RowCount = 2))
                    Dim tipka = Sub(k As Keys) GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {New KeyEventArgs(Keys.Control Or k)})
                    s.GVZag.FocusedRowHandle = s.GVZag.LocateByValue(0, s.colRMZ_PARTNER, "K2")
                    Assert.Equal(1, ZatvoriPoruke(Sub() tipka(Keys.M)))
                    s.GVZag.FocusedRowHandle = s.GVZag.LocateByValue(0, s.colRMZ_PARTNER, "K1")
                    For Each k In {Keys.M, Keys.O, Keys.B, Keys.N, Keys.U, Keys.R}
                        Assert.Equal(0, ZatvoriPoruke(Sub() tipka(k)))
                    Next
                    Dim kome = "k1@kupac.example|nabava@kupac.example|", fiksno = "k1@kupac.example|Izlazne.Fakture@dobavljac.example|"
                    Assert.Equal({kome & "Obavijest o dospjelom dugu Kupac d.o.o.", fiksno & "Kartica Kupac d.o.o.", fiksno & "Obavijest o statusu vaše baze podataka -  Kupac d.o.o.",
                                  kome & "Kartica KRAJ GODINE:  Kupac d.o.o.", kome & "Obavijest o uskorom isticanju Licence. Kupac d.o.o.", kome & "Obavijest o PRETPLATI Kupac d.o.o."}, Poslano().ToArray())
                    ZatvoriPoruke(Sub() s.Close())
                End Using
            End Sub)
    End Sub

End Class
