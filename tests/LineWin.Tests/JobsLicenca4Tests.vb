Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports LineWin

' The invoices' jobs that the program opens or changes only under a licence option, run behind it: each test
' grants its option itself (modMain's set of options) and takes it back; the main window opens the job, the stand-in cloud
' server (stubs/CloudServer) answers it from what was kept, and its mail service (Posta.vb) delivers the mails sent.
Public Class JobsLicenca4Tests
    Implements IDisposable

    Private server As CloudServer.Server
    ' JobsUpitiTests' warehouses and accounts; the partners (K1 with its e-mail and contact, K2 without), the articles with
    ' their catalogue numbers and the company's mail sender (its SMTPFrom setting).
    Private ReadOnly folder As String

    Public Sub New()
        Prijavi()
        folder = JobsUpitiTests.Podaci()
        Pisi("FirmaSettings", Tabela("FirmaSettings", {"Naziv", "Value1", "Value2"}, New Object() {"SMTPFrom", "racuni@firma.example", ""}))
        Pisi("Partneri", Tabela("tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_Aktivno", "P_PLUKASE", "P_EMAIL", "P_KONTAKTOSOBA"}, New Object() {"D1", "Dobavljac d.o.o.", "2", 1, 11, "", ""},
                                New Object() {"K1", "Kupac d.o.o.", "254", 1, 12, "k1@kupac.example", "nabava@kupac.example"}, New Object() {"K2", "Drugi d.o.o.", "254", 1, 13, "", ""}))
        Pisi("Artikli", Tabela("tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO", "ART_POS_PLUKASE", "ART_KATBR"},
                               New Object() {"A1", "Mlijeko", "l", "1", "E", "346", "true", "1", "K-1"}, New Object() {"A2", "Hljeb", "kom", "1", "E", "346", "true", "2", "K-2"}))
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

    ''' <summary>JobsUpitiTests' documents: D1's calculation, K1's invoice in warehouse 1.</summary>
    Private Sub Dokumenti()
        JobsUpitiTests.Ucitaj()
        JobsUpitiTests.Dokumenti()
    End Sub

    ' ElektronskeFakture: the automatic invoices' templates (ALAutoTemplate -> FaktureSchedule) mail their partner's card with
    ' Ctrl+M (overdue debt), O (card), B (database status), N (year's end), U (licence expiry) and R (overpayment): to K1's
    ' e-mail, a copy to its contact person or to the fixed address; K2's template has no e-mail: a warning, nothing sent.
    ' An invoice (VP Fakture) is mailed as an electronic invoice (its context menu's item, there only under
    ' the option) to the first address typed, a copy to the others that are addresses ("nije-adresa" is left out), as a repeated
    ' send. Its print offers the electronic seal: while none is kept (Secure/potpis_pecat.png) the invoice prints its usual
    ' footer; with the seal kept, the stamped footer names the buyer's e-mail. The collective invoice (VP Zbirne fakture) sends
    ' by e-mail: without a buyer it warns; for K1 this month it previews the collective invoice and keeps it as a PDF (My
    ' Documents) with the invoice's lines.
    <Fact>
    Public Sub InvoicesAreMailedElectronicallyAndPrintWithTheSealUnderElektronskeFakture()
        Dim staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        Try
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
            JobsLicencaTests.SaLicencom("ElektronskeFakture",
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
            Dokumenti()
            JobsLicencaTests.SaLicencom("ElektronskeFakture",
                Sub()
                    Using f As New MainForm
                        Dim h = f.Handle
                        Dim fak = JobsKnjizenjeTests.Pokreni(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
                        Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2))
                        Assert.True(fak.cm_eMail_CC_EL.Available)
                        Using t As New Timer With {.Interval = 100}
                            AddHandler t.Tick, Sub()
                                                   Dim d = Application.OpenForms.OfType(Of SlanjeEmailaCCForm)().FirstOrDefault(Function(x) x.Visible)
                                                   If d Is Nothing Then Exit Sub
                                                   t.Stop()
                                                   d.txtPosaljiSlobodno.Text = "k1@kupac.example;nije-adresa;racun@kupac.example"
                                                   d.cePonovi.Checked = True
                                                   Klik(d.btnNastavi)
                                                   If d.Visible Then d.Close()
                                               End Sub
                            t.Start()
                            fak.cm_eMail_CC_EL.PerformClick()
                        End Using
                        Dim broj = CStr(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_DOK))
                        Assert.Equal("k1@kupac.example|racun@kupac.example|Ponovljena " & LR(3309) & " " & broj & " K1", Poslano().Last())
                        Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnPrint)))
                        Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
                        Assert.True(p.chkElektronskiPecat.Visible)
                        p.chkElektronskiPecat.Checked = True
                        Assert.DoesNotContain("k1@kupac.example", JobsBezMenija2Tests.TekstPregleda(Sub() Klik(p.btnPrint)))
                        Dim cl As New CloudDocumentManager.CloudDocumentManagerClient
                        cl.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
                        Using slika As New Drawing.Bitmap(4, 4), m As New MemoryStream()
                            slika.Save(m, Drawing.Imaging.ImageFormat.Png)
                            cl.UploadDocument(gFirmaGUID, "Secure", "potpis_pecat.png", "", m.ToArray())
                        End Using
                        cl.Close()
                        Assert.Contains("k1@kupac.example", JobsBezMenija2Tests.TekstPregleda(Sub() Klik(p.btnPrint)))
                        p.Close()
                        ZatvoriPoruke(Sub() fak.Close())
                        Dim pdf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Document.pdf")
                        If File.Exists(pdf) Then File.Delete(pdf)
                        Dim z = Otvori(Of RMZbirneFaktureUpitnaForm)(f, f.rpVP, f.btnVPZbirneFakture)
                        ' Its Load builds its proposed period as day-first text, as the users' culture reads it.
                        Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
                        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("hr-HR")
                        Try
                            JobsInventureTests.Ucitana(z)
                        Finally
                            Threading.Thread.CurrentThread.CurrentCulture = kultura
                        End Try
                        z.txtDokument.Text = "Z-1"
                        z.txtObrJed.Text = "1"
                        Assert.Equal(1, ZatvoriPoruke(Sub() Klik(z.btnSlanjeEmailom)))
                        z.txtKupac.Text = "K1"
                        z.deOdDatuma.EditValue = New Date(Today.Year, Today.Month, 1)
                        z.deDodatuma.EditValue = Today
                        z.RBGVrsta.SelectedIndex = 1
                        Assert.Contains("Mlijeko", JobsBezMenija2Tests.TekstPregleda(Sub() Klik(z.btnSlanjeEmailom)))
                        Using d = UglyToad.PdfPig.PdfDocument.Open(pdf)
                            Dim tekst = String.Join(" ", d.GetPages().Select(Function(x) x.Text))
                            Assert.Contains("Mlijeko", tekst) : Assert.Contains("Hljeb", tekst)
                        End Using
                        ZatvoriPoruke(Sub() z.Close())
                    End Using
                End Sub)
        Finally
            GL_ROBNO = staro(0) : GL_PRO = staro(1)
        End Try
    End Sub

    ''' <summary>The texts of the preview the command opens (each printed cell's), the preview closed.</summary>
    Private Shared Function Celije(ByVal komanda As Action) As List(Of String)
        Dim prije = Application.OpenForms.Cast(Of Form)().ToList()
        Assert.Equal(0, ZatvoriPoruke(komanda))
        Dim p = Application.OpenForms.Cast(Of Form)().Single(Function(x) Not prije.Contains(x))
        Dim svi = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        Dim pogled = p.Controls.Cast(Of Control)().Single(Function(c) c.GetType().Name = "PagesView")
        Dim ps = pogled.GetType().GetField("_ps", svi).GetValue(pogled)
        Dim tekstovi As New List(Of String)
        For Each strana In CType(ps.GetType().GetProperty("Document", svi).GetValue(ps), IEnumerable)
            For Each i In CType(strana.GetType().GetField("Items", svi).GetValue(strana), IEnumerable)
                Dim t = i.GetType().GetField("Text", svi).GetValue(i)
                If t IsNot Nothing Then tekstovi.Add(CStr(t).Trim())
            Next
        Next
        p.Close()
        Return tekstovi
    End Function

    ' CyteRen, PeltaVik and JaldaVan on the invoice (VP Fakture): under CyteRen a header saved without a mark is marked FR and
    ' its print shows each line's catalogue number over its code (A1 under K-1) in the column "catalogue no. code"; under
    ' PeltaVik the invoice marked OL prints the ruling's captions; under JaldaVan a user without the system right cannot
    ' change a line's prices or discounts (without the option he can).
    <Fact>
    Public Sub InvoiceMarkPrintAndPricesFollowCyteRenPeltaVikAndJaldaVan()
        Dim staro = {GL_ROBNO, GL_PRO}
        GL_ROBNO = 1 : GL_PRO = 1
        Dim prava = GetUser.UserRights(gFirmaGUID)
        Dim sistemski = prava.Sistemski
        Try
            JobsLicencaTests.SaLicencom("CyteRen", Sub() Dokumenti())
            Using f As New MainForm
                Dim h = f.Handle
                Dim fak = JobsKnjizenjeTests.Pokreni(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
                Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2))
                Assert.Equal("FR", fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_POS_SIFRAOSIGURANJA))
                Dim ispis = Function() As List(Of String)
                                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnPrint)))
                                Dim p = Application.OpenForms.OfType(Of FakturePrintForm)().Single()
                                Dim c = Celije(Sub() Klik(p.btnPrint))
                                p.Close()
                                Return c
                            End Function
                Dim tekstovi As List(Of String) = Nothing
                JobsLicencaTests.SaLicencom("CyteRen", Sub() tekstovi = ispis())
                Assert.Contains(LR(340) & " " & LR(181), tekstovi)
                Assert.Contains(tekstovi, Function(x) x.StartsWith("K-1") AndAlso x.EndsWith("A1"))
                Klik(fak.btnIzmjeniZaglavlje)
                fak.txtOznaka.Text = "OL"
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(fak.btnSnimiZag)))
                Assert.True(SacekajDok(Function() CStr(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_POS_SIFRAOSIGURANJA)) = "OL"))
                JobsLicencaTests.SaLicencom("PeltaVik", Sub() tekstovi = ispis())
                Assert.Contains("Rješenje:", tekstovi)
                ZatvoriPoruke(Sub() fak.Close())
                prava.Sistemski = 0
                For Each opcija In {"", "JaldaVan"}
                    JobsLicencaTests.SaLicencom(opcija, Sub()
                                           fak = JobsKnjizenjeTests.Pokreni(Of FaktureForm)(f, f.rpVP, f.btnVPFakture)
                                           Assert.Equal(opcija <> "", fak.ceVPC.Properties.ReadOnly AndAlso fak.cePopustPos.Properties.ReadOnly)
                                           ZatvoriPoruke(Sub() fak.Close())
                                       End Sub)
                Next
            End Using
        Finally
            prava.Sistemski = sistemski
            GL_ROBNO = staro(0) : GL_PRO = staro(1)
        End Try
    End Sub

End Class
