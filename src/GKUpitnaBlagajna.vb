' Lets the user pick an account of type '151' from a grid, a date range, a report type, a
' cboObrJed value and a currency, then opens a ribbon print preview of GKBlagIzvjestajPeriod built
' from those choices. Load fills every control while isLoading is True, so the period combo
' handler cannot overwrite the default dates. Choosing a period preset calls DatumiPrijedlog_Vrati
' twice, once for the start date and once for the end date. Printaj reads the focused grid row and
' the editors only when the print button is clicked.
Imports DevExpress.XtraEditors.Controls
Imports LINEWIN.modPomocneFunkcije


Public Class GKUpitnaBlagajna

    'Prijedlog perioda
    Private nizPerioda() As String = {"A. " & LR(473), "B. " & LR(471), "C. " & LR(2750), "D. " & LR(472), "E. " & LR(2753), "F. " & LR(2754), "G. " & LR(2752), "H. " & LR(2751)}

    ''' <summary>
    ''' Starts True and is cleared only at the end of Load, so cboPeriodi_SelectedIndexChanged
    ''' ignores any change raised while the controls are being filled.
    ''' </summary>
    Dim isLoading As Boolean = True

    Private Sub GKUpitnaBlagajna_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        isLoading = True

        Resursi()
        PopulateCboPeriodi()
        PopulateGridKontaBlagajne()
        PopulateCboObrJed()
        PopulateLookUpValuta()

        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' Defaults to 1 January of gUserGodina through today; for example, a gUserGodina of 2024
        ' gives "1-1-2024", where day and month are both 1, so their order cannot matter.
        deOdDatuma.EditValue = FMDT(CDate("1-1-" & CStr(gUserGodina)), DateFormat.ShortDate)

        isLoading = False
    End Sub

    Private Sub Resursi()
        Text = LR(151)

        colKonto.Caption = LR(145)
        colOpisKonta.Caption = LR(146)
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)

        GCPeriod.Text = LR(470)
        lblOdDatuma.Text = LR(568)
        lblDoDatuma.Text = LR(569)

        rgTip.Properties.Items(0).Description = LR(493) & " I"
        rgTip.Properties.Items(1).Description = LR(493) & " II"

        lblObrJed.Text = LR(932)
        lblValuta.Text = LR(710)
    End Sub

    Private Sub PopulateGridKontaBlagajne()
        Dim dt As New DataTable("KONTO")
        SetHourGlass(True)

        ' The grid is bound to a view over a copy of classKonta.cacheKonta, so the row filter and
        ' the grid binding work on that copy rather than on the cached table.
        dt = classKonta.cacheKonta.Copy
        Dim dataview As New DataView(dt)
        ' Only rows whose K_TIPKONTA is '151' are offered; the focused row's colKonto value
        ' becomes the report's account.
        dataview.RowFilter = "K_TIPKONTA='151'"

        GCKonta.DataSource = dataview
        SetHourGlass(False)

    End Sub

    Private Sub PopulateCboObrJed()
        Dim dt As New DataTable("KONTO")

        dt = classObrJed.PopulateLookupObrJed(True).Copy

        ' A second copy is bound here, so disposing dt at the end of this method leaves the
        ' lookup's data intact.
        cboObrJed.Properties.DataSource = dt.Copy
        cboObrJed.Properties.ValueMember = "VM"
        cboObrJed.Properties.DisplayMember = "DM"

        Dim Column1 As New LookUpColumnInfo("DM", "DM", 100)

        cboObrJed.Properties.Columns.Add(Column1)
        ' Preselects the row whose VM is "%"; both this value and the displayed text are later
        ' passed to the report.
        cboObrJed.EditValue = "%"

        dt.Dispose()

    End Sub

    Private Sub PopulateCboPeriodi()

        ' Clearing first keeps a repeated call from adding the eight periods twice.
        cboPeriodi.Properties.Items.Clear()

        For Each period As String In nizPerioda
            cboPeriodi.Properties.Items.Add(period)
        Next

    End Sub


    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If isLoading = True Then Return

        Dim MyIndex As Integer = cboPeriodi.SelectedIndex
        ' The selected index maps directly to a case in DatumiPrijedlog_Vrati; the editors receive
        ' the short-date text of each result.
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 1), DateFormat.ShortDate)

        btnPrintaj.Focus()

    End Sub
    ''' <summary>
    ''' Returns the start (Koji = 0) or the end (any other Koji) of preset range MyIndex, measured
    ''' from the current date. Each date is built as day/month/year text and converted implicitly to
    ''' Date.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As DateTime
        Dim tmpSD As Date
        Dim tmpND As Date
        Dim vrati As Date

        Dim MyYear As Integer = Year(Now)
        Dim MyMonth As Integer = Month(Now)

        ' An index outside 0 to 7 matches no case, so the default Date value is returned.
        Select Case MyIndex
            Case 0 'Tekuci mjesec
                tmpSD = FormatDateTime("1/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)

                Select Case MyMonth
                    Case 4, 6, 9, 11
                        tmpND = FormatDateTime("30/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                    Case 2
                        ' February ends on the 29th whenever the year divides by 4; for example,
                        ' 2024 gives 29/2/2024 and 2025 gives 28/2/2025.
                        If MyYear Mod 4 = 0 Then
                            tmpND = FormatDateTime("29/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                        Else
                            tmpND = FormatDateTime("28/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                        End If
                    Case Else
                        tmpND = FormatDateTime("31/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                End Select

            Case 1      'Tekuca godina
                tmpSD = "01/01/" & Year(Now)
                tmpSD = FormatDateTime(tmpSD, DateFormat.ShortDate)
                tmpND = FormatDateTime(Now(), DateFormat.ShortDate)

            Case 2      'Prosli mjesec
                ' January rolls back to December of the previous year, so January 2025 yields
                ' 1/12/2024 to 31/12/2024.
                If MyMonth = 1 Then
                    MyMonth = 12
                    MyYear -= 1
                Else
                    MyMonth -= 1
                End If
                tmpSD = FormatDateTime("1/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)

                Select Case MyMonth
                    Case 4, 6, 9, 11
                        tmpND = FormatDateTime("30/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                    Case 2
                        If MyYear Mod 4 = 0 Then
                            tmpND = FormatDateTime("29/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                        Else
                            tmpND = FormatDateTime("28/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                        End If
                    Case Else
                        tmpND = FormatDateTime("31/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                End Select

            Case 3      'Prosla godina
                tmpSD = FormatDateTime("1/1/" & MyYear - 1, DateFormat.ShortDate)
                tmpND = FormatDateTime("31/12/" & MyYear - 1, DateFormat.ShortDate)

            Case 4      'Otvaranje
                ' Cases 4 and 5 share the fixed start 1/1/2009 and differ only in their end date:
                ' today, or 31 December of last year.
                tmpSD = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                tmpND = FormatDateTime(Now(), DateFormat.ShortDate)

            Case 5      'Proslogodisnji promet
                tmpSD = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                tmpND = FormatDateTime("31/12/" & MyYear - 1, DateFormat.ShortDate)

            Case 6      'Quartali
                ' The quarter that contains the current month; for example, May gives 1/4 to 30/6
                ' of this year.
                Select Case MyMonth
                    Case 1, 2, 3
                        tmpSD = FormatDateTime("1/1/" & MyYear, DateFormat.ShortDate)
                        tmpND = FormatDateTime("31/3/" & MyYear, DateFormat.ShortDate)
                    Case 4, 5, 6
                        tmpSD = FormatDateTime("1/4/" & MyYear, DateFormat.ShortDate)
                        tmpND = FormatDateTime("30/6/" & MyYear, DateFormat.ShortDate)
                    Case 7, 8, 9
                        tmpSD = FormatDateTime("1/7/" & MyYear, DateFormat.ShortDate)
                        tmpND = FormatDateTime("30/9/" & MyYear, DateFormat.ShortDate)
                    Case 10, 11, 12
                        tmpSD = FormatDateTime("1/10/" & MyYear, DateFormat.ShortDate)
                        tmpND = FormatDateTime("31/12/" & MyYear, DateFormat.ShortDate)
                End Select

            Case 7     'Prosli Quartal 
                ' The quarter before the current one; months 1 to 3 roll back to 1/10 to 31/12 of
                ' the previous year.
                Select Case MyMonth
                    Case 1, 2, 3
                        tmpSD = FormatDateTime("1/10/" & (MyYear - 1), DateFormat.ShortDate)
                        tmpND = FormatDateTime("31/12/" & (MyYear - 1), DateFormat.ShortDate)

                    Case 4, 5, 6
                        tmpSD = FormatDateTime("1/1/" & MyYear, DateFormat.ShortDate)
                        tmpND = FormatDateTime("31/3/" & MyYear, DateFormat.ShortDate)

                    Case 7, 8, 9
                        tmpSD = FormatDateTime("1/4/" & MyYear, DateFormat.ShortDate)
                        tmpND = FormatDateTime("30/6/" & MyYear, DateFormat.ShortDate)

                    Case 10, 11, 12
                        tmpSD = FormatDateTime("1/7/" & MyYear, DateFormat.ShortDate)
                        tmpND = FormatDateTime("30/9/" & MyYear, DateFormat.ShortDate)
                End Select
        End Select

        ' Both dates are always computed, and Koji only picks which one is returned, so each call
        ' from the period handler repeats the whole calculation.
        If Koji = 0 Then
            vrati = tmpSD
        Else
            vrati = tmpND
        End If

        Return vrati
    End Function


    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub
    Private Sub PopulateLookUpValuta()

        LookUpValuta.Properties.DataSource = classKursnaLista.PopulateLookUpValuta()
        LookUpValuta.Properties.ValueMember = "VALUTA"
        LookUpValuta.Properties.DisplayMember = "DISPLAY"
        Dim Column1 As New LookUpColumnInfo("DISPLAY", LR(710), 200)
        LookUpValuta.Properties.Columns.Add(Column1)
        ' The lookup starts on the firm's DomVal currency.
        LookUpValuta.EditValue = modMain.GetFirma.DomVal
    End Sub

    Private Sub Printaj()
        Dim showUkupno As Boolean
        ' An EditValue of 0 hides totals; any other value shows them.
        If rgTip.EditValue = 0 Then
            showUkupno = False
        Else
            showUkupno = True
        End If

        ' Passes cboObrJed's EditValue and its displayed Text separately, along with the raw
        ' editor values for the dates and currency.
        Dim rpt As DevExpress.XtraReports.UI.XtraReport = New GKBlagIzvjestajPeriod(GVKonta.GetFocusedRowCellValue(colKonto), deOdDatuma.EditValue, deDodatuma.EditValue, showUkupno, cboObrJed.EditValue, cboObrJed.Text, LookUpValuta.EditValue)
        Dim PrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(rpt, False)
        PrintTool.ShowRibbonPreview()
        ' Brings the preview window to the front right after it opens, so it is not left behind
        ' this form.
        PrintTool.PreviewRibbonForm.BringToFront()

    End Sub
End Class
