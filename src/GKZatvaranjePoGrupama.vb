' Lets the user pick organisational units, partners, a date range and four day-count boundaries,
' then either previews a report or exports the table returned by
' clsZatvaranjeStavki.ZatvaranjeRacunaKupDob as CSV or Excel. On load the units grid is filled
' with every row selected, the partners grid gets a check-mark column added once, the period combo
' is filled, and the dates default to the first of the current month through today. The period
' combo drives the two date editors through DatumiPrijedlog_Vrati, and the LostFocus handlers keep
' the four "to" boxes and three "from" boxes in order. Printing sends the selected units'
' OJ_PLUKASE list, while the exports send an encrypted list of checked partner codes.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Public Class GKZatvaranjePoGrupama

    Dim dvMain As DataView    'default view
    Dim myFilter As String = "P_Aktivno<>0"
    Dim selektiranO As GridCheckMarkSelection

    ''' <summary>
    ''' Set by the first PopulateGrid call so the column locking and the GridCheckMarkSelection are
    ''' created once; later refills of GCC, e.g. from the inactive-partners toggle, keep the same
    ''' selection object.
    ''' </summary>
    Dim dodaoSelekt As Boolean = False

    ''' <summary>
    ''' Checked by cboPeriodi_SelectedIndexChanged; while True, picking a period leaves the date
    ''' editors untouched.
    ''' </summary>
    Dim isLoading As Boolean

    ''' <summary>
    ''' Entries appear in the combo in this order and its SelectedIndex goes straight to
    ''' DatumiPrijedlog_Vrati, so index 0 (A.) must stay the Case 0 period and so on up to index 7
    ''' (H.). LR is called when the form object is constructed, before Load.
    ''' </summary>
    Dim nizPerioda() As String = New String() {"A. " & LR(473), "B. " & LR(471), "C. " & LR(2750), "D. " & LR(472), "E. " & LR(2753), "F. " & LR(2754), "G. " & LR(2752), "H. " & LR(2751)}

    Private Sub GKZatvaranjePoGrupama_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()

        ' When the company setting forces chronological closing, the box is ticked and hidden so
        ' it cannot be switched off; print and exports pass Not ceSamoHronoloski.Checked, so they
        ' then always pass False.
        If GetFirma().ZatvaranjeHronoloski Then
            ceSamoHronoloski.Checked = GetFirma().ZatvaranjeHronoloski
            ceSamoHronoloski.Visible = False
        End If

        ' The print handler compares GCObrJed's row count with the selected row count, and this
        ' call selects every row, so by default all units count as chosen.
        PopulateGridObrJed()

        ' The partners' list, whose checked rows the CSV and Excel exports read, is filled here too: nothing else fills it
        ' before "show inactive" is ticked, and the exports failed on its empty grid.
        PopulateGrid()

        PopulateCboPeriodi()

        ' The string is built as day-month-year, e.g. month 3 gives "1-3-" plus the year, and
        ' CDate parses it with the current culture before it is passed to FMDT with
        ' DateFormat.ShortDate.
        deOdDatuma.EditValue = FMDT(CDate("1-" & Month(Now) & "-" & Year(Now)), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Applies LR captions to the form, buttons, labels, grid columns and radio items; each radio
    ''' group must already have at least three items, since items 0 to 2 are indexed directly.
    ''' </summary>
    Private Sub Resursi()
        Text = LR(114) & " - " & LR(2769)

        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)

        gViewObrJed.ViewCaption = LR(932)

        colOJ_NAZIV.Caption = LR(932)

        GView.GroupPanelText = LR(491)

        GCVremenskiOkvir.Text = LR(2552)
        GCPeriod.Text = LR(470)
        lblOdDatuma.Text = LR(568)
        lblDoDatuma.Text = LR(569)

        lblOd1.Text = LR(701)
        lblOd2.Text = LR(701)
        lblOd3.Text = LR(701)
        lblOd4.Text = LR(701)

        lblDo1.Text = LR(609)
        lblDo2.Text = LR(609)
        lblDo3.Text = LR(609)
        lblDo4.Text = LR(609)

        lblDana1.Text = LR(729)
        lblDana2.Text = LR(729)
        lblDana3.Text = LR(729)
        lblDana4.Text = LR(729)

        rgDodatniFilterDatuma.Properties.Items(0).Description = LR(3067)
        rgDodatniFilterDatuma.Properties.Items(1).Description = LR(2544)
        rgDodatniFilterDatuma.Properties.Items(2).Description = LR(3068)

        colP_SIFRA.Caption = LR(181)
        colP_JMB.Caption = LR(271)
        colP_NAZIV.Caption = LR(251)
        colP_ULICA.Caption = LR(272)
        colP_GRADID.Caption = LR(252) & "_ID"
        colG_GRADIME.Caption = LR(252)
        colP_ZIP.Caption = LR(273)
        colK_KANTON.Caption = LR(219)
        colP_TIPNAZIV.Caption = LR(257)
        colP_DIREKTOR.Caption = LR(288)
        colP_KONTAKTOSOBA.Caption = LR(289)
        colP_PORESKI.Caption = LR(1780)
        colP_OBRJED.Caption = LR(934)
        colP_TIPPARTNERA.Caption = LR(2637)
        colOJ_NAZIV22.Caption = LR(932)

        ceSamoHronoloski.Text = LR(2348)

        rgSortAnalize.Properties.Items(0).Description = LR(327)
        rgSortAnalize.Properties.Items(1).Description = LR(2071)
        rgSortAnalize.Properties.Items(2).Description = LR(1967)

        ' These two captions are fixed English text rather than LR lookups.
        popupPrint_CSV.Caption = "Export CSV"
        popupPrint_Excel.Caption = "Export Excel (Jet)"

        chkPrikaziNeaktivne.Text = LR(161)
    End Sub

    Private Sub PopulateGridObrJed()
        GCObrJed.DataSource = classObrJed.PopulateObrJedGrid_LINQ()

        For i As Integer = 0 To gViewObrJed.RowCount - 1
            gViewObrJed.SelectRow(i)
        Next

        ' Selected rows are painted like ordinary rows (white background, window text), so the
        ' selection that marks the chosen units shows no highlight.
        gViewObrJed.Appearance.SelectedRow.BackColor = Color.White
        gViewObrJed.Appearance.SelectedRow.BackColor2 = Color.White
        gViewObrJed.Appearance.SelectedRow.ForeColor = SystemColors.WindowText
        gViewObrJed.Appearance.SelectedRow.Options.UseBackColor = True
        gViewObrJed.Appearance.SelectedRow.Options.UseForeColor = True
    End Sub

    ''' <summary>
    ''' Reloads the partners grid from classPartneri, including inactive partners only when
    ''' chkPrikaziNeaktivne is ticked; the hourglass wraps only the data load.
    ''' </summary>
    Private Sub PopulateGrid()
        SetHourGlass(True)
        If chkPrikaziNeaktivne.Checked = False Then
            GCC.DataSource = classPartneri.PopulateGridLINQ()
        Else
            GCC.DataSource = classPartneri.PopulateGridLINQSaNeaktivni()
        End If
        SetHourGlass(False)

        If dodaoSelekt = False Then
            dodaoSelekt = True


            ' Every column present at this point becomes read-only and unfocusable; the check-mark
            ' column is created afterwards, so this loop never touches it and it stays clickable.
            For Each Sutj As Object In GView.Columns
                Sutj.OptionsColumn.AllowEdit = False
                Sutj.OptionsColumn.AllowFocus = False
            Next

            ' This creates the column the exports read back through the CheckMarkSelection field;
            ' it is placed first, 25 pixels wide, with filtering off.
            selektiranO = New GridCheckMarkSelection(GView, False)
            selektiranO.CheckMarkColumn.VisibleIndex = 0
            selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False
            selektiranO.CheckMarkColumn.Width = 25
            selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True

        End If
    End Sub

    ''' <summary>
    ''' Clearing first keeps repeated calls from duplicating the eight period entries.
    ''' </summary>
    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()

        For Each nazPeriod As String In nizPerioda
            cboPeriodi.Properties.Items.Add(nazPeriod)
        Next
    End Sub

    ''' <summary>
    ''' Builds the unit list from gViewObrJed's selected rows, warns and stops when it ends up
    ''' blank, and otherwise opens a ribbon preview of AnalizaRizikaGrupeRpt with the date range,
    ''' the chronological flag and the four "to" boundaries.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim SkupTxt As String = String.Empty
        Dim CrTxt As String = "SviSveSva"
        Dim NewLista As New System.Text.StringBuilder
        Dim DRow As DataRow
        Dim SifProlaz As String, ValueStr As String

        ' When every row of the underlying table is selected, the fixed token replaces the list;
        ' e.g. with 2 of 5 units selected, OJ_PLUKASE values 3 and 7 are joined as "3,7".
        If CType(GCObrJed.DataSource, DataTable).Rows.Count = gViewObrJed.SelectedRowsCount Then
            SkupTxt = "SviSveSva"
        Else
            For Iter As Integer = 0 To gViewObrJed.SelectedRowsCount - 1
                DRow = gViewObrJed.GetDataRow(gViewObrJed.GetSelectedRows()(Iter))

                If NewLista.Length = 0 Then
                    NewLista.Append(DRow("OJ_PLUKASE"))
                Else
                    NewLista.Append("," & DRow("OJ_PLUKASE"))
                End If
            Next

            If NewLista.Length > 0 Then
                SkupTxt = NewLista.ToString
            End If
        End If

        ' Reached when no unit is selected, because NewLista then stays empty and SkupTxt keeps
        ' its initial String.Empty.
        If String.IsNullOrWhiteSpace(SkupTxt) Then
            WarningMessage(LR(175))
            Return
        End If

        SetHourGlass(True)

        ' Only the fixed token in CrTxt goes through EncryptString here; whatever it leaves in
        ' SifProlaz is put in front of the result, while SkupTxt reaches the report as plain text.
        SifProlaz = String.Empty
        ValueStr = EncryptString(CrTxt, SifProlaz)
        ValueStr = SifProlaz & ValueStr

        Dim Rpt As DevExpress.XtraReports.UI.XtraReport = Nothing

        ' CShort needs txtDo1 to txtDo4 to hold whole numbers within Short range; the LostFocus
        ' handlers fill blanks with defaults but do not limit size.
        Rpt = New AnalizaRizikaGrupeRpt(ValueStr, SkupTxt, CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue), Not ceSamoHronoloski.Checked, CShort(txtDo1.Text), CShort(txtDo2.Text), CShort(txtDo3.Text), CShort(txtDo4.Text))

        Dim Printer As New DevExpress.XtraReports.UI.ReportPrintTool(Rpt, False)
        Printer.ShowRibbonPreview()

        Printer.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")

        Me.Close()
    End Sub

    ''' <summary>
    ''' Because dodaoSelekt is already True after Load, the reload keeps the existing check-mark
    ''' column instead of adding another.
    ''' </summary>
    Private Sub chkPrikaziNeaktivne_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrikaziNeaktivne.CheckedChanged
        If chkPrikaziNeaktivne.Checked Then
            myFilter = ""
        Else
            myFilter = "P_Aktivno=1"
        End If

        PopulateGrid()
    End Sub

    ''' <summary>
    ''' Encrypts the partner list as the other handlers do, fetches data for NaDan from
    ''' ZatvaranjeRacunaKupDob, sorts it, and exports it as CSV when Tip is 1 and as XML for any
    ''' other value.
    ''' </summary>
    Private Sub IOS_CSV_XML(Tip As Short, NizPartnera As String, NaDan As Date, isIOS As Boolean, isKupci As Boolean, Napomena As String, bSamoNule As Boolean, isPoDok As Boolean)
        Dim ValueStr As String = String.Empty

        Dim dt As New DataTable("DTZatvaranje")
        ' The client is given the auto-login credentials and the endpoint that Get_BL_Service_URI
        ' resolves for CloudGK.
        Dim bl As New CloudGK.CloudGKClient
        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim SifProlaz As String, ValueStr2 As String
        SifProlaz = String.Empty
        ValueStr2 = EncryptString(NizPartnera, SifProlaz)
        ValueStr2 = SifProlaz & ValueStr2

        dt = clsZatvaranjeStavki.ZatvaranjeRacunaKupDob(NaDan, ValueStr2, isKupci, isPoDok, isIOS, bSamoNule, 1, 0)

        ' A DataView with ToTable yields a new table in PARTNER, DATUM, RACUN order; the unsorted
        ' table is disposed and dt then points at the sorted copy.
        Dim DV As New DataView(dt)
        DV.Sort = "PARTNER,DATUM,RACUN"
        dt.Dispose()
        dt = DV.ToTable
        DV.Dispose()


        If Tip = 1 Then ' csv
            Export_DT_CSV(dt, "IOS")
        Else ' xml
            Export_DT_XML(dt, "IOS")
        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Gathers P_SIFRA of every checked partner row as a quoted, comma-separated list, e.g.
    ''' 'A1','B7', then exports ZatvaranjeRacunaKupDob's result as UTF-8 CSV.
    ''' </summary>
    Private Sub popupPrint_CSV_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popupPrint_CSV.ItemClick
        Dim CrTxt As String = String.Empty
        Dim NewLista As New System.Text.StringBuilder
        Dim SelektiraniRed As Integer = 0
        Dim dt As New DataTable("Export")
        Dim DRow As DataRow
        Dim SifProlaz As String, ValueStr As String

        For iRow As Integer = 0 To GView.RowCount - 1

            DRow = GView.GetDataRow(iRow)

            Dim cv = GView.GetRowCellValue(iRow, "CheckMarkSelection")

            ' The check-mark cell can be Nothing, so it is tested before CBool converts it.
            If (Not cv Is Nothing) AndAlso CBool(cv) = True Then
                SelektiraniRed += 1

                If NewLista.Length = 0 Then
                    NewLista.Append("'" & DRow("P_SIFRA") & "'")
                Else
                    NewLista.Append(",'" & DRow("P_SIFRA") & "'")
                End If
            End If
        Next

        ' When the checked count equals the row count of GCC's table, the fixed token replaces the
        ' list, as in btnPrintaj.
        If SelektiraniRed = CType(GCC.DataSource, DataTable).Rows.Count Then
            CrTxt = "SviSveSva"
        Else
            CrTxt = NewLista.ToString
        End If

        SifProlaz = String.Empty
        ValueStr = EncryptString(CrTxt, SifProlaz)
        ValueStr = SifProlaz & ValueStr


        ' By IOS_CSV_XML's parameter order this passes NaDan = the "to" date, isKupci = True,
        ' isPoDok = Not ceSamoHronoloski.Checked, isIOS = False and bSamoNule = False.
        Dim dt1 As DataTable = clsZatvaranjeStavki.ZatvaranjeRacunaKupDob(CDate(deDodatuma.EditValue), ValueStr, True, Not ceSamoHronoloski.Checked, False, False, 1, 0)

        Export_DT_CSV_UTF8(dt1, "ExportedData")

        dt1.Dispose()
    End Sub

    ''' <summary>
    ''' Same selection and encryption steps as the CSV export; only the last call differs, handing
    ''' the table to Export_DT_Excel.
    ''' </summary>
    Private Sub popupPrint_Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popupPrint_Excel.ItemClick
        Dim CrTxt As String = String.Empty
        Dim NewLista As New System.Text.StringBuilder
        Dim SelektiraniRed As Integer = 0
        Dim dt As New DataTable("Export")
        Dim DRow As DataRow
        Dim SifProlaz As String, ValueStr As String

        For iRow As Integer = 0 To GView.RowCount - 1

            DRow = GView.GetDataRow(iRow)

            Dim cv = GView.GetRowCellValue(iRow, "CheckMarkSelection")

            If (Not cv Is Nothing) AndAlso CBool(cv) = True Then
                SelektiraniRed += 1

                If NewLista.Length = 0 Then
                    NewLista.Append("'" & DRow("P_SIFRA") & "'")
                Else
                    NewLista.Append(",'" & DRow("P_SIFRA") & "'")
                End If
            End If
        Next

        If SelektiraniRed = CType(GCC.DataSource, DataTable).Rows.Count Then
            CrTxt = "SviSveSva"
        Else
            CrTxt = NewLista.ToString
        End If

        SifProlaz = String.Empty
        ValueStr = EncryptString(CrTxt, SifProlaz)
        ValueStr = SifProlaz & ValueStr

        Dim dt1 As DataTable = clsZatvaranjeStavki.ZatvaranjeRacunaKupDob(CDate(deDodatuma.EditValue), ValueStr, True, Not ceSamoHronoloski.Checked, False, False, 1, 0)

        Export_DT_Excel(dt1, "ExportedData", Nothing, True)

        dt1.Dispose()
    End Sub

    ''' <summary>
    ''' Blank becomes 30, txtOd2 becomes Do1 + 1, and any later "to" box below Do1 is lifted above
    ''' it by 2, 4 or 6. E.g. Do1 = 45, Do2 = 40, Do3 = 90, Do4 = 120 gives Od2 = 46 and Do2 = 47,
    ''' leaving Do3 and Do4 alone. Setting Text does not move focus, so other boxes' LostFocus
    ''' handlers do not run.
    ''' </summary>
    Private Sub txtDo1_LostFocus(sender As Object, e As EventArgs) Handles txtDo1.LostFocus
        If String.IsNullOrWhiteSpace(txtDo1.Text) Then txtDo1.Text = 30

        txtOd2.Text = CInt(txtDo1.Text) + 1

        ' txtDo2 to txtDo4 must already hold numbers, since CInt is applied to them directly.
        If CInt(txtDo2.Text) < CInt(txtDo1.Text) Then
            txtDo2.Text = CInt(txtDo1.Text) + 2
        End If

        If CInt(txtDo3.Text) < CInt(txtDo1.Text) Then
            txtDo3.Text = CInt(txtDo1.Text) + 4
        End If

        If CInt(txtDo4.Text) < CInt(txtDo1.Text) Then
            txtDo4.Text = CInt(txtDo1.Text) + 6
        End If
    End Sub

    ''' <summary>
    ''' Blank becomes 60; Do2 is lifted to Do1 + 2 if below Do1, Do3 and Do4 are lifted above Do2,
    ''' and txtOd3 is set last so it follows any change to Do2.
    ''' </summary>
    Private Sub txtDo2_LostFocus(sender As Object, e As EventArgs) Handles txtDo2.LostFocus
        If String.IsNullOrWhiteSpace(txtDo2.Text) Then txtDo2.Text = 60

        If CInt(txtDo2.Text) < CInt(txtDo1.Text) Then
            txtDo2.Text = CInt(txtDo1.Text) + 2
        End If

        If CInt(txtDo3.Text) < CInt(txtDo2.Text) Then
            txtDo3.Text = CInt(txtDo2.Text) + 4
        End If

        If CInt(txtDo4.Text) < CInt(txtDo2.Text) Then
            txtDo4.Text = CInt(txtDo2.Text) + 6
        End If

        txtOd3.Text = CInt(txtDo2.Text) + 1
    End Sub

    ''' <summary>
    ''' Blank becomes 90; afterwards Do3 is at least Do2 and Do4 at least Do3, and txtOd4 becomes
    ''' Do3 + 1, e.g. Do3 = 100 gives Od4 = 101.
    ''' </summary>
    Private Sub txtDo3_LostFocus(sender As Object, e As EventArgs) Handles txtDo3.LostFocus
        If String.IsNullOrWhiteSpace(txtDo3.Text) Then txtDo3.Text = 90

        If CInt(txtDo3.Text) < CInt(txtDo2.Text) Then
            txtDo3.Text = CInt(txtDo2.Text) + 4
        End If

        If CInt(txtDo4.Text) < CInt(txtDo3.Text) Then
            txtDo4.Text = CInt(txtDo3.Text) + 6
        End If
        txtOd4.Text = CInt(txtDo3.Text) + 1
    End Sub


    ''' <summary>
    ''' Blank becomes 120; a value below Do3 is replaced by Do3 + 6, e.g. Do3 = 90 and Do4 = 50
    ''' gives 96.
    ''' </summary>
    Private Sub txtDo4_LostFocus(sender As Object, e As EventArgs) Handles txtDo4.LostFocus
        If String.IsNullOrWhiteSpace(txtDo4.Text) Then txtDo4.Text = 120
        If CInt(txtDo4.Text) < CInt(txtDo3.Text) Then
            txtDo4.Text = CInt(txtDo3.Text) + 6
        End If
    End Sub

    ''' <summary>
    ''' A "from" box only pulls the previous "to" box up to close a gap: Od2 = 40 with Do1 = 30
    ''' makes Do1 = 39, while Od2 at or below Do1 + 1 changes nothing.
    ''' </summary>
    Private Sub txtOd2_LostFocus(sender As Object, e As EventArgs) Handles txtOd2.LostFocus
        If String.IsNullOrWhiteSpace(txtOd2.Text) Then txtOd2.Text = 31

        If CInt(txtOd2.Text) - CInt(txtDo1.Text) > 1 Then
            txtDo1.Text = CInt(txtOd2.Text) - 1
        End If
    End Sub


    ''' <summary>
    ''' Same rule for the third band: blank becomes 61, and Od3 more than Do2 + 1 moves Do2 to Od3 -
    ''' 1.
    ''' </summary>
    Private Sub txtOd3_LostFocus(sender As Object, e As EventArgs) Handles txtOd3.LostFocus
        If String.IsNullOrWhiteSpace(txtOd3.Text) Then txtOd3.Text = 61

        If CInt(txtOd3.Text) - CInt(txtDo2.Text) > 1 Then
            txtDo2.Text = CInt(txtOd3.Text) - 1
        End If
    End Sub

    ''' <summary>
    ''' Blank becomes 91, and Od4 more than Do3 + 1 moves Do3 to Od4 - 1.
    ''' </summary>
    Private Sub txtOd4_LostFocus(sender As Object, e As EventArgs) Handles txtOd4.LostFocus
        If String.IsNullOrWhiteSpace(txtOd4.Text) Then txtOd4.Text = 91

        If CInt(txtOd4.Text) - CInt(txtDo3.Text) > 1 Then
            txtDo3.Text = CInt(txtOd4.Text) - 1
        End If
    End Sub


    ''' <summary>
    ''' SelectedIndex is used unchanged as the period case, so the combo must keep the nizPerioda
    ''' order; focus then moves to the print button.
    ''' </summary>
    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If Not isLoading Then
            Dim nIndex As Integer = cboPeriodi.SelectedIndex
            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(nIndex, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(nIndex, 1), DateFormat.ShortDate)

            btnPrintaj.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Returns the start (Koji = 0) or end (any other Koji) of the period chosen by MyIndex, from
    ''' the current year and month. Dates are built as day/month/year strings that CDate parses with
    ''' the current culture, then round-tripped through short-date text, which drops the time of day
    ''' where Now is used. An index outside 0 to 7 leaves both at Date's default value.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(MyIndex As Integer, Koji As Integer) As Date
        ' Koji ==0 (OdDatum), 1 (DoDatum)
        Dim DoDat As Date
        Dim OdDat As Date
        Dim dDat As Date

        Dim TekGodina As Integer = Year(Now) ' godina
        Dim TekMjesec As Integer = Month(Now) 'mjesec

        Select Case (MyIndex)
            Case 0
                ' A. tekuci mjesec 
                OdDat = CDate(FormatDateTime(CDate("1/" & TekMjesec & "/" & TekGodina), DateFormat.ShortDate))

                ' Length follows the month number: 30 for 4, 6, 9 and 11; for February 29 when the
                ' year divides by 4, else 28; otherwise 31.
                Select Case TekMjesec
                    Case 4, 6, 9, 11
                        DoDat = CDate(FormatDateTime(CDate("30/" & TekMjesec & "/" & TekGodina), DateFormat.ShortDate))
                    Case 2
                        If TekGodina Mod 4 = 0 Then
                            DoDat = CDate(FormatDateTime(CDate("29/" & TekMjesec & "/" & TekGodina), DateFormat.ShortDate))
                        Else
                            DoDat = CDate(FormatDateTime(CDate("28/" & TekMjesec & "/" & TekGodina), DateFormat.ShortDate))
                        End If
                    Case Else
                        DoDat = CDate(FormatDateTime(CDate("31/" & TekMjesec & "/" & TekGodina), DateFormat.ShortDate))
                End Select
            Case 1
                ' B. tekuca kalendarska godina
                OdDat = CDate("01/01/" & Year(Now))
                OdDat = CDate(FormatDateTime(OdDat, DateFormat.ShortDate))
                DoDat = CDate(FormatDateTime(Now, DateFormat.ShortDate))

            Case 2
                ' C. prethodni mjesec
                If TekMjesec = 1 Then
                    TekMjesec = 12
                    TekGodina -= 1
                Else
                    TekMjesec -= 1
                End If

                OdDat = CDate(FormatDateTime(CDate("1/" & TekMjesec & "/" & TekGodina), DateFormat.ShortDate))

                Select Case TekMjesec
                    Case 4, 6, 9, 11
                        DoDat = CDate(FormatDateTime(CDate("30/" & TekMjesec & "/" & TekGodina), DateFormat.ShortDate))
                    Case 2
                        If TekGodina Mod 4 = 0 Then
                            DoDat = CDate(FormatDateTime(CDate("29/" & TekMjesec & "/" & TekGodina), DateFormat.ShortDate))
                        Else
                            DoDat = CDate(FormatDateTime(CDate("28/" & TekMjesec & "/" & TekGodina), DateFormat.ShortDate))
                        End If
                    Case Else
                        DoDat = CDate(FormatDateTime(CDate("31/" & TekMjesec & "/" & TekGodina), DateFormat.ShortDate))
                End Select

            Case 3
                ' The whole previous calendar year.
                OdDat = CDate(FormatDateTime(CDate("1/1/" & TekGodina - 1), DateFormat.ShortDate))
                DoDat = CDate(FormatDateTime(CDate("31/12/" & TekGodina - 1), DateFormat.ShortDate))

            Case 4
                'E. neko duze vrijeme
                OdDat = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                DoDat = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            Case 5
                OdDat = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                DoDat = CDate(FormatDateTime(CDate("31/12/" & TekGodina - 1), DateFormat.ShortDate))

            Case 6
                'tekuci kvartal
                Select Case TekMjesec
                    Case 1, 2, 3
                        OdDat = CDate(FormatDateTime(CDate("1/1/" & TekGodina), DateFormat.ShortDate))
                        DoDat = CDate(FormatDateTime(CDate("31/3/" & TekGodina), DateFormat.ShortDate))
                    Case 4, 5, 6
                        OdDat = CDate(FormatDateTime(CDate("1/4/" & TekGodina), DateFormat.ShortDate))
                        DoDat = CDate(FormatDateTime(CDate("30/6/" & TekGodina), DateFormat.ShortDate))
                    Case 7, 8, 9
                        OdDat = CDate(FormatDateTime(CDate("1/7/" & TekGodina), DateFormat.ShortDate))
                        DoDat = CDate(FormatDateTime(CDate("30/9/" & TekGodina), DateFormat.ShortDate))
                    Case 10, 11, 12
                        OdDat = CDate(FormatDateTime(CDate("1/10/" & TekGodina), DateFormat.ShortDate))
                        DoDat = CDate(FormatDateTime(CDate("31/12/" & TekGodina), DateFormat.ShortDate))
                End Select

            Case 7
                'prethodni kvartal
                Select Case TekMjesec
                    Case 1, 2, 3
                        OdDat = CDate(FormatDateTime(CDate("1/10/" & TekGodina - 1), DateFormat.ShortDate))
                        DoDat = CDate(FormatDateTime(CDate("31/12/" & TekGodina - 1), DateFormat.ShortDate))
                    Case 4, 5, 6
                        OdDat = CDate(FormatDateTime(CDate("1/1/" & TekGodina), DateFormat.ShortDate))
                        DoDat = CDate(FormatDateTime(CDate("31/3/" & TekGodina), DateFormat.ShortDate))
                    Case 7, 8, 9
                        OdDat = CDate(FormatDateTime(CDate("1/4/" & TekGodina), DateFormat.ShortDate))
                        DoDat = CDate(FormatDateTime(CDate("30/6/" & TekGodina), DateFormat.ShortDate))
                    Case 10, 11, 12
                        OdDat = CDate(FormatDateTime(CDate("1/7/" & TekGodina), DateFormat.ShortDate))
                        DoDat = CDate(FormatDateTime(CDate("30/9/" & TekGodina), DateFormat.ShortDate))

                End Select

        End Select

        If Koji = 0 Then
            dDat = OdDat
        Else
            dDat = DoDat
        End If

        Return dDat
    End Function

End Class
