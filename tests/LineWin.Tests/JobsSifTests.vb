' Runs the SIF and AL screens of MainForm end to end as xUnit facts. Each test opens a screen
' through the main window's menu, types records into its fields and saves through the screen's own
' button or its Snimi. Code-list tests then reload the shared cache from the server with the
' list's Queue call, while tool tests reopen the screen and read its grid. The constructor runs
' Prijavi and keeps the server that StandInServer returns. Glavna builds a shown MainForm and
' records it in glavne, so Dispose can stop each window's online-check timer before the server
' stops. Klikni and OtvoriSa reach a command by its caption, Gradovi builds the country, canton
' and city chain that city look-ups need, and ZatvoriPoruke's result is compared with 1 where a
' save must be refused and 0 where it must pass.
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The jobs of the SIF page (code lists) and the AL page (tools) as the program runs them: the ribbon click of MainForm opens
' the screen, the screen takes two new items and once a mistake its code checks, and the stand-in cloud server
' (stubs/CloudServer, in-process on 127.0.0.1) keeps what was saved; the program's own reload reads it back.
Public Class JobsSifTests
    Implements IDisposable

    ''' <summary>
    ''' Created anew for every fact, because xUnit builds a new instance of the class per test and
    ''' disposes it afterwards. Dispose stops it only after every recorded window's timer.
    ''' </summary>
    Private ReadOnly server As CloudServer.Server

    ''' <summary>
    ''' Prijavi runs before the server is started. Every fact, including those that never open a
    ''' window, begins from both.
    ''' </summary>
    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    ''' <summary>
    ''' The timers are stopped before server.Stop, so no recorded window's online check is still
    ''' running when the server goes away.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The main window's online check runs on a timer of its own until the program stops it (as a company change does).
        For Each f In glavne
            ' The field is private to MainForm, so it is read by reflection. If the name stopped
            ' matching, GetField would return Nothing and GetValue would throw here. The ?. skips
            ' a window whose checker is Nothing.
            CType(GetType(MainForm).GetField("cOnLineOffLine", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), classOnlineChack)?.ZaustaviTajmer()
        Next
        server.Stop()
    End Sub

    ''' <summary>
    ''' Holds only the windows made by Glavna. A test that builds MainForm itself, as the
    ''' chart-of-accounts test does, adds nothing here, so Dispose stops no timer for its window.
    ''' </summary>
    Private ReadOnly glavne As New List(Of MainForm)

    <Fact>
    Public Sub KontniPlanSavesTwoAccountsAndWarnsOfAnEmptyCode()
        ' Loads the chart from the server before the screen opens. The later count of 2 holds only
        ' if the chart held no accounts before this test.
        classKonta.QueueKonta(1)
        Using f As New MainForm
            ' The page and command are the ribbon objects of this same window, so Klikni matches
            ' their Text and Caption against its own menu.
            Dim k = OtvoriSa(Of KontniPlanForm)(f, f.rpSIF, f.SIFKontniPlan)
            For Each par In {({"2020", "Kupci u zemlji"}), ({"4320", "Dobavljaci u zemlji"})}
                Klik(k.btnNovi)
                k.txtK_KONTO.Text = par(0)
                k.txtK_OPISKONTA.Text = par(1)
                ' Snimi returns True when the screen accepted and saved the row.
                Assert.True(k.Snimi())
            Next
            ' A new row left empty is the invalid input. ok starts True, so the False check fails
            ' if the lambda never ran Snimi.
            Klik(k.btnNovi)
            Dim ok As Boolean = True
            Assert.Equal(1, ZatvoriPoruke(Sub() ok = k.Snimi()))
            Assert.False(ok)
            ' Two rows in the cache after three save attempts show that the refused row never
            ' reached it.
            Assert.Equal(2, classKonta.cacheKonta.Rows.Count)
        End Using
        ' The window is disposed first. The chart is then read from the server again, so the
        ' descriptions checked are what the server kept, not the screen's copy.
        Sacekaj()
        classKonta.QueueKonta(1)
        ' Rows.Find by the code needs K_KONTO as the cache's primary key; it returns Nothing for a
        ' code the server did not keep.
        Assert.Equal("Kupci u zemlji", classKonta.cacheKonta.Rows.Find("2020")("K_OPISKONTA"))
        Assert.Equal("Dobavljaci u zemlji", classKonta.cacheKonta.Rows.Find("4320")("K_OPISKONTA"))
    End Sub

    ''' <summary>
    ''' strana and komanda are typed Object, so .Text and .Caption are resolved late at run time.
    ''' First throws InvalidOperationException when no top menu or item has a matching caption.
    ''' </summary>
    Private Shared Sub Klikni(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object)
        ' The page is a top menu; after the language items its caption may also name a group of another page.
        Dim stranica = CType(f.RibonAplikacije, MenuStrip).Items.OfType(Of ToolStripMenuItem)().First(Function(m) m.Text = strana.Text)
        ' Searches two levels under the page: each group's own items, plus the items under any
        ' group entry that is itself a menu. The first caption match wins, so two commands with
        ' one caption would resolve to the earlier one.
        Dim stavka = stranica.DropDownItems.OfType(Of ToolStripMenuItem)().SelectMany(Function(g) g.DropDownItems.OfType(Of ToolStripItem)().Concat(g.DropDownItems.OfType(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.OfType(Of ToolStripItem)()))).First(Function(i) i.Text = komanda.Caption)
        ' PerformClick raises the item's Click as a user's click would, so the command runs
        ' through MainForm's own handler.
        stavka.PerformClick()
    End Sub

    Private Shared Function OtvoriSa(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        Klikni(f, strana, komanda)
        ' Single throws when no screen of type T is an MDI child, or when more than one is. A test
        ' must therefore close a screen before opening the same type again.
        Return f.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' The main window as the program starts it for the signed-in user (the sign-in window keeps the company,
    ''' the code lists load); a screen it opens loads only once it is shown.
    ''' </summary>
    Private Function Glavna() As MainForm
        ' Both are globals and are set before the window is constructed, and they stay set for
        ' later windows as well.
        gAutoLoginKorisnik = "admin"
        gAutoLoginPassword = "admin123"
        Dim f As New MainForm
        ' Recorded before Show, so Dispose still stops this window's timer if the start throws.
        glavne.Add(f)
        ' Show runs inside ZatvoriPoruke so that messages raised during the start do not hold the
        ' test; their count is ignored here.
        ZatvoriPoruke(Sub() f.Show())
        ' The start's service test answers on the window's thread and queues the code lists' refresh; let it end first.
        Sacekaj(10)
        ' The caller's Using disposes the window; Dispose of the test class then stops its timer
        ' as well.
        Return f
    End Function

    ''' <summary>The value of a column in the row of a code list whose column kljuc holds id, or Nothing.</summary>
    Private Shared Function Polje(ByVal t As DataTable, ByVal kljuc As String, ByVal id As Object, ByVal kolona As String) As Object
        ' Both sides are compared as strings, so an Integer id finds a row whose key is stored as
        ' text, or the other way round. Convert.ToString turns DBNull into an empty string, so
        ' such a row matches only an empty id. Only the first match is used.
        Dim r = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x(kljuc)) = Convert.ToString(id))
        ' A missing row gives Nothing. A found row with an empty cell gives DBNull.Value instead,
        ' which Assert.Null does not accept.
        Return If(r Is Nothing, Nothing, r(kolona))
    End Function

    <Fact>
    Public Sub ObracunskeJediniceSavesTwoUnitsAndWarnsOfAnEmptyName()
        Using f = Glavna()
            ' Gradovi returns every city in the cache keyed by name; the key picks Sarajevo's
            ' GRAD_ID for the look-up.
            Dim grad = Gradovi(f, "Sarajevo")("Sarajevo")
            ' Loaded after Gradovi and before the screen opens, so the screen starts from the
            ' server's units.
            classObrJed.QueueObrJed(1)
            Dim o = OtvoriSa(Of ObrJedForm)(f, f.rpSIF, f.SIFObracunskeJedinice)
            For Each par In {({"MP1", "Prodavnica 1"}), ({"VP1", "Veleprodaja"})}
                Klik(o.btnNovi)
                o.txtOJ_ID.Text = par(0)
                o.txtOJ_NAZIV.Text = par(1)
                ' The look-up takes the city's id as its value, not its name.
                o.LookUpGrad.EditValue = grad
                ' On this screen btnPrintaj is the button that saves; the reload below finds both
                ' units.
                Klik(o.btnPrintaj)
            Next
            ' This unit has a code and a city but no name. It must raise exactly one message and,
            ' as the Null check below shows, is never saved.
            Klik(o.btnNovi)
            o.txtOJ_ID.Text = "MP2"
            o.LookUpGrad.EditValue = grad
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(o.btnPrintaj)))
            Klik(o.btnIzlaz)
            ' The grid is still read after the exit click: two rows, the two saved units.
            Assert.Equal(2, o.GView.RowCount)
            ' Waits inside the Using, while the window still exists, so pending saves finish
            ' before the reload.
            Sacekaj()
        End Using
        classObrJed.QueueObrJed(1)
        Assert.Equal("Prodavnica 1", Polje(classObrJed.cacheObrJed, "OJ_ID", "MP1", "OJ_NAZIV"))
        Assert.Equal("Veleprodaja", Polje(classObrJed.cacheObrJed, "OJ_ID", "VP1", "OJ_NAZIV"))
        ' The unit row carries the city name as well as its id, which is why G_GRADIME can be read
        ' from the reloaded cache.
        Assert.Equal("Sarajevo", Polje(classObrJed.cacheObrJed, "OJ_ID", "VP1", "G_GRADIME"))
        ' Polje returns Nothing here because no row with code MP2 exists at all.
        Assert.Null(Polje(classObrJed.cacheObrJed, "OJ_ID", "MP2", "OJ_NAZIV"))
    End Sub

    <Fact>
    Public Sub VrsteNalogaSavesTwoKinds()
        Using f = Glavna()
            classVrsteNaloga.QueueVrsteNaloga(1)
            Dim v = OtvoriSa(Of VrsteNalogaForm)(f, f.rpSIF, f.SIFVrsteNaloga)
            For Each par In {({"UF", "Ulazne fakture"}), ({"IF", "Izlazne fakture"})}
                Klik(v.btnNovi)
                ' btnNovi leaves the new record as row 0 of the edit grid's table. The values are
                ' written straight into that DataRow rather than typed into a cell.
                Dim red = CType(v.GCUredi.DataSource, DataTable).Rows(0)
                red("VN") = par(0)
                red("VN_NAZIV") = par(1)
                Klik(v.btnSnimi)
            Next
            ' The list grid shows both kinds once both saves have run.
            Assert.Equal(2, v.GVLista.RowCount)
            Sacekaj()
        End Using
        classVrsteNaloga.QueueVrsteNaloga(1)
        ' Both kinds are looked up by their short code after the reload from the server.
        Assert.Equal("Ulazne fakture", Polje(classVrsteNaloga.cacheVrsteNaloga, "VN", "UF", "VN_NAZIV"))
        Assert.Equal("Izlazne fakture", Polje(classVrsteNaloga.cacheVrsteNaloga, "VN", "IF", "VN_NAZIV"))
    End Sub

    <Fact>
    Public Sub OpisiKnjizenjaSavesTwoDescriptionsAndWarnsOfAnEmptyOne()
        Using f = Glavna()
            ' Loaded before the screen opens so that the counts below start from the server's
            ' descriptions.
            classOpisiKnjizenja.QueueOpisi(1)
            Dim o = OtvoriSa(Of OpisiKnjizenjaForm)(f, f.rpSIF, f.SIFOpisiKnjizenja)
            For Each opis In {"Placanje dobavljacu", "Naplata od kupca"}
                Klik(o.btnNovi)
                o.txtOpisKnjizenja.Text = opis
                Klik(o.btnPrintaj)
            Next
            Klik(o.btnNovi)
            ' A new description with no text must raise exactly one message.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(o.btnPrintaj)))
            Klik(o.btnIzlaz)
            Sacekaj()
        End Using
        classOpisiKnjizenja.QueueOpisi(1)
        ' The descriptions are checked by content, not by order. The count of 2 proves the empty
        ' one was not kept, provided none existed before.
        Dim opisi = classOpisiKnjizenja.cacheOpisi.Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r("OP_OPIS"))).ToList()
        Assert.Equal(2, opisi.Count)
        Assert.Contains("Placanje dobavljacu", opisi)
        Assert.Contains("Naplata od kupca", opisi)
    End Sub

    <Fact>
    Public Sub NapomeneSavesTwoRemarksAndWarnsOfAnEmptyOne()
        Using f = Glavna()
            ' The same flow as the descriptions: two texts saved, then an empty one refused.
            classNapomene.QueueNapomene(1)
            Dim n = OtvoriSa(Of NapomeneForm)(f, f.rpSIF, f.SIFNapomene)
            For Each tekst In {"Placanje u roku 15 dana", "Roba se ne vraca"}
                Klik(n.btnNovi)
                n.txtNAP_TEXT.Text = tekst
                Klik(n.btnPrintaj)
            Next
            Klik(n.btnNovi)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnPrintaj)))
            Klik(n.btnIzlaz)
            Sacekaj()
        End Using
        classNapomene.QueueNapomene(1)
        Dim napomene = classNapomene.cacheNapomene.Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r("NAP_TEXT"))).ToList()
        ' Two remarks show the empty one was refused; only one of the two texts is checked by
        ' name.
        Assert.Equal(2, napomene.Count)
        Assert.Contains("Roba se ne vraca", napomene)
    End Sub

    <Fact>
    Public Sub TroskoviSavesTwoCosts()
        Using f = Glavna()
            classTroskovi.QueueTroskovi(1)
            Dim t = OtvoriSa(Of TroskoviForm)(f, f.rpSIF, f.SIFTroskovi)
            For Each naziv In {"Prevoz", "Carina"}
                Klik(t.btnNovi)
                ' Only the name is set on the new row. The id is left to the save, and the
                ' distinct-id check below depends on that.
                CType(t.GCUredi.DataSource, DataTable).Rows(0)("TRO_NAZIV") = naziv
                Klik(t.btnSnimi)
            Next
            Sacekaj()
        End Using
        classTroskovi.QueueTroskovi(1)
        Dim nazivi = classTroskovi.cacheTroskovi.Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r("TRO_NAZIV"))).ToList()
        ' Sorted before comparing because the server's row order is not fixed: Prevoz and Carina
        ' become Carina, Prevoz.
        Assert.Equal({"Carina", "Prevoz"}, nazivi.OrderBy(Function(x) x))
        ' Two distinct TRO_ID values mean each cost received its own id. Two rows sharing one id
        ' would count as 1.
        Assert.Equal(2, classTroskovi.cacheTroskovi.Rows.Cast(Of DataRow)().Select(Function(r) r("TRO_ID")).Distinct().Count())
    End Sub

    <Fact>
    Public Sub KursneListeSavesTwoRatesAndWarnsOfAMissingCurrency()
        Using f = Glavna()
            classKursnaLista.QueueKursnaLista(1)
            Dim k = OtvoriSa(Of KursnaListaForm)(f, f.rpSIF, f.SIFKursneListe)
            For Each par In {({"EUR", "1.95583"}), ({"USD", "1.80"})}
                Klik(k.btnNovi)
                ' The currency is chosen through the look-up's value, as a pick from its list
                ' would set it.
                k.lueKL_VALUTA.EditValue = par(0)
                ' Parsed with the invariant culture so that "1.95583" always means one point nine
                ' five five eight three. Under a culture whose decimal mark is a comma, the same
                ' text could be read differently.
                k.seKL_KURS.EditValue = Decimal.Parse(par(1), Globalization.CultureInfo.InvariantCulture)
                Assert.True(k.Snimi())
            Next
            ' A new rate left without a currency must raise one message, and Snimi must return
            ' False.
            Klik(k.btnNovi)
            Dim ok As Boolean = True
            Assert.Equal(1, ZatvoriPoruke(Sub() ok = k.Snimi()))
            Assert.False(ok)
            Sacekaj()
        End Using
        classKursnaLista.QueueKursnaLista(1)
        ' CDec covers whatever numeric type the column holds. Decimal equality ignores scale, so
        ' 1.8D equals the 1.80 that was typed.
        Assert.Equal(1.95583D, CDec(Polje(classKursnaLista.cacheKursnaLista, "KL_VALUTA", "EUR", "KL_KURS")))
        Assert.Equal(1.8D, CDec(Polje(classKursnaLista.cacheKursnaLista, "KL_VALUTA", "USD", "KL_KURS")))
    End Sub

    <Fact>
    Public Sub CarinskeTarifeSavesTwoCodesAndWarnsOfAnEmptyName()
        Using f = Glavna()
            classCarinskeTarife.QueueCarinskeTarife(1)
            Dim c = OtvoriSa(Of CarinskeTarifeForm)(f, f.rpSIF, f.SIFCarinskeTarife)
            ' Each triple holds code, name and duty rate; the rate text goes through CDec into the
            ' calc edit.
            For Each par In {({"8471", "Racunari", "5"}), ({"6403", "Obuca", "10"})}
                Klik(c.btnNovi)
                c.txtCT_ID.Text = par(0)
                c.txtCT_NAZIV.Text = par(1)
                c.ceCT_STOPA.EditValue = CDec(par(2))
                Klik(c.btnPrintaj)
            Next
            Klik(c.btnNovi)
            ' This code has a rate but no name. It must raise one message, and the reload below
            ' finds no row with that code.
            c.txtCT_ID.Text = "9999"
            c.ceCT_STOPA.EditValue = 1D
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(c.btnPrintaj)))
            Klik(c.btnIzlaz)
            Sacekaj()
        End Using
        classCarinskeTarife.QueueCarinskeTarife(1)
        Assert.Equal("Racunari", Polje(classCarinskeTarife.cacheCarinskeTarife, "CT_ID", "8471", "CT_NAZIV"))
        ' The second tariff's rate, entered as 10, comes back unchanged from the server.
        Assert.Equal(10D, CDec(Polje(classCarinskeTarife.cacheCarinskeTarife, "CT_ID", "6403", "CT_STOPA")))
        Assert.Null(Polje(classCarinskeTarife.cacheCarinskeTarife, "CT_ID", "9999", "CT_NAZIV"))
    End Sub

    <Fact>
    Public Sub PartneriSavesTwoPartnersAndWarnsOfAMissingJib()
        Using f = Glavna()
            Dim grad = Gradovi(f, "Sarajevo")("Sarajevo")
            classPartneri.QueuePartneri(1)
            Dim p = OtvoriSa(Of PartneriForm)(f, f.rpSIF, f.SIFPartneri)
            ' The third partner has an empty JIB. All three share the city, address and postal
            ' code, so the JIB is the only difference among the saves.
            For Each par In {({"K001", "Kupac d.o.o.", "4200000000001"}), ({"D001", "Dobavljac d.o.o.", "4200000000002"}), ({"K002", "Bez JIB-a", ""})}
                Klik(p.btnNovi)
                p.txtSifra.Text = par(0)
                p.txtNaziv.Text = par(1)
                p.txtJIB.Text = par(2)
                p.LookUpGrad.EditValue = grad
                p.txtAdresa.Text = "Titova 1"
                p.txtZIP.Text = "71000"
                ' One message is expected only for the empty JIB: the two filled ones give 0 and
                ' the third gives 1.
                Assert.Equal(If(par(2) = "", 1, 0), ZatvoriPoruke(Sub() Klik(p.btnPrintaj)))
            Next
            ' Pending saves finish before the screen closes.
            Sacekaj()
            Klik(p.btnIzlaz)
        End Using
        classPartneri.QueuePartneri(1)
        Assert.Equal("Kupac d.o.o.", Polje(classPartneri.cachePartneri, "P_SIFRA", "K001", "P_NAZIV"))
        Assert.Equal("4200000000002", Polje(classPartneri.cachePartneri, "P_SIFRA", "D001", "P_JIB"))
        ' The partner without a JIB was refused, so there is no row with its code after the
        ' reload.
        Assert.Null(Polje(classPartneri.cachePartneri, "P_SIFRA", "K002", "P_NAZIV"))
    End Sub

    ''' <summary>
    ''' A country, a canton under it and the cities under the canton saved through 117 as a user does it: each level saved,
    ''' its server id awaited and the screen opened anew (its first country and canton focused) for the next; the cities'
    ''' ids by name, as the code list now holds them.
    ''' </summary>
    Private Shared Function Gradovi(ByVal f As MainForm, ByVal ParamArray imena As String()) As Dictionary(Of String, Integer)
        ' All three levels are loaded before the screen opens, so each wait below sees the
        ' server's rows and not stale ones.
        classDrzaveKantoniOpcine.QueueDrzave(1) : classDrzaveKantoniOpcine.QueueKantoni(1) : classDrzaveKantoniOpcine.QueueGradovi(1)
        ' Each call opens the screen anew, adds the given names through the level's own new
        ' button, saves them and closes the screen again. Closing is what lets the next call's
        ' OtvoriSa find a single screen.
        Dim razina = Sub(novi As Func(Of DrzaveKantoniOpcineForm, Control), cache As Func(Of DataTable), nazivi As String())
                         Dim d = OtvoriSa(Of DrzaveKantoniOpcineForm)(f, f.rpSIF, f.SIFOpcine)
                         For Each ime In nazivi
                             Klik(novi(d))
                             ' The one text box takes the name for whichever level's new button
                             ' was clicked last.
                             d.txtG_GRADIME.Text = ime
                             Klik(d.btnPrintaj)
                         Next
                         ' Waits until the level's cache has rows and every row's first column,
                         ' its id, is above zero, meaning the server has answered each save. A
                         ' timeout makes SacekajDok's result False and fails the test.
                         Assert.True(SacekajDok(Function() cache().Rows.Count > 0 AndAlso cache().Rows.Cast(Of DataRow)().All(Function(r) CInt(r(0)) > 0)))
                         Klik(d.btnIzlaz)
                     End Sub
        ' Levels run country, then canton, then cities, because each new item goes under the
        ' focused item of the level above it.
        razina(Function(d) d.btnNovaDrzava, Function() classDrzaveKantoniOpcine.cacheDrzave, {"FBiH"})
        razina(Function(d) d.btnNoviKanton, Function() classDrzaveKantoniOpcine.cacheKantoni, {"Centar"})
        razina(Function(d) d.btnNoviGrad, Function() classDrzaveKantoniOpcine.cacheGradovi, imena)
        ' ToDictionary throws on two cities with the same name, so the names passed in must be
        ' new. The result holds every city in the cache, for example Sarajevo mapped to its
        ' GRAD_ID.
        Return classDrzaveKantoniOpcine.cacheGradovi.Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r("G_GRADIME")), Function(r) CInt(r("GRAD_ID")))
    End Function

    ' 117 then 110: the cities saved under a canton of a country (one without a name is warned and not saved) are what
    ' the partner screen's city look-up offers; a partner takes one from it and is listed with the city, its canton and
    ' its country, also after the code lists are read again from the server.
    <Fact>
    Public Sub OpcineSaveCitiesThatThePartnerScreenOffers()
        Using f = Glavna()
            ' The returned ids are not needed here; the partner screen's look-up is read instead.
            Gradovi(f, "Sarajevo", "Mostar")
            Dim d = OtvoriSa(Of DrzaveKantoniOpcineForm)(f, f.rpSIF, f.SIFOpcine)
            ' A new city with no name must raise one message.
            Klik(d.btnNoviGrad)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(d.btnPrintaj)))
            Klik(d.btnIzlaz)
            ' The canton grid's first row is the canton that Gradovi created.
            Assert.Equal("Centar", d.GViewKantoni.GetRowCellValue(0, "K_KANTON"))
            ' Two cities listed prove the unnamed one was not added.
            Assert.Equal(2, d.GViewOpcine.RowCount)
            Klik(d.btnIzlaz)
            ' Partners are loaded before their screen opens; the look-up under test is its city
            ' list.
            classPartneri.QueuePartneri(1)
            Dim p = OtvoriSa(Of PartneriForm)(f, f.rpSIF, f.SIFPartneri)
            ' The look-up's own rows, kept as a list so that a city's position can be found by
            ' name.
            Dim ponuda = CType(p.LookUpGrad.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
            Assert.Equal({"Mostar", "Sarajevo"}, ponuda.Select(Function(r) CStr(r("G_GRADIME"))).OrderBy(Function(x) x))
            Klik(p.btnNovi)
            p.txtSifra.Text = "K001"
            p.txtNaziv.Text = "Kupac d.o.o."
            p.txtJIB.Text = "4200000000001"
            ' ItemIndex is a position in the look-up's data source, so FindIndex on the same rows
            ' converts the name Mostar into that position.
            p.LookUpGrad.ItemIndex = ponuda.FindIndex(Function(r) CStr(r("G_GRADIME")) = "Mostar")
            p.txtAdresa.Text = "Titova 1"
            p.txtZIP.Text = "88000"
            Klik(p.btnPrintaj)
            ' LocateByValue finds the row handle of partner K001, and the grid must already show
            ' the city chosen for it.
            Assert.Equal("Mostar", p.GView.GetRowCellValue(p.GView.LocateByValue(0, p.colP_SIFRA, "K001"), "G_GRADIME"))
            ' The save's answer comes back to the screen (SnimiEnd): it stays open until then.
            Sacekaj()
            Klik(p.btnIzlaz)
        End Using
        ' Both lists are reloaded so that the partner's joined names come from the server.
        classPartneri.QueuePartneri(1) : classDrzaveKantoniOpcine.QueueGradovi(1)
        ' The partner row carries the canton and country names of its city, not only the city's
        ' id.
        Assert.Equal("Centar", Polje(classPartneri.cachePartneri, "P_SIFRA", "K001", "K_KANTON"))
        Assert.Equal("FBiH", Polje(classPartneri.cachePartneri, "P_SIFRA", "K001", "DrzavaIme"))
        ' A classPartneri built from the code must report the city name; Using disposes it
        ' afterwards.
        Using p As New classPartneri("K001")
            Assert.Equal("Mostar", p.GradIme)
        End Using
    End Sub

    <Fact>
    Public Sub OpcineSavesTwoCountriesAndWarnsOfAnEmptyName()
        Using f = Glavna()
            ' Only countries are loaded, since only that level is changed here.
            classDrzaveKantoniOpcine.QueueDrzave(1)
            Dim d = OtvoriSa(Of DrzaveKantoniOpcineForm)(f, f.rpSIF, f.SIFOpcine)
            For Each ime In {"Bosna i Hercegovina", "Hrvatska"}
                Klik(d.btnNovaDrzava)
                d.txtG_GRADIME.Text = ime
                Klik(d.btnPrintaj)
            Next
            ' A new country left without a name must raise one message.
            Klik(d.btnNovaDrzava)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(d.btnPrintaj)))
            Klik(d.btnIzlaz)
            Assert.Equal(2, d.GViewDrzave.RowCount)
            Sacekaj()
        End Using
        classDrzaveKantoniOpcine.QueueDrzave(1)
        ' Sorted by name, because the server returns rows in no fixed order.
        Dim imena = classDrzaveKantoniOpcine.cacheDrzave.Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r("DR_IME"))).OrderBy(Function(x) x)
        Assert.Equal({"Bosna i Hercegovina", "Hrvatska"}, imena)
    End Sub

    <Fact>
    Public Sub KategorijeGrupeSavesTwoGroupsAndWarnsOfAnEmptyName()
        Using f = Glavna()
            ' The groups are loaded before the screen opens; the count of 2 below assumes none
            ' existed before.
            classArtikliKategorije.QueueGrupeArtikala(1)
            Dim k = OtvoriSa(Of ArtikliKategorijeForm)(f, f.rpSIF, f.SIFKategorijeGrupe)
            For Each par In {({"Pica", "25"}), ({"Hrana", "15"})}
                Klik(k.btnNovi)
                k.txtAGP_NAZIV.Text = par(0)
                ' The margin goes into the calc edit as a Decimal, and it is read back by the
                ' group's name.
                k.ceAGP_MARZA.EditValue = CDec(par(1))
                Klik(k.btnPrintaj)
            Next
            Klik(k.btnNovi)
            ' A new group left without a name must raise one message.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(k.btnPrintaj)))
            Klik(k.btnIzlaz)
            Sacekaj()
        End Using
        classArtikliKategorije.QueueGrupeArtikala(1)
        ' Groups are found by name, since this screen has no code field.
        Assert.Equal(25D, CDec(Polje(classArtikliKategorije.cacheGrupeArtikala, "AGP_NAZIV", "Pica", "AGP_MARZA")))
        Assert.Equal(15D, CDec(Polje(classArtikliKategorije.cacheGrupeArtikala, "AGP_NAZIV", "Hrana", "AGP_MARZA")))
        Assert.Equal(2, classArtikliKategorije.cacheGrupeArtikala.Rows.Count)
    End Sub

    <Fact>
    Public Sub Obrazac1450SavesTwoFormsAndOpensOneAgain()
        Using f = Glavna()
            ' A tool screen, not a code list, so nothing is queued; only the screen's own grid is
            ' checked.
            Dim o = OtvoriSa(Of Obrazac1450Form)(f, f.rpALATI, f.ALObrazac1450)
            For Each par In {({"101", "Firma A d.o.o."}), ({"102", "Firma B d.o.o."})}
                Klik(o.btnNovi)
                o.t04BR.Text = par(0)
                o.t01A.Text = par(1)
                Klik(o.btnPrintaj)
            Next
            Assert.Equal(2, o.GView.RowCount)
            ' Focuses the second form by its number; btnIzmjeni must then load that form's fields
            ' back into the editor.
            o.GView.FocusedRowHandle = o.GView.LocateByValue(0, o.col04BR, "102")
            Klik(o.btnIzmjeni)
            Assert.Equal("Firma B d.o.o.", o.t01A.Text)
            Klik(o.btnIzlaz)
            ' Two exits are clicked. OtvoriSa's Single in a later test only works once the screen
            ' has left the MDI children.
            Klik(o.btnIzlaz)
        End Using
    End Sub

    <Fact>
    Public Sub VirmaniSavesTwoOrdersThatTheScreenListsAgain()
        Using f = Glavna()
            Dim v = OtvoriSa(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
            For Each par In {({"Kupac d.o.o.", "Dobavljac d.o.o.", "150.50"}), ({"Kupac d.o.o.", "Elektroprivreda", "75"})}
                Klik(v.btnNovi)
                v.txtVI_UPLATIO.Text = par(0)
                v.txtVI_PRIM.Text = par(1)
                v.ceVI_KM.EditValue = Decimal.Parse(par(2), Globalization.CultureInfo.InvariantCulture)
                ' On this screen btnIzmjeni is the button that saves an order.
                Klik(v.btnIzmjeni)
            Next
            Assert.Equal(2, v.GView.RowCount)
            Klik(v.btnIzlaz)
            ' Reopened so that the list is read back from storage and not from the closed screen's
            ' grid.
            Dim ponovo = OtvoriSa(Of VirmaniForm)(f, f.rpALATI, f.ALVirmani)
            Dim redovi = CType(ponovo.GControl.DataSource, DataTable).Rows.Cast(Of DataRow)()
            Assert.Equal({"Dobavljac d.o.o.", "Elektroprivreda"}, redovi.Select(Function(r) Convert.ToString(r("VI_PRIM"))).OrderBy(Function(x) x))
            ' The sum of both amounts is the check: 150.50 plus 75 gives 225.5.
            Assert.Equal(225.5D, redovi.Sum(Function(r) CDec(r("VI_KM"))))
        End Using
    End Sub

    <Fact>
    Public Sub PutniNaloziSavesTwoOrdersAndWarnsOfAMissingDriver()
        Using f = Glavna()
            Dim p = OtvoriSa(Of PutniNaloziForm)(f, f.rpALATI, f.ALPutniNalozi)
            Dim brojevi As New List(Of String)
            For Each par In {({"Marko Markovic", "Sarajevo"}), ({"Ana Anic", "Mostar"})}
                Klik(p.btnNovi)
                ' btnNovi fills in the order's number before the save. It is kept so that the
                ' second order can be found after the screen reopens.
                brojevi.Add(p.txtPN_BROJ.Text)
                p.txtPN_VOZAC.Text = par(0)
                p.txtPN_UMJESTO.Text = par(1)
                Assert.True(p.Snimi())
            Next
            Klik(p.btnNovi)
            Dim ok As Boolean = True
            ' A new order with no driver must raise one message, and Snimi must return False.
            Assert.Equal(1, ZatvoriPoruke(Sub() ok = p.Snimi()))
            Assert.False(ok)
            Klik(p.btnIzlaz)
            Dim ponovo = OtvoriSa(Of PutniNaloziForm)(f, f.rpALATI, f.ALPutniNalozi)
            Assert.Equal(2, ponovo.GView.RowCount)
            ' The second order is found by its remembered number and must keep its place.
            Assert.Equal("Mostar", Polje(CType(ponovo.GControl.DataSource, DataTable), "PN_BROJ", brojevi(1), "PN_UMJESTO"))
        End Using
    End Sub

    <Fact>
    Public Sub PutniVozilaSavesTwoOrdersAndWarnsOfAMissingDriver()
        Using f = Glavna()
            Dim p = OtvoriSa(Of PutniVozilaForm)(f, f.rpALATI, f.ALPutniVozila)
            Dim brojevi As New List(Of String)
            For Each par In {({"Marko Markovic", "Sarajevo - Zenica"}), ({"Ana Anic", "Mostar - Split"})}
                Klik(p.btnNovi)
                ' The number is read as soon as btnNovi has filled it, before any field is typed.
                brojevi.Add(p.txtPV_BROJ.Text)
                p.txtPV_VOZAC.Text = par(0)
                p.txtPV_RELACIJA.Text = par(1)
                Assert.True(p.Snimi())
            Next
            Klik(p.btnNovi)
            Dim ok As Boolean = True
            ' The order left without a driver must raise one message, and Snimi must return False.
            Assert.Equal(1, ZatvoriPoruke(Sub() ok = p.Snimi()))
            Assert.False(ok)
            Klik(p.btnIzlaz)
            Dim ponovo = OtvoriSa(Of PutniVozilaForm)(f, f.rpALATI, f.ALPutniVozila)
            Assert.Equal(2, ponovo.GView.RowCount)
            ' The reopened list must still hold the second order's route under its number.
            Assert.Equal("Mostar - Split", Polje(CType(ponovo.GControl.DataSource, DataTable), "PV_BROJ", brojevi(1), "PV_RELACIJA"))
        End Using
    End Sub

    <Fact>
    Public Sub CirkularnaPismaSavesTwoLettersAndWarnsOfAMissingSubject()
        Using f = Glavna()
            Dim c = OtvoriSa(Of CirkularnaPismaForm)(f, f.rpALATI, f.ALCirkularnaPisma)
            Dim idovi As New List(Of Integer)
            For Each par In {({"1/2026", "Nove cijene", "Od 1.2. vrijede nove cijene."}), ({"2/2026", "Radno vrijeme", "Za praznike ne radimo."})}
                Klik(c.btnNovi)
                c.txtBROJ.Text = par(0)
                c.txtPREDMET.Text = par(1)
                c.meTEKST.Text = par(2)
                ' Here Snimi returns the letter's id, and 0 means it was refused. The ids are kept
                ' so that one letter can be loaded again.
                idovi.Add(c.Snimi())
            Next
            Assert.DoesNotContain(0, idovi)
            Klik(c.btnNovi)
            c.txtBROJ.Text = "3/2026"
            ' id starts at -1 so that the check for 0 proves Snimi returned 0 and did not simply
            ' leave the variable unset.
            Dim id As Integer = -1
            ' This letter has a number but no subject, so it must raise one message.
            Assert.Equal(1, ZatvoriPoruke(Sub() id = c.Snimi()))
            Assert.Equal(0, id)
            Klik(c.btnIzlaz)
            Dim ponovo = OtvoriSa(Of CirkularnaPismaForm)(f, f.rpALATI, f.ALCirkularnaPisma)
            Assert.Equal(2, ponovo.GView.RowCount)
            ' UcitajPismo loads a letter by its id into the editor, so the subject and text come
            ' from storage.
            ponovo.UcitajPismo(idovi(1))
            Assert.Equal("Radno vrijeme", ponovo.txtPREDMET.Text)
            Assert.Equal("Za praznike ne radimo.", ponovo.meTEKST.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PutniTeretniSavesTwoOrdersAndWarnsOfAMissingDriver()
        Using f = Glavna()
            Dim p = OtvoriSa(Of PutniVozilaTeretniForm)(f, f.rpALATI, f.ALPutniTeretni)
            Dim brojevi As New List(Of String)
            For Each par In {({"Marko Markovic", "Sarajevo - Ploce"}), ({"Ana Anic", "Tuzla - Beograd"})}
                Klik(p.btnNovi)
                ' The number is taken right after btnNovi, as with the other travel orders.
                brojevi.Add(p.txtPV_BROJ.Text)
                p.txtPV_VOZAC.Text = par(0)
                p.txtPV_RELACIJA.Text = par(1)
                ' On this screen btnIzmjeni is the save button; an order without a driver is
                ' refused below.
                Klik(p.btnIzmjeni)
            Next
            Klik(p.btnNovi)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnIzmjeni)))
            Klik(p.btnIzlaz)
            ' Two exits close the screen before it is opened again through the menu.
            Klik(p.btnIzlaz)
            Dim ponovo = OtvoriSa(Of PutniVozilaTeretniForm)(f, f.rpALATI, f.ALPutniTeretni)
            Assert.Equal(2, ponovo.GView.RowCount)
            Assert.Equal("Tuzla - Beograd", Polje(CType(ponovo.GControl.DataSource, DataTable), "PV_BROJ", brojevi(1), "PV_RELACIJA"))
        End Using
    End Sub

    <Fact>
    Public Sub PutniInoSavesTwoOrdersAndWarnsOfAMissingTraveller()
        Using f = Glavna()
            Dim p = OtvoriSa(Of PutniInoForm)(f, f.rpALATI, f.ALPutniIno)
            Dim brojevi As New List(Of String)
            For Each par In {({"Marko Markovic", "Bec"}), ({"Ana Anic", "Minhen"})}
                Klik(p.btnNovi)
                ' Each order's number is kept for the lookup after the reopen.
                brojevi.Add(p.txtPI_BROJ.Text)
                p.txtPI_GOSP.Text = par(0)
                p.txtPI_PRAVAC.Text = par(1)
                ' On this screen btnPrintaj saves the order.
                Klik(p.btnPrintaj)
            Next
            Klik(p.btnNovi)
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(p.btnPrintaj)))
            Klik(p.btnIzlaz)
            ' Closed with two exits before reopening, like the truck orders.
            Klik(p.btnIzlaz)
            Dim ponovo = OtvoriSa(Of PutniInoForm)(f, f.rpALATI, f.ALPutniIno)
            Assert.Equal(2, ponovo.GView.RowCount)
            Assert.Equal("Minhen", Polje(CType(ponovo.GControl.DataSource, DataTable), "PI_BROJ", brojevi(1), "PI_PRAVAC"))
        End Using
    End Sub

    <Fact>
    Public Sub BudzetSavesTwoAccountsAndWarnsOfAMissingAccount()
        Using f = Glavna()
            ' The chart is loaded before the accounts are added, since Konto takes its new row
            ' from this cache.
            classKonta.QueueKonta(1)
            Konto("6100", "Troskovi plata")
            Konto("6200", "Troskovi materijala")
            ' Both accounts exist before the budget screen opens, so the account fields can find
            ' them.
            Dim b = OtvoriSa(Of KontaBudzetForm)(f, f.rpSIF, f.SIFBudzet)
            For Each par In {({"6100", "1200"}), ({"6200", "600"})}
                Klik(b.btnNovi)
                b.txtKonto.Text = par(0)
                ' Each account is given the same amount for both periods, so either column can be
                ' checked.
                b.ceB01.EditValue = CDec(par(1))
                b.ceB02.EditValue = CDec(par(1))
                Klik(b.btnPrintaj)
            Next
            Klik(b.btnNovi)
            ' A budget row with an amount but no account must raise one message.
            b.ceB01.EditValue = 100D
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(b.btnPrintaj)))
            Klik(b.btnIzlaz)
            Assert.Equal(2, b.GView.RowCount)
            Dim redovi = CType(b.GControl.DataSource, DataTable)
            ' The checks read the screen's own table: 6100 holds 1200 in B02 and 6200 holds 600 in
            ' B01.
            Assert.Equal(1200D, CDec(Polje(redovi, "KONTO", "6100", "B02")))
            Assert.Equal(600D, CDec(Polje(redovi, "KONTO", "6200", "B01")))
        End Using
    End Sub

    ''' <summary>An account of the chart, saved through the program's own classKonta (as KontniPlanForm saves it), for screens that look accounts up.</summary>
    Private Shared Sub Konto(ByVal sifra As String, ByVal naziv As String)
        ' The new row comes from the cache, so it already has the chart's columns; the chart must
        ' have been loaded first.
        Dim red = classKonta.cacheKonta.NewRow
        red("K_KONTO") = sifra
        red("K_OPISKONTA") = naziv
        ' The account type is set as a Short, 0S, matching what the column takes.
        red("K_TIPKONTA") = 0S
        red("K_Aktivno") = True
        ' Snimi must return True; the first argument is passed as KontniPlanForm's use would pass
        ' it.
        Assert.True(classKonta.Snimi(True, red))
    End Sub

    Private Shared Sub NapustiPolje(ByVal c As Control)
        ' OnLostFocus is protected, so it is invoked by reflection. It raises LostFocus, so the
        ' screen's handlers run as if the user had left the field, without any real focus change.
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub NaciniPlacanjaSavesTwoWaysAndWarnsOfAnEmptyName()
        Using f = Glavna()
            classKonta.QueueKonta(1)
            ' Both lists are loaded before the screen opens, because the account field is checked
            ' against the chart.
            classNaciniPlacanja.QueueNaciniPlacanja(1)
            Konto("2040", "Potrazivanja po karticama")
            Dim n = OtvoriSa(Of NaciniPlacanjaForm)(f, f.rpSIF, f.SIFNaciniPlacanja)
            For Each par In {({"Gotovina", "0"}), ({"Visa", "1"})}
                Klik(n.btnNovi)
                n.txtNP_NAZIV.Text = par(0)
                n.txtNP_KONTO.Text = "2040"
                ' The account is typed and then the field is left, so the screen's lost-focus
                ' handling accepts it before the save.
                NapustiPolje(n.txtNP_KONTO)
                ' The type is set as a Short, 0 for the first way and 1 for the second, matching
                ' the values checked after the reload.
                n.cboNP_TIP.EditValue = CShort(par(1))
                Klik(n.btnPrintaj)
            Next
            Klik(n.btnNovi)
            n.txtNP_KONTO.Text = "2040"
            NapustiPolje(n.txtNP_KONTO)
            ' This payment way has an account and a type but no name, so one message is expected.
            n.cboNP_TIP.EditValue = 0S
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(n.btnPrintaj)))
            Klik(n.btnIzlaz)
            Sacekaj()
        End Using
        classNaciniPlacanja.QueueNaciniPlacanja(1)
        Assert.Equal("2040", Polje(classNaciniPlacanja.cacheNaciniPlacanja, "NP_NAZIV", "Visa", "NP_KONTO"))
        ' The second way's type comes back as 1, the value it was saved with.
        Assert.Equal(1, CInt(Polje(classNaciniPlacanja.cacheNaciniPlacanja, "NP_NAZIV", "Visa", "NP_TIP")))
        Assert.Equal(2, classNaciniPlacanja.cacheNaciniPlacanja.Rows.Count)
    End Sub

    <Fact>
    Public Sub PoslovnePolitikeListEachTheirKindOfPolicies()
        Using f = Glavna()
            classPolitike.QueuePolitike_Stream(1)
            ' Clone copies the cache's columns and key but no rows, giving an empty table of the
            ' same shape.
            Dim nove = classPolitike.cachePolitike.Clone()
            ' The key is dropped because all three rows carry POL_ID 0; with the key kept, adding
            ' the second row would throw on the duplicate.
            nove.PrimaryKey = Nothing
            For Each par In {({"0", "Kupci 5%"}), ({"1", "Dobavljaci 3%"}), ({"2", "Interne 1%"})}
                Dim red = nove.NewRow
                red("POL_ID") = 0
                red("POL_NAZIV") = par(1)
                ' 0, 1 and 2 decide which of the three menu commands lists each policy.
                red("POL_KUPACDOBAVLJAC") = CInt(par(0))
                red("POL_AKTIVNO") = 1
                nove.Rows.Add(red)
            Next
            Dim wizard As New classPolitike
            ' Saves through the program's class instead of a screen, after which the cache must
            ' hold exactly the three.
            wizard.Snimi(nove)
            Assert.Equal(3, classPolitike.cachePolitike.Rows.Count)
            ' Each command opens the same form type, so every screen is closed before the next is
            ' opened, or Single would throw.
            For Each par In {Tuple.Create(CObj(f.SIFPoslovnePolitike), "Kupci 5%"), Tuple.Create(CObj(f.SIFPoslovnePolitikeDOB), "Dobavljaci 3%"), Tuple.Create(CObj(f.SIFPoslovnePolitikeInterne), "Interne 1%")}
                Dim p = OtvoriSa(Of PolitikeForm)(f, f.rpSIF, par.Item1)
                ' A single row on each screen shows that it lists only its own kind of policy.
                Assert.Equal(1, p.GView.RowCount)
                Assert.Equal(par.Item2, p.GView.GetRowCellValue(0, "POL_NAZIV"))
                Klik(p.btnIzlaz)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub GrupeKarticaSavesTwoGroupsAndWarnsOfAnEmptyName()
        Using f = Glavna()
            Dim g = OtvoriSa(Of MALGrupeKartica)(f, f.rpALATI, f.ALMalCardGrupe)
            For Each naziv In {"Zlatna kartica", "Srebrna kartica"}
                Klik(g.btnNovi)
                g.txtNaziv.Text = naziv
                ' Here Snimi returns a positive id for a saved group.
                Assert.True(g.Snimi() > 0)
            Next
            Klik(g.btnNovi)
            ' rez starts at 0, so the check for -1 proves the refused Snimi returned that value.
            Dim rez As Integer = 0
            Assert.Equal(1, ZatvoriPoruke(Sub() rez = g.Snimi()))
            Assert.Equal(-1, rez)
            ' Two rows on the screen prove that the empty group was refused.
            Assert.Equal(2, g.GVGrupe.RowCount)
            Dim nazivi = CType(g.GCGrupe.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("MKG_NAZIV"))).OrderBy(Function(x) x)
            Assert.Equal({"Srebrna kartica", "Zlatna kartica"}, nazivi)
            Klik(g.btnIzlaz)
        End Using
    End Sub

    <Fact>
    Public Sub OProgramuShowsTheProgramAndTheSignedInCompany()
        Using f = Glavna()
            Dim firma As String = Nothing
            Dim verzija As String = Nothing
            ' A Windows Forms timer raises Tick through this thread's message loop, so it can
            ' reach the About window while the click that opened it is still running.
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       Dim o = Application.OpenForms.OfType(Of AboutForm)().FirstOrDefault()
                                       ' Ticks before the window is shown do nothing. The first
                                       ' tick that sees it visible reads both labels and clicks
                                       ' OK.
                                       If o Is Nothing OrElse Not o.Visible Then Exit Sub
                                       firma = o.lblFirma.Text
                                       verzija = o.lblVerzija.Text
                                       Klik(o.btnOK)
                                   End Sub
                t.Start()
                Klikni(f, f.rpALATI, f.btnPOMOProgramu)
                ' Stopped once Klikni returns, so no later tick acts on another About window.
                t.Stop()
            End Using
            ' The company label must match the window title global, with Nothing read as empty
            ' through NullToPrazno.
            Assert.Equal(NullToPrazno(gNaslovMainForme), firma)
            ' The version label must be the version of MainForm's own assembly.
            Assert.Equal(GetType(MainForm).Assembly.GetName().Version.ToString(), verzija)
        End Using
    End Sub

    <Fact>
    Public Sub ZadrugeInAndOutNameTheirPartnerAsCustomerAndSupplier()
        Using f = Glavna()
            ' Each tuple holds the command and two numbers passed to LR, one for the title's
            ' second part and one for the partner label.
            For Each par In {Tuple.Create(CObj(f.btnALUlazZadruge), 2137, 497), Tuple.Create(CObj(f.btnALIzlazZadruge), 2138, 495)}
                Dim z = OtvoriSa(Of ZadrugeForm)(f, f.rpALATI, par.Item1)
                ' The expected title is LR of the shared number, then " - ", then LR of the
                ' command's own number.
                Assert.Equal(LR(2835, -1) & " - " & LR(par.Item2, -1), z.Text)
                Assert.Equal(LR(par.Item3, -1), z.lblKupac.Text)
                ' The screen is closed before the next command opens one of the same type.
                Klik(z.btnIzlaz)
            Next
        End Using
    End Sub

    ' A new group after one saved with a loyalty code and the web flag starts without them, so they are not saved with it.
    <Fact>
    Public Sub KategorijeGrupeNewGroupDoesNotTakeThePreviousGroupsLoyaltyCodeAndWebFlag()
        Using f = Glavna()
            classArtikliKategorije.QueueGrupeArtikala(1)
            Dim k = OtvoriSa(Of ArtikliKategorijeForm)(f, f.rpSIF, f.SIFKategorijeGrupe)
            Klik(k.btnNovi)
            k.txtAGP_NAZIV.Text = "Pica"
            k.txtAGP_LYONESS.Text = "7"
            ' The first group is given both extra values before it is saved.
            k.ceAGP_Web.Checked = True
            Klik(k.btnPrintaj)
            ' The second group is started right after the first save and is given only its name.
            Klik(k.btnNovi)
            k.txtAGP_NAZIV.Text = "Hrana"
            Klik(k.btnPrintaj)
            Klik(k.btnIzlaz)
            Sacekaj()
        End Using
        classArtikliKategorije.QueueGrupeArtikala(1)
        Dim t = classArtikliKategorije.cacheGrupeArtikala
        Assert.Equal(7, Convert.ToInt32(Polje(t, "AGP_NAZIV", "Pica", "AGP_LYONESS")))
        Assert.True(Convert.ToBoolean(Polje(t, "AGP_NAZIV", "Pica", "AGP_Web")))
        ' Convert throws on DBNull, so both columns must come back holding a value: 0 and False.
        Assert.Equal(0, Convert.ToInt32(Polje(t, "AGP_NAZIV", "Hrana", "AGP_LYONESS")))
        Assert.False(Convert.ToBoolean(Polje(t, "AGP_NAZIV", "Hrana", "AGP_Web")))
    End Sub

    ' A payment method saved with a commission account (its field hidden on the screen) is edited and saved again: the
    ' edit is saved, not refused as a missing commission account.
    <Fact>
    Public Sub NaciniPlacanjaEditOfAMethodWithACommissionAccountIsSaved()
        Using f = Glavna()
            classKonta.QueueKonta(1)
            classNaciniPlacanja.QueueNaciniPlacanja(1)
            Konto("2040", "Potrazivanja po karticama")
            ' Two accounts are needed: one for the method itself and one for its commission.
            Konto("6590", "Provizije")
            Dim n = OtvoriSa(Of NaciniPlacanjaForm)(f, f.rpSIF, f.SIFNaciniPlacanja)
            Klik(n.btnNovi)
            n.txtNP_NAZIV.Text = "Visa"
            n.txtNP_KONTO.Text = "2040"
            NapustiPolje(n.txtNP_KONTO)
            n.txtNP_PROVIZIJAKONTO.Text = "6590"
            ' Each account field is left after typing, so the screen takes both accounts before
            ' the save.
            NapustiPolje(n.txtNP_PROVIZIJAKONTO)
            n.cboNP_TIP.EditValue = 1S
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnPrintaj)))
            ' Waits until the server has given the method an id. While the row is absent, Polje
            ' returns Nothing and CInt turns it into 0, so waiting continues.
            Assert.True(SacekajDok(Function() CInt(Polje(classNaciniPlacanja.cacheNaciniPlacanja, "NP_NAZIV", "Visa", "NP_ID")) > 0))
            ' The saved row is focused by name, so btnIzmjeni loads this method and no other.
            n.GView.FocusedRowHandle = n.GView.LocateByValue(0, n.colNP_NAZIV, "Visa")
            Klik(n.btnIzmjeni)
            n.txtNP_NAZIV.Text = "Visa kartica"
            ' The edit must raise no message, and the commission account is checked after the
            ' reload.
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(n.btnPrintaj)))
            Klik(n.btnIzlaz)
            Sacekaj()
        End Using
        classNaciniPlacanja.QueueNaciniPlacanja(1)
        Assert.Equal("6590", Polje(classNaciniPlacanja.cacheNaciniPlacanja, "NP_NAZIV", "Visa kartica", "NP_PROVIZIJAKONTO"))
    End Sub

    ' A new customs tariff whose code is an existing one with spaces ("84 71" beside 8471) is refused with a warning,
    ' and the existing tariff keeps its name.
    <Fact>
    Public Sub CarinskeTarifeRefusesANewCodeThatIsAnExistingOneWithSpaces()
        Using f = Glavna()
            classCarinskeTarife.QueueCarinskeTarife(1)
            Dim c = OtvoriSa(Of CarinskeTarifeForm)(f, f.rpSIF, f.SIFCarinskeTarife)
            Klik(c.btnNovi)
            c.txtCT_ID.Text = "8471"
            c.txtCT_NAZIV.Text = "Racunari"
            c.ceCT_STOPA.EditValue = 5D
            ' The first tariff must save with no message.
            Assert.Equal(0, ZatvoriPoruke(Sub() Klik(c.btnPrintaj)))
            Klik(c.btnNovi)
            ' The code differs from the saved one only by a space, so one message is expected and
            ' nothing is saved.
            c.txtCT_ID.Text = "84 71"
            c.txtCT_NAZIV.Text = "Monitori"
            c.ceCT_STOPA.EditValue = 10D
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(c.btnPrintaj)))
            Klik(c.btnIzlaz)
            Sacekaj()
        End Using
        classCarinskeTarife.QueueCarinskeTarife(1)
        ' After the reload, tariff 8471 keeps the name of the first save.
        Assert.Equal("Racunari", Polje(classCarinskeTarife.cacheCarinskeTarife, "CT_ID", "8471", "CT_NAZIV"))
    End Sub

    ' A truck travel order's capacity typed with its unit ("3 t"): leaving the field writes it back as 0.00 and the total
    ' mass is the 2 seats alone, 2.00, instead of the screen failing on the text.
    <Fact>
    Public Sub PutniTeretniTotalMassTakesACapacityWithItsUnitAsZero()
        Using f = Glavna()
            Dim p = OtvoriSa(Of PutniVozilaTeretniForm)(f, f.rpALATI, f.ALPutniTeretni)
            Klik(p.btnNovi)
            p.txtPV_SJEDISTA.Text = "2"
            ' Text with a unit cannot be read as a number; leaving the field is what starts the
            ' recalculation.
            p.txtPV_NOSIVOST.Text = "3 t"
            JobsBezMenija2Tests.NapustiPolje(p.txtPV_NOSIVOST)
            ' FormatNumber uses the current culture, so the expected text is formatted the same
            ' way the screen formats it.
            Assert.Equal(FormatNumber(0, 2), p.txtPV_NOSIVOST.Text)
            ' With the capacity read as 0, the total mass is the seat count alone: 2, shown as
            ' 2.00.
            Assert.Equal(FormatNumber(2, 2), p.txtPV_UKUPNAMASA.Text)
            Klik(p.btnIzlaz)
            Klik(p.btnIzlaz)
        End Using
    End Sub

    ' The last remaining note deleted: the copy on disk, which a start without the server reads, holds no note any more.
    <Fact>
    Public Sub NapomeneLastNoteDeletedLeavesNoNoteOnDisk()
        ' No window is opened; the program's own classes are used directly.
        classNapomene.QueueNapomene(1)
        Dim r = classNapomene.cacheNapomene.NewRow()
        ' NAP_ID -1 marks a row the server has not yet numbered.
        r("NAP_ID") = -1 : r("NAP_TEXT") = "Roba se ne vraca" : r("NAP_RN") = True : r("NAP_PREDRN") = False : r("NAP_Aktivno") = True
        Assert.True(classNapomene.Snimi(True, r))
        ' ReadCacheXML gives Nothing while the file is missing, and the If turns that into 0. The
        ' wait ends only when the file holds exactly one note.
        Assert.True(SacekajDok(Function() If(ReadCacheXML("tblNapomene")?.Rows.Count, 0) = 1))
        classNapomene.QueueNapomene(1)
        Assert.Equal(1, classNapomene.cacheNapomene.Rows.Count)
        ' Brisi returns text, so the result is compared with the text of True.
        Assert.Equal(CStr(True), classNapomene.Brisi(CInt(classNapomene.cacheNapomene.Rows(0)("NAP_ID"))))
        Assert.True(SacekajDok(Function()
                                   ' A file that exists but holds no rows is required, so a
                                   ' missing file does not pass as an emptied one.
                                   Dim naDisku = ReadCacheXML("tblNapomene")
                                   Return naDisku IsNot Nothing AndAlso naDisku.Rows.Count = 0
                               End Function))
    End Sub

    ' A start without the server and without the notes' cache file (QueueNapomene 0 offline), then NapomeneForm's refresh
    ' online (QueueNapomene 1): the notes are loaded, and a new note is saved and written to disk.
    <Fact>
    Public Sub NapomeneAStartOfflineWithoutTheCacheFileLoadsTheNotesOnceOnline()
        ' Pending work from earlier tests finishes before the file is deleted.
        Sacekaj()
        ' The notes' file is deleted and the load runs offline, so the cache starts with nothing
        ' from disk.
        BezServeraIDatoteke("tblNapomene", Sub() classNapomene.QueueNapomene(0))
        classNapomene.QueueNapomene(1)
        Dim r = classNapomene.cacheNapomene.NewRow()
        r("NAP_ID") = -1 : r("NAP_TEXT") = "Roba se ne vraca" : r("NAP_RN") = True : r("NAP_PREDRN") = False : r("NAP_Aktivno") = True
        Assert.True(classNapomene.Snimi(True, r))
        ' The new note must reach the file on disk, which offline starts read.
        Assert.True(SacekajDok(Function() If(ReadCacheXML("tblNapomene")?.Rows.Count, 0) = 1))
    End Sub

    ' A start without the server and without the rates' cache file (QueueKursnaLista 0 offline), then a refresh online
    ' (QueueKursnaLista 1): the rate list is loaded.
    <Fact>
    Public Sub KursneListeAStartOfflineWithoutTheCacheFileLoadsTheRatesOnceOnline()
        Sacekaj()
        BezServeraIDatoteke("tblKursnaLista", Sub() classKursnaLista.QueueKursnaLista(0))
        classKursnaLista.QueueKursnaLista(1)
        ' Only the column is checked, as the list may have no rows; the schema shows the load from
        ' the server took place.
        Assert.True(classKursnaLista.cacheKursnaLista.Columns.Contains("KL_VALUTA"))
    End Sub

    ' The chart's last account deleted (classKonta.Brisi, as KontniPlanForm deletes it): the cache file is written again
    ' without it, so a load from the file (QueueKonta 3, as a start offline reads it) does not bring it back.
    <Fact>
    Public Sub KontaTheLastAccountDeletedStaysOutOfTheCacheFile()
        classKonta.QueueKonta(1)
        Konto("2020", "Kupci u zemlji")
        ' DataTable.Select filters the file's copy by the account code, and a missing file counts
        ' as 0 matches.
        Assert.True(SacekajDok(Function() If(modZipUnzip.ReadCacheXML("tblKonta")?.Select("K_KONTO = '2020'").Length, 0) = 1))
        ' Brisi must return True for the account that was just saved.
        Assert.True(classKonta.Brisi("2020"))
        ' The rewrite of the file follows the delete, so it is awaited before the file is read.
        Sacekaj()
        ' Load mode 3 reads the cache file, so the account must not reappear from disk.
        classKonta.QueueKonta(3)
        Assert.Null(classKonta.cacheKonta.Rows.Find("2020"))
    End Sub

    ' A start without the server and without the chart's cache file (QueueKonta 3 offline), then the server back (the
    ' online check queues QueueKonta 4): the chart is loaded from the server.
    <Fact>
    Public Sub KontaAStartOfflineWithoutTheCacheFileLoadsTheChartOnceOnline()
        classKonta.QueueKonta(1)
        Konto("2020", "Kupci u zemlji")
        ' The account must reach the cache file before that file is deleted for the offline start.
        Assert.True(SacekajDok(Function() If(modZipUnzip.ReadCacheXML("tblKonta")?.Select("K_KONTO = '2020'").Length, 0) = 1))
        BezServeraIDatoteke("tblKonta", Sub() classKonta.QueueKonta(3))
        ' Load mode 4 reads the server, so the saved account must come back.
        classKonta.QueueKonta(4)
        Assert.NotNull(classKonta.cacheKonta.Rows.Find("2020"))
    End Sub

    ' A start without the server and without the cache files of the countries, cantons and cities (QueueDrzave,
    ' QueueKantoni, QueueGradovi 0 offline), then a refresh online (1): the three are loaded.
    <Fact>
    Public Sub DrzaveKantoniGradoviAStartOfflineWithoutTheCacheFilesLoadsThemOnceOnline()
        ' Earlier saves finish before the three files are removed.
        Sacekaj()
        BezServeraIDatoteke("tblDrzave", Sub() classDrzaveKantoniOpcine.QueueDrzave(0))
        BezServeraIDatoteke("tblKantoni", Sub() classDrzaveKantoniOpcine.QueueKantoni(0))
        BezServeraIDatoteke("tblGradovi", Sub() classDrzaveKantoniOpcine.QueueGradovi(0))
        ' All three levels are loaded online after the offline starts.
        classDrzaveKantoniOpcine.QueueDrzave(1) : classDrzaveKantoniOpcine.QueueKantoni(1) : classDrzaveKantoniOpcine.QueueGradovi(1)
        ' Each level is checked by its id column only, since the lists may be empty.
        Assert.True(classDrzaveKantoniOpcine.cacheDrzave.Columns.Contains("DRZAVA_ID"))
        Assert.True(classDrzaveKantoniOpcine.cacheKantoni.Columns.Contains("KANTON_ID"))
        Assert.True(classDrzaveKantoniOpcine.cacheGradovi.Columns.Contains("GRAD_ID"))
    End Sub

    ''' <summary>A start without the server and without the table's cache file: the file deleted, then the refresh run offline.</summary>
    Private Shared Sub BezServeraIDatoteke(ByVal tabela As String, ByVal osvjezi As Action)
        ' The folder and the company id are joined with no separator, so gMyDocFolder must end
        ' with one. The backslashes are swapped for the platform separator, and File.Delete does
        ' nothing when the file is missing.
        IO.File.Delete(String.Format("{0}{1}\{2}.xml", gMyDocFolder, gFirmaGUID, tabela).Replace("\", IO.Path.DirectorySeparatorChar))
        ' The mode is a global, so every load run inside the action sees itself as offline.
        gOnlineOffLine = OnlineOffLine.OffLine
        Try
            osvjezi()
        Finally
            ' Online mode is restored even if the refresh throws, so later tests do not run
            ' offline.
            gOnlineOffLine = OnlineOffLine.OnLine
        End Try
    End Sub

End Class
