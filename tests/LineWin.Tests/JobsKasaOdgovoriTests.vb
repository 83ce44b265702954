Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin
Imports Microsoft.Win32

' The answers the stand-in cloud server works out for the tills, CRM and the loyalty club (stubs/CloudServer/Kasa.vb), as
' the program's screens reach them: a till's receipt reclaimed by its fiscal number (the till's seed and NSC printer as
' JobsPOS2Tests'), the call centre's balance of a partner with a posted invoice (JobsKnjizenjeTests' seed and invoice),
' points moved from one loyalty card to another (two members, whose save names no columns: the server's seed), the
' code lists' accounts carried by file to a company that keeps none and a fiscal device's technical tickets (the CRM's
' kind "Tehnički pregled", id 1030 as the program names it: the server's seed).
Public Class JobsKasaOdgovoriTests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        Prijavi()
        Dim folder = JobsKnjizenjeTests.Podaci()
        Dim ds As New DataSet("Kontakte")
        Dim t = ds.Tables.Add("Kontakti")
        For Each k In {"KontaktID", "BrojKartice", "GrupaKartice", "Ime", "Prezime", "Adresa", "GradID", "GRAD"}
            t.Columns.Add(k)
        Next
        t.Rows.Add(1, "100001", 1, "Ana", "Anic", "Titova 1", 0, "")
        t.Rows.Add(2, "100002", 1, "Marko", "Maric", "Titova 2", 0, "")
        ds.WriteXml(Path.Combine(folder, "Kontakte.xml"), XmlWriteMode.IgnoreSchema)
        Dim vrste As New DataSet("CRMVrste")
        vrste.Tables.Add("tblCRMVrste")
        For Each k In {"VR_ID", "VR_TIPID", "VR_NAZIV"}
            vrste.Tables(0).Columns.Add(k)
        Next
        vrste.Tables(0).Rows.Add(1030, CInt(CRMSingle.enTip.Proizvodi), "Tehnički pregled")
        vrste.WriteXml(Path.Combine(folder, "CRMVrste.xml"), XmlWriteMode.IgnoreSchema)
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, folder, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Clicks a bar item with InputBox's answer typed into the modal window it opens (OK); any other modal is closed.</summary>
    Private Shared Sub KlikniSaOdgovorom(ByVal dugme As Object, ByVal odgovor As String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Return
                                   Dim sve As Func(Of Control, IEnumerable(Of Control)) = Nothing
                                   sve = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(d) {d}.Concat(sve(d)))
                                   Dim tb = sve(m).OfType(Of TextBox)().FirstOrDefault()
                                   Dim ok = sve(m).OfType(Of Button)().FirstOrDefault(Function(x) x.DialogResult = DialogResult.OK OrElse x.Text.Replace("&", "").ToUpper() = "OK")
                                   If tb Is Nothing OrElse ok Is Nothing Then m.Close() : Return
                                   tb.Text = odgovor
                                   ok.PerformClick()
                               End Sub
            t.Start()
            dugme.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dugme, New Object() {Nothing})
            t.Stop()
        End Using
    End Sub

    ''' <summary>
    ''' Runs the call; the file dialog it opens (one of its own) gets the file's path and its Open or Save button as a
    ''' person picks the file, each other modal window is closed; gives how many were closed.
    ''' </summary>
    Private Shared Function UDatoteku(ByVal putanja As String, ByVal poziv As Action) As Integer
        Dim zatvoreno = 0
        Dim sve As Func(Of Control, IEnumerable(Of Control)) = Nothing
        sve = Function(c) c.Controls.Cast(Of Control)().SelectMany(Function(d) {d}.Concat(sve(d)))
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Return
                                   Dim ime = sve(m).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle <> ComboBoxStyle.DropDownList)
                                   Dim dugme = sve(m).OfType(Of Button)().FirstOrDefault(Function(b) {"Open", "Save"}.Contains(b.Text.Replace("&", "")))
                                   If ime Is Nothing OrElse dugme Is Nothing Then
                                       m.Close() : zatvoreno += 1
                                   Else
                                       ime.Text = putanja
                                       dugme.PerformClick()
                                   End If
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return zatvoreno
    End Function

    ''' <summary>The rows of a grid's table as "a|b|..." of the columns named, sorted.</summary>
    Private Shared Function Redovi(ByVal izvor As Object, ParamArray kolone As String()) As String()
        Dim t = If(TypeOf izvor Is DataView, CType(izvor, DataView).ToTable(), CType(izvor, DataTable))
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", kolone.Select(Function(k) If(TypeOf r(k) Is Decimal, CDec(r(k)).ToString("0.00", Globalization.CultureInfo.InvariantCulture), Convert.ToString(r(k)))))).OrderBy(Function(x) x).ToArray()
    End Function

    ' MP "POS kasa" with an NSC printer: milk and two breads are sold, the printer's receipt number 1 goes into the sale;
    ' "reclaimed" (Reklamirani) with that number loads the receipt's two lines back with their quantities negated.
    <Fact>
    Public Sub TillReclaimsTheReceiptOfAFiscalNumber()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsPOSTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        Const kljuc As String = "Software\lorneTra\LineWin"
        Dim staro = GL_PRO
        GL_PRO = 1
        Using rk = Registry.CurrentUser.CreateSubKey(kljuc)
            rk.SetValue("ELPOSProdavnica", "2") : rk.SetValue("ELPOSKasa", "1")
        End Using
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsKasaOdgovori_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Dim postavke = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID) & "FiskalnePostavke.xml"
        Directory.CreateDirectory(Path.GetDirectoryName(postavke.Replace("\", Path.DirectorySeparatorChar)))
        Try
            Dim fisk As New DataTable("Fiskalni")
            fisk.Columns.Add("driver", GetType(Short))
            For Each k In {"model", "iosa", "outfolder", "infolder"}
                fisk.Columns.Add(k, GetType(String))
            Next
            fisk.Rows.Add(CShort(FiskalniPrinter.NSC), "F", "", folder, folder)
            fisk.WriteXml(postavke, XmlWriteMode.WriteSchema)
            Assert.Equal(0, ZatvoriPoruke(Sub()
                                              JobsPOSTests.Ucitaj()
                                              ' The article groups of this server (the other tests' are those of JobsKnjizenjeTests' seed).
                                              classArtikliKategorije.QueueGrupeArtikala(1)
                                              InicijalizacijaPosKase()
                                              InicijalizacijaFiskalnihUredjaja()
                                          End Sub))
            Using uredjaj As New CloudServer.FiskalniUredjaj(folder, folder), f As New MainForm
                Dim kasa = Otvori(Of POSForm)(f, f.rpMP, f.btnMPPOS)
                Dim h = kasa.Handle
                Assert.Equal(0, ZatvoriPoruke(Sub() JobsPOSTests.Ucitana(kasa)))
                GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.txtSifra, New Object() {EventArgs.Empty})
                For Each a In {Tuple.Create("A1", 1D), Tuple.Create("A2", 2D)}
                    kasa.ceKolicina.EditValue = a.Item2
                    JobsPOSTests.Unesi(kasa.txtSifra, a.Item1)
                Next
                Assert.Equal(0, ZatvoriPoruke(Sub() kasa.btnPrint.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kasa.btnPrint, New Object() {Nothing})))
                Dim zag = JobsPOSTests.Polje(Of Integer)(kasa, "zagID")
                Assert.True(SacekajDok(Function() New classRMZag(zag).P26_RMZ_BF = "1"))
                Assert.Equal(0, CType(kasa.GCC.DataSource, DataTable).Rows.Count)

                KlikniSaOdgovorom(kasa.btnReklamirani, "1")
                Assert.Equal({"A1|Mlijeko|-1.00|-2.00", "A2|Hljeb|-2.00|-2.00"}, Redovi(kasa.GCC.DataSource, "RMS_SIFRA", "ART_NAZIV", "RMS_IZLAZ", "RMS_IZLAZMPV"))
                ZatvoriPoruke(Sub() kasa.Close())
            End Using
        Finally
            GL_PRO = staro
            If File.Exists(postavke) Then File.Delete(postavke)
            InicijalizacijaFiskalnihUredjaja()
            Directory.Delete(folder, True)
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSProdavnica", False)
            Registry.CurrentUser.OpenSubKey(kljuc, True)?.DeleteValue("ELPOSKasa", False)
        End Try
    End Sub

    ' ALATI "Call Center": a call about K1, saved once its invoice (gross 40.95) is posted, shows K1's balance on its
    ' buyer's account.
    <Fact>
    Public Sub CallCentreShowsTheBalanceOfThePartnersPostedInvoice()
        JobsKnjizenjeTests.Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                JobsKnjizenjeTests.ProknjizenaVPFaktura(f)
                Dim c = JobsAlatiTests.Pokreni(Of CallCentarForm)(f, f.rpALATI, f.ALL_CloudCallCentar)
                c.txtPartner.Text = "K1" : c.txtVrsta.Text = "Opomena" : c.meOpis.Text = "Dug po fakturi"
                Klik(c.btnSnimi)
                Assert.Equal("Saldo: " & FMDec(40.95D, 2), c.lblSaldo.Text)
                c.Close()
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' ALATI loyalty cards (ALEvsazaCard -> MALPotrosackeKartice): 50 points written to card 100001 (MALUpisBodova), 20 of
    ' them moved to card 100002 (Prenos bodova -> MALPrenosBodova); each card's overview lists its share of the move.
    <Fact>
    Public Sub LoyaltyPointsMoveFromOneCardToAnother()
        JobsKnjizenjeTests.Sifre()
        classKontakti.QueueKontakti()
        Assert.True(SacekajDok(Function() classKontakti.cacheKontakti IsNot Nothing AndAlso classKontakti.cacheKontakti.Rows.Count = 2))
        Using f As New MainForm
            Dim h = f.Handle
            Dim k = JobsAlatiTests.Pokreni(Of MALPotrosackeKartice)(f, f.rpALATI, f.ALEvsazaCard)
            Klik(k.btnUpisBodova)
            Dim u = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of MALUpisBodova)().Single())
            JobsAlatiTests.Unesi(u.txtNaKarticu, "100001")
            u.txtNapomena.Text = "Nagrada" : u.ceBodovi.EditValue = 50D
            Assert.Single(JobsAlatiTests.TekstoviPoruka(Sub() Klik(u.btnUpis)))
            Sacekaj(5)
            u.Close()

            Klik(k.btnPrenosBodova)
            Dim p = JobsAlatiTests.Ucitaj(f.MdiChildren.OfType(Of MALPrenosBodova)().Single())
            JobsAlatiTests.Unesi(p.txtSaKartice, "100001")
            JobsAlatiTests.Unesi(p.txtNaKarticu, "100002")
            p.seBodovi.EditValue = 20D : p.txtNapomena.Text = "Prenos"
            Assert.Single(JobsAlatiTests.TekstoviPoruka(Sub() Klik(p.btnPrenesi)))
            p.Close()

            For Each kartica In {({"100001", "100001|1|-20.00|Prenos", "100001|1|50.00|Nagrada"}), ({"100002", "100002|2|20.00|Prenos"})}
                k.txtSifra.Text = kartica(0)
                Klik(k.btnOsvjezi)
                Assert.Equal(kartica.Skip(1).ToArray(), Redovi(k.GControl.DataSource, "MAL_KARTICA", "MAL_POTROSACID", "MAL_BROJBODOVA", "MAL_NAPOMENA"))
            Next
            k.Close()
        End Using
    End Sub

    ' SIF "Općine" (DrzaveKantoniOpcineForm): a country, its canton and a city with its tax account saved, the code lists
    ' exported to a file (option "Export računa XML"); on a company that keeps none (the server started anew) the file
    ' imported (option "Import računa XML", its message closed): the code lists read again hold the three, the city with its
    ' account under the canton.
    <Fact>
    Public Sub CodeListsAccountsCarriedByFileToACompanyThatKeepsNone()
        Dim datoteka = Path.Combine(Path.GetTempPath(), "JobsKasaRacuni_" & Guid.NewGuid().ToString("N") & ".xml")
        JobsKnjizenjeTests.Sifre()
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim cache As Func(Of DataTable)() = {Function() classDrzaveKantoniOpcine.cacheDrzave, Function() classDrzaveKantoniOpcine.cacheKantoni, Function() classDrzaveKantoniOpcine.cacheGradovi}
                Dim d As DrzaveKantoniOpcineForm = Nothing
                For i = 0 To 2
                    d = JobsKnjizenjeTests.Pokreni(Of DrzaveKantoniOpcineForm)(f, f.rpSIF, f.SIFOpcine)
                    Klik({CType(d.btnNovaDrzava, Control), d.btnNoviKanton, d.btnNoviGrad}(i))
                    d.txtG_GRADIME.Text = {"FBiH", "Centar", "Sarajevo"}(i) : d.txtG_POR_RACUN.Text = {"", "", "1411965320008475"}(i)
                    Klik(d.btnPrintaj)
                    Dim c = cache(i)
                    Assert.True(SacekajDok(Function() c().Rows.Count = 1 AndAlso CInt(c().Rows(0)(0)) > 0))
                    If i < 2 Then Klik(d.btnIzlaz)
                Next
                Assert.Equal(0, UDatoteku(datoteka, Sub() d.cboOpcije.EditValue = 5S))
                Assert.True(File.Exists(datoteka))

                server.Stop()
                server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsKnjizenjeTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
                server.Start()
                classDrzaveKantoniOpcine.QueueGradovi(1)
                Assert.Equal(0, classDrzaveKantoniOpcine.cacheGradovi.Rows.Count)
                Assert.Equal(1, UDatoteku(datoteka, Sub() d.cboOpcije.EditValue = 6S))
                Dim kanton = classDrzaveKantoniOpcine.cacheKantoni.Rows.Cast(Of DataRow)().Single()
                Assert.Equal({"FBiH", "Centar"}, {CStr(classDrzaveKantoniOpcine.cacheDrzave.Rows.Cast(Of DataRow)().Single()("DR_IME")), CStr(kanton("K_KANTON"))})
                Assert.Equal({"Sarajevo|1411965320008475|" & CStr(kanton("KANTON_ID"))}, Redovi(classDrzaveKantoniOpcine.cacheGradovi, "G_GRADIME", "G_POR_RACUN", "KANTON_ID"))
                Klik(d.btnIzlaz)
            End Using
        Finally
            If File.Exists(datoteka) Then File.Delete(datoteka)
        End Try
    End Sub

    ' SIF "Općine" (DrzaveKantoniOpcineForm), option "Import računa XML" with a file that is no XML: its message is shown
    ' and closed, and the option box is empty again for the next pick.
    <Fact>
    Public Sub CodeListsImportOfAFileThatIsNoXmlShowsItsMessage()
        Dim datoteka = Path.Combine(Path.GetTempPath(), "JobsKasaRacuni_" & Guid.NewGuid().ToString("N") & ".xml")
        File.WriteAllText(datoteka, "DR_IME;K_KANTON")
        JobsKnjizenjeTests.Sifre()
        Try
            Using f As New MainForm
                Dim h = f.Handle
                Dim d = JobsKnjizenjeTests.Pokreni(Of DrzaveKantoniOpcineForm)(f, f.rpSIF, f.SIFOpcine)
                Assert.Equal(1, UDatoteku(datoteka, Sub() d.cboOpcije.EditValue = 6S))
                Assert.Null(d.cboOpcije.EditValue)
                Klik(d.btnIzlaz)
            End Using
        Finally
            File.Delete(datoteka)
        End Try
    End Sub

    ' ALATI "Fiskalizacija" (FiskalizacijaForm): a device of K1 saved, a technical ticket made from its context menu ("new
    ' CRM": CRMSingle, type products, its kind the program's "Tehnički pregled") with a note; the device opened again
    ' (Izmjeni) lists the ticket under it with its kind, IBFU, date and note.
    <Fact>
    Public Sub FiscalDeviceListsItsTechnicalTickets()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim x = Otvori(Of FiskalizacijaForm)(f, f.rpALATI, f.ALLFisalizacija)
            Klik(x.btnNovi)
            x.txtPartner.Text = "K1"
            JobsBezMenija2Tests.NapustiPolje(x.txtPartner)
            x.txtUgovor.Text = "U-1"
            x.deDatumFiskalizacije.EditValue = Today
            x.cboStatus.EditValue = "FISKALIZOVAN"
            x.txtIBFU.Text = "AB123456"
            Klik(x.btnPrintaj)
            x.GView.FocusedRowHandle = x.GView.LocateByValue(0, x.colIBFU, "AB123456")
            x.cm_NoviTehnicki.PerformClick()
            Dim z = Application.OpenForms.OfType(Of CRMSingle)().Single()
            z.txtNapomena.Text = "Redovni servis"
            ZatvoriPoruke(Sub() Klik(z.btnSnimi))
            Assert.True(z.IsDisposed)
            x.GView.FocusedRowHandle = x.GView.LocateByValue(0, x.colIBFU, "AB123456")
            Klik(x.btnIzmjeni)
            Dim t = CType(x.GC2.DataSource, DataTable)
            Assert.Equal({"Tehnički pregled|AB123456|Redovni servis"}, Redovi(t, "VRSTA", "IBFU", "NAPOMENA"))
            Assert.Equal(Today, CDate(t.Rows(0)("DATUM")).Date)
            ZatvoriPoruke(Sub() x.Close())
        End Using
    End Sub

End Class
