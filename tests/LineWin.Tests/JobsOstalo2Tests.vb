Imports System.IO
Imports System.Windows.Forms
Imports LineWin

' Leftovers of the forms and reports that no test ran: each opened from its host screen as a person opens it, the
' program's own code doing the work against the stand-in cloud server (stubs/CloudServer, SefRegistarIPolog.vb answers).
Public Class JobsOstalo2Tests
    Implements IDisposable

    Private server As CloudServer.Server

    Public Sub New()
        gMyDocFolder = Path.Combine(Path.GetTempPath(), "JobsOstalo2Docs_" & Guid.NewGuid().ToString("N")) & "\"
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsOstaloTests.Skladista(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Sacekaj(5)
        server.Stop()
    End Sub

    ' The hotel safe (SafeForm btnPrintaj -> SefSingleReport): of two deposits the focused one prints its guest and what
    ' was left (the other's not); a deposit without a guest is refused first.
    <Fact>
    Public Sub SafeDepositPrintsTheFocusedGuestsDeposit()
        Dim licence = {GL_HOTEL, GL_REAL, GL_BUILD, GL_SERVISI}
        Using f = JobsOstaloTests.Glavna()
            Try
                JobsOstaloTests.Hotel(f)
                Dim s = Otvori(Of SafeForm)(f, f.rpHOTEL, f.hotSafe)
                Klik(s.btnNovi)
                s.txtOpisIn.Text = "Laptop"
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
                For Each par In {({"Gost 101", "Pasos i sat"}), ({"Gost 205", "Novcanik"})}
                    Klik(s.btnNovi)
                    s.txtPartner.Text = par(0)
                    s.txtOpisIn.Text = par(1)
                    Klik(s.btnSnimi)
                Next
                Assert.Equal(2, s.GView.RowCount)
                s.GView.FocusedRowHandle = Enumerable.Range(0, 2).Single(Function(r) CStr(s.GView.GetDataRow(r)("PartnerID")) = "Gost 205")
                Dim tekst = JobsBezMenija2Tests.TekstPregleda(Sub() Klik(s.btnPrintaj))
                ' The guest's name sits in the report header, which the DevExpress stand-in prints without a row.
                Assert.Contains("Novcanik", tekst)
                Assert.Contains(GetUser.Ime & " " & GetUser.Prezime, tekst)
                Assert.DoesNotContain("Pasos i sat", tekst)
                s.Close()
            Finally
                GL_HOTEL = licence(0) : GL_REAL = licence(1) : GL_BUILD = licence(2) : GL_SERVISI = licence(3)
            End Try
        End Using
    End Sub

    ' The register of fiscal devices (ALATI -> ALLFisalizacija -> FiskalizacijaForm; the item shows only with the
    ' Fiskalizacija licence, which the main window not signed in leaves as designed): a device without its IBFU is
    ' refused; two devices of one partner are saved, and the list counts the partner twice, each IBFU and contract once.
    <Fact>
    Public Sub FiscalRegisterSavesTwoDevicesOfAPartnerAndCountsThePartnersDevices()
        server.Stop()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, JobsKnjizenjeTests.Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
        JobsKnjizenjeTests.Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            Dim x = Otvori(Of FiskalizacijaForm)(f, f.rpALATI, f.ALLFisalizacija)
            For Each u In {({"AB123456", "U-1"}), ({"AB654321", "U-2"})}
                Klik(x.btnNovi)
                x.txtPartner.Text = "K1"
                JobsBezMenija2Tests.NapustiPolje(x.txtPartner)
                x.txtUgovor.Text = u(1)
                x.deDatumFiskalizacije.EditValue = Today
                x.cboStatus.EditValue = "FISKALIZOVAN"
                If u(1) = "U-1" Then Assert.Equal(1, ZatvoriPoruke(Sub() Klik(x.btnPrintaj)))
                x.txtIBFU.Text = u(0)
                Klik(x.btnPrintaj)
            Next
            Dim t = CType(x.GControl.DataSource, DataTable)
            Assert.Equal({"AB123456|Kupac d.o.o.|U-1|2|1|1", "AB654321|Kupac d.o.o.|U-2|2|1|1"},
                         t.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r("IBFU"), r("P_NAZIV"), r("UGOVOR"), r("P"), r("I"), r("U"))).OrderBy(Function(v) v).ToArray())
            Klik(x.btnIzlaz)
        End Using
    End Sub

    ' The fiscal printer's cash deposit (ALATI -> btnPOMFiskalni -> FiskalnePostavkeForm, btnUnosNovca -> InputForma): an
    ' amount with decimals is refused; 13 is sent as a deposit, -5 as a payout, each as the NSC printer's command file.
    <Fact>
    Public Sub CashDepositAsksTheAmountAndSendsDepositAndPayoutToThePrinter()
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsOstalo2NSC_" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Using f As New MainForm
            Dim h = f.Handle
            Dim s = JobsAlatiTests.Pokreni(Of FiskalnePostavkeForm)(f, f.rpALATI, f.btnPOMFiskalni)
            s.rgPrinteri.EditValue = CShort(FiskalniPrinter.NSC)
            s.txtOUT.Text = folder
            ' Answers the amount's question with the text; gives how many other windows (messages) it closed.
            Dim unesi = Function(iznos As String) As Integer
                            Dim poruke = 0
                            Using t As New Timer With {.Interval = 100}
                                AddHandler t.Tick, Sub()
                                                       Dim m = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                                                       If TypeOf m Is InputForma Then
                                                           CType(m, InputForma).txtUpis.Text = iznos
                                                           CType(m, InputForma).btnOK.PerformClick()
                                                       ElseIf m IsNot Nothing Then
                                                           m.Close() : poruke += 1
                                                       End If
                                                   End Sub
                                t.Start()
                                Klik(s.btnUnosNovca)
                                t.Stop()
                            End Using
                            Return poruke
                        End Function
            Assert.Equal(1, unesi("12,40"))
            Assert.False(File.Exists(folder & "Komande.txt"))
            For Each par In {({"13", "0;13"}), ({"-5", "1;5"})}
                Assert.Equal(0, unesi(par(0)))
                Assert.Contains(par(1), File.ReadAllText(folder & "Komande.txt"))
            Next
            s.Close()
        End Using
        Directory.Delete(folder, True)
    End Sub


    ' The fiscal printer's duplicates (ALATI -> btnPOMFiskalni -> FiskalnePostavkeForm, btnStampatiDuplikat) on an NSC
    ' printer: a receipt number with a letter is refused with a warning.
    <Fact>
    Public Sub ReceiptDuplicateOnNSCRefusesANumberWithALetter()
        Using f As New MainForm
            Dim h = f.Handle
            Dim s = JobsAlatiTests.Pokreni(Of FiskalnePostavkeForm)(f, f.rpALATI, f.btnPOMFiskalni)
            s.rgPrinteri.EditValue = CShort(FiskalniPrinter.NSC)
            s.rgDuplikati.SelectedIndex = 0
            s.txtBroj.Text = "12a"
            Assert.Contains("Fiskalnog računa", JobsAlatiTests.TekstoviPoruka(Sub() Klik(s.btnStampatiDuplikat)).Single())
            s.Close()
        End Using
    End Sub

End Class
