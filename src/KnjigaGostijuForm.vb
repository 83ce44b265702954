' Lets the user pick a date range, typed in or taken from a preset period, and opens a print
' preview of the H_KnjigaGostijuReport report for that range. On load the form fills its labels
' and the preset list while isloading is True, so that filling the list does not run the selection
' handler. Choosing a preset calls DatumiPrijedlog_Vrati twice, once for the start date and once
' for the end date, and writes the results into the two date editors. The print button reads both
' editors and the radio group and passes their values to the report.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Public Class KnjigaGostijuForm
    ''' <summary>
    ''' Stays True while the form loads, so cboPeriodi_SelectedIndexChanged does nothing while the
    ''' list is being filled.
    ''' </summary>
    Dim isloading As Boolean = True
    ''' <summary>
    ''' The position of each entry is the index that DatumiPrijedlog_Vrati switches on (A is 0, H is
    ''' 7), so any reordering here must be matched in that Select Case.
    ''' </summary>
    Dim nizPerioda() As String = {"A. " & LR(473, -1), _
                                  "B. " & LR(471, -1), _
                                  "C. " & LR(2750, -1), _
                                  "D. " & LR(472, -1), _
                                  "E. " & LR(2753, -1), _
                                  "F. " & LR(2754, -1), _
                                  "G. " & LR(2752, -1), _
                                  "H. " & LR(2751, -1)}
    Private Sub KnjigaGostijuForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isloading = True
        Resursi()
        PopulateCboPeriodi()
        isloading = False
    End Sub
    Private Sub Resursi()
        Text = LR(3296, -1)
        lblOdDatum.Text = LR(568, -1)
        lblDoDatum.Text = LR(569, -1)
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, -1)
        ' Both editors start at today, giving a one-day range until the user changes it.
        deOdDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
    End Sub
    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()
        For Each i As String In nizPerioda
            cboPeriodi.Properties.Items.Add(i)
        Next
    End Sub
    Private Sub cboPeriodi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged
        ' Changes made while loading are ignored, so a preset never overwrites the default dates
        ' during setup.
        If isloading Then Exit Sub
        Dim MyIndex As Integer = cboPeriodi.SelectedIndex
        ' The same index is asked for twice: Koji 0 returns the start of the range and Koji 1
        ' returns the end.
        deOdDatum.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 0), DateFormat.ShortDate)
        deDoDatum.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 1), DateFormat.ShortDate)
        ' Focus moves to the print button so that pressing Enter prints the chosen range.
        btnPrintaj.Focus()
    End Sub
    ''' <summary>
    ''' Builds both ends of the range as day/month/year strings from today's year and month, then
    ''' returns one of them. An index outside 0 to 7, such as -1 when nothing is selected, leaves
    ''' both at the default Date value.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        Dim MyOd As Date
        Dim MyDo As Date
        Dim MyRetValue As Date
        Dim MyYear As Integer = Year(Now())
        Dim MyMonth As Integer = Month(Now())

        Select Case MyIndex
            Case 0 'trenutni mjesec
                MyOd = FormatDateTime("1/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                ' The month length comes from the month number, and February is given 29 days when
                ' the year is divisible by 4.
                Select Case MyMonth
                    Case 4, 6, 9, 11
                        MyDo = FormatDateTime("30/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                    Case 2
                        If MyYear Mod 4 = 0 Then
                            MyDo = FormatDateTime("29/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                        Else : MyDo = FormatDateTime("28/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                        End If
                    Case Else
                        MyDo = FormatDateTime("31/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                End Select
            Case 1 'dosad ove godine
                MyOd = FormatDateTime("01/01/" & Year(Now), DateFormat.ShortDate)
                MyDo = FormatDateTime(Now(), DateFormat.ShortDate)
            Case 2 'prosli mjesec
                ' January rolls back to December of the previous year. In January of year Y this
                ' yields 1/12/(Y-1) to 31/12/(Y-1), and in May it yields 1/4 to 30/4 of the same
                ' year.
                If MyMonth = 1 Then
                    MyMonth = 12
                    MyYear = MyYear - 1
                Else : MyMonth = MyMonth - 1
                End If
                MyOd = FormatDateTime("1/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                Select Case MyMonth
                    Case 4, 6, 9, 11
                        MyDo = FormatDateTime("30/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                    Case 2
                        If MyYear Mod 4 = 0 Then
                            MyDo = FormatDateTime("29/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                        Else : MyDo = FormatDateTime("28/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                        End If
                    Case Else
                        MyDo = FormatDateTime("31/" & MyMonth & "/" & MyYear, DateFormat.ShortDate)
                End Select
            Case 3 'cijela prosla godina
                MyOd = FormatDateTime("1/1/" & (MyYear - 1), DateFormat.ShortDate)
                MyDo = FormatDateTime("31/12/" & (MyYear - 1), DateFormat.ShortDate)
            Case 4 'od 2009 na dalje
                MyOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                MyDo = FormatDateTime(Now(), DateFormat.ShortDate)
            Case 5 'od 2009 na prethodna godina
                MyOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                MyDo = FormatDateTime("31/12/" & (MyYear - 1), DateFormat.ShortDate)
            Case 6 'kvartal
                ' The current month picks its calendar quarter. For example, August falls in 7–9
                ' and gives 1/7 to 30/9.
                Select Case MyMonth
                    Case 1, 2, 3
                        MyOd = FormatDateTime("1/1/" & MyYear, DateFormat.ShortDate)
                        MyDo = FormatDateTime("31/3/" & MyYear, DateFormat.ShortDate)
                    Case 4, 5, 6
                        MyOd = FormatDateTime("1/4/" & MyYear, DateFormat.ShortDate)
                        MyDo = FormatDateTime("30/6/" & MyYear, DateFormat.ShortDate)
                    Case 7, 8, 9
                        MyOd = FormatDateTime("1/7/" & MyYear, DateFormat.ShortDate)
                        MyDo = FormatDateTime("30/9/" & MyYear, DateFormat.ShortDate)
                    Case 10, 11, 12
                        MyOd = FormatDateTime("1/10/" & MyYear, DateFormat.ShortDate)
                        MyDo = FormatDateTime("31/12/" & MyYear, DateFormat.ShortDate)
                End Select
            Case 7 'prosli kvartal
                ' Each branch returns the quarter before the current one. In January to March this
                ' is October to December of the previous year.
                Select Case MyMonth
                    Case 1, 2, 3
                        MyOd = FormatDateTime("1/10/" & (MyYear - 1), DateFormat.ShortDate)
                        MyDo = FormatDateTime("31/12/" & (MyYear - 1), DateFormat.ShortDate)
                    Case 4, 5, 6
                        MyOd = FormatDateTime("1/1/" & MyYear, DateFormat.ShortDate)
                        MyDo = FormatDateTime("31/3/" & MyYear, DateFormat.ShortDate)
                    Case 7, 8, 9
                        MyOd = FormatDateTime("1/4/" & MyYear, DateFormat.ShortDate)
                        MyDo = FormatDateTime("30/6/" & MyYear, DateFormat.ShortDate)
                    Case 10, 11, 12
                        MyOd = FormatDateTime("1/7/" & MyYear, DateFormat.ShortDate)
                        MyDo = FormatDateTime("30/9/" & MyYear, DateFormat.ShortDate)
                End Select
        End Select
        ' Only 0 selects the start date, and any other value returns the end date.
        If Koji = 0 Then
            MyRetValue = MyOd
        Else : MyRetValue = MyDo
        End If
        Return MyRetValue
    End Function
    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Close()
    End Sub
    Private Sub Printaj()
        ' The editor values are converted with CDate and the radio group value with CShort, so a
        ' radio group without a numeric value makes this conversion fail before the report is
        ' created.
        Dim MyReport As XtraReport = New H_KnjigaGostijuReport(CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), CShort(RadioGroup1.EditValue))
        Dim PrintTool As New ReportPrintTool(MyReport, False)
        ' The report is shown in a ribbon preview window, where the user can print or export it.
        PrintTool.ShowRibbonPreview()
    End Sub
End Class
