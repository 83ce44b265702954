' A form that picks a date range and a set of rows from the gViewObrJed grid, then builds one of
' two reports and opens it in a ribbon print preview. On Load it sets captions, fills cboPeriodi
' with the eight entries of nizPerioda, binds the grid with every row checked, and sets both dates
' from defGodina. Picking a period entry passes its index to DatumiPrijedlog_Vrati for the start
' and end dates. Printing joins the checked rows' colOJ_PLUKASE and colOJ_NAZIV values into comma
' strings and hands them, the dates and the check box states to the chosen report.
Imports Microsoft.VisualBasic.DateAndTime
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Public Class UpitnaBudget
    ''' <summary>
    ''' Stays True for the whole of Load so that cboPeriodi_SelectedIndexChanged ignores changes
    ''' made while the form is being set up.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' The order of these eight entries must match Cases 0 to 7 in DatumiPrijedlog_Vrati, because
    ''' the combo's selected index is passed straight to that function.
    ''' </summary>
    Private nizPerioda() As String = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), _
                                      "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}
    Private selektObrJed As GridCheckMarkSelection

    ''' <summary>
    ''' Load reads this to set the default range, so it must be set before the form loads to take
    ''' effect.
    ''' </summary>
    Friend defGodina As Integer = Year(Now)

    Private Sub UpitnaDatumiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateCboPeriodi()
        PopulateGridObrJed()

        If deOdDatum.Text = "" Then deOdDatum.EditValue = FMDT(CDate("01/01/" & Year(Now)), vbShortDate)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, vbShortDate)

        ' These assignments replace the values set just above. For example, with defGodina 2023 in
        ' 2024 the range is 2023-01-01 to 2023-12-31. Any defGodina not below the current year
        ' ends at today's date.
        deOdDatum.EditValue = FMDT(CDate(defGodina.ToString & "-01-01"), vbShortDate)
        If defGodina < Year(Now) Then
            deDoDatum.EditValue = FMDT(CDate(defGodina.ToString & "-12-31"), vbShortDate)
        Else
            deDoDatum.EditValue = FMDT(Now, vbShortDate)
        End If

        isLoading = False
    End Sub

    Private Sub Resursi()

        Me.Text = LR(972, -1)

        lblOdDatum.Text = LR(568, -1)
        lblDoDatum.Text = LR(569, -1)
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, -1)

        colOJ_ID.Caption = LR(181, -1)
        colOJ_NAZIV.Caption = LR(320, -1)

        RG.Properties.Items(0).Description = LR(681, -1)
        RG.Properties.Items(1).Description = LR(3229, -1)

        ceObracunske.Text = LR(3069, -1)
        ceBezZAKK.Text = LR(3234, -1)
        ceDrugiJezik.Text = LR(1861, -1)

    End Sub

    Private Sub PopulateGridObrJed()

        GCObrJed.DataSource = classObrJed.PopulateObrJedGrid_LINQ()

        gViewObrJed.ViewCaption = LR(932, -1)
        ' Resursi runs before this method, so this caption replaces the one it set on colOJ_NAZIV.
        colOJ_NAZIV.Caption = LR(932, -1)

        selektObrJed = New GridCheckMarkSelection(gViewObrJed, False)

        selektObrJed.CheckMarkColumn.VisibleIndex = 0
        selektObrJed.CheckMarkColumn.Width = 30
        selektObrJed.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektObrJed.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektObrJed.CheckMarkColumn.OptionsFilter.AllowFilter = False

        ' Row handles 0 to Count - 1 cover every row of the table, so all rows start out checked.
        For RowHandle As Integer = 0 To CType(GCObrJed.DataSource, DataTable).Rows.Count - 1
            selektObrJed.SelectRow(RowHandle, True)
        Next


    End Sub

    Private Sub Printaj_Budget()

        Dim ObrJedStr As String = ""
        Dim ObrJedNazivStr As String = ""
        Dim cnt As Integer
        Dim myRet As Object


        If ceObracunske.Checked = True Then

            cnt = selektObrJed.SelectedCount
            ' The warning only appears when rows exist but none is checked. With an empty grid
            ' printing goes on with empty strings.
            If cnt = 0 AndAlso CType(GCObrJed.DataSource, DataTable).Rows.Count > 0 Then
                WarningMessage(LR(175, -1) & " - " & gViewObrJed.ViewCaption)
                GCObrJed.Focus()
                GCObrJed.Select()
                Exit Sub
            End If

        End If

        ' This loop runs even when ceObracunske is unchecked, so rows that are still checked are
        ' passed to the report. It walks the view's RowCount, so rows hidden by a filter are
        ' skipped. A Nothing check value counts as unchecked. Two checked rows with colOJ_PLUKASE
        ' 5 and 7 give "5,7".
        For X As Integer = 0 To gViewObrJed.RowCount - 1

            myRet = gViewObrJed.GetRowCellValue(X, "CheckMarkSelection")
            If myRet IsNot Nothing AndAlso CBool(myRet) = True Then

                If ObrJedStr = "" Then
                    ObrJedStr = CStr(gViewObrJed.GetRowCellValue(X, colOJ_PLUKASE))
                    ObrJedNazivStr = CStr(gViewObrJed.GetRowCellValue(X, colOJ_NAZIV))
                Else
                    ObrJedStr = ObrJedStr & "," & gViewObrJed.GetRowCellValue(X, colOJ_PLUKASE)
                    ObrJedNazivStr = ObrJedNazivStr & "," & gViewObrJed.GetRowCellValue(X, colOJ_NAZIV)
                End If

            End If

        Next

        ' An edit value of 0 builds GKBrutoBilans. Any other value builds BudgetIzvrsenjeReport.
        ' Both reports get the same dates, joined strings and check box states.
        If RG.EditValue = 0 Then

            Dim n As Integer = 10
            Dim startDat As Date = CDate(deOdDatum.EditValue)

            Dim endDat As Date = CDate(deDoDatum.EditValue)
            Dim obrJedStrArr As String = ObrJedStr
            Dim obracunske As Boolean = ceObracunske.Checked
            Dim drugiJezik As Boolean = ceDrugiJezik.Checked
            Dim BoolPregled As Boolean = False

            Dim mojreportSort As Integer = 91
            ' The literal arguments, including n and mojreportSort, are passed through unchanged.
            Dim mojreport As XtraReport = New GKBrutoBilans(n, startDat, endDat, obrJedStrArr, obracunske, drugiJezik, BoolPregled, ObrJedNazivStr, mojreportSort, "", Nothing, ceBezZAKK.Checked, False, False)
            Dim mojprinttool As New ReportPrintTool(DirectCast(mojreport, IReport), False)
            mojprinttool.ShowRibbonPreview()

        Else

            Dim mojReport As XtraReport = New BudgetIzvrsenjeReport(CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), _
                                                                    ceObracunske.Checked, ObrJedStr, ObrJedNazivStr, ceBezZAKK.Checked, ceDrugiJezik.Checked)
            Dim mojprinttool As New ReportPrintTool(DirectCast(mojReport, IReport), False)

            mojprinttool.ShowRibbonPreview()

        End If

    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintaj.Click

        Printaj_Budget()

    End Sub

    Private Sub PopulateCboPeriodi()

        cboPeriodi.Properties.Items.Clear()

        For Each myString As String In nizPerioda
            cboPeriodi.Properties.Items.Add(myString)
        Next

    End Sub

    ''' <summary>
    ''' The grid can only be edited while ceObracunske is checked.
    ''' </summary>
    Private Sub ceObracunske_CheckedChanged(sender As Object, e As EventArgs) Handles ceObracunske.CheckedChanged

        If ceObracunske.Checked Then
            GCObrJed.Enabled = True
        Else
            GCObrJed.Enabled = False
        End If

    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged

        If isLoading Then Exit Sub

        Dim myIndex As Integer
        myIndex = cboPeriodi.SelectedIndex

        ' Both dates come from the same index, with Koji 0 for the start and 1 for the end. Focus
        ' then moves to the print button.
        deOdDatum.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 0), vbShortDate)
        deDoDatum.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 1), vbShortDate)
        btnPrintaj.Focus()

    End Sub

    ''' <summary>
    ''' Dates are worked out from today, except Cases 4 and 5, which start at a fixed year. Koji 0
    ''' returns the start date and any other value returns the end date. An index outside 0 to 7
    ''' matches no case and returns the default Date value.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date

        Dim Odstr, Dostr, Myret As Date
        Dim Y, M As Integer

        Y = Year(Now)
        M = Month(Now)

        Select Case MyIndex
            ' Gives the current month. The end day is chosen by month length. February uses 29
            ' when the year divides by 4, so February 2024 ends on 29/2/2024.
            Case 0 ' prigodni
                Odstr = FormatDateTime(CDate("1/" & M & "/" & Y), vbShortDate)

                Select Case M
                    Case 1, 3, 5, 7, 8, 10, 12
                        Dostr = FormatDateTime(CDate("31/" & M & "/" & Y), vbShortDate)
                    Case 4, 6, 9, 11
                        Dostr = FormatDateTime(CDate("30/" & M & "/" & Y), vbShortDate)
                    Case 2
                        If Y Mod 4 = 0 Then
                            Dostr = FormatDateTime(CDate("29/" & M & "/" & Y), vbShortDate)
                        Else
                            Dostr = FormatDateTime(CDate("28/" & M & "/" & Y), vbShortDate)
                        End If
                End Select
            ' Runs from 1 January of the current year to today.
            Case 1 ' od pocetka godine
                Odstr = CDate("01/01/" & Year(Now))
                Odstr = FormatDateTime(Odstr, vbShortDate)

                Dostr = FormatDateTime(Now, vbShortDate)
            ' Steps back one month and wraps across the year. In January 2024, M becomes 12 and Y
            ' 2023, giving 1/12/2023 to 31/12/2023.
            Case 2 ' prethodni mjesec (prigodni)
                If M = 1 Then
                    M = 12
                    Y -= 1
                Else
                    M -= 1
                End If

                Odstr = FormatDateTime(CDate("1/" & M & "/" & Y), vbShortDate)

                Select Case M
                    Case 1, 3, 5, 7, 8, 10, 12
                        Dostr = FormatDateTime(CDate("31/" & M & "/" & Y), vbShortDate)
                    Case 4, 6, 9, 11
                        Dostr = FormatDateTime(CDate("30/" & M & "/" & Y), vbShortDate)
                    Case 2
                        If Y Mod 4 = 0 Then
                            Dostr = FormatDateTime(CDate("29/" & M & "/" & Y), vbShortDate)
                        Else
                            Dostr = FormatDateTime(CDate("28/" & M & "/" & Y), vbShortDate)
                        End If
                End Select
            Case 3 ' prethodna godina
                ' Gives the full previous calendar year.
                Odstr = FormatDateTime(CDate("1/1/" & (Y - 1)), vbShortDate)
                Dostr = FormatDateTime(CDate("31/12/" & (Y - 1)), vbShortDate)
            Case 4 ' od 2009.
                Odstr = FormatDateTime(CDate("1/1/2009"), vbShortDate)
                Dostr = FormatDateTime(Now, vbShortDate)
            Case 5 ' 2009. - prethodna godina
                Odstr = FormatDateTime(CDate("1/1/2009"), vbShortDate)
                Dostr = FormatDateTime(CDate("31/12/" & (Y - 1)), vbShortDate)
            ' Gives the quarter that holds the current month. In August, for example, this is 1/7
            ' to 30/9 of this year.
            Case 6 ' 1.prijelazni (tri kalendarska mjeseca prije datuma prijave)
                Select Case M
                    Case 1, 2, 3
                        Odstr = FormatDateTime(CDate("1/1/" & Y), vbShortDate)
                        Dostr = FormatDateTime(CDate("31/3/" & Y), vbShortDate)
                    Case 4, 5, 6
                        Odstr = FormatDateTime(CDate("1/4/" & Y), vbShortDate)
                        Dostr = FormatDateTime(CDate("30/6/" & Y), vbShortDate)
                    Case 7, 8, 9
                        Odstr = FormatDateTime(CDate("1/7/" & Y), vbShortDate)
                        Dostr = FormatDateTime(CDate("30/9/" & Y), vbShortDate)
                    Case 10, 11, 12
                        Odstr = FormatDateTime(CDate("1/10/" & Y), vbShortDate)
                        Dostr = FormatDateTime(CDate("31/12/" & Y), vbShortDate)
                End Select
            ' Gives the quarter before the current one. In February it wraps to 1/10 to 31/12 of
            ' the previous year.
            Case 7 ' 2.prijelazni (prethodna tri prijavna razdoblja)
                Select Case M
                    Case 1, 2, 3
                        Odstr = FormatDateTime(CDate("1/10/" & (Y - 1)), vbShortDate)
                        Dostr = FormatDateTime(CDate("31/12/" & (Y - 1)), vbShortDate)
                    Case 4, 5, 6
                        Odstr = FormatDateTime(CDate("1/1/" & Y), vbShortDate)
                        Dostr = FormatDateTime(CDate("31/3/" & Y), vbShortDate)
                    Case 7, 8, 9
                        Odstr = FormatDateTime(CDate("1/4/" & Y), vbShortDate)
                        Dostr = FormatDateTime(CDate("30/6/" & Y), vbShortDate)
                    Case 10, 11, 12
                        Odstr = FormatDateTime(CDate("1/7/" & Y), vbShortDate)
                        Dostr = FormatDateTime(CDate("30/9/" & Y), vbShortDate)
                End Select
        End Select

        If Koji = 0 Then
            Myret = Odstr
        Else
            Myret = Dostr
        End If

        Return Myret

    End Function

End Class
