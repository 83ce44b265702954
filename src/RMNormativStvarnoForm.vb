''' <summary>
''' Lists warehouses in a grid, lets the user set a date range, and prints a report for the focused
''' warehouse over that range. Load fills the grid filtered by myVS, sets the captions, fills the
''' preset-period combo and defaults the range to the first of the current month through today.
''' Choosing a preset calls DatumiPrijedlog_Vrati twice, once for the start and once for the end,
''' and writes both into the date editors. myLoading keeps that combo handler idle until Load has
''' finished. Printaj reads the focused warehouse ID and both editors and opens a ribbon preview of
''' RMNormIzlazReport.
''' </summary>
Public Class RMNormativStvarnoForm
    ''' <summary>
    ''' Passed to the grid query and used to pick the help topic; with the default 0 no topic
    ''' matches, but the help event is still cancelled.
    ''' </summary>
    Friend myVS As Short = 0
    ''' <summary>
    ''' Starts True so combo events raised before or during Load are ignored.
    ''' </summary>
    Private myLoading As Boolean = True
    ''' <summary>
    ''' The position of each entry becomes the combo's SelectedIndex, which is passed as MyIndex to
    ''' DatumiPrijedlog_Vrati, so entry A maps to case 0 through H to case 7; reordering entries
    ''' changes which range each label produces.
    ''' </summary>
    Private ReadOnly nizPerioda() As String = {"A. " & LR(473, -1), _
                                               "B. " & LR(471, -1), _
                                               "C. " & LR(2750, -1), _
                                               "D. " & LR(472, -1), _
                                               "E. " & LR(2753, -1), _
                                               "F. " & LR(2754, -1), _
                                               "G. " & LR(2752, -1), _
                                               "H. " & LR(2751, -1)}

#Region " Forms Events "

    Private Sub RMNormativStvarnoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myLoading = True
        PopulateGView()
        Resursi()
        PopulateCboPeriodi()
        ' The start date is built as a "1-month-year" string, so in month 3 it reads "1-3-"
        ' followed by the year, giving the first day of the current month.
        deOdDatuma.EditValue = FMDT("1-" & Month(Now()) & "-" & Year(Now()), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now(), DateFormat.ShortDate)
        myLoading = False
    End Sub
    Private Sub KontniPlanForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case myVS
            Case 1
                HelpPoziv(121320)
            Case 2
                HelpPoziv(131521)
            Case 3
                HelpPoziv(1415023)
        End Select
        ' Cancelling stops the form's default help handling, whatever myVS holds.
        e.Cancel = True
    End Sub
#End Region

#Region " Form Functions "

    Private Sub Resursi()
        Me.Text = LR(1365, -1) & "/" & LR(56, -1)
        colSKL_ID.Caption = LR(181, -1)
        colSKL_NAZIV.Caption = LR(1040, -1)
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        GCPeriod.Text = LR(470, -1)
        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)
    End Sub

    Private Sub PopulateGView()
        SetHourGlass(True)
        GControl.DataSource = classSklad.PopulateGridSklad(True, myVS)
        SetHourGlass(False)
    End Sub

    Private Sub PopulateCboPeriodi()
        ' Clearing first keeps a repeated call from adding duplicate entries.
        cboPeriodi.Properties.Items.Clear()
        For Each myValue As String In nizPerioda
            cboPeriodi.Properties.Items.Add(myValue)
        Next myValue
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If myLoading = True Then Exit Sub
        Dim MniIndex As Integer = cboPeriodi.SelectedIndex
        ' When nothing is selected the index is -1, which matches no case, so both editors receive
        ' the default Date value.
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MniIndex, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MniIndex, 1), DateFormat.ShortDate)
        ' Moving focus to the print button lets the user print straight after picking a period.
        btnPrintaj.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds both ends of the chosen period on every call and returns only one, so the handler's
    ''' two calls compute the range twice. The day/month/year strings depend on a culture that reads
    ''' the day first when they are converted back to Date.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date 'Koji=0 Od Datuma...Koji=1 Do datuma
        Dim MyDate As Date
        Dim myMyIzlaz As Date
        Dim godina As Integer = Year(Now)
        Dim mjeseci As Integer = Month(Now)
        Select Case MyIndex
            Case 0      'Tekuci Mjesec
                MyDate = FormatDateTime("1" & "/" & mjeseci & "/" & godina, DateFormat.ShortDate)
                ' The last day is chosen by month length: months 4, 6, 9 and 11 end on 30,
                ' February on 29 when the year divides by 4 and otherwise on 28, and all other
                ' months on 31.
                Select Case mjeseci
                    Case 4, 6, 9, 11
                        myMyIzlaz = FormatDateTime("30" & "/" & mjeseci & "/" & godina, DateFormat.ShortDate)
                    Case 2
                        If godina Mod 4 = 0 Then
                            myMyIzlaz = FormatDateTime("29" & "/" & mjeseci & "/" & godina, DateFormat.ShortDate)
                        Else
                            myMyIzlaz = FormatDateTime("28" & "/" & mjeseci & "/" & godina, DateFormat.ShortDate)
                        End If
                    Case Else
                        myMyIzlaz = FormatDateTime("31" & "/" & mjeseci & "/" & godina, DateFormat.ShortDate)
                End Select
            ' The current year runs from its first of January up to today, not to year end.
            Case 1      'Tekuca godina
                MyDate = FormatDateTime("01/01/" & Year(Now), DateFormat.ShortDate)
                myMyIzlaz = FormatDateTime(Now(), DateFormat.ShortDate)
            Case 2      'Proslii Mjesec
                ' January rolls back to month 12 of the previous year, giving the first to 31
                ' December of that year; other months just step back one, with the same
                ' month-length rule as case 0.
                If mjeseci = 1 Then
                    mjeseci = 12
                    godina = godina - 1
                Else
                    mjeseci = mjeseci - 1
                End If
                MyDate = FormatDateTime("1" & "/" & mjeseci & "/" & godina, DateFormat.ShortDate)
                Select Case mjeseci
                    Case 4, 6, 9, 11
                        myMyIzlaz = FormatDateTime("30" & "/" & mjeseci & "/" & godina, DateFormat.ShortDate)
                    Case 2
                        If godina Mod 4 = 0 Then
                            myMyIzlaz = FormatDateTime("29" & "/" & mjeseci & "/" & godina, DateFormat.ShortDate)
                        Else
                            myMyIzlaz = FormatDateTime("28" & "/" & mjeseci & "/" & godina, DateFormat.ShortDate)
                        End If
                    Case Else
                        myMyIzlaz = FormatDateTime("31" & "/" & mjeseci & "/" & godina, DateFormat.ShortDate)
                End Select
            ' The whole previous calendar year.
            Case 3      'Proslja godina
                MyDate = FormatDateTime("1/1/" & CStr(godina - 1), DateFormat.ShortDate)
                myMyIzlaz = FormatDateTime("31/12/" & CStr(godina - 1), DateFormat.ShortDate)
            ' Cases 4 and 5 share a fixed start date; case 4 ends today and case 5 ends on the
            ' last day of the previous year.
            Case 4      'Od pocetka baze
                MyDate = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                myMyIzlaz = FormatDateTime(Now(), DateFormat.ShortDate)
            Case 5      'Od pocetka baze do proslje godine
                MyDate = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                myMyIzlaz = FormatDateTime("31/12/" & CStr(godina - 1), DateFormat.ShortDate)
            ' The current quarter: in month 5 the range is 1 April to 30 June.
            Case 6
                Select Case mjeseci
                    Case 1, 2, 3
                        MyDate = FormatDateTime("1/1/" & CStr(godina), DateFormat.ShortDate)
                        myMyIzlaz = FormatDateTime("31/3/" & CStr(godina), DateFormat.ShortDate)
                    Case 4, 5, 6
                        MyDate = FormatDateTime("1/4/" & CStr(godina), DateFormat.ShortDate)
                        myMyIzlaz = FormatDateTime("30/6/" & CStr(godina), DateFormat.ShortDate)
                    Case 7, 8, 9
                        MyDate = FormatDateTime("1/7/" & CStr(godina), DateFormat.ShortDate)
                        myMyIzlaz = FormatDateTime("30/9/" & CStr(godina), DateFormat.ShortDate)
                    Case 10, 11, 12
                        MyDate = FormatDateTime("1/10/" & CStr(godina), DateFormat.ShortDate)
                        myMyIzlaz = FormatDateTime("31/12/" & CStr(godina), DateFormat.ShortDate)
                End Select
            ' The previous quarter; months 1 to 3 wrap to October through December of the prior
            ' year.
            Case 7
                Select Case mjeseci
                    Case 1, 2, 3
                        MyDate = FormatDateTime("1/10/" & CStr(godina - 1), DateFormat.ShortDate)
                        myMyIzlaz = FormatDateTime("31/12/" & CStr(godina - 1), DateFormat.ShortDate)
                    Case 4, 5, 6
                        MyDate = FormatDateTime("1/1/" & CStr(godina), DateFormat.ShortDate)
                        myMyIzlaz = FormatDateTime("31/3/" & CStr(godina), DateFormat.ShortDate)
                    Case 7, 8, 9
                        MyDate = FormatDateTime("1/4/" & CStr(godina), DateFormat.ShortDate)
                        myMyIzlaz = FormatDateTime("30/6/" & CStr(godina), DateFormat.ShortDate)
                    Case 10, 11, 12
                        MyDate = FormatDateTime("1/7/" & CStr(godina), DateFormat.ShortDate)
                        myMyIzlaz = FormatDateTime("30/9/" & CStr(godina), DateFormat.ShortDate)
                End Select
        End Select
        ' Koji 0 returns the start; any other value returns the end.
        If Koji = 0 Then
            Return MyDate
        Else
            Return myMyIzlaz
        End If
    End Function

    Private Sub Printaj()
        ' The ID comes from the focused grid row, so the report covers whichever warehouse the
        ' user last highlighted.
        Dim v_SkladID As Short = CShort(GView.GetFocusedRowCellValue(colSKL_ID))
        Dim v_Tip As Short = 1
        ' The editors' EditValue is passed as it stands, holding what Load or the combo set or
        ' what the user typed; the type is fixed at 1 here.
        Dim RMNIR As RMNormIzlazReport = New RMNormIzlazReport(v_SkladID, deOdDatuma.EditValue, deDodatuma.EditValue, v_Tip)
        Dim PrintTool As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(RMNIR, False)
        ' Opens the report in a ribbon preview window.
        PrintTool.ShowRibbonPreview()
    End Sub

#End Region


End Class
