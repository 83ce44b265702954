' Lets the user choose a date range and a type option, then opens a ribbon print preview of a
' grouped list report for that range. On load, captions are set from LR calls, the period combo is
' filled with eight lettered presets, and the range defaults to the first of the current month
' through today. Picking a preset calls DatumiPrijedlog_Vrati twice, once for each end of the
' range, and overwrites both date editors. The print button dispatches on myVI to the report
' builder.
Option Strict On
Option Explicit On
Imports DevExpress.XtraEditors
Public Class HotelIzvjestajiForm
    ''' <summary>
    ''' Resursi and Printaj both branch on myVI, and each handles only 0, so any other value leaves
    ''' the title unset and prints nothing.
    ''' </summary>
    Friend myVI As Short = 0  '** Varijanta Izvjestaja
    ''' <summary>
    ''' Starts True and is cleared only at the end of Load, so the combo handler ignores index
    ''' changes made while the form is being set up.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' The position of each entry is passed as MyIndex to DatumiPrijedlog_Vrati, so entry n selects
    ''' case n there; reordering the array changes which range each label produces.
    ''' </summary>
    Private nizPerioda() As String = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), _
                                      "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}


    Private Sub HotelIzvjestajiForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        Resursi()
        PopulateCboPeriodi()

        ' The start date is built from a day-month-year string for day 1 of the current month, so
        ' in month 3 the string is "1-3-" followed by the year.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now()), Year(Now()))), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now(), DateFormat.ShortDate)
        isLoading = False
    End Sub

    Private Sub Resursi()
        Select Case myVI
            Case 0 : Me.Text = LR(3192, -1)
        End Select
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        GCPeriod.Text = LR(470, -1)
        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)
    End Sub

    Private Sub PopulateCboPeriodi()

        ' Clearing first keeps a repeated call from adding the presets twice.
        Me.cboPeriodi.Properties.Items.Clear()
        For Each var In nizPerioda
            Me.cboPeriodi.Properties.Items.Add(var)
        Next
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If Not isLoading Then
            ' When nothing is selected the index is -1, which matches no Case in
            ' DatumiPrijedlog_Vrati, so both editors receive the default Date value.
            Dim index As Integer = cboPeriodi.SelectedIndex

            ' The function is called twice, with Koji 0 for the start and 1 for the end, and each
            ' call recomputes the range from Now.
            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(index, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(index, 1), DateFormat.ShortDate)
            btnPrintaj.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Builds the range for preset MyIndex from day/month/year strings run through CDate and
    ''' FormatDateTime, so the time part is dropped, and returns the start for Koji 0 or the end for
    ''' any other Koji.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(MyIndex As Integer, Koji As Integer) As Date
        Dim Vrati As Date, VratiKraj As Date, MonthNow As Integer = Month(Now), YearNow As Integer = Year(Now)
        Select Case MyIndex
            Case 0    '-- Tekuci mjesec
                Vrati = CDate(FormatDateTime(CDate("1/" & MonthNow & "/" & YearNow), DateFormat.ShortDate))
                ' The month end comes from the month number: 30 for months 4, 6, 9 and 11, 29 or
                ' 28 for February depending on YearNow Mod 4, and 31 for all others.
                Select Case MonthNow
                    Case 4, 6, 9, 11
                        VratiKraj = CDate(FormatDateTime(CDate("30/" & MonthNow & "/" & YearNow), DateFormat.ShortDate))
                    Case 2   '-- glup mjesec
                        If YearNow Mod 4 = 0 Then
                            VratiKraj = CDate(FormatDateTime(CDate("29/" & MonthNow & "/" & YearNow), DateFormat.ShortDate))
                        Else
                            VratiKraj = CDate(FormatDateTime(CDate("28/" & MonthNow & "/" & YearNow), DateFormat.ShortDate))
                        End If
                    Case Else
                        VratiKraj = CDate(FormatDateTime(CDate("31/" & MonthNow & "/" & YearNow), DateFormat.ShortDate))
                End Select
            Case 1    '-- Tekuca godina
                Vrati = CDate("01/01/" & Year(Now))
                Vrati = CDate(FormatDateTime(Vrati, DateFormat.ShortDate))
                ' The current-year range ends today, not on 31 December.
                VratiKraj = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            Case 2    '-- Prethodni mjesec
                ' January wraps back to month 12 of the previous year; otherwise the month drops
                ' by one, and the same month-length rules as case 0 then apply.
                If MonthNow = 1 Then
                    MonthNow = 12
                    YearNow = YearNow - 1
                Else
                    MonthNow = MonthNow - 1
                End If
                Vrati = CDate(FormatDateTime(CDate("1/" & MonthNow & "/" & YearNow), DateFormat.ShortDate))
                Select Case MonthNow
                    Case 4, 6, 9, 11
                        VratiKraj = CDate(FormatDateTime(CDate("30/" & MonthNow & "/" & YearNow), DateFormat.ShortDate))
                    Case 2   '-- glup mjesec
                        If YearNow Mod 4 = 0 Then
                            VratiKraj = CDate(FormatDateTime(CDate("29/" & MonthNow & "/" & YearNow), DateFormat.ShortDate))
                        Else
                            VratiKraj = CDate(FormatDateTime(CDate("28/" & MonthNow & "/" & YearNow), DateFormat.ShortDate))
                        End If
                    Case Else
                        VratiKraj = CDate(FormatDateTime(CDate("31/" & MonthNow & "/" & YearNow), DateFormat.ShortDate))
                End Select
            Case 3    '-- Prethodna godina
                Vrati = CDate(FormatDateTime(CDate("1/1/" & CStr(YearNow - 1)), DateFormat.ShortDate))
                VratiKraj = CDate(FormatDateTime(CDate("31/12/" & CStr(YearNow - 1)), DateFormat.ShortDate))
            ' Cases 4 and 5 share the fixed start of 1/1/2009; case 4 ends today and case 5 ends
            ' on 31/12 of the previous year.
            Case 4    '-- Od 2009.
                Vrati = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                VratiKraj = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            Case 5    '-- Prethodne godine sve
                Vrati = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                VratiKraj = CDate(FormatDateTime(CDate("31/12/" & CStr(YearNow - 1)), DateFormat.ShortDate))
            Case 6    '-- Ova godina - kvartali
                ' Selects the current quarter by month, so month 5 gives 1/4 to 30/6 of this year.
                Select Case MonthNow
                    Case 1, 2, 3
                        Vrati = CDate(FormatDateTime(CDate("1/1/" & YearNow), DateFormat.ShortDate))
                        VratiKraj = CDate(FormatDateTime(CDate("31/3/" & YearNow), DateFormat.ShortDate))
                    Case 4, 5, 6
                        Vrati = CDate(FormatDateTime(CDate("1/4/" & YearNow), DateFormat.ShortDate))
                        VratiKraj = CDate(FormatDateTime(CDate("30/6/" & YearNow), DateFormat.ShortDate))
                    Case 7, 8, 9
                        Vrati = CDate(FormatDateTime(CDate("1/7/" & YearNow), DateFormat.ShortDate))
                        VratiKraj = CDate(FormatDateTime(CDate("30/9/" & YearNow), DateFormat.ShortDate))
                    Case 10, 11, 12
                        Vrati = CDate(FormatDateTime(CDate("1/10/" & YearNow), DateFormat.ShortDate))
                        VratiKraj = CDate(FormatDateTime(CDate("31/12/" & YearNow), DateFormat.ShortDate))
                End Select
            Case 7
                ' Selects the quarter before the current one; in months 1 to 3 it reaches back to
                ' 1/10 to 31/12 of the previous year, because "-" binds tighter than "&" and the
                ' year is decremented before concatenation.
                Select Case MonthNow
                    Case 1, 2, 3
                        Vrati = CDate(FormatDateTime(CDate("1/10/" & YearNow - 1), DateFormat.ShortDate))
                        VratiKraj = CDate(FormatDateTime(CDate("31/12/" & YearNow - 1), DateFormat.ShortDate))
                    Case 4, 5, 6
                        Vrati = CDate(FormatDateTime(CDate("1/1/" & YearNow), DateFormat.ShortDate))
                        VratiKraj = CDate(FormatDateTime(CDate("31/3/" & YearNow), DateFormat.ShortDate))
                    Case 7, 8, 9
                        Vrati = CDate(FormatDateTime(CDate("1/4/" & YearNow), DateFormat.ShortDate))
                        VratiKraj = CDate(FormatDateTime(CDate("30/6/" & YearNow), DateFormat.ShortDate))
                    Case 10, 11, 12
                        Vrati = CDate(FormatDateTime(CDate("1/7/" & YearNow), DateFormat.ShortDate))
                        VratiKraj = CDate(FormatDateTime(CDate("30/9/" & YearNow), DateFormat.ShortDate))
                End Select
        End Select
        ' Vrati or VratiKraj is left at the default Date whenever MyIndex matches no case.
        If Koji = 0 Then DatumiPrijedlog_Vrati = Vrati Else DatumiPrijedlog_Vrati = VratiKraj
    End Function

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub

    Private Sub Printaj()
        Select Case myVI
            Case 0
                Printaj_PoNacionalnosti()
        End Select
    End Sub
    Private Sub Printaj_PoNacionalnosti()
        ' rgTip's value is converted to Short, and the two editor values go through CDate, so an
        ' empty or unparsable editor makes this line throw before the report is built.
        Dim myReport As DevExpress.XtraReports.UI.XtraReport = New ListReport5Grupa("Hotel_PoNacionalnosti", CShort(rgTip.EditValue), CDate(deOdDatuma.EditValue), "", CDate(deDodatuma.EditValue), False, False)
        Dim ReportToolPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(myReport)
        ReportToolPrintTool.ShowRibbonPreview()
        ' BringToFront raises the preview window above this form once it is shown.
        ReportToolPrintTool.PreviewRibbonForm.BringToFront()
    End Sub
End Class
