''' <summary>
''' A Windows form where the user picks a year, a month, a date range and one of four report types,
''' then builds the matching DevExpress report and shows it in a ribbon preview. On load it fills
''' the localized captions and combo boxes while myLoading is set, then defaults the range to 1
''' January of the current year through today. Choosing a period in cboPeriodi calls
''' DatumiPrijedlog_Vrati twice, once for the start and once for the end, to fill the two date
''' editors. Print first refills any blank date editor with the same defaults, then picks the report
''' class from the radio group index; the year passed on is the year combo index plus 2010.
''' </summary>
Public Class ObrtiForm

    ''' <summary>
    ''' Thirteen localized entries; the month combo starts at index 0, and the reports receive the
    ''' selected index, not the text.
    ''' </summary>
    Private nizMjeseci() As String = {LR(253, -1), LR(801, -1), LR(802, -1), LR(803, -1), LR(804, -1), LR(805, -1), LR(806, -1), LR(807, -1), LR(808, -1), LR(809, -1), LR(810, -1), LR(811, -1), LR(812, -1)}
    ''' <summary>
    ''' The order of these eight labels must match Cases 0 to 7 in DatumiPrijedlog_Vrati, because
    ''' the selected index is passed to it unchanged as MyIndex.
    ''' </summary>
    Private nizPerioda() As String = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}
    ''' <summary>
    ''' While True, cboPeriodi_SelectedIndexChanged exits at once, so filling the controls during
    ''' load cannot overwrite the date editors.
    ''' </summary>
    Dim myLoading As Boolean = True

    Private Sub ObrtiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myLoading = True
        SetHourGlass(True)
        Resursi()
        PopulateGodine()
        PopulateCboMjeseci()
        PopulateCboPeriodi()
        SetHourGlass(False)

        ' The string is converted to a Date under the current culture; "1/1" gives the same date
        ' whichever day and month order that culture uses.
        Dim ODatum As Date = "1/1/" & Year(Now)
        deOdDatuma.EditValue = FMDT(ODatum, DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        myLoading = False
    End Sub

    Private Sub ObrtiForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        HelpPoziv(1112)
        ' Cancelling the event stops the form's built-in help mode after the help topic has been
        ' shown.
        e.Cancel = True
    End Sub

    Private Sub Resursi()
        Me.Text = LR(1449, -1) '"Obrtnik"
        lblGodina.Text = LR(853, -1) '"Godina"
        btnPrint.Text = LR(160, 0) 'Print
        btnIzlaz.Text = LR(56, 0) 'Izlaz
        lblTIP.Text = LR(1450, -1) '"Ovdje možete štampati Knjigu Prihoda i Rashoda (KPR), Knjigu prometa (KP), Popisnu Listu Dugotrajne Imovine (PLDI) i Evidenciju Potraživanja i Obaveza (EPO)."
        ceKontola.Text = LR(1692, -1) & " (KPR,KP)" '"kontrolne veličine"

        lblMjesec.Text = LR(813, -1)
        GCPeriod.Text = LR(470, -1)
        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)

        'indikator
        ceBezGenerickog.Text = "Bez nepoznatog Partnera (" & GetFirma.GenerickiPartnerMaloprodaje & ")"
    End Sub

    Private Sub PopulateCboPeriodi()
        ' Clearing first means a second call does not add the labels twice.
        cboPeriodi.Properties.Items.Clear()

        For Each oznaka In nizPerioda
            cboPeriodi.Properties.Items.Add(oznaka)
        Next
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If myLoading Then Exit Sub

        Dim lIndex As Integer = cboPeriodi.SelectedIndex
        ' Koji 0 asks for the start of the period and 1 for its end; both calls work out the whole
        ' range from Now again.
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(lIndex, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(lIndex, 1), DateFormat.ShortDate)
        btnPrint.Focus()
    End Sub

    ''' <summary>
    ''' Builds both ends of a period relative to today as "day/month/year" strings, converts them
    ''' under the current culture, and returns the start when Koji is 0 and the end for any other
    ''' value. February gets 29 days only when the year divides by 4.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        Dim MyDate1 As Date, MyDate2 As Date, MyDate As Date
        Dim myMonth As Integer = Month(Now), myYear As Integer = Year(Now)

        ' An index outside 0 to 7, such as -1 when nothing is selected, matches no Case, so the
        ' Date default value is returned.
        Select Case MyIndex

            Case 0 'Tekuci mjesec
                MyDate1 = FormatDateTime("1/" & myMonth & "/" & myYear, DateFormat.ShortDate)
                Select Case myMonth
                    Case 4, 6, 9, 11
                        MyDate2 = FormatDateTime("30/" & myMonth & "/" & myYear, DateFormat.ShortDate)
                    Case 2
                        If myYear Mod 4 = 0 Then
                            MyDate2 = FormatDateTime("29/" & myMonth & "/" & myYear, DateFormat.ShortDate)
                        Else
                            MyDate2 = FormatDateTime("28/" & myMonth & "/" & myYear, DateFormat.ShortDate)
                        End If
                    Case Else
                        MyDate2 = FormatDateTime("31/" & myMonth & "/" & myYear, DateFormat.ShortDate)
                End Select

            Case 1 'tekuca godina
                MyDate1 = "01/01/" & Year(Now)
                MyDate1 = FormatDateTime(MyDate1, DateFormat.ShortDate)
                MyDate2 = FormatDateTime(Now, DateFormat.ShortDate)

            Case 2 'prethodni mjesec
                ' January wraps to December of the previous year, so in January 2025 the range is
                ' 1/12/2024 to 31/12/2024.
                If myMonth = 1 Then
                    myMonth = 12
                    myYear -= 1
                Else
                    myMonth -= 1
                End If

                MyDate1 = FormatDateTime("1/" & myMonth & "/" & myYear, DateFormat.ShortDate)
                Select Case myMonth
                    Case 4, 6, 9, 11
                        MyDate2 = FormatDateTime("30/" & myMonth & "/" & myYear, DateFormat.ShortDate)
                    Case 2
                        If myYear Mod 4 = 0 Then
                            MyDate2 = FormatDateTime("29/" & myMonth & "/" & myYear, DateFormat.ShortDate)
                        Else
                            MyDate2 = FormatDateTime("28/" & myMonth & "/" & myYear, DateFormat.ShortDate)
                        End If
                    Case Else
                        MyDate2 = FormatDateTime("31/" & myMonth & "/" & myYear, DateFormat.ShortDate)

                End Select

            Case 3 'prethodna godina
                MyDate1 = FormatDateTime("1/1/" & myYear - 1, DateFormat.ShortDate)
                MyDate2 = FormatDateTime("31/12/" & myYear - 1, DateFormat.ShortDate)

            ' Starts at a fixed 1/1/2009 and ends today; Case 5 keeps the same start but ends on
            ' the last day of the previous year.
            Case 4
                MyDate1 = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                MyDate2 = FormatDateTime(Now, DateFormat.ShortDate)

            Case 5 'daje period 2009
                MyDate1 = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                MyDate2 = FormatDateTime("31/12/" & myYear - 1, DateFormat.ShortDate)

            ' Gives the quarter that contains the current month; in May that is 1/4 to 30/6 of
            ' this year.
            Case 6 'Kromjesecni pregled

                Select Case myMonth
                    Case 1, 2, 3
                        MyDate1 = FormatDateTime("1/1/" & myYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("31/3/" & myYear, DateFormat.ShortDate)
                    Case 4, 5, 6
                        MyDate1 = FormatDateTime("1/4/" & myYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("30/6/" & myYear, DateFormat.ShortDate)
                    Case 7, 8, 9
                        MyDate1 = FormatDateTime("1/7/" & myYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("30/9/" & myYear, DateFormat.ShortDate)
                    Case 10, 11, 12
                        MyDate1 = FormatDateTime("1/10/" & myYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("31/12/" & myYear, DateFormat.ShortDate)
                End Select
            ' Gives the quarter before the current one; in February 2025 it wraps to 1/10/2024 to
            ' 31/12/2024.
            Case 7 'Zadnjih tri mjeseca u odnosu na tekuci mjesec

                Select Case myMonth
                    Case 1, 2, 3
                        MyDate1 = FormatDateTime("1/10/" & myYear - 1, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("31/12/" & myYear - 1, DateFormat.ShortDate)
                    Case 4, 5, 6
                        MyDate1 = FormatDateTime("1/1/" & myYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("31/3/" & myYear, DateFormat.ShortDate)
                    Case 7, 8, 9
                        MyDate1 = FormatDateTime("1/4/" & myYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("30/6/" & myYear, DateFormat.ShortDate)
                    Case 10, 11, 12
                        MyDate1 = FormatDateTime("1/7/" & myYear, DateFormat.ShortDate)
                        MyDate2 = FormatDateTime("30/9/" & myYear, DateFormat.ShortDate)
                End Select
        End Select

        ' Both dates are always computed, and Koji only decides which one is returned.
        If Koji = 0 Then
            MyDate = MyDate1
        Else
            MyDate = MyDate2
        End If

        DatumiPrijedlog_Vrati = MyDate
    End Function

    Private Sub PopulateGodine()
        For Each godina In nizGodina
            cboGodine.Properties.Items.Add(godina)
        Next
        ' The year combo index is taken to start at 2010, so in 2025 index 15 is selected;
        ' btnPrint_Click reverses this by adding 2010.
        cboGodine.SelectedIndex = Year(Now) - 2010
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor.Current = Cursors.WaitCursor
        ' A blank editor gets the same default as on load: 1 January of this year for the start
        ' and today for the end.
        If deOdDatuma.Text = "" Then
            Dim ODatum As Date = "1/1/" & Year(Now)
            deOdDatuma.EditValue = FMDT(ODatum, DateFormat.ShortDate)
        End If

        If deDodatuma.Text = "" Then
            deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        End If

        Dim Rpt As DevExpress.XtraReports.UI.XtraReport
        ' Index 0 gives KPR and 1 gives KP, and both also take the control-values checkbox. Index
        ' 2 gives PLDI with neither checkbox. Index 3 and any other index give EPO, which takes
        ' the unknown-partner checkbox.
        Select Case rgOpcije.SelectedIndex

            Case 0
                Rpt = New OB_KPRReport(cboGodine.SelectedIndex + 2010, ceKontola.Checked, cboMjesecOd.SelectedIndex, deOdDatuma.EditValue, deDodatuma.EditValue)
            Case 1
                Rpt = New OB_KPReport(cboGodine.SelectedIndex + 2010, ceKontola.Checked, cboMjesecOd.SelectedIndex, deOdDatuma.EditValue, deDodatuma.EditValue)
            Case 2
                Rpt = New OB_PLDIReport(cboGodine.SelectedIndex + 2010, cboMjesecOd.SelectedIndex, deOdDatuma.EditValue, deDodatuma.EditValue)
            Case 3
                Rpt = New OB_EPOReport(cboGodine.SelectedIndex + 2010, cboMjesecOd.SelectedIndex, deOdDatuma.EditValue, deDodatuma.EditValue, ceBezGenerickog.Checked)
            Case Else
                Rpt = New OB_EPOReport(cboGodine.SelectedIndex + 2010, cboMjesecOd.SelectedIndex, deOdDatuma.EditValue, deDodatuma.EditValue, ceBezGenerickog.Checked)
        End Select

        Dim PrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(Rpt, False)
        PrintTool.ShowRibbonPreview()
    End Sub

    Private Sub btnKontrola_Click(sender As System.Object, e As System.EventArgs) Handles btnKontrola.Click
        ' The review form is opened without blocking, with this form as its owner, so the print
        ' form stays usable.
        Dim myFrm As New ObrtiPregled
        With myFrm
            .Owner = Me
            .Show()
        End With
    End Sub

    Private Sub PopulateCboMjeseci()
        cboMjesecOd.Properties.Items.Clear()
        For Each el In nizMjeseci
            cboMjesecOd.Properties.Items.Add(el)
        Next
        ' Index 0 is selected by default and is passed to the reports as the month value unless
        ' the user changes it.
        cboMjesecOd.SelectedIndex = 0
    End Sub

End Class
