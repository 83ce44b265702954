' Drives the FU, SS/SI and PLA ribbon screens of MainForm through their own controls, then checks
' what the program reads back after saving. Each test builds a hidden MainForm and opens a screen
' with Pokreni, which also runs the form's protected OnLoad. It fills fields and fires their
' lost-focus handlers through NapustiPolje, so lookups and recalculations run as if a person had
' typed, and then clicks save. Read-back goes through the classes' cache reloads or PopulateGrid
' calls, after waiting where the save is asynchronous. Partners, workers and cost centres that
' other screens look up are created first by NapraviPartnera and NapraviRadnikaIObrJed.
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the FU page (service invoices, incoming invoices), the SS/SI page (fixed assets, small inventory) and
' the PLA page (payroll, contracts, volunteers) as the program runs them: the ribbon click of MainForm opens the
' screen, the screen takes two new items and once a mistake its code checks, and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsFUPlaTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new class instance for each test, so each test gets its own login and server:
    ''' started in the constructor, stopped in Dispose.
    ''' </summary>
    Private ReadOnly server As CloudServer.Server

    Public Sub New()
        Prijavi()
        ' The server must be running before any screen opens, because the screens' loads and saves
        ' go to it.
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Opens the screen from its ribbon item and runs its Load, which a shown main window's MDI child gets (the test's main window stays hidden).</summary>
    Friend Shared Function Pokreni(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Dim s = Otvori(Of T)(f, strana, komanda)
        ' OnLoad is protected, so reflection is the only way to raise the screen's Load handlers
        ' from outside the form.
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, New Object() {EventArgs.Empty})
        Return s
    End Function

    <Fact>
    Public Sub SitniInventarSavesTwoItemsAndWarnsOfAnEmptyName()
        ' Loads the small-inventory cache before the screen opens, so the screen has rows to bind.
        classSitni.QueueSitni(1)
        Using f As New MainForm

            Dim s = Pokreni(Of SitniForm)(f, f.rpSiS, f.SISifrarnik)
            For Each par In {({"S1", "Stolica"}), ({"S2", "Lampa"})}
                Klik(s.btnNovi)
                s.txtSI_SIFRA.Text = par(0)
                s.txtSI_NAZIV.Text = par(1)
                s.ceSI_KOL.EditValue = 3D
                Klik(s.btnPrintaj)
            Next
            ' The third item gets a code but no name; the click is expected to raise exactly one
            ' message, and the cache still holds only the two good rows.
            Klik(s.btnNovi)
            s.txtSI_SIFRA.Text = "S3"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnPrintaj)))
            Assert.Equal(2, classSitni.cacheSitni.Rows.Count)
        End Using
        Sacekaj()
        ' Reloading the cache after the wait makes the lookups below read what the server kept,
        ' not what the form put in memory.
        classSitni.QueueSitni(1)
        Assert.Equal("Stolica", classSitni.cacheSitni.Rows.Find("S1")("SI_NAZIV"))
        Assert.Equal(3D, CDec(classSitni.cacheSitni.Rows.Find("S2")("SI_KOL")))
    End Sub

    ''' <summary>
    ''' Calls the protected OnLostFocus through reflection, so handlers bound to leaving a field run
    ''' although the hidden form never gives the control real focus.
    ''' </summary>
    Private Shared Sub NapustiPolje(ByVal c As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>An account of the chart of accounts, saved through the program's own screen (as JobsSifTests does).</summary>
    Private Shared Sub NapraviKonto(ByVal f As MainForm, ByVal konto As String, ByVal opis As String)
        ' Otvori is used without Pokreni here: the account is saved straight through Snimi, which
        ' the assertion expects to return True, so the screen's Load is not needed.
        Dim k = Otvori(Of KontniPlanForm)(f, f.rpSIF, f.SIFKontniPlan)
        Klik(k.btnNovi)
        k.txtK_KONTO.Text = konto
        k.txtK_OPISKONTA.Text = opis
        Assert.True(k.Snimi())
        k.Close()
    End Sub

    <Fact>
    Public Sub NomenclatureGroupsSaveTwoGroupsAndWarnOfAMissingAccount()
        classKonta.QueueKonta(1)
        classNomGrupe.QueueNomGrupe(1)
        Using f As New MainForm
            ' The four account fields below must name an existing account, so account 0230 is
            ' saved first through the chart-of-accounts screen.
            NapraviKonto(f, "0230", "Oprema")
            Dim g = Pokreni(Of NomGrupeForm)(f, f.rpSiS, f.SSNomGrupe)
            For Each par In {({"N1", "Racunari"}), ({"N2", "Namjestaj"})}
                Klik(g.btnNovi)
                g.txtGRUPA.Text = par(0)
                g.txtNAZIV.Text = par(1)
                For Each t In {g.txtKONTO, g.txtKONTOAM, g.txtKONTOISP, g.txtKONTORAS}
                    t.Text = "0230"
                    ' Leaving each account field lets its handler resolve the account that was
                    ' just typed.
                    NapustiPolje(t)
                Next
                g.cePosto.EditValue = 20D
                Klik(g.btnPrintaj)
            Next
            ' Group N3 has a name but no accounts, so its save is expected to be refused with one
            ' message, leaving two groups in the cache.
            Klik(g.btnNovi)
            g.txtGRUPA.Text = "N3"
            g.txtNAZIV.Text = "Vozila"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(g.btnPrintaj)))
            Assert.Equal(2, classNomGrupe.cacheNomGrupe.Rows.Count)
        End Using
        Sacekaj()
        classNomGrupe.QueueNomGrupe(1)
        Assert.Equal("Racunari", classNomGrupe.cacheNomGrupe.Rows.Find("N1")("NG_NAZIV"))
        Assert.Equal(20D, CDec(classNomGrupe.cacheNomGrupe.Rows.Find("N2")("NG_POSTOTAK")))
    End Sub

    <Fact>
    Public Sub FixedAssetsListSavesTwoAssetsAndNumbersOneWithoutCode()
        classSSSifrarnik.QueueStalna(1)
        Using f As New MainForm
            Dim s = Pokreni(Of SSSifrarnikForm)(f, f.rpSiS, f.SSSifrarnik)
            For Each par In {({"100", "Laptop"}), ({"", "Printer"})}
                Klik(s.btnNovi)
                ' The new asset is edited directly in row 0 of the grid's table rather than
                ' through text boxes.
                Dim red = CType(s.GCUredi.DataSource, DataTable).Rows(0)
                ' The second asset is left without a code; after reload it is looked up as "101",
                ' the number after the first asset's "100".
                If par(0) <> "" Then red("SS_SIFRA") = par(0)
                red("SS_NAZIV") = par(1)
                red("SS_NOMGRUPA") = "N1"
                Klik(s.btnSnimi)
            Next
            ' The save is awaited by polling the cache until it holds both assets, before the form
            ' is disposed.
            SacekajDok(Function() classSSSifrarnik.cacheStalna.Rows.Count = 2)
        End Using
        Sacekaj()
        classSSSifrarnik.QueueStalna(1)
        Assert.Equal("Laptop", classSSSifrarnik.cacheStalna.Rows.Find("100")("SS_NAZIV"))
        Assert.Equal("Printer", classSSSifrarnik.cacheStalna.Rows.Find("101")("SS_NAZIV"))
    End Sub

    <Fact>
    Public Sub SalaryBasesSaveTwoBasesAndWarnOfAnEmptyName()
        Using f As New MainForm
            Dim o = Pokreni(Of PlateOsnoviceForm)(f, f.rpPLACE, f.btnPLAOsnovice)
            For Each naziv In {"Topli obrok", "Prevoz"}
                Klik(o.btnNovi)
                o.txtNaziv.Text = naziv
                ' Both selections are made before the save; TipObracuna index 1 reappears as
                ' nizTipovaZaPlate(1) in the reloaded TIP column.
                o.cboVrsta.SelectedIndex = 0
                o.cboTipObracuna.SelectedIndex = 1
                Klik(o.btnPrintaj)
            Next
            ' The third basis has its combos set but no name, so only the missing name can cause
            ' the single expected message.
            Klik(o.btnNovi)
            o.cboVrsta.SelectedIndex = 0
            o.cboTipObracuna.SelectedIndex = 1
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(o.btnPrintaj)))
            Assert.Equal(2, CType(o.GCC.DataSource, DataTable).Rows.Count)
        End Using
        Dim ponovo = classPlateOsnovice.PopulateGridSifrarnika()
        Assert.Equal({"Topli obrok", "Prevoz"}, ponovo.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PLOS_NAZIV"))).ToArray())
        Assert.Equal(nizTipovaZaPlate(1), ponovo.Rows(0)("TIP"))
    End Sub

    <Fact>
    Public Sub SalaryAdditionsSaveTwoAndWarnOfAMissingAccount()
        Using f As New MainForm
            Dim d = Pokreni(Of PlateDodaciForm)(f, f.rpPLACE, f.btnPLADodaci)
            For Each par In {({"Dodatak za smjenu", "4300"}), ({"Terenski dodatak", "4310"})}
                Klik(d.btnNovi)
                d.txtNaziv.Text = par(0)
                d.txtKontoO.Text = par(1)
                d.txtKontoT.Text = "5200"
                Klik(d.btnPrintaj)
            Next
            ' This addition has a name but no accounts and is expected to be refused.
            Klik(d.btnNovi)
            d.txtNaziv.Text = "Bez konta"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(d.btnPrintaj)))
            Assert.Equal(2, CType(d.GCC.DataSource, DataTable).Rows.Count)
        End Using
        Dim ponovo = classPlateDodaci.PopulateGridSifrarnika()
        Assert.Equal({"4300", "4310"}, ponovo.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PLD_KONTOO"))).ToArray())
    End Sub

    ''' <summary>A partner (tip 254 a company, 256 a worker, with his salary coefficient when given) saved through the partner list's own service-client save and read back into the cache.</summary>
    Friend Shared Sub NapraviPartnera(ByVal sifra As String, ByVal naziv As String, ByVal tip As Integer, Optional ByVal koeficijent As Decimal = 0D)
        classPartneri.QueuePartneri(1)
        Dim p = classPartneri.cachePartneri.NewRow
        p("P_SIFRA") = sifra : p("P_NAZIV") = naziv : p("P_TIP") = tip : p("P_Aktivno") = 1
        ' A coefficient of 0 means none was given, so P_KOEFPLATE is left unset rather than
        ' written as zero.
        If koeficijent <> 0D Then p("P_KOEFPLATE") = koeficijent
        Dim cp As New classPartneri()
        ' The save is not awaited; the poll below reloads the cache until the new code is found,
        ' and the assertion fails if it never appears.
        cp.SnimiAsync(True, p)
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Rows.Find(sifra) IsNot Nothing
                               End Function))
    End Sub

    ''' <summary>A worker saved through the partner list's own service-client save, and a cost centre through its screen (SIF page), both read back into the caches.</summary>
    Friend Shared Sub NapraviRadnikaIObrJed(ByVal f As MainForm, ByVal sifra As String, ByVal naziv As String, ByVal oj As String, ByVal ojNaziv As String)
        NapraviPartnera(sifra, naziv, 256)
        classObrJed.QueueObrJed(1)
        Dim o = Pokreni(Of ObrJedForm)(f, f.rpSIF, f.SIFObracunskeJedinice)
        Klik(o.btnNovi)
        o.txtOJ_ID.Text = oj
        o.txtOJ_NAZIV.Text = ojNaziv
        ' The city lookup gets a value so the cost-centre save has every field it needs.
        o.LookUpGrad.EditValue = 1
        Klik(o.btnPrintaj)
        ' A fixed wait before closing, because the save's completion is not observed here;
        ' GetObrJedNaziv then proves the row reached the cache.
        Sacekaj(5)
        o.Close()
        classObrJed.QueueObrJed(1)
        Assert.Equal(ojNaziv, classObrJed.GetObrJedNaziv(oj))
    End Sub

    <Fact>
    Public Sub ServiceContractsSaveTwoAndWarnOfAMissingPartner()
        Using f As New MainForm
            NapraviRadnikaIObrJed(f, "R1", "Marko Markovic", "1", "Uprava")
            Dim u = Pokreni(Of UgovoriODForm)(f, f.rpPLACE, f.btnPLAUgovori)
            For Each par In {({"U-1", "1000"}), ({"U-2", "500"})}
                Klik(u.btnNovi)
                u.txtBroj.Text = par(0)
                u.rgVrsta.SelectedIndex = 0
                u.cboVrstaPosla.EditValue = 1S
                u.txtPartner.Text = "R1"
                ' Leaving the partner, cost-centre and gross fields runs their handlers, which
                ' resolve the names and compute the net from the gross.
                NapustiPolje(u.txtPartner)
                u.txtObrJed.Text = "1"
                NapustiPolje(u.txtObrJed)
                u.ceBruto.EditValue = CDec(par(1))
                NapustiPolje(u.ceBruto)
                Klik(u.btnSnimi)
            Next
            ' U-3 gets a number and a gross but no partner, so its save is expected to be refused
            ' with one message.
            Klik(u.btnNovi)
            u.txtBroj.Text = "U-3"
            u.ceBruto.EditValue = 300D
            NapustiPolje(u.ceBruto)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnSnimi)))
            Klik(u.btnIzlaz)
            u.Close()
            ' Exiting and reopening the screen makes its Load read the contracts back from the
            ' server.
            Dim ponovo = Pokreni(Of UgovoriODForm)(f, f.rpPLACE, f.btnPLAUgovori)
            Dim dt = CType(ponovo.GCC.DataSource, DataTable)
            Assert.Equal({"U-1", "U-2"}, dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("UG_BROJ"))).ToArray())
            Assert.Equal("Marko Markovic", dt.Rows(0)("Partner"))
            ' The net follows the gross: the 1000 gross of U-1 must give a larger net than the 500
            ' gross of U-2, and both must be above zero.
            Assert.True(CDec(dt.Rows(0)("UG_NETO")) > CDec(dt.Rows(1)("UG_NETO")))
            Assert.True(CDec(dt.Rows(1)("UG_NETO")) > 0D)
        End Using
    End Sub

    <Fact>
    Public Sub SalaryLoansSaveTwoAndWarnOfAMissingCreditor()
        ' The creditor (tip 254) and the worker (tip 256) must exist before the loan screen opens,
        ' so that leaving their code fields resolves them.
        NapraviPartnera("B1", "Banka d.d.", 254)
        NapraviPartnera("R1", "Marko Markovic", 256)
        Using f As New MainForm
            Dim k = Pokreni(Of PlateKreditiForm)(f, f.rpPLACE, f.btnPLAKrediti)
            For Each par In {({"Stambeni kredit", "150"}), ({"Potrosacki kredit", "80"})}
                Klik(k.btnNovi)
                k.txtKreditor.Text = "B1"
                NapustiPolje(k.txtKreditor)
                k.txtZaposleni.Text = "R1"
                NapustiPolje(k.txtZaposleni)
                k.txtOpis.Text = par(0)
                k.txtPozivNaBroj.Text = "123"
                k.txtBrojRacuna.Text = "1610000012345678"
                k.cePocetnoStanje.EditValue = 5000D
                k.ceIznosRate.EditValue = CDec(par(1))
                Klik(k.btnPrintaj)
            Next
            Klik(k.btnNovi)
            k.txtOpis.Text = "Bez kreditora"
            ' This loan has only a description, no creditor, and is expected to be refused.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnPrintaj)))
        End Using
        Dim ponovo = classPlateKrediti.PopulateGridSifrarnika()
        Assert.Equal({"Stambeni kredit", "Potrosacki kredit"}, ponovo.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("KR_OPIS"))).ToArray())
        ' Rows come back in saving order, so row 1 is the second loan with its rate of 80 and row
        ' 0 names creditor B1.
        Assert.Equal(80D, CDec(ponovo.Rows(1)("KR_IZNOSRATE")))
        Assert.Equal("Banka d.d.", ponovo.Rows(0)("KREDITOR"))
    End Sub

    <Fact>
    Public Sub YearlyPayrollAndContractsViewsLoadTheirPeriod()
        Using f As New MainForm
            ' Both buttons open the same form type; the test expects myPosiljalac 0 or 1 and the
            ' window title to tell the two views apart.
            For Each par In {Tuple.Create(CObj(f.btnPLAGodisnji), 0, "Godisnji pregled plata"), Tuple.Create(CObj(f.btnPLAUgovGodisnji), 1, "Godisnji pregled ugovora")}
                Dim g = Pokreni(Of PlateupitnaGodForm)(f, f.rpPLACE, par.Item1)
                Assert.Equal(par.Item2, g.myPosiljalac)
                Assert.Equal(par.Item3, g.Text)
                g.txtRadnik.Text = "R1"
                ' Loading the period must raise no message and must bind a DataTable to the grid.
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(g.btnUcitaj)))
                Assert.IsType(Of DataTable)(g.GCPregled.DataSource)
                g.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OrderReturnListsLoadForServicesIncomingInvoicesAndFixedAssets()
        Using f As New MainForm
            ' Three buttons on two pages open the same return-list form; each is expected to set
            ' its own myPosiljalac value: 21, 61 or 5.
            For Each par In {Tuple.Create(CObj(f.rpFU), CObj(f.btnFUPovrat), 21), Tuple.Create(CObj(f.rpFU), CObj(f.btnPovratUlazneFakture), 61), Tuple.Create(CObj(f.rpSiS), CObj(f.btnSSPovrat), 5)}
                Dim p = Pokreni(Of GKPovratNalogaForm)(f, par.Item1, par.Item2)
                Assert.Equal(par.Item3, p.myPosiljalac)
                Assert.Equal(0, ZatvoriPoruke(Sub() Klik(p.btnUcitaj)))
                Assert.IsType(Of DataTable)(p.GCNalozi.DataSource)
                p.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PayrollCalculationSavesTwoMonthsAndWarnsOfAMissingMonth()
        Using f As New MainForm
            Dim o = Pokreni(Of ObracunPlataForm)(f, f.rpPLACE, f.btnPlateObracun)
            For Each mjesec In {1S, 2S}
                ' Each header is created new; only the month differs between the two saved
                ' headers.
                Klik(o.btnNovoZaglavlje)
                o.txtPLZ_GODINA.Text = "2026"
                o.lookupPLZ_MJESEC.EditValue = mjesec
                o.cboVrstaIsplate.SelectedIndex = 0
                Klik(o.btnSnimiZaglavlje)
            Next
            ' The third header has a year but no month and is expected to be refused, leaving two
            ' rows in the grid.
            Klik(o.btnNovoZaglavlje)
            o.txtPLZ_GODINA.Text = "2026"
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(o.btnSnimiZaglavlje)))
            Assert.Equal(2, CType(o.gcObracuni.DataSource, DataTable).Rows.Count)
        End Using
        Dim ponovo = classPlateZAG.PopulateGridZag(0)
        Assert.Equal({1S, 2S}, ponovo.Rows.Cast(Of DataRow).Select(Function(r) CShort(r("PLZ_MJESEC"))).ToArray())
        ' The test expects a PLZ_FOND of 184 on the first saved header, the one for month 1 of
        ' 2026.
        Assert.Equal(184D, CDec(ponovo.Rows(0)("PLZ_FOND")))
    End Sub

    <Fact>
    Public Sub QuickCardsOfServicesAndFixedAssetsAskForACodeAndShowTheirCard()
        Using f As New MainForm
            For Each par In {Tuple.Create(CObj(f.rpFU), CObj(f.btnFUKarticaUsluge), "Usluga"), Tuple.Create(CObj(f.rpSiS), CObj(f.btnSSBrzaKartica), "StalnoSredstvo")}
                Dim k = Pokreni(Of GKBrzaKarticaForm)(f, par.Item1, par.Item2)
                Assert.Equal(par.Item3, k.NazivIzvjestaja())
                ' Printing before any code is typed is expected to raise one message and open no
                ' card.
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnPrintaj)))
                k.txtPartneri.Text = "100"
                ' The form count is taken before the second print, so the card must be exactly one
                ' new form, taken as the last open one.
                Dim prije = Application.OpenForms.Count
                Klik(k.btnPrintaj)
                Dim pregled = Application.OpenForms.Cast(Of Form)().Last()
                Assert.Equal(prije + 1, Application.OpenForms.Count)
                pregled.Close()
                k.Close()
            Next
        End Using
    End Sub

    ' A contract for work in RS of the copyright kind (rgVrsta 1) whose net is typed: the gross is worked back from it, and
    ' the tax base is the whole base, as the calculation from the gross takes it for this kind (PreracunRS).
    <Fact>
    Public Sub ServiceContractInRsOfTheCopyrightKindTaxesTheWholeBaseWhenTheNetIsTyped()
        Using f As New MainForm
            Dim u = Pokreni(Of UgovoriODForm)(f, f.rpPLACE, f.btnPLAUgovori)
            Klik(u.btnNovi)
            u.rgEntiteti.EditValue = 1S
            u.rgVrsta.SelectedIndex = 1
            ' Leaving the net field after typing it runs the back-calculation that fills the
            ' gross, PIO and both bases checked below.
            u.ceNeto.EditValue = 1000D
            NapustiPolje(u.ceNeto)
            Assert.True(CDec(u.ceBruto.EditValue) > 1000D)
            Assert.True(CDec(u.cePIO.EditValue) > 0D)
            Assert.Equal(CDec(u.ceOsnovica.EditValue), CDec(u.ceOsnovicaPoreza.EditValue))
            Klik(u.btnIzlaz)
            u.Close()
        End Using
    End Sub

End Class
