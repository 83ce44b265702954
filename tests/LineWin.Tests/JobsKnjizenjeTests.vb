Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The posting of documents into the general ledger and the VAT books as the program runs it: a saved invoice is
' posted from its screen's Knjizi through the posting dialog (order type, number, date), the stand-in cloud server
' (stubs/CloudServer/Knjizenje.vb) makes the order's lines from the kept invoice, and the ledger's inquiries, the
' VAT book and the VAT return read them back.
Public Class JobsKnjizenjeTests
    Implements IDisposable

    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        server = New CloudServer.Server(New Uri(modPomocneFunkcije.CloudBaseAddress()).Port, Podaci(), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "users.xml"))
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ' What the invoices start from (as JobsFUTests): warehouse 1, the buyer K1, the buyers', income and output VAT
    ' accounts, two services with their income account, the tariff, the order type 10 and the company's record with its
    ' buyers' and output VAT accounts (the posting's settings), written as the server's seed (rows only).
    Friend Shared Function Podaci() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "JobsKnjizenje_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim pisi = Sub(porodica As String, tabela As String, kolone As String(), redovi As Object()())
                       Dim ds As New DataSet(Path.GetFileName(porodica))
                       Dim t = ds.Tables.Add(tabela)
                       For Each k In kolone
                           t.Columns.Add(k)
                       Next
                       For Each r In redovi
                           t.Rows.Add(r)
                       Next
                       ds.WriteXml(Path.Combine(folder, porodica & ".xml"), XmlWriteMode.IgnoreSchema)
                   End Sub
        pisi("Partneri", "tblPartneri", {"P_SIFRA", "P_NAZIV", "P_TIP", "P_JIB", "P_Aktivno"}, {New Object() {"K1", "Kupac d.o.o.", "254", "4200000000001", 1}})
        pisi("Konta", "tblKonta", {"K_KONTO", "K_OPISKONTA", "K_TIPKONTA", "K_Aktivno"},
             {New Object() {"2110", "Kupci u zemlji", "152", 1}, New Object() {"6110", "Prihodi od usluga", Nothing, 1}, New Object() {"6120", "Prihodi od prodaje robe", Nothing, 1},
              New Object() {"4700", "Obaveze za izlazni PDV", Nothing, 1}})
        pisi("ObrJed", "tblObrJed", {"OJ_ID", "OJ_NAZIV", "OJ_Aktivno"}, {New Object() {"1", "Centrala", 1}})
        pisi("Tarife", "tblTarife", {"TAR_BROJ", "TAR_NAZIV", "TAR_POSTO", "TAR_Aktivno"}, {New Object() {"E", "PDV 17%", "17", 1}})
        pisi("Sklad", "tblSklad", {"SKL_ID", "SKL_NAZIV", "SKL_VRSTA_SKLADISTA", "SKL_AKTIVNO"}, {New Object() {1, "Usluge", 1, 1}})
        pisi("GrupeArtikala", "tblArtGrupe", {"AGP_ID", "AGP_NAZIV"}, {New Object() {"1", "Usluge"}})
        pisi("Artikli", "tblArtikli", {"ART_SIFRA", "ART_NAZIV", "ART_JM", "ART_GRUPA", "ART_TARIFA", "ART_VRSTA", "ART_AKTIVNO", "ART_MASA", "ART_MASABRUTO", "ART_USLUGEPRIHOD"},
             {New Object() {"U1", "Servis racunara", "h", "1", "E", Nothing, Nothing, "50", "58.5", "6110"}, New Object() {"U2", "Odrzavanje mreze", "h", "1", "E", Nothing, Nothing, "30", "35.1", "6110"},
              New Object() {"A1", "Mlijeko", "l", "1", "E", "0", "true", Nothing, Nothing, "6120"}, New Object() {"A2", "Hljeb", "kom", "1", "E", "0", "true", Nothing, Nothing, "6120"}})
        ' The wholesale warehouse's prices of the goods and the signed-in user's right on it (as JobsFaktureTests).
        pisi("SkladCijene_Stream", "tblSkladCijene", {"SKC_SKLADISTE", "SKC_SIFRA", "SKC_NC", "SKC_CIJENABEZ", "SKC_CIJENASA", "SKC_AKTIVNO"},
             {New Object() {1, "A1", "8", "10", "11.70", "true"}, New Object() {1, "A2", "4", "5", "5.85", "true"}})
        pisi("SkladUserRights", "tblSkladUserRights", {"SUR_ID", "SUR_USERID", "SUR_SKLADISTE", "SUR_VRSTAPRAVA"}, {New Object() {1, GetUser.UserID, 1, 4}})
        pisi("VrsteNaloga", "tblVrsteNaloga", {"VN", "VN_NAZIV", "VN_Aktivno"}, {New Object() {"10", "Izlazne fakture", 1}})
        Directory.CreateDirectory(Path.Combine(folder, DemoFirma))
        pisi(Path.Combine(DemoFirma, "MojaFirma"), "MojaFirma", {"KontoKupacBHPravno", "KontoIzlazniPDV"}, {New Object() {"2110", "4700"}})
        Return folder
    End Function

    ''' <summary>Opens the screen from its ribbon item and runs its Load, which a shown main window's MDI child gets (the test's main window stays hidden).</summary>
    Friend Shared Function Pokreni(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Dim s = Otvori(Of T)(f, strana, komanda)
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {EventArgs.Empty})
        Return s
    End Function

    Friend Shared Sub NapustiPolje(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Friend Shared Sub Unesi(ByVal polje As Control, ByVal tekst As String)
        polje.Text = tekst
        Dim e As New System.ComponentModel.CancelEventArgs()
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {e})
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(polje, New Object() {EventArgs.Empty})
    End Sub

    Friend Shared Sub Sifre()
        classPartneri.QueuePartneri(1) : classKonta.QueueKonta(1) : classObrJed.QueueObrJed(1) : classVrsteNaloga.QueueVrsteNaloga(1)
        classTarife.QueueTarife(1) : classArtikliKategorije.QueueGrupeArtikala(1) : classArtikal.QueueArtikli(1)
        classSklad.QueueSklad(1) : OsvjeziMojaFirma(gFirmaGUID)
        classSklad.QueueSkladUserRights(1) : classCjenovnik.QueueSkladCijene_Stream(1)
        classDrzaveKantoniOpcine.QueueDrzave(1) : classDrzaveKantoniOpcine.QueueKantoni(1) : classDrzaveKantoniOpcine.QueueGradovi(1)
    End Sub

    ''' <summary>Runs the call, answers each message box it opens (yes to a question, else closes it); gives how many.</summary>
    Friend Shared Function Odgovori(ByVal poziv As Action) As Integer
        Dim n = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                                   If m Is Nothing Then Exit Sub
                                   n += 1
                                   Dim da = Dugmad(m).FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text.Replace("&", "") = "Yes")
                                   If da Is Nothing Then m.Close() Else da.PerformClick()
                               End Sub
            t.Start()
            poziv()
            t.Stop()
        End Using
        Return n
    End Function

    Private Shared Iterator Function Dugmad(ByVal c As Control) As IEnumerable(Of Button)
        For Each d As Control In c.Controls
            If TypeOf d Is Button Then Yield CType(d, Button)
            For Each b In Dugmad(d)
                Yield b
            Next
        Next
    End Function

    ''' <summary>The wholesale invoices of the VP page (FaktureForm; or those of another page's item), with its Load raised and its list read.</summary>
    Friend Shared Function Fakture(ByVal f As MainForm, Optional ByVal strana As Object = Nothing, Optional ByVal komanda As Object = Nothing) As FaktureForm
        Dim fak = Otvori(Of FaktureForm)(f, If(strana, f.rpVP), If(komanda, f.btnVPFakture))
        Dim h = fak.Handle
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fak, New Object() {EventArgs.Empty})
        Sacekaj(5)
        Assert.True(SacekajDok(Function() fak.GCZag.DataSource IsNot Nothing))
        Return fak
    End Function


    ''' <summary>
    ''' Runs the call; the posting dialog (T) it opens gets Knjizi clicked once as it stands (no order number: the warning
    ''' it shows is closed), then as popuni fills it; gives how many warnings were closed. A dialog still open after
    ''' that (a refused posting) is closed.
    ''' </summary>
    Friend Shared Function Proknjizi(Of T As Form)(ByVal poziv As Action, ByVal popuni As Action(Of T), ByVal knjizi As Func(Of T, Control)) As Integer
        Dim poruke = 0, korak = 0
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    Dim m = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                                    If m Is Nothing Then Exit Sub
                                    If Not TypeOf m Is T Then
                                        poruke += 1
                                        m.Close()
                                        Exit Sub
                                    End If
                                    korak += 1
                                    If korak > 2 Then m.Close() : Exit Sub
                                    If korak = 2 Then popuni(CType(m, T))
                                    ' The click runs from the dialog's own message loop, so that the tick can close the warning it shows.
                                    m.BeginInvoke(New MethodInvoker(Sub() Klik(knjizi(CType(m, T)))))
                                End Sub
            tm.Start()
            poziv()
            tm.Stop()
        End Using
        Return poruke
    End Function

    ''' <summary>A service invoice of K1 (U1 2 h, U2 3 h: net 190, VAT 32.30) saved on its screen, then posted from it on order 10-1; gives the invoice's id.</summary>
    Friend Shared Function ProknjizenaFaktura(ByVal f As MainForm) As Integer
        Dim s = Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
        Try
            Klik(s.btnNovoZaglavlje)
            s.txtBroj.Text = "F-1"
            s.txtKontoPar.Text = "2110" : NapustiPolje(s.txtKontoPar)
            s.txtKupac.Text = "K1" : NapustiPolje(s.txtKupac)
            s.txtObrJed.Text = "1" : NapustiPolje(s.txtObrJed)
            Klik(s.btnSnimiZag)
            Assert.True(SacekajDok(Function() CInt(s.GVZag.GetFocusedRowCellValue(s.colID)) > 0))
            For Each stavka In {({"U1", "2"}), ({"U2", "3"})}
                Klik(s.btnNovaStavka)
                Unesi(s.txtSifra, stavka(0))
                s.ceKolicina.EditValue = CDec(stavka(1))
                NapustiPolje(s.ceKolicina)
                Klik(s.btnSnimiSta)
            Next
            Dim id = CInt(s.GVZag.GetFocusedRowCellValue(s.colID))
            Assert.True(SacekajDok(Function() classRMSta.PopulateGridStaFakt(id).Rows.Count = 2))
            ' The screen's own answers of the line saves come back to it before it closes.
            Assert.True(SacekajStavke(s.GVSta))
            ' The saved invoice as the list shows it on the next opening, its lines read: now it can be posted.
            s.Close()
            s = Pokreni(Of FUFaktureForm)(f, f.rpFU, f.btnFaktureUsluga)
            Assert.True(SacekajDok(Function() s.btnKnjizi.Enabled))
            Dim poruke = Proknjizi(Of KnjizenjeGKForm)(Sub() Klik(s.btnKnjizi),
                                                      Sub(d)
                                                          d.lueVN.EditValue = "10"
                                                          d.txtNalog.Text = "1"
                                                      End Sub, Function(d) d.btnKnjizi)
            Assert.Equal(1, poruke)
            Return id
        Finally
            ' The screen's background reads (the years' list it refreshes after the posting) answer before it closes.
            Sacekaj(10)
            s.Close()
        End Try
    End Function

    ''' <summary>A wholesale invoice of K1 (A1 2 x 10, A2 3 x 5) saved on the VP page's invoices (or another page's) and posted from the list on order 10-2 (or the number given; once warned without the number); the posted invoice leaves the list.</summary>
    Friend Shared Sub ProknjizenaVPFaktura(ByVal f As MainForm, Optional ByVal strana As Object = Nothing, Optional ByVal komanda As Object = Nothing, Optional ByVal nalog As String = "2")
        Dim fak = Fakture(f, strana, komanda)
        Klik(fak.btnNovoZaglavlje)
        Odgovori(Sub()
                     Unesi(fak.txtKupac, "K1")
                     Unesi(fak.txtKontoPar, "2110")
                     Unesi(fak.txtObrJed, "1")
                     Klik(fak.btnSnimiZag)
                 End Sub)
        Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso CInt(fak.GVZag.GetFocusedRowCellValue(fak.colRMZ_ID)) > 0))
        Klik(fak.btnNovaStavka)
        For Each s In {({"A1", 2D, 10D}), ({"A2", 3D, 5D})}
            Odgovori(Sub()
                         Unesi(fak.txtSifra, CStr(s(0)))
                         Assert.True(SacekajDok(Function() IsNumeric(fak.lblSkladRaspolozivo.Text)))
                         fak.ceKolicina.EditValue = s(1)
                         Unesi(fak.ceKolicina, CStr(s(1)))
                         fak.ceVPC.EditValue = s(2)
                         Unesi(fak.ceVPC, CStr(s(2)))
                     End Sub)
            ' Sold over the (empty) stock: yes.
            Odgovori(Sub() Klik(fak.btnSnimiSta))
        Next
        Assert.True(SacekajDok(Function() fak.GVSta.RowCount = 2 AndAlso Enumerable.Range(0, 2).All(Function(i) CInt(fak.GVSta.GetRowCellValue(i, fak.colRMS_ID)) > 0)))
        Klik(fak.btnOtkaziSta)
        Sacekaj(10)
        ZatvoriPoruke(Sub() fak.Close())

        fak = Fakture(f, strana, komanda)
        Assert.True(SacekajDok(Function() fak.GVZag.RowCount = 1 AndAlso fak.GVSta.RowCount = 2 AndAlso fak.btnKnjizi.Enabled))
        Dim poruke = Proknjizi(Of KnjizenjeRobnoForm)(Sub() Klik(fak.btnKnjizi),
                                                     Sub(d)
                                                         d.lueVN.EditValue = "10"
                                                         d.txtNalog.Text = nalog
                                                     End Sub, Function(d) d.btnKnjizi)
        Assert.Equal(1, poruke)
        Assert.Equal(0, fak.GVZag.RowCount)
        Sacekaj(10)
        ZatvoriPoruke(Sub() fak.Close())
    End Sub

    ''' <summary>A balance row as "account:debit/credit" of the period.</summary>
    Friend Shared Function Stanja(ByVal t As DataTable) As IEnumerable(Of String)
        Dim n = Function(r As DataRow, k As String) CDec(r(k)).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("KONTO")) & ":" & n(r, "D2") & "/" & n(r, "P2")).OrderBy(Function(x) x)
    End Function

    ' A service invoice posted from its screen (Knjizi): once without the order's number (warned, nothing posted),
    ' then on order 10-1. The trial balance of the year shows the order the server made from the invoice: the buyer's
    ' account with the gross, the services' income account with the net and the output VAT account with the tax.
    <Fact>
    Public Sub PostedServiceInvoiceShowsAsAnOrderInTheTrialBalance()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            ProknjizenaFaktura(f)
            ' The order is listed among the ledger's orders.
            Assert.Contains("10-1-" & Now.Year, classGKDnevni.PopulateTreeListView(0, 0, CShort(Now.Year)).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("LokalniID"))))
            Dim b = Pokreni(Of GKBrutoBilansForm)(f, f.rpGK, f.GKBrutoBilans)
            Try
                b.deOdDatum.EditValue = New Date(Now.Year, 1, 1)
                b.deDoDatum.EditValue = New Date(Now.Year, 12, 31)
                Using r = CType(b.NapraviIzvjestaj(), GKBrutoBilans)
                    Assert.Equal({"2110:222.30/0.00", "4700:0.00/32.30", "6110:0.00/190.00"}, Stanja(r.RmIzvjestaji1.Tables("BrutoBilans")))
                End Using
            Finally
                b.Close()
            End Try
        End Using
    End Sub

    ' A wholesale invoice (A1 2 x 10, A2 3 x 5: net 35, VAT 5.95) saved on the VP page's invoices, then posted from the
    ' list (Knjizi, the goods documents' posting dialog): once without the order's number (warned, nothing posted), then
    ' on order 10-2. The posted invoice leaves the list, and the trial balance shows the order the server made: the
    ' buyer's account, the goods' income account and the output VAT account.
    <Fact>
    Public Sub PostedWholesaleInvoiceLeavesTheListAndShowsInTheTrialBalance()
        Sifre()
        Dim staro = GL_PRO
        GL_PRO = 1
        Try
            Using f As New MainForm
                Dim h = f.Handle
                ProknjizenaVPFaktura(f)

                Dim b = Pokreni(Of GKBrutoBilansForm)(f, f.rpGK, f.GKBrutoBilans)
                Try
                    b.deOdDatum.EditValue = New Date(Now.Year, 1, 1)
                    b.deDoDatum.EditValue = New Date(Now.Year, 12, 31)
                    Using r = CType(b.NapraviIzvjestaj(), GKBrutoBilans)
                        Assert.Equal({"2110:40.95/0.00", "4700:0.00/5.95", "6120:0.00/35.00"}, Stanja(r.RmIzvjestaji1.Tables("BrutoBilans")))
                    End Using
                Finally
                    b.Close()
                End Try
            End Using
        Finally
            GL_PRO = staro
        End Try
    End Sub

    ' The KIF (gkKIF) of the year after the service invoice is posted: one row, the buyer with the invoice's base, tax
    ' and gross; the KUF (gkKUF) stays empty.
    <Fact>
    Public Sub KifShowsThePostedInvoicesVat()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            ProknjizenaFaktura(f)
            For Each par In {Tuple.Create(CObj(f.gkKIF), 1), Tuple.Create(CObj(f.gkKUF), 0)}
                Dim k = Pokreni(Of GKKUFKIFForm)(f, f.rpGK, par.Item1)
                Try
                    Assert.Equal(par.Item2, k.GView.RowCount)
                    If par.Item2 = 1 Then
                        Assert.Equal("K1", k.GView.GetRowCellValue(0, "P_SIFRA"))
                        Assert.Equal("Kupac d.o.o.", k.GView.GetRowCellValue(0, "PARTNER"))
                        Assert.Equal({190D, 32.3D, 222.3D}, {"PDV1", "PDV2", "IZNOS"}.Select(Function(c) CDec(k.GView.GetRowCellValue(0, c))).ToArray())
                    End If
                Finally
                    k.Close()
                End Try
            Next
        End Using
    End Sub

    ' The VAT return (gkPDVPrijava) for the year: the supplies' base (11) and the output VAT (51) of the posted invoice;
    ' nothing was bought (21, 41).
    <Fact>
    Public Sub VatReturnTotalsThePostedInvoicesBaseAndTax()
        Sifre()
        Using f As New MainForm
            Dim h = f.Handle
            ProknjizenaFaktura(f)
            Dim b = Pokreni(Of GKBrutoBilansForm)(f, f.rpGK, f.gkPDVPrijava)
            Dim jezik = gLanguage
            Try
                b.deOdDatum.EditValue = New Date(Now.Year, 1, 1)
                b.deDoDatum.EditValue = New Date(Now.Year, 12, 31)
                ' The report reads the language that the main window's language menu sets (its default), which the
                ' test's hidden main window never builds.
                gLanguage = "Bosanski"
                Using r = CType(b.NapraviIzvjestaj(), GKPDVObrazacReport)
                    Dim p = r.RmIzvjestaji1.Tables("PDVObrazac").Rows(0)
                    Assert.Equal({190D, 32.3D, 0D, 0D}, {"P11", "P51", "P21", "P41"}.Select(Function(c) CDec(p(c))).ToArray())
                End Using
                ' Print opens the return's preview.
                Dim prije = Application.OpenForms.Count
                Klik(b.btnPrintaj)
                Assert.Equal(prije + 1, Application.OpenForms.Count)
                Application.OpenForms.Cast(Of Form)().Last().Close()
            Finally
                gLanguage = jezik
                b.Close()
            End Try
        End Using
    End Sub

End Class
