' Collects filter and grouping choices for an article report grouped by manufacturer or importer,
' then opens that report in a preview. On load it fills five check-mark grids (warehouses, article
' groups, partner types, accounting units or recipients, manufacturers or importers), a period
' combo, a unit lookup and an ordered grouping checklist, with every grid row pre-selected. The
' radio groups swap the data in two grids and rename the matching grouping entry, and isLoading
' keeps these change handlers idle during Load. Printaj checks the selections, packs only narrowed
' filters into a DataSet and passes it to RMArtikliProizReport. Option Compare Text makes the
' string equality tests case-insensitive.
Option Compare Text

Imports System.Text
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid

Public Class ArtikliPoProizvodjacu
    ''' <summary>
    ''' Friend so the opening code can set the warehouse type before Load runs. Load copies it into
    ''' pocetniVS, and chkSvaSkladista later switches it between SvaSkladista and that copy before
    ''' the warehouse grid is refilled.
    ''' </summary>
    Friend myVS As VrsteSkladista
    Private pocetniVS As VrsteSkladista
    ''' <summary>
    ''' One check-mark selection helper per grid. Printaj reads SelectedCount from each one, and
    ''' each populate method calls SelectRow on its helper.
    ''' </summary>
    Private selektGrupa As GridCheckMarkSelection
    Private selektSklad As GridCheckMarkSelection
    Private selektProizv As GridCheckMarkSelection
    Private selektObrJed As GridCheckMarkSelection
    Private selektTipPartnera As GridCheckMarkSelection
    ''' <summary>
    ''' Each populate method runs again when its radio group or checkbox changes. These flags make
    ''' sure it creates only one selection helper per view and only reconfigures that helper's check
    ''' column the first time.
    ''' </summary>
    Dim dodaoSelektObrJed As Boolean = False
    Dim dodaoSelektProizv As Boolean = False
    Dim dodaoSelektGrupe As Boolean = False
    Dim dodaoSelektTipPartnera As Boolean = False
    Dim dodaoSelektSkladista As Boolean = False

    ''' <summary>
    ''' True only while Load runs, so the SelectedIndexChanged and CheckedChanged events raised by
    ''' the initial setup do not refill grids, rename grouping entries or overwrite the dates.
    ''' </summary>
    Dim isLoading As Boolean
    ''' <summary>
    ''' The position of each label is the index that cboPeriodi_SelectedIndexChanged passes to
    ''' DatumiPrijedlog_Vrati, so entry 0 ("A.") must match Case 0 there, and so on up to entry 7
    ''' ("H."). The letter prefixes only order the labels for display.
    ''' </summary>
    Private nizPerioda() As String = _
        {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), _
         "G. " & LR(2752, -1), "H. " & LR(2751, -1)}
    ''' <summary>
    ''' Runs with the hourglass on and isLoading set. The grids are filled before the period and
    ''' unit controls, and the dates are set last.
    ''' </summary>
    Private Sub ArtikliPoProizvodjacu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetHourGlass(True)
        isLoading = True
        ' Keeps the warehouse type the form was opened with, so unchecking chkSvaSkladista can
        ' restore it.
        pocetniVS = Me.myVS

        Resursi()
        PopulateTriGrida()
        ' Both radio-driven grids start in their index 0 variant (accounting units,
        ' manufacturers), which matches the unrenamed entries that PopulateCheckList adds.
        PopulateGridObrJedPrimalac(0)
        PopulateGridProizvUvoznik(0)
        PopulateCheckList()
        PopulateCboPeriodi()
        PopulateCBOJM()

        ' Builds the first day of the current month as a "day-month-year" string, for example
        ' "1-5-" followed by the year in month 5. CDate parses it under the current culture, and
        ' FMDT formats it for the editor. The end date defaults to today.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now), Year(Now))), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

        isLoading = False
        SetHourGlass(False)
    End Sub
    ''' <summary>
    ''' Sets the localized captions through LR. It also limits the price choice by user rights
    ''' before any report can be printed.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(1385, -1)

        'profit 
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            ' Without the Profit right, price option 0 is disabled and option 1 is preselected, so
            ' Printaj never sends index 0 for such a user unless it is chosen some other way.
            rgCijene.Properties.Items(0).Enabled = False
            rgCijene.SelectedIndex = 1
        End If

        colSKL_ID.Caption = LR(181, -1)
        colSKL_NAZIV.Caption = LR(1040, -1)
        colAGP_ID.Caption = "ID"
        colAGP_NAZIV.Caption = LR(341, -1)

        colAGP_KATEGORIJA.Caption = LR(1125, -1)

        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        GCPeriod.Text = LR(470, -1)
        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)

        GCGrupiranje.Text = LR(1698, -1)
        col_ProizvodjacID.Caption = LR(181, -1)
        col_ProizvodjacNaziv.Caption = LR(344, -1)
        colP_TIPPARTNERA.Caption = LR(257, -1)
        colOJ_ID.Caption = "ID"
        colOJ_NAZIV.Caption = LR(932, -1)

        rgSintAnalitika.Properties.Items(0).Description = LR(614, -1)
        rgSintAnalitika.Properties.Items(1).Description = LR(615, -1)

        chkDnevnaObrada.Text = LR(1600, -1)
        chkStornoPrijenosnice.Text = LR(3308, -1)

        rgCijene.Properties.Items(0).Description = LR(1081, -1)
        rgCijene.Properties.Items(1).Description = LR(1215, -1)
        rgCijene.Properties.Items(2).Description = LR(1216, -1)

        rgProizvUvoznik.Properties.Items(0).Description = LR(344, -1)
        rgProizvUvoznik.Properties.Items(1).Description = LR(1908, -1)

        rgObrJedPrimalac.Properties.Items(0).Description = LR(932, -1)
        rgObrJedPrimalac.Properties.Items(1).Description = LR(686, -1)

        GView.ViewCaption = LR(1040, -1)
        gViewGrupe.ViewCaption = LR(341, -1)
        GVProizvodjaci.ViewCaption = LR(344, -1)
        GViewTipPartnera.ViewCaption = LR(257, -1)
        gViewObrJed.ViewCaption = LR(932, -1)

        lblJM.Text = LR(338, -1)
        chkSvaSkladista.Text = LR(1599, -1)
    End Sub
    ''' <summary>
    ''' Fills the warehouse, article group and partner type grids and checks every row in each. It
    ''' runs at load and each time chkSvaSkladista changes, so any earlier unchecking in these three
    ''' grids is replaced by a full selection.
    ''' </summary>
    Private Sub PopulateTriGrida()
        ' The warehouse list depends on myVS, which is why toggling chkSvaSkladista must call this
        ' method again.
        GControl.DataSource = classSklad.PopulateGridSklad(True, myVS)

        'prvi put
        If dodaoSelektSkladista = False Then
            selektSklad = New GridCheckMarkSelection(GView, False)
            selektSklad.CheckMarkColumn.VisibleIndex = 0
            selektSklad.CheckMarkColumn.Width = 30
            selektSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False
            dodaoSelektSkladista = True
        End If

        ' The warehouse source is cast to DataView, while the other grids cast to DataTable.
        ' ToTable is used here only to count rows, and SelectRow takes row indexes 0 to count-1.
        For i As Integer = 0 To CType(GControl.DataSource, DataView).ToTable.Rows.Count - 1
            selektSklad.SelectRow(i, True)
        Next

        GCGrupe.DataSource = classArtikliKategorije.PopulateGridGrupeNaUpitnimLINQ() 'skini gridcontrol na datatable sa upitnicima
        If dodaoSelektGrupe = False Then
            selektGrupa = New GridCheckMarkSelection(gViewGrupe, False)
            selektGrupa.CheckMarkColumn.VisibleIndex = 0
            selektGrupa.CheckMarkColumn.Width = 30
            selektGrupa.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektGrupa.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektGrupa.CheckMarkColumn.OptionsFilter.AllowFilter = False
            dodaoSelektGrupe = True
        End If

        ' Every group row starts selected, so Printaj adds no group table unless the user unchecks
        ' at least one.
        For i As Integer = 0 To (CType(GCGrupe.DataSource, DataTable).Rows.Count - 1)
            selektGrupa.SelectRow(i, True)
        Next

        ' A new classPolitike instance supplies the partner types. Unlike the other lists, this
        ' data source is reached through an instance call.
        Dim spTP As New classPolitike
        GCTipPartnera.DataSource = spTP.PopulateGridTipPartneraLINQ
        If dodaoSelektTipPartnera = False Then
            selektTipPartnera = New GridCheckMarkSelection(GViewTipPartnera, False)
            selektTipPartnera.CheckMarkColumn.VisibleIndex = 0
            selektTipPartnera.CheckMarkColumn.Width = 30
            selektTipPartnera.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektTipPartnera.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektTipPartnera.CheckMarkColumn.OptionsFilter.AllowFilter = False
            dodaoSelektTipPartnera = True
        End If
        For i As Integer = 0 To (CType(GCTipPartnera.DataSource, DataTable).Rows.Count - 1)
            selektTipPartnera.SelectRow(i, True)
        Next
    End Sub
    ''' <summary>
    ''' With ulaz 0 the grid shows accounting units, and with any other value it shows recipients.
    ''' The same grid, view and selection helper are reused, and only the data and captions change.
    ''' After the swap all rows are selected again, so earlier checks do not carry over.
    ''' </summary>
    Private Sub PopulateGridObrJedPrimalac(ByVal ulaz As Byte)

        If ulaz = 0 Then    'Obracunska jedinica
            GCObrJed.DataSource = classObrJed.PopulateObrJedGrid_LINQ
            gViewObrJed.ViewCaption = LR(932, -1)
            colOJ_NAZIV.Caption = LR(932, -1)
        Else    'Primalac
            GCObrJed.DataSource = classServisiRM.ListaPrimalaca
            gViewObrJed.ViewCaption = LR(686, -1)
            colOJ_NAZIV.Caption = LR(686, -1)
        End If

        If dodaoSelektObrJed = False Then
            selektObrJed = New GridCheckMarkSelection(gViewObrJed, False)
            selektObrJed.CheckMarkColumn.VisibleIndex = 0
            selektObrJed.CheckMarkColumn.Width = 30
            selektObrJed.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektObrJed.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektObrJed.CheckMarkColumn.OptionsFilter.AllowFilter = False
            dodaoSelektObrJed = True
        End If

        ' The source is cast to DataTable here and again in Printaj, so both lists must come back
        ' as DataTable.
        For i As Integer = 0 To CType(GCObrJed.DataSource, DataTable).Rows.Count - 1
            selektObrJed.SelectRow(i, True)
        Next
    End Sub
    ''' <summary>
    ''' With ulaz 0 the grid shows manufacturers, and with any other value it shows importers. The
    ''' grid and selection helper are shared, and every row is checked again after each swap.
    ''' </summary>
    Private Sub PopulateGridProizvUvoznik(ByVal ulaz As Byte)
        If ulaz = 0 Then    'Proizvodjaci
            GCProizvodjaci.DataSource = classArtikal.PopulateProizvodjaceLINQ
            GVProizvodjaci.ViewCaption = LR(344, -1)
            col_ProizvodjacNaziv.Caption = LR(344, -1)
        Else    'Uvoznici
            GCProizvodjaci.DataSource = classArtikal.PopulateUvoznikeLINQ
            GVProizvodjaci.ViewCaption = LR(1908, -1)
            col_ProizvodjacNaziv.Caption = LR(1908, -1)
        End If

        If dodaoSelektProizv = False Then
            selektProizv = New GridCheckMarkSelection(GVProizvodjaci, False)
            selektProizv.CheckMarkColumn.VisibleIndex = 0
            selektProizv.CheckMarkColumn.Width = 30
            selektProizv.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektProizv.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektProizv.CheckMarkColumn.OptionsFilter.AllowFilter = False
            dodaoSelektProizv = True
        End If

        For i As Integer = 0 To CType(GCProizvodjaci.DataSource, DataTable).Rows.Count - 1
            selektProizv.SelectRow(i, True)
        Next
    End Sub
    ''' <summary>
    ''' Clears the list first so the combo never holds the labels twice. Item order follows
    ''' nizPerioda, which DatumiPrijedlog_Vrati depends on.
    ''' </summary>
    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()
        For Each Stavka As String In nizPerioda
            cboPeriodi.Properties.Items.Add(Stavka)
        Next
    End Sub
    ''' <summary>
    ''' Passes the combo index straight to DatumiPrijedlog_Vrati, once with 0 for the start date and
    ''' once with 1 for the end date. Focus then moves to the print button so Enter can run the
    ''' report.
    ''' </summary>
    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If isLoading Then Exit Sub

        Dim mysel As Integer = cboPeriodi.SelectedIndex

        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(mysel, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(mysel, 1), DateFormat.ShortDate)

        btnPrintaj.Focus()
    End Sub
    ''' <summary>
    ''' Each case builds date strings in day/month/year order, parses them with CDate and
    ''' round-trips them through FormatDateTime, which leaves a date with no time part. An index
    ''' outside 0 to 7 matches no case and returns the default Date value. Koji 0 returns the start
    ''' date, and any other value returns the end date.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        'Jako bitan metod za vracanje datuma perioda u obliku datuma
        '0-od 1-do
        'od-do slucajevi se odre¿uju na temelju metoda PopulateCboPeriodi
        '------------------------------------------------------------------------------------------------
        Dim myDatumPeriodaOD As Date
        Dim myDatumPerioda As Date
        Dim myOdg As Date
        ' The year and month are read once from Now, so the start and end dates of a call refer to
        ' the same moment.
        Dim myGo As Integer = Year(Now)
        Dim myMo As Integer = Month(Now)

        Select Case MyIndex
            Case 0  'Tekuci mjesec
                myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/" & CStr(myMo) & "/" & CStr(myGo)), DateFormat.ShortDate))
                Select Case myMo
                    ' The end day comes from the month number: 30 for months 4, 6, 9 and 11; 29 or
                    ' 28 for February, depending on whether the year divides by 4; and 31 for all
                    ' other months.
                    Case 4, 6, 9, 11
                        myDatumPerioda = CDate(FormatDateTime(CDate("30/" & CStr(myMo) & "/" & CStr(myGo)), DateFormat.ShortDate))
                    Case 2
                        If myGo Mod 4 = 0 Then
                            myDatumPerioda = CDate(FormatDateTime(CDate("29/" & CStr(myMo) & "/" & CStr(myGo)), DateFormat.ShortDate))
                        Else
                            myDatumPerioda = CDate(FormatDateTime(CDate("28/" & CStr(myMo) & "/" & CStr(myGo)), DateFormat.ShortDate))
                        End If
                    Case Else
                        myDatumPerioda = CDate(FormatDateTime(CDate("31/" & CStr(myMo) & "/" & CStr(myGo)), DateFormat.ShortDate))
                End Select
            Case 1  'Za tekucu godinu

                ' Runs from the first day of the current year to today, with the time part removed
                ' by the format round-trip.
                myDatumPeriodaOD = CDate("01/01/" & CStr(Year(Now)))
                myDatumPeriodaOD = CDate(FormatDateTime(myDatumPeriodaOD, DateFormat.ShortDate))
                myDatumPerioda = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            Case 2  'Prethodni mjesec
                ' Steps back one month. In month 1 the code moves to month 12 of the previous
                ' year, so both dates fall in the prior December. In month 7 it moves to month 6,
                ' which then gets the 30-day end.
                If myMo = 1 Then
                    myMo = 12
                    myGo -= 1
                Else
                    myMo -= 1
                End If
                myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/" & CStr(myMo) & "/" & CStr(myGo)), DateFormat.ShortDate))
                Select Case myMo
                    Case 4, 6, 9, 11
                        myDatumPerioda = CDate(FormatDateTime(CDate("30/" & CStr(myMo) & "/" & CStr(myGo)), DateFormat.ShortDate))
                    Case 2
                        If myGo Mod 4 = 0 Then
                            myDatumPerioda = CDate(FormatDateTime(CDate("29/" & CStr(myMo) & "/" & CStr(myGo)), DateFormat.ShortDate))
                        Else
                            myDatumPerioda = CDate(FormatDateTime(CDate("28/" & CStr(myMo) & "/" & CStr(myGo)), DateFormat.ShortDate))
                        End If
                    Case Else
                        myDatumPerioda = CDate(FormatDateTime(CDate("31/" & CStr(myMo) & "/" & CStr(myGo)), DateFormat.ShortDate))
                End Select
            Case 3      'Prosla godina
                ' Covers the whole previous year, from its first to its last day.
                myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/1/" & CStr(myGo - 1)), DateFormat.ShortDate))
                myDatumPerioda = CDate(FormatDateTime(CDate("31/12/" & CStr(myGo - 1)), DateFormat.ShortDate))
            Case 4  'Od 2009 do sada
                ' Uses a fixed start literal and ends today, while Case 5 ends on the last day of
                ' the previous year.
                myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                myDatumPerioda = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            Case 5  'Od2009 do prosle godine
                myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                myDatumPerioda = CDate(FormatDateTime(CDate("31/12/" & CStr(myGo - 1)), DateFormat.ShortDate))
            Case 6  'Tekuce tromjesecje
                ' Picks the current quarter from the month number. For example, month 8 falls in
                ' the 7, 8, 9 branch, so the period runs from the first of month 7 to the last of
                ' month 9.
                Select Case myMo
                    Case 1, 2, 3    '1. ( Siječanj - Ožujak )
                        myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/1/" & CStr(myGo)), DateFormat.ShortDate))
                        myDatumPerioda = CDate(FormatDateTime(CDate("31/3/" & CStr(myGo)), DateFormat.ShortDate))
                    Case 4, 5, 6    '2.( Tromjesečje )
                        myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/4/" & CStr(myGo)), DateFormat.ShortDate))
                        myDatumPerioda = CDate(FormatDateTime(CDate("30/6/" & CStr(myGo)), DateFormat.ShortDate))
                    Case 7, 8, 9    '3. ( Tromjesečje )
                        myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/7/" & CStr(myGo)), DateFormat.ShortDate))
                        myDatumPerioda = CDate(FormatDateTime(CDate("30/9/" & CStr(myGo)), DateFormat.ShortDate))
                    Case 10, 11, 12 '4.( Tromjesečje )
                        myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/10/" & CStr(myGo)), DateFormat.ShortDate))
                        myDatumPerioda = CDate(FormatDateTime(CDate("31/12/" & CStr(myGo)), DateFormat.ShortDate))
                End Select
            Case 7  'Prethodno tromjesecje
                ' Picks the quarter before the current one. Months 1 to 3 move to the last quarter
                ' of the previous year (year minus one). Month 5, for example, gives the first
                ' quarter of the current year.
                Select Case myMo
                    Case 1, 2, 3    '4. tromjesecje prosle godine
                        myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/10/" & CStr(myGo - 1)), DateFormat.ShortDate))
                        myDatumPerioda = CDate(FormatDateTime(CDate("31/12/" & CStr(myGo - 1)), DateFormat.ShortDate))
                    Case 4, 5, 6    '1. ( Siječanj - Ožujak )
                        myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/1/" & CStr(myGo)), DateFormat.ShortDate))
                        myDatumPerioda = CDate(FormatDateTime(CDate("31/3/" & CStr(myGo)), DateFormat.ShortDate))
                    Case 7, 8, 9    '2.( Tromjesečje )
                        myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/4/" & CStr(myGo)), DateFormat.ShortDate))
                        myDatumPerioda = CDate(FormatDateTime(CDate("30/6/" & CStr(myGo)), DateFormat.ShortDate))
                    Case 10, 11, 12 '3. ( Tromjesečje )
                        myDatumPeriodaOD = CDate(FormatDateTime(CDate("1/7/" & CStr(myGo)), DateFormat.ShortDate))
                        myDatumPerioda = CDate(FormatDateTime(CDate("30/9/" & CStr(myGo)), DateFormat.ShortDate))
                End Select
        End Select

        ' Both dates are always computed, and Koji only chooses which one is returned.
        If Koji = 0 Then
            myOdg = myDatumPeriodaOD
        Else
            myOdg = myDatumPerioda
        End If

        Return myOdg
    End Function
    ''' <summary>
    ''' For four of the grids, Enter becomes a Tab keystroke so focus moves on. Setting Handled
    ''' keeps the grid from also processing Enter itself.
    ''' </summary>
    Private Sub GControl_ProcessGridKey(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GCObrJed.ProcessGridKey, GCProizvodjaci.ProcessGridKey, GCGrupe.ProcessGridKey, GControl.ProcessGridKey
        If (e.KeyData = Keys.Enter) Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub
    ''' <summary>
    ''' Ignored during Load, because PopulateTriGrida already runs there with the original myVS.
    ''' </summary>
    Private Sub chkSvaSkladista_CheckedChanged(sender As Object, e As EventArgs) Handles chkSvaSkladista.CheckedChanged
        If Me.isLoading Then Exit Sub

        ' Checking the box sets all warehouses. Unchecking it sets the warehouse type the form
        ' was opened with again.
        If chkSvaSkladista.Checked Then
            Me.myVS = VrsteSkladista.SvaSkladista
        Else
            Me.myVS = pocetniVS
        End If

        ' Refilling the three grids also checks all their rows again, not just the warehouse rows.
        PopulateTriGrida()
    End Sub
    ''' <summary>
    ''' Builds a four-row lookup in code. VM holds Int16 values 0 to 3, and Printaj converts the
    ''' selected value with CShort for the report. The lookup starts on value 0.
    ''' </summary>
    Private Sub PopulateCBOJM()
        'VM-> value member Sifra 1,2,3 ovisno od povratne info
        'DM-> display memebr koji se prikazuje
        Dim myTable As New DataTable
        myTable.Columns.Add("VM", Type.GetType("System.Int16"))
        myTable.Columns.Add("DM", Type.GetType("System.String"))

        Dim nRow As DataRow = myTable.NewRow
        nRow("VM") = CShort(0)
        nRow("DM") = LR(2977, -1)
        myTable.Rows.Add(nRow)

        nRow = myTable.NewRow
        nRow("VM") = CShort(1)
        nRow("DM") = LR(778, -1) & " " & LR(783, -1)
        myTable.Rows.Add(nRow)

        nRow = myTable.NewRow
        nRow("VM") = CShort(2)
        nRow("DM") = LR(824, -1) & " " & LR(783, -1)
        myTable.Rows.Add(nRow)

        nRow = myTable.NewRow
        nRow("VM") = CShort(3)
        nRow("DM") = LR(1779, -1)
        myTable.Rows.Add(nRow)

        cboJM.Properties.DataSource = myTable
        cboJM.Properties.ValueMember = "VM"
        cboJM.Properties.DisplayMember = "DM"

        ' Only the DM column is shown in the dropdown, and VM stays hidden as the value.
        Dim myCol As New LookUpColumnInfo("DM", "DM", 100)
        cboJM.Properties.Columns.Add(myCol)

        cboJM.EditValue = CShort(0)
    End Sub
    ''' <summary>
    ''' Adds five grouping entries whose Value is a column name and whose Description is the
    ''' localized label. Manufacturer, group and accounting unit start checked, while warehouse and
    ''' partner type start unchecked. Printaj joins the checked values in their current list order,
    ''' so the order set by btnGore and btnDole decides the grouping order.
    ''' </summary>
    Private Sub PopulateCheckList()
        '0-dbo.tblArtikli.ART_PROIZVID
        '1-dbo.tblArtikli.ART_GRUPA
        '2-dbo.tblRMZag.RMZ_OBRJED
        '3-dbo.tblRMZag.RMZ_SKLADISTE
        '4-dbo.tblPartneri.P_TIPPARTNERA
        Dim nItem As CheckedListBoxItem
        For i As Int16 = 0 To 4
            nItem = New CheckedListBoxItem
            Select Case i
                Case 0
                    nItem.Value = "dbo.tblArtikli.ART_PROIZVID"
                    nItem.Description = LR(344, -1)
                    nItem.CheckState = CheckState.Checked
                Case 1
                    nItem.Value = "dbo.tblArtikli.ART_GRUPA"
                    nItem.Description = LR(341, -1)
                    nItem.CheckState = CheckState.Checked
                Case 2
                    nItem.Value = "dbo.tblRMZag.RMZ_OBRJED"
                    nItem.Description = LR(932, -1)
                    nItem.CheckState = CheckState.Checked
                Case 3
                    nItem.Value = "dbo.tblRMZag.RMZ_SKLADISTE"
                    nItem.Description = LR(1040, -1)
                    nItem.CheckState = CheckState.Unchecked
                Case Else
                    nItem.Value = "dbo.tblPartneri.P_TIPPARTNERA"
                    nItem.Description = LR(257, -1)
                    nItem.CheckState = CheckState.Unchecked
            End Select
            nItem.Enabled = True
            CheckLista.Items.Add(nItem)
        Next
    End Sub
    ''' <summary>
    ''' Moves the selected entry up one place by removing it and inserting it again one index higher
    ''' in the list. The entry keeps its check state, and the selection follows it. The top entry
    ''' (index 0) stays where it is.
    ''' </summary>
    Private Sub btnGore_Click(sender As Object, e As EventArgs) Handles btnGore.Click
        Dim myMovingItem As Object = CheckLista.SelectedItem
        Dim myIndex As Integer = CheckLista.SelectedIndex
        If myIndex = 0 Then Exit Sub
        CheckLista.Items.RemoveAt(myIndex)
        CheckLista.Items.Insert(myIndex - 1, myMovingItem)
        CheckLista.SelectedIndex = myIndex - 1
    End Sub
    Private Sub btnDole_Click(sender As Object, e As EventArgs) Handles btnDole.Click

        Dim myMovingItem As Object = CheckLista.SelectedItem
        Dim myIndex As Integer = CheckLista.SelectedIndex
        ' Index 4 is the last of the five entries, so the bottom entry stays where it is.
        If myIndex = 4 Then Exit Sub
        CheckLista.Items.RemoveAt(myIndex)
        CheckLista.Items.Insert(myIndex + 1, myMovingItem)
        CheckLista.SelectedIndex = myIndex + 1
    End Sub
    ''' <summary>
    ''' Swaps the grid between manufacturers and importers, then renames the matching grouping
    ''' entry. Choosing index 1 searches the list for ART_PROIZVID and changes it to ART_UVOZNIK,
    ''' and choosing index 0 does the reverse. The entry keeps its position and check state. The
    ''' handler stops at the first match and changes nothing if no entry matches.
    ''' </summary>
    Private Sub rgProizvUvoznik_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgProizvUvoznik.SelectedIndexChanged
        If isLoading Then Exit Sub
        PopulateGridProizvUvoznik(CByte(rgProizvUvoznik.SelectedIndex))
        Dim i As Int16
        Dim mystr As String = "dbo.tblArtikli.ART_UVOZNIK"

        If rgProizvUvoznik.SelectedIndex = 1 Then mystr = "dbo.tblArtikli.ART_PROIZVID"
        For i = 0 To 4
            ' The comparison is case-insensitive because of Option Compare Text. The loop assumes
            ' exactly five entries, which PopulateCheckList guarantees.
            If CStr(CheckLista.Items.Item(i).Value) = mystr Then
                If rgProizvUvoznik.SelectedIndex = 0 Then
                    '1 puta dbo.tblArtikli.ART_PROIZVID" odnosno proizvodjaci
                    CheckLista.Items.Item(i).Value = "dbo.tblArtikli.ART_PROIZVID"
                    CheckLista.Items.Item(i).Description = LR(344, -1)
                Else
                    CheckLista.Items.Item(i).Value = "dbo.tblArtikli.ART_UVOZNIK"
                    CheckLista.Items.Item(i).Description = LR(1908, -1)
                End If
                Exit Sub
            End If

        Next
    End Sub
    ''' <summary>
    ''' Works like the manufacturer/importer handler for the RMZ_OBRJED and RMZ_PRIMALAC entries.
    ''' The grid is refilled first, and then the one entry holding the other column name is renamed
    ''' in place.
    ''' </summary>
    Private Sub rgObrJedPrimalac_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgObrJedPrimalac.SelectedIndexChanged
        If isLoading Then Exit Sub
        PopulateGridObrJedPrimalac(CByte(rgObrJedPrimalac.SelectedIndex))
        Dim i As Int16
        Dim mystr As String = "dbo.tblRMZag.RMZ_PRIMALAC"

        If rgObrJedPrimalac.SelectedIndex = 1 Then mystr = "dbo.tblRMZag.RMZ_OBRJED"
        For i = 0 To 4
            If CStr(CheckLista.Items.Item(i).Value) = mystr Then
                If rgObrJedPrimalac.SelectedIndex = 0 Then
                    CheckLista.Items.Item(i).Value = "dbo.tblRMZag.RMZ_OBRJED"
                    CheckLista.Items.Item(i).Description = LR(932, -1)
                Else
                    CheckLista.Items.Item(i).Value = "dbo.tblRMZag.RMZ_PRIMALAC"
                    CheckLista.Items.Item(i).Description = LR(686, -1)
                End If
                Exit Sub
            End If

        Next
    End Sub
    ''' <summary>
    ''' Runs the checks in a fixed order, and each failed check warns, focuses the grid and returns.
    ''' Groups and warehouses need at least one checked row. The manufacturer, partner type and
    ''' accounting unit grids only need one when they have rows, so an empty list does not block
    ''' printing.
    ''' </summary>
    Private Sub Printaj()
        Dim v As Integer = selektGrupa.SelectedCount
        'Popunjavamo nizove parametara
        If (v = 0) Then
            WarningMessage(LR(175, -1) & " - " & gViewGrupe.ViewCaption)
            GCGrupe.Focus()
            GCGrupe.[Select]()
            Return
        End If

        ' The warehouse grid always needs at least one checked row, because its table is always
        ' sent.
        v = selektSklad.SelectedCount
        If (v = 0) Then
            WarningMessage(LR(175, -1) & " - " & Me.GView.ViewCaption)
            GControl.Focus()
            GControl.[Select]()
            Return
        End If

        ' An empty manufacturer or importer list passes this check, and later no filter table is
        ' added for it because 0 rows is not more than 0 selected.
        v = selektProizv.SelectedCount
        If (v = 0) Then
            If CType(GCProizvodjaci.DataSource, DataTable).Rows.Count > 0 Then
                WarningMessage(LR(175, -1) & " - " & Me.GVProizvodjaci.ViewCaption)
                GCProizvodjaci.Focus()
                GCProizvodjaci.[Select]()
                Exit Sub
            End If
        End If

        v = selektTipPartnera.SelectedCount
        If (v = 0) Then
            If CType(GCTipPartnera.DataSource, DataTable).Rows.Count > 0 Then
                WarningMessage(LR(175, -1) & " - " & Me.GViewTipPartnera.ViewCaption)
                GCTipPartnera.Focus()
                GCTipPartnera.[Select]()
                Exit Sub
            End If
        End If

        v = selektObrJed.SelectedCount
        If (v = 0) Then
            If CType(GCObrJed.DataSource, DataTable).Rows.Count > 0 Then
                WarningMessage(LR(175, -1) & " - " & Me.gViewObrJed.ViewCaption)
                GCObrJed.Focus()
                GCObrJed.[Select]()
                Exit Sub
            End If
        End If


        SetHourGlass(True)
        ' Each table added to this DataSet is found by the report through its table name, so the
        ' names below must stay as they are.
        Dim oDS As DataSet = New DataSet("Source") 'ima smisla, jer su sve ostale tabele DATASET
        Dim oDR As DataRow
        Dim oRow As DataRow
        Dim TipPartnera As String = String.Empty
        Dim SB As StringBuilder = New StringBuilder
        Dim strIDEnc As String = String.Empty
        '0.-Skladista obavezno
        Dim oTable As DataTable = New DataTable("tblSklad")
        oTable.Columns.Add("SKL_ID", Type.GetType("System.Int16"))
        ' Walks the rows in the view's current order and reads the "CheckMarkSelection" cell that
        ' the selection helper provides. Only rows where that cell is True are copied, using their
        ' SKL_ID.
        For i As Integer = 0 To Me.GView.RowCount - 1
            oDR = GView.GetDataRow(i)
            Dim chk As Object = GView.GetRowCellValue(i, "CheckMarkSelection")
            If (chk Is Nothing = False) AndAlso CBool(chk) Then
                oRow = oTable.NewRow
                oRow(0) = oDR("SKL_ID")
                oTable.Rows.Add(oRow)
            End If
        Next
        oDS.Tables.Add(oTable)
        'Grupe dokumenata opcionalno
        If (CType(GCGrupe.DataSource, DataTable).Rows.Count > Me.selektGrupa.SelectedCount) Then
            oTable = New DataTable("tblArtGrupe")
            oTable.Columns.Add("AGP_ID", Type.GetType("System.Int32"))
            For i As Integer = 0 To Me.gViewGrupe.RowCount - 1
                oDR = Me.gViewGrupe.GetDataRow(i)
                Dim chk As Object = Me.gViewGrupe.GetRowCellValue(i, "CheckMarkSelection")
                If (chk Is Nothing = False) AndAlso CBool(chk) Then
                    oRow = oTable.NewRow
                    oRow(0) = oDR("AGP_ID")
                    oTable.Rows.Add(oRow)
                End If
            Next
            oDS.Tables.Add(oTable)
        End If

        'Tipovi partnera
        If (CType(GCTipPartnera.DataSource, DataTable).Rows.Count > Me.selektTipPartnera.SelectedCount) Then
            oTable = New DataTable("TipPartnera")
            oTable.Columns.Add("TipPart", Type.GetType("System.String"))
            For i As Integer = 0 To Me.GViewTipPartnera.RowCount - 1
                oDR = Me.GViewTipPartnera.GetDataRow(i)
                Dim chk As Object = Me.GViewTipPartnera.GetRowCellValue(i, "CheckMarkSelection")
                If (chk Is Nothing = False) AndAlso CBool(chk) Then
                    ' The separator is added before every value except the first, so the joined
                    ' text has no leading or trailing "|".
                    If SB.Length = 0 Then
                        SB.Append(oDR("P_TIPPARTNERA"))
                    Else
                        SB.Append("|" & oDR("P_TIPPARTNERA"))
                    End If
                End If
            Next
            TipPartnera = SB.ToString
            ' strIDEnc is passed into EncryptString and then placed before the encrypted text, so
            ' the report receives both in one string.
            TipPartnera = EncryptString(TipPartnera, strIDEnc)
            TipPartnera = strIDEnc & TipPartnera
            oRow = oTable.NewRow
            oRow(0) = TipPartnera
            oTable.Rows.Add(oRow)
            oDS.Tables.Add(oTable)
        End If

        'Proizvodjaci
        If (CType(GCProizvodjaci.DataSource, DataTable).Rows.Count > selektProizv.SelectedCount) Then
            Dim oTableProiz As Data.DataTable = New DataTable
            If rgProizvUvoznik.SelectedIndex = 0 Then
                oTableProiz.TableName = "Proizvodjaci"
            Else
                oTableProiz.TableName = "Uvoznici"
            End If
            oTableProiz.Columns.Add("PLU", Type.GetType("System.Int32"))

            For i As Integer = 0 To Me.GVProizvodjaci.RowCount - 1
                oDR = Me.GVProizvodjaci.GetDataRow(i)
                Dim chk As Object = Me.GVProizvodjaci.GetRowCellValue(i, "CheckMarkSelection")
                If (chk Is Nothing = False) AndAlso CBool(chk) Then
                    oRow = oTableProiz.NewRow
                    oRow(0) = oDR("P_PLUKASE")
                    oTableProiz.Rows.Add(oRow)
                End If
            Next
            oDS.Tables.Add(oTableProiz)
        End If

        ' Works like the manufacturer table. The name "ObrJed" or "Primaoci" follows
        ' rgObrJedPrimalac, and OJ_PLU is filled from OJ_PLUKASE of the checked rows. The table is
        ' only sent when some rows are unchecked.
        If (CType(GCObrJed.DataSource, DataTable).Rows.Count > selektObrJed.SelectedCount) Then
            Dim oTableOJ As Data.DataTable = New DataTable
            If Me.rgObrJedPrimalac.SelectedIndex = 0 Then
                oTableOJ.TableName = "ObrJed"
            Else
                oTableOJ.TableName = "Primaoci"
            End If
            oTableOJ.Columns.Add("OJ_PLU", Type.GetType("System.Int32"))

            For i As Integer = 0 To Me.gViewObrJed.RowCount - 1
                oDR = Me.gViewObrJed.GetDataRow(i)
                Dim chk As Object = Me.gViewObrJed.GetRowCellValue(i, "CheckMarkSelection")
                If (chk Is Nothing = False) AndAlso CBool(chk) Then
                    oRow = oTableOJ.NewRow
                    oRow(0) = oDR("OJ_PLUKASE")
                    oTableOJ.Rows.Add(oRow)
                End If
            Next
            oDS.Tables.Add(oTableOJ)
        End If

        'Grupiranje 
        Dim IdGrupiranja As String = String.Empty
        ' Joins the checked grouping columns in list order with "|". With the default list this
        ' gives the manufacturer, group and accounting unit columns in that order. If nothing is
        ' checked, IdGrupiranja stays empty.
        For i As Integer = 0 To CheckLista.Items.Count - 1
            If CheckLista.Items(i).CheckState = CheckState.Checked Then
                If String.IsNullOrEmpty(IdGrupiranja) Then
                    IdGrupiranja = CStr(CheckLista.Items(i).Value)
                Else
                    IdGrupiranja = String.Format("{0}|{1}", IdGrupiranja, CheckLista.Items(i).Value)
                End If
            End If
        Next

        ' The index of the selected price option, which may be limited by Resursi depending on
        ' user rights.
        Dim intCijene As Int16 = CShort(rgCijene.EditValue)
        Dim myStorno As Int16 = 0
        ' The report receives the storno checkbox as a number, 1 when checked and 0 when not.
        If chkStornoPrijenosnice.Checked Then myStorno = 1
        Dim oRPT As DevExpress.XtraReports.UI.XtraReport = New RMArtikliProizReport(oDS _
                                                                                    , IdGrupiranja _
                                                                                    , intCijene _
                                                                                    , CDate(deOdDatuma.EditValue) _
                                                                                    , CDate(deDodatuma.EditValue) _
                                                                                    , chkDnevnaObrada.Checked _
                                                                                    , CShort(rgSintAnalitika.SelectedIndex) _
                                                                                    , CByte(rgProizvUvoznik.SelectedIndex) _
                                                                                    , CByte(rgObrJedPrimalac.SelectedIndex) _
                                                                                    , CShort(cboJM.EditValue) _
                                                                                    , myStorno _
                                                                                    )
        ' Shows the report in a ribbon preview window and brings that window to the front, above
        ' this form.
        Dim PrintTool As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(oRPT, False)
        PrintTool.ShowRibbonPreview()
        PrintTool.PreviewRibbonForm.BringToFront()
    End Sub
End Class
