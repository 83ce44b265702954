' Each test drives a screen the way a user would: MainForm's ribbon command opens it, its Load is
' forced because the main window stays hidden, and field events are raised by reflection. Modal
' windows that the screen opens are closed by a timer, either counted (ZatvoriPoruke) or collected
' as text (TekstoviPoruka), so a save that fails shows its message in the assertion. Every test
' saves through the screen, closes it and opens it again, so the checks read what the server kept
' rather than what the form still holds. The constructor signs in and then starts the server, and
' Dispose stops it.
Imports System.Reflection
Imports System.Windows.Forms
Imports LineWin

' The fixed-assets journal (SS page), the volunteers' payroll (PLA page) and the contracts with customers and suppliers
' (AL page) as the program runs them: the ribbon click of MainForm opens the screen, the screen takes two new items and
' once a mistake its code checks, and the stand-in cloud server (stubs/CloudServer, in-process on 127.0.0.1) keeps what
' was saved; the program's own reload reads it back.
Public Class JobsSSVolTests
    Implements IDisposable

    ''' <summary>
    ''' Created in New after Prijavi, and held so that Dispose can stop it.
    ''' </summary>
    Private ReadOnly server As CloudServer.Server

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so every test gets its own sign-in, server start
    ''' and server stop.
    ''' </summary>
    Public Sub New()
        Prijavi()
        server = StandInServer()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>Runs a form's Load, which a shown main window's MDI child gets (the test's main window stays hidden).</summary>
    Private Shared Function Ucitaj(Of T As Form)(ByVal forma As T) As T
        ' OnLoad is protected, so it is found with NonPublic and Instance flags; invoking it
        ' raises the form's Load handlers without showing the form, and calling it twice would run
        ' them twice.
        GetType(Form).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(forma, New Object() {EventArgs.Empty})
        Return forma
    End Function

    Private Shared Function Pokreni(Of T As Form)(ByVal f As MainForm, ByVal strana As Object, ByVal komanda As Object) As T
        ' Otvori opens the screen from the ribbon page and command; Load is run here because it
        ' does not run by itself.
        Return Ucitaj(Otvori(Of T)(f, strana, komanda))
    End Function

    Private Shared Sub NapustiPolje(ByVal c As Control)
        ' Raises LostFocus through the protected OnLostFocus, for screens that act when a field is
        ' left, such as the order type lookup filling in the order number.
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Raises a control's validation, as leaving the field does.</summary>
    Private Shared Sub Potvrdi(ByVal c As Control)
        ' The CancelEventArgs starts with Cancel False, and its value is not read afterwards, so a
        ' validator that refuses the value does not stop the test; Validated is not raised.
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {New System.ComponentModel.CancelEventArgs})
    End Sub

    ''' <summary>Runs the call, closes each modal window it opens and gives their texts.</summary>
    Private Shared Function TekstoviPoruka(ByVal poziv As Action) As List(Of String)
        Dim tekstovi As New List(Of String)
        ' Windows open before the call are treated as already handled, so only modal windows
        ' opened during the call are closed and reported.
        Dim zatvoreni As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        ' A Windows Forms timer ticks on the UI thread, and a modal window's own message loop
        ' keeps it ticking while poziv is blocked inside ShowDialog.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ' At most one window is closed per tick: the last open modal
                                   ' one not yet seen.
                                   Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not zatvoreni.Contains(x))
                                   If f Is Nothing Then Exit Sub
                                   zatvoreni.Add(f)
                                   ' The entry reads "TypeName: a | b", built from the private
                                   ' string fields declared on the window's own type; fields of
                                   ' base types are not included, and the field order is not
                                   ' fixed.
                                   tekstovi.Add(f.GetType().Name & ": " & String.Join(" | ", f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(p) p.FieldType Is GetType(String)).Select(Function(p) CStr(p.GetValue(f)))))
                                   f.Close()
                               End Sub
            t.Start()
            poziv()
            ' Stopped once poziv returns, so no window opened after that point is closed.
            t.Stop()
        End Using
        Return tekstovi
    End Function

    <Fact>
    Public Sub FixedAssetsJournalSavesAnOrderOfTwoLinesAndWarnsOfAMissingAsset()
        ' The order type 40, through the program's own code-list save.
        classVrsteNaloga.QueueVrsteNaloga(1)
        ' The type is added only when the cache lacks it, so a repeat run does not save a second
        ' type 40.
        If classVrsteNaloga.cacheVrsteNaloga.Select("VN = '40'").Length = 0 Then
            Dim vn = classVrsteNaloga.cacheVrsteNaloga.NewRow()
            vn("VN") = "40"
            vn("VN_NAZIV") = "Stalna sredstva"
            vn("VN_Aktivno") = 1
            classVrsteNaloga.Snimi(True, vn)
        End If
        ' The journal's local table gets its columns at the program's start (MainForm's exchange of offline data).
        classSSDnevni.cachoSSMaster_CreateStructure()
        Using f As New MainForm
            Dim d = Pokreni(Of SSDnevniForm)(f, f.rpSiS, f.SSUnosPodataka)
            Assert.Equal(0, d.GViewTree.RowCount)
            Klik(d.btnNovi)
            Dim s = Ucitaj(f.MdiChildren.OfType(Of SSSingleForm)().Single())
            s.LookUpVN.EditValue = "40"
            NapustiPolje(s.LookUpVN)
            ' 000001 because no type 40 order exists yet.
            Assert.Equal("000001", s.txtBrojNaloga.Text)
            ' Asset 100 with a debit of 1000 and asset 101 with 500, which sum to the 1500 checked
            ' after the reload and in the report.
            For Each stavka In {({"100", "1000"}), ({"101", "500"})}
                s.txtSifra.Text = stavka(0)
                s.txtDokument.Text = "UF-12"
                s.deDatumDok.EditValue = Today
                s.txtOpisKnjizenja.Text = "Nabavka opreme"
                s.ceDuguje.EditValue = CDec(stavka(1))
                Dim poruke = TekstoviPoruka(Sub() Klik(s.btnSnimi))
                ' The collected texts become the failure message, so a rejected save shows what
                ' the screen said.
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                Sacekaj(5)
            Next
            ' The mistake: a line without its asset.
            s.txtSifra.Text = ""
            s.ceDuguje.EditValue = 200D
            ' Exactly one message window for the line without an asset.
            Assert.Equal(1, ZatvoriPoruke(Sub() Klik(s.btnSnimi)))
            s.Close()
            d.Close()
            Sacekaj(5)
            ' Reopened so that the grids are filled from the server, not from the closed form.
            d = Pokreni(Of SSDnevniForm)(f, f.rpSiS, f.SSUnosPodataka)
            Assert.True(SacekajDok(Function() d.GViewTree.RowCount = 1))
            Assert.Equal("40", d.GViewTree.GetRowCellValue(0, d.collSSM_VN))
            Assert.Equal("000001", d.GViewTree.GetRowCellValue(0, d.collSSM_NALOG))
            Assert.True(SacekajDok(Function() d.GView.RowCount = 2))
            ' Sorted before comparing, because the grid's row order is not asserted.
            Assert.Equal({"100", "101"}, {0, 1}.Select(Function(i) CStr(d.GView.GetRowCellValue(i, d.colSSM_SIFRA))).OrderBy(Function(x) x))
            Assert.Equal(1500D, CDec(d.GView.GetRowCellValue(0, d.colSSM_DUGUJE)) + CDec(d.GView.GetRowCellValue(1, d.colSSM_DUGUJE)))
            ' Print: the selected order's preview.
            d.GViewTree.ClearSelection()
            d.GViewTree.SelectRow(0)
            Dim prije = Application.OpenForms.Count
            Klik(d.btnPrint)
            ' The preview is recognised only by one more open form, and the last open form is
            ' taken to be it and closed.
            Assert.Equal(prije + 1, Application.OpenForms.Count)
            Application.OpenForms.Cast(Of Form)().Last().Close()
            d.Close()
        End Using
        ' The key is quoted and built as type-number-year, for example '40-000001-' followed by
        ' the current year, and it must match the order saved above.
        Using r As New GKNaloziReport("'40-000001-" & Today.Year & "'", 5)
            Dim stavke = CType(r.DataSource, DataTable)
            Assert.Equal(2, stavke.Rows.Count)
            Assert.Equal(1500D, stavke.Rows.Cast(Of DataRow)().Sum(Function(x) CDec(x("SSM_DUGUJE"))))
        End Using
    End Sub

    ' Offline, the journal's local table holds orders 40-000001 and 40-000007 of last year and 40-000001 of this year: a
    ' new order of type 40 gets number 000002, and order 000001 gets this year's date.
    <Fact>
    Public Sub FixedAssetsOrderOfflineTakesItsNumberAndDateFromTheUsersYear()
        ' Gives the local table the columns that the three four-value Rows.Add calls below fill.
        classSSDnevni.cachoSSMaster_CreateStructure()
        Using f As New MainForm
            Dim d = Pokreni(Of SSDnevniForm)(f, f.rpSiS, f.SSUnosPodataka)
            Klik(d.btnNovi)
            Dim s = Ucitaj(f.MdiChildren.OfType(Of SSSingleForm)().Single())
            Dim redovi = {classSSDnevni.cachoSSMaster.Rows.Add(-3, "40", "000001", New Date(gUserGodina - 1, 12, 30)),
                          classSSDnevni.cachoSSMaster.Rows.Add(-2, "40", "000007", New Date(gUserGodina - 1, 12, 30)),
                          classSSDnevni.cachoSSMaster.Rows.Add(-1, "40", "000001", New Date(gUserGodina, 2, 3))}
            ' Set only after the rows are added; the number and date below then come from the
            ' local table.
            gOnlineOffLine = OnlineOffLine.OffLine
            Try
                s.LookUpVN.EditValue = "40"
                NapustiPolje(s.LookUpVN)
                ' Of the type 40 rows, only the one dated in gUserGodina counts, so the highest
                ' number there, 000001, gives 000002; counting last year's 000007 would give
                ' 000008.
                Assert.Equal("000002", s.txtBrojNaloga.Text)
                s.txtBrojNaloga.Text = "000001"
                NapustiPolje(s.txtBrojNaloga)
                Assert.Equal(New Date(gUserGodina, 2, 3), CDate(s.deDatumNaloga.Text))
            Finally
                ' Online mode and the table are shared state, so both are restored even when an
                ' assertion fails, so that later tests are not affected.
                gOnlineOffLine = OnlineOffLine.OnLine
                For Each r In redovi
                    classSSDnevni.cachoSSMaster.Rows.Remove(r)
                Next
            End Try
            s.Close()
            d.Close()
        End Using
    End Sub

    <Fact>
    Public Sub VolunteersPayrollSavesTwoMonthsAndClearsAnUnknownAccount()
        Using f As New MainForm
            Dim v = Pokreni(Of VolonteriForm)(f, f.rpPLACE, f.btnVOLObracun)
            Assert.Equal(0, CType(v.GCZag.DataSource, DataTable).Rows.Count)
            ' The mistake: an account the chart does not know opens the chart's picker; closed, the field is cleared.
            Klik(v.btnNovoZaglavlje)
            v.txtKontoObPIO.Text = "9999"
            ' Exactly one window, the chart's picker, opens; once it is closed, the field must be
            ' empty.
            Assert.Equal(1, ZatvoriPoruke(Sub() Potvrdi(v.txtKontoObPIO)))
            Assert.Equal("", v.txtKontoObPIO.Text)
            ' Leaves the unsaved header so that each pass of the loop below starts a fresh one.
            Klik(v.btnIzlaz)
            For Each mjesec In {801, 802}
                Klik(v.btnNovoZaglavlje)
                v.cboGodina.EditValue = 2026
                v.cboMjesec.EditValue = mjesec
                ' The base is 400 for 801 and 401 for 802, so each saved header can be told apart
                ' after the reload.
                v.ceOSNOV.EditValue = 400D + mjesec - 801
                ' btnPrint is the button that stores the header here; the reload below finds both
                ' values.
                Dim poruke = TekstoviPoruka(Sub() Klik(v.btnPrint))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
            Next
            Assert.Equal(2, CType(v.GCZag.DataSource, DataTable).Rows.Count)
            v.Close()
            v = Pokreni(Of VolonteriForm)(f, f.rpPLACE, f.btnVOLObracun)
            Dim zag = CType(v.GCZag.DataSource, DataTable)
            Assert.Equal({801, 802}, zag.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("VZ_MJESEC"))).ToArray())
            Assert.All(zag.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(2026, CInt(r("VZ_GODINA"))))
            ' The edit of the second month reads its header back.
            Assert.Equal({400D, 401D}, zag.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("VZ_OSNOVICA"))).ToArray())
            ' The row is found by value, not by position, so its place in the grid does not
            ' matter.
            v.GVZag.FocusedRowHandle = v.GVZag.LocateByValue(0, v.colVZ_MJESEC, 802)
            Klik(v.btnIzmjeniZaglavlje)
            Assert.Equal(401D, CDec(v.ceOSNOV.EditValue))
            ' The month field shows the text LR gives for 802, not the bare number.
            Assert.Equal(LR(802, -1), v.cboMjesec.Text)
            Klik(v.btnIzlaz)
            v.Close()
        End Using
    End Sub

    ''' <summary>The partner UP1 and the articles UA1, UA2, saved through the program's own code-list saves (as JobsFaktureTests does).</summary>
    Private Shared Sub PartnerIArtikli()
        classPartneri.QueuePartneri(1)
        Dim p = classPartneri.cachePartneri.NewRow
        p("P_SIFRA") = "UP1" : p("P_NAZIV") = "Partner ugovora d.o.o." : p("P_TIP") = 254 : p("P_Aktivno") = 1
        Dim cp As New classPartneri()
        ' SnimiAsync is not awaited, so the loop below reloads the partner cache until UP1
        ' appears.
        cp.SnimiAsync(True, p)
        classArtikal.QueueArtikli(1)
        For Each a In {({"UA1", "Papir A4", "kom"}), ({"UA2", "Toner", "kom"})}
            Dim r = classArtikal.cacheArtikli.NewRow()
            r("ART_SIFRA") = a(0) : r("ART_NAZIV") = a(1) : r("ART_JM") = a(2) : r("ART_GRUPA") = 1 : r("ART_TARIFA") = "E" : r("ART_VRSTA") = 0 : r("ART_AKTIVNO") = True
            Using c As New classArtikal
                ' Each article is saved inside its own Using, so that object is disposed after
                ' every save.
                c.Snimi(r)
            End Using
        Next
        Assert.True(SacekajDok(Function()
                                   classPartneri.QueuePartneri(1)
                                   Return classPartneri.cachePartneri.Rows.Find("UP1") IsNot Nothing
                               End Function))
        ' Reloads the article cache after both saves, so it holds UA1 and UA2.
        classArtikal.QueueArtikli(1)
    End Sub

    <Fact>
    Public Sub ContractsWithCustomersAndSuppliersSaveOneWithTwoItemsEachAndWarnOfAMissingPartner()
        PartnerIArtikli()
        Using f As New MainForm
            ' Each tuple holds the ribbon command, the expected myTip and the LR text number for
            ' the title; Item2 also sets the contract number, UG-0 or UG-1.
            Dim vrste = {Tuple.Create(CObj(f.ALUgovoriKupci), 0, 152), Tuple.Create(CObj(f.ALUgovoriDobavljaci), 1, 153)}
            For Each vrsta In vrste
                Dim u = Pokreni(Of UgovoriTenderiForm)(f, f.rpALATI, vrsta.Item1)
                Assert.Equal(vrsta.Item2, u.myTip)
                Assert.Equal(LR(2336, -1) & " " & LR(vrsta.Item3, -1), u.Text)
                ' The header grid is checked only after a DataTable is bound to it.
                Assert.True(SacekajDok(Function() TypeOf u.GCZag.DataSource Is DataTable))
                Assert.Equal(0, u.GVZag.RowCount)
                ' The mistake: a contract without its partner.
                Klik(u.btnNovoZaglavlje)
                u.txtBroj.Text = "UG-" & vrsta.Item2
                u.deDatum.EditValue = New Date(gUserGodina, 3, 1)
                u.MRUNaslov.Text = "Godisnja isporuka"
                ' The first save, without a partner, must give exactly one message; validating UP1
                ' afterwards lets the second save go through.
                Assert.Equal(1, ZatvoriPoruke(Sub() Klik(u.btnSnimiZag)))
                u.txtPartner.Text = "UP1"
                Potvrdi(u.txtPartner)
                Dim poruke = TekstoviPoruka(Sub() Klik(u.btnSnimiZag))
                Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                ' A positive UG_ID shows the server stored the header before any items are added
                ' to it.
                Assert.True(SacekajDok(Function() CInt(u.GVZag.GetRowCellValue(0, u.colUG_ID)) > 0))
                Klik(u.btnNovaStavka)
                For Each stavka In {({"UA1", "100"}), ({"UA2", "4"})}
                    u.txtSifra.Text = stavka(0)
                    Potvrdi(u.txtSifra)
                    u.ceKolicina.EditValue = CDec(stavka(1))
                    u.ceVPC.EditValue = 2.5D
                    poruke = TekstoviPoruka(Sub() Klik(u.btnSnimiSta))
                    Assert.True(poruke.Count = 0, String.Join(Environment.NewLine, poruke))
                Next
                ' Both items need positive ids, meaning each one is stored, before the item entry
                ' is cancelled and the screen is closed.
                Assert.True(SacekajDok(Function() u.GVSta.RowCount = 2 AndAlso {0, 1}.All(Function(i) CInt(u.GVSta.GetRowCellValue(i, u.colUGS_ID)) > 0)))
                Klik(u.btnOtkaziSta)
                u.Close()
            Next
            ' Each list (reopened) shows its own kind's contract, its partner and its two items.
            For Each vrsta In vrste
                Dim u = Pokreni(Of UgovoriTenderiForm)(f, f.rpALATI, vrsta.Item1)
                Assert.True(SacekajDok(Function() u.GVZag.RowCount = 1))
                Assert.Equal("UG-" & vrsta.Item2, u.GVZag.GetRowCellValue(0, u.colUG_BROJUGOVORA))
                Assert.Equal("Partner ugovora d.o.o.", u.GVZag.GetRowCellValue(0, u.colP_NAZIV))
                Assert.True(SacekajDok(Function() u.GVSta.RowCount = 2))
                Assert.Equal({"UA1", "UA2"}, {0, 1}.Select(Function(i) CStr(u.GVSta.GetRowCellValue(i, u.colUGS_SIFRA))).OrderBy(Function(x) x))
                ' Row order is not fixed, so the row coded UA2 is chosen first and its name must
                ' be Toner.
                Assert.Equal("Toner", CStr(u.GVSta.GetRowCellValue(If(CStr(u.GVSta.GetRowCellValue(0, u.colUGS_SIFRA)) = "UA2", 0, 1), u.colART_NAZIV)))
                u.Close()
            Next
        End Using
    End Sub

End Class
