' Lets the user tick stores, article groups and document types, choose a date range, and then
' opens a preview of RMKaloReport built from those choices. Load fills the three check-mark grids,
' with stores and groups all pre-ticked and document types left unticked, fills the period combo,
' and sets the range to the current month up to today. Choosing a period calls
' DatumiPrijedlog_Vrati twice to fill the two date editors; isLoading keeps that handler quiet
' during Load. Printaj turns the ticked rows into comma-separated ID lists and passes them to the
' report together with myVS and the chkGrupe state.
Imports Microsoft.VisualBasic
Imports DevExpress.XtraPrinting
Imports System.ComponentModel
Imports DevExpress.Utils

Public Class RMKaloUpitna
    ''' <summary>
    ''' Storage kind that decides which stores PopulateGridSklad returns, which help topic opens,
    ''' and what the report receives; PopulateTriGrida reads it during Load, so it must be set
    ''' before the form is shown.
    ''' </summary>
    Friend myVS As VrsteSkladista

    ''' <summary>
    ''' Check-mark helpers for the three grids; Printaj reads their SelectedCount and the
    ''' "CheckMarkSelection" column they add.
    ''' </summary>
    Private selektGrupa As GridCheckMarkSelection
    Private selektSklad As GridCheckMarkSelection
    Private selektVD As GridCheckMarkSelection
    ''' <summary>
    ''' True only while Load runs, so that filling the combo does not overwrite the dates Load sets.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' The order of the eight entries matters: an entry's position in the combo is passed as
    ''' MyIndex to DatumiPrijedlog_Vrati, whose cases 0 to 7 follow this order.
    ''' </summary>
    Private nizPerioda() As String = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}

    Private Sub RMKaloUpitna_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        SetHourGlass(True)
        isLoading = True
        Resursi()
        PopulateTriGrida()
        PopulateCboPeriodi()

        ' Builds the first day of the current month from a "1-month-year" string, so on 15 March
        ' it parses "1-3-year" using the current culture.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now), Year(Now))), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

        isLoading = False
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Opens a help topic chosen by myVS, and opens none for any other kind; setting e.Cancel
    ''' suppresses the form's default help-button behaviour.
    ''' </summary>
    Private Sub KontniPlanForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case myVS
            Case VrsteSkladista.VeleprodajnoSkladiste
                HelpPoziv(CStr(121325))
            Case VrsteSkladista.MaloprodajnoSkladiste
                HelpPoziv(CStr(131526))
            Case VrsteSkladista.ProizvodnoSkladiste
                HelpPoziv(CStr(1415028))
        End Select
        e.Cancel = True
    End Sub

    Private Sub Resursi()
        Me.Text = LR(1038, -1)          ' izbor prodajnih objekata              
        colSKL_ID.Caption = LR(181, -1) '  sifra
        colSKL_NAZIV.Caption = LR(1040, -1) ' naziv skladista
        colAGP_ID.Caption = "ID"    ' sifra
        colAGP_NAZIV.Caption = LR(341, -1) ' naziv artikla
        colAGP_KATEGORIJA.Caption = LR(1125, -1) ' kategorija
        btnIzlaz.Text = LR(15, 0)      ' izlaz
        btnPrintaj.Text = LR(160, 0)   ' printaj
        GCPeriod.Text = LR(470, -1)     ' period
        lblOdDatuma.Text = LR(568, -1)  ' od datuma
        lblDoDatuma.Text = LR(569, -1)  ' do datuma
        colVD.Caption = "VD"        ' sifra
        colVDNaziv.Caption = LR(938, -1) ' vrsta dokumenta

        GView.ViewCaption = LR(1040, -1)
        gViewGrupe.ViewCaption = LR(341, -1)

        GVVD.ViewCaption = LR(2669, -1)
        chkGrupe.Text = LR(565, -1) ' Sintetički
    End Sub

    ''' <summary>
    ''' Binds the three grids and attaches a check-mark selection to each, with a fixed 30-pixel
    ''' first column that cannot be filtered.
    ''' </summary>
    Private Sub PopulateTriGrida()
        ' skladista
        GControl.DataSource = classSklad.PopulateGridSklad(True, myVS)
        Me.selektSklad = New GridCheckMarkSelection(GView, False)
        selektSklad.CheckMarkColumn.VisibleIndex = 0
        selektSklad.CheckMarkColumn.Width = 30
        selektSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False

        ' Ticks every store by row index; the cast requires PopulateGridSklad to return a
        ' DataView, while the groups loop below requires a DataTable.
        For i As Integer = 0 To CType(GControl.DataSource, DataView).ToTable.Rows.Count - 1
            selektSklad.SelectRow(i, True)
        Next

        ' grupe
        GCGrupe.DataSource = classArtikliKategorije.PopulateGridGrupeNaUpitnimLINQ()
        Me.selektGrupa = New GridCheckMarkSelection(gViewGrupe, False)
        selektGrupa.CheckMarkColumn.VisibleIndex = 0
        selektGrupa.CheckMarkColumn.Width = 30
        selektGrupa.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowFilter = False

        For i As Integer = 0 To CType(GCGrupe.DataSource, DataTable).Rows.Count - 1
            selektGrupa.SelectRow(i, True)
        Next

        ' vrste dokumenata
        GCVD.DataSource = classServisiRM.Kalo_VD()
        ' No document type is pre-ticked, and Printaj does not check this grid, so the report can
        ' receive an empty document-type list.
        Me.selektVD = New GridCheckMarkSelection(GVVD, False)
        selektVD.CheckMarkColumn.VisibleIndex = 0
        selektVD.CheckMarkColumn.Width = 30
        selektVD.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektVD.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektVD.CheckMarkColumn.OptionsFilter.AllowFilter = False
    End Sub

    ''' <summary>
    ''' Items are added in array order, so SelectedIndex equals the matching case number in
    ''' DatumiPrijedlog_Vrati.
    ''' </summary>
    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()
        For Each mystring As String In nizPerioda
            cboPeriodi.Properties.Items.Add(mystring)
        Next
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged

        If Not isLoading Then
            Dim IndeksControla As Integer = cboPeriodi.SelectedIndex
            ' Both editors come from the same index: Koji 0 gives the start date and Koji 1 the
            ' end date; focus then moves to the print button.
            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(IndeksControla, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(IndeksControla, 1), DateFormat.ShortDate)
            btnPrintaj.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Returns the start (Koji = 0) or end (any other Koji) of the period at MyIndex, counted from
    ''' Now. Each date is built as a day/month/year string and converted to Date, so the result
    ''' depends on the current culture's date order. An index outside 0 to 7 matches no case and
    ''' returns the default Date.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date

        Dim myGodina As Integer = Year(Now)
        Dim myMjesec As Integer = Month(Now)

        Dim vrati As DateTime
        Dim OD_Datum As Date
        Dim DO_Datum As Date

        Select Case MyIndex

            ' Current month: in April this gives 1/4 to 30/4; February gives the 29th when the
            ' year divides by 4, otherwise the 28th.
            Case 0
                OD_Datum = FormatDateTime("1/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                Select Case myMjesec
                    Case 4, 6, 9, 11
                        DO_Datum = FormatDateTime("30/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                    Case 2
                        If (myGodina Mod 4 = 0) Then
                            DO_Datum = FormatDateTime("29/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                        Else
                            DO_Datum = FormatDateTime("28/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        DO_Datum = FormatDateTime("31/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                End Select

            ' From 1 January of the current year to today.
            Case 1
                OD_Datum = "01/01/" & Year(Now)
                OD_Datum = FormatDateTime(OD_Datum, DateFormat.ShortDate)
                DO_Datum = FormatDateTime(Now, DateFormat.ShortDate)

            ' Previous month: January rolls back to December of the year before, so January 2025
            ' gives 1/12/2024 to 31/12/2024.
            Case 2
                If myMjesec = 1 Then
                    myMjesec = 12
                    myGodina = myGodina - 1
                Else
                    myMjesec = myMjesec - 1
                End If
                OD_Datum = FormatDateTime("1/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                Select Case myMjesec
                    Case 4, 6, 9, 11
                        DO_Datum = FormatDateTime("30/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                    Case 2
                        If (myGodina Mod 4 = 0) Then
                            DO_Datum = FormatDateTime("29/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                        Else
                            DO_Datum = FormatDateTime("28/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        DO_Datum = FormatDateTime("31/" & myMjesec & "/" & myGodina, DateFormat.ShortDate)
                End Select

            ' The whole previous calendar year.
            Case 3
                OD_Datum = FormatDateTime("1/1/" & myGodina - 1, DateFormat.ShortDate)
                DO_Datum = FormatDateTime("31/12/" & myGodina - 1, DateFormat.ShortDate)

            ' Cases 4 and 5 both start at the fixed date 1/1/2009; case 4 ends today and case 5
            ' ends on 31 December of the previous year.
            Case 4
                OD_Datum = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                DO_Datum = FormatDateTime(Now, DateFormat.ShortDate)

            Case 5
                OD_Datum = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                DO_Datum = FormatDateTime("31/12/" & myGodina - 1, DateFormat.ShortDate)

            ' Current quarter picked from the month, e.g. May gives 1/4 to 30/6.
            Case 6
                Select Case myMjesec
                    Case 1, 2, 3
                        OD_Datum = FormatDateTime("1/1/" & myGodina, DateFormat.ShortDate)
                        DO_Datum = FormatDateTime("31/3/" & myGodina, DateFormat.ShortDate)
                    Case 4, 5, 6
                        OD_Datum = FormatDateTime("1/4/" & myGodina, DateFormat.ShortDate)
                        DO_Datum = FormatDateTime("30/6/" & myGodina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        OD_Datum = FormatDateTime("1/7/" & myGodina, DateFormat.ShortDate)
                        DO_Datum = FormatDateTime("30/9/" & myGodina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        OD_Datum = FormatDateTime("1/10/" & myGodina, DateFormat.ShortDate)
                        DO_Datum = FormatDateTime("31/12/" & myGodina, DateFormat.ShortDate)
                End Select

            ' Previous quarter; months 1 to 3 go back to October–December of the previous year.
            Case 7
                Select Case myMjesec
                    Case 1, 2, 3
                        OD_Datum = FormatDateTime("1/10/" & myGodina - 1, DateFormat.ShortDate)
                        DO_Datum = FormatDateTime("31/12/" & myGodina - 1, DateFormat.ShortDate)
                    Case 4, 5, 6
                        OD_Datum = FormatDateTime("1/1/" & myGodina, DateFormat.ShortDate)
                        DO_Datum = FormatDateTime("31/3/" & myGodina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        OD_Datum = FormatDateTime("1/4/" & myGodina, DateFormat.ShortDate)
                        DO_Datum = FormatDateTime("30/6/" & myGodina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        OD_Datum = FormatDateTime("1/7/" & myGodina, DateFormat.ShortDate)
                        DO_Datum = FormatDateTime("30/9/" & myGodina, DateFormat.ShortDate)
                End Select

        End Select


        If Koji = 0 Then
            vrati = OD_Datum
        Else
            vrati = DO_Datum
        End If

        Return vrati

    End Function


    ''' <summary>
    ''' Calls Sviraj with "OTKAZ" before closing the form.
    ''' </summary>
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub
    ''' <summary>
    ''' Checks that groups and stores are ticked, joins the ticked IDs into strings, and opens the
    ''' report preview.
    ''' </summary>
    Private Sub Printaj()
        Dim myListaSklad, myListaGrupe, myListaVD As String
        myListaSklad = ""
        myListaGrupe = ""
        myListaVD = ""

        Dim br As Integer
        Dim myRed As DataRow

        Dim myS As New System.Text.StringBuilder

        ' Groups are checked before stores; on an empty selection a warning naming the grid's
        ' caption is shown, focus moves to that grid, and no report is built.
        br = selektGrupa.SelectedCount
        If br = 0 Then
            WarningMessage(LR(175, -1) & " - " & gViewGrupe.ViewCaption)
            GCGrupe.Focus()
            GCGrupe.Select()
            Return
        End If

        br = selektSklad.SelectedCount
        If br = 0 Then
            WarningMessage(LR(175, -1) & " - " & GView.ViewCaption)
            GControl.Focus()
            GControl.Select()
            Return
        End If

        ' popunimo listu skladista
        For i As Integer = 0 To GView.RowCount - 1
            myRed = GView.GetDataRow(i)
            Dim value As Object = GView.GetRowCellValue(i, "CheckMarkSelection")
            If value IsNot Nothing AndAlso CBool(value) Then
                If myS.Length = 0 Then
                    myS.Append(myRed("SKL_ID"))
                Else
                    myS.Append("," & myRed("SKL_ID"))
                End If
            End If
        Next
        myListaSklad = myS.ToString()
        ' Clearing is needed because the same builder and the same Length test are reused for the
        ' next list.
        myS.Clear()

        ' popunimo listu grupa
        For i As Integer = 0 To gViewGrupe.RowCount - 1
            myRed = gViewGrupe.GetDataRow(i)
            Dim value As Object = gViewGrupe.GetRowCellValue(i, "CheckMarkSelection")
            If value IsNot Nothing AndAlso CBool(value) Then
                If myS.Length = 0 Then
                    myS.Append(myRed("AGP_ID"))
                Else
                    myS.Append("," & myRed("AGP_ID"))
                End If
            End If
        Next
        myListaGrupe = myS.ToString()
        myS.Clear()

        ' vrste dokumenata
        For i As Integer = 0 To GVVD.RowCount - 1
            myRed = GVVD.GetDataRow(i)
            Dim value As Object = GVVD.GetRowCellValue(i, "CheckMarkSelection")
            If value IsNot Nothing AndAlso CBool(value) Then
                If myS.Length = 0 Then
                    myS.Append("'" & myRed("VD") & "'")
                Else
                    myS.Append(",'" & myRed("VD") & "'")
                End If
            End If
        Next
        myListaVD = myS.ToString()
        myS.Clear()

        Dim Report As DevExpress.XtraReports.UI.XtraReport
        ' Dates are taken from the editors with CDate; chkGrupe.Checked goes to the report as its
        ' last argument.
        Report = New RMKaloReport(CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue), myListaSklad, myListaGrupe, myListaVD, myVS, chkGrupe.Checked)

        ' Shows the report in a ribbon preview window instead of sending it straight to a printer.
        CType(New DevExpress.XtraReports.UI.ReportPrintTool(Report, False), PrintTool).ShowRibbonPreview()
    End Sub

End Class
