' Shows a window where the user picks an object from a grid and a date range, then opens a report
' preview for that object and range. On load, captions are set, the grid is filled, and the period
' combo gets its eight entries. The date editors are set to the start of the current year through
' today. Choosing a period in the combo asks DatumiPrijedlog_Vrati for that period's start and end
' dates and writes them into the two editors. Printing passes the focused row's ID and both editor
' dates to the report.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

Public Class RealUpitnaForm

    ''' <summary>
    ''' Each entry's position is the index that DatumiPrijedlog_Vrati receives, so the order here
    ''' must match its cases 0 to 7.
    ''' </summary>
    Dim nizPerioda() As String = {"A. " & LR(473, -1), _
                                  "B. " & LR(471, -1), _
                                  "C. " & LR(2750, -1), _
                                  "D. " & LR(472, -1), _
                                  "E. " & LR(2753, -1), _
                                  "F. " & LR(2754, -1), _
                                  "G. " & LR(2752, -1), _
                                  "H. " & LR(2751, -1)}
    ''' <summary>
    ''' While True, combo selection changes leave the date editors alone, so the defaults set during
    ''' load are not overwritten.
    ''' </summary>
    Dim isLoading As Boolean = True

    Private Sub RealUpitnaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set before anything else so that filling the combo below cannot trigger a date change.
        isLoading = True
        Resursi()
        PopulateGridObjekti()
        PopulateCboPeriodi()
        ' The default range runs from January 1 of the current year to today.
        deOdDatuma.EditValue = FMDT(CDate(Year(Now) & "-01-01"), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        isLoading = False
    End Sub

    Private Sub Resursi()
        Me.Text = LR(505, -1)
        btnPrint.Text = LR(160, 0) : btnIzlaz.Text = LR(56, 1)
        col_ID.Caption = LR(369, -1)
        col_Naziv.Caption = LR(2693, -1)
        col_Konto.Caption = LR(1040, -1)

        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)
    End Sub

    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()
        For Each s As String In nizPerioda
            cboPeriodi.Properties.Items.Add(s)
        Next
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If Not isLoading Then
            Dim myIndex As Integer = cboPeriodi.SelectedIndex
            ' The function is called twice with the same index: 0 asks for the start date and 1
            ' asks for the end date.
            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 1), DateFormat.ShortDate)
            btnPrint.Focus()
        End If
    End Sub

    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        Dim myDatum, myDatum1 As Date
        Dim myYear As Integer = Year(Now)
        Dim myMonth As Integer = Month(Now)

        ' An index outside 0 to 7, such as -1 when nothing is selected, matches no case, so both
        ' dates keep the default Date value.
        Select Case MyIndex
            Case 0
                ' Case 0 is the current month, from day 1 to the last day, which is picked from
                ' the month number.
                myDatum = FormatDateTime(CDate("1/" & myMonth & "/" & myYear), DateFormat.ShortDate)
                Select Case myMonth
                    Case 4, 6, 9, 11
                        myDatum1 = FormatDateTime(CDate("30/" & myMonth & "/" & myYear), DateFormat.ShortDate)
                    Case 2
                        ' As written, any year divisible by 4 gets a 29-day February.
                        If myYear Mod 4 = 0 Then
                            myDatum1 = FormatDateTime(CDate("29/" & myMonth & "/" & myYear), DateFormat.ShortDate)
                        Else
                            myDatum1 = FormatDateTime(CDate("28/" & myMonth & "/" & myYear), DateFormat.ShortDate)
                        End If
                    Case Else
                        myDatum1 = FormatDateTime(CDate("31/" & myMonth & "/" & myYear), DateFormat.ShortDate)
                End Select

            ' Case 1 runs from January 1 of the current year to today.
            Case 1
                'Od Januara
                myDatum = CDate("01/01/" & Year(Now))
                myDatum = FormatDateTime(myDatum, DateFormat.ShortDate)
                myDatum1 = FormatDateTime(Now, DateFormat.ShortDate)

            Case 2
                ' Case 2 is the previous month; in January it wraps to December of the previous
                ' year, then uses the same month-end table as case 0.
                If myMonth = 1 Then
                    myMonth = 12 : myYear = myYear - 1
                Else
                    myMonth -= 1
                End If
                myDatum = FormatDateTime(CDate("1/" & myMonth & "/" & myYear), DateFormat.ShortDate)
                Select Case myMonth
                    Case 4, 6, 9, 11
                        myDatum1 = FormatDateTime(CDate("30/" & myMonth & "/" & myYear), DateFormat.ShortDate)
                    Case 2
                        If myYear Mod 4 = 0 Then
                            myDatum1 = FormatDateTime(CDate("29/" & myMonth & "/" & myYear), DateFormat.ShortDate)
                        Else
                            myDatum1 = FormatDateTime(CDate("28/" & myMonth & "/" & myYear), DateFormat.ShortDate)
                        End If
                    Case Else
                        myDatum1 = FormatDateTime(CDate("31/" & myMonth & "/" & myYear), DateFormat.ShortDate)
                End Select

            ' Case 3 is the whole previous calendar year.
            Case 3
                myDatum = FormatDateTime(CDate("1/1/" & (myYear - 1)), DateFormat.ShortDate)
                myDatum1 = FormatDateTime(CDate("31/12/" & (myYear - 1)), DateFormat.ShortDate)

            ' Cases 4 and 5 share a fixed start date; case 4 ends today and case 5 ends on
            ' December 31 of the previous year.
            Case 4
                myDatum = FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate)
                myDatum1 = FormatDateTime(Now, DateFormat.ShortDate)

            Case 5
                myDatum = FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate)
                myDatum1 = FormatDateTime(CDate("31/12/" & (myYear - 1)), DateFormat.ShortDate)

            ' Case 6 is the current quarter; for example, month 5 falls in 4–6 and yields 1/4 to
            ' 30/6.
            Case 6
                Select Case myMonth
                    Case 1, 2, 3
                        myDatum = FormatDateTime(CDate("1/1/" & myYear), DateFormat.ShortDate)
                        myDatum1 = FormatDateTime(CDate("31/3/" & myYear), DateFormat.ShortDate)
                    Case 4, 5, 6
                        myDatum = FormatDateTime(CDate("1/4/" & myYear), DateFormat.ShortDate)
                        myDatum1 = FormatDateTime(CDate("30/6/" & myYear), DateFormat.ShortDate)
                    Case 7, 8, 9
                        myDatum = FormatDateTime(CDate("1/7/" & myYear), DateFormat.ShortDate)
                        myDatum1 = FormatDateTime(CDate("30/9/" & myYear), DateFormat.ShortDate)
                    Case 10, 11, 12
                        myDatum = FormatDateTime(CDate("1/10/" & myYear), DateFormat.ShortDate)
                        myDatum1 = FormatDateTime(CDate("31/12/" & myYear), DateFormat.ShortDate)
                End Select

            ' Case 7 is the previous quarter; months 1 to 3 wrap to October–December of the
            ' previous year.
            Case 7
                Select Case myMonth
                    Case 1, 2, 3
                        myDatum = FormatDateTime(CDate("1/10/" & (myYear - 1)), DateFormat.ShortDate)
                        myDatum1 = FormatDateTime(CDate("31/12/" & (myYear - 1)), DateFormat.ShortDate)
                    Case 4, 5, 6
                        myDatum = FormatDateTime(CDate("1/1/" & myYear), DateFormat.ShortDate)
                        myDatum1 = FormatDateTime(CDate("31/3/" & myYear), DateFormat.ShortDate)
                    Case 7, 8, 9
                        myDatum = FormatDateTime(CDate("1/4/" & myYear), DateFormat.ShortDate)
                        myDatum1 = FormatDateTime(CDate("30/6/" & myYear), DateFormat.ShortDate)
                    Case 10, 11, 12
                        myDatum = FormatDateTime(CDate("1/7/" & myYear), DateFormat.ShortDate)
                        myDatum1 = FormatDateTime(CDate("30/9/" & myYear), DateFormat.ShortDate)
                End Select
        End Select

        ' A Koji of 0 returns the start date, and any other value returns the end date.
        If Koji = 0 Then
            Return myDatum
        Else
            Return myDatum1
        End If
    End Function

    Private Sub PopulateGridObjekti()
        ' Only the first table of the returned data set is bound; its columns feed col_ID,
        ' col_Naziv and col_Konto.
        GCObjekti.DataSource = classRealObjekti.PopulateGrid("").Tables(0)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

    Private Sub Printaj()
        ' The report gets the ID cell of the focused grid row and both editor values converted to
        ' dates.
        Dim nReport As DevExpress.XtraReports.UI.XtraReport = New REALRekapitulacijaReport(CStr(GView.GetFocusedRowCellValue(col_ID)), CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue))
        Dim tl As New DevExpress.XtraReports.UI.ReportPrintTool(nReport, False)
        ' The report opens in a ribbon preview window, where the user can print it.
        tl.ShowRibbonPreview()
    End Sub
End Class
