' Lets the user tick entries in a grid, choose a date range and open a report preview for the
' ticked entries over that range. On load, captions, the grid and the period combo are filled, and
' the date editors default to the first of the current month through today, while isLoading keeps
' the combo handler idle. Picking a period in the combo calls DatumiPrijedlog_Vrati twice, once
' for the start and once for the end, to fill the two date editors. Printaj gathers the VN values
' of the checked rows into a quoted comma list and passes it with both dates to GKBrutoBilans,
' shown in a ribbon preview.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid

Public Class GKPrometNalogaUpitna
    ''' <summary>
    ''' Stays True until setup ends, so that filling the combo during load does not trigger the
    ''' period handler and overwrite the default dates.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' The position of each entry is the index passed to DatumiPrijedlog_Vrati, so the order here
    ''' must match its cases 0 to 7, one per entry.
    ''' </summary>
    Private nizPerioda() As String = New String() {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1),
                                                   "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1),
                                                   "G. " & LR(2752, -1), "H. " & LR(2751, -1)}
    ''' <summary>
    ''' Created in PopulateGrid; Printaj reads the checked rows from it, so the grid must be
    ''' populated before printing.
    ''' </summary>
    Private selektiranO As GridCheckMarkSelection
    '--------------------------------------------------------------------------------------------
    Private Sub GKPrometNalogaUpitna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateGrid()
        PopulateCboPeriodi()
        ' Builds a "1-month-year" string from Now, so month 3 gives the first of March of the
        ' current year.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now), Year(Now))), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        isLoading = False
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Resursi()
        Me.Text = LR(3085, -1) '"Promet naloga"
        Me.btnIzlaz.Text = LR(15, 0) '"Izlaz"
        Me.btnPrintaj.Text = LR(160, 0) '"Printaj"
        '---------------------
        Me.colGKM_VN.Caption = LR(450, -1) '"Broj naloga"
        Me.colVN_NAZIV.Caption = LR(171, -1) '"Naziv"
        '-----------
        Me.GCPeriod.Text = LR(470, -1) ' "Period"
    End Sub
    '----------------------------------------------------------------
    Private Sub PopulateGrid()

        GCC.DataSource = classServisiRM.PopulateGridVN()
        ' A new check-mark selection is bound to GView, and its check column is placed first.
        selektiranO = New GridCheckMarkSelection(GView, False)
        selektiranO.CheckMarkColumn.VisibleIndex = 0

    End Sub
    '----------------------------------------------------------------
    Private Sub PopulateCboPeriodi()
        ' Clearing first keeps repeated calls from adding the eight entries twice.
        cboPeriodi.Properties.Items.Clear()
        For Each it As String In nizPerioda
            cboPeriodi.Properties.Items.Add(it)
        Next
    End Sub
    '-----------------------------------------------------------------------------------------------------
    Private Sub cboPeriodi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If Not isLoading Then
            ' With no selection the index is -1, which matches no case in DatumiPrijedlog_Vrati,
            ' so both editors get the default Date value.
            Dim x As Integer = cboPeriodi.SelectedIndex
            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(x, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(x, 1), DateFormat.ShortDate)

            ' Focus moves to the print button so a chosen period can be printed right away.
            btnPrintaj.Focus()
        End If

    End Sub
    '-------------------------------------------------------------------------------------------------------
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        Dim rezDT As Date
        Dim mjesecDO As Date
        Dim godina As Integer = Year(Now)
        Dim mjesec As Integer = Month(Now)
        ' Case 0 is the current month. It runs from the 1st to the last day, taken from a
        ' month-length table, e.g. month 4 ends on the 30th.
        Select Case MyIndex
            Case 0
                rezDT = CDate(FormatDateTime(CDate("1/" & mjesec & "/" & godina), DateFormat.ShortDate))
                Select Case mjesec
                    Case 1, 3, 5, 7, 8, 10, 12
                        mjesecDO = CDate(FormatDateTime(CDate("31/" & mjesec & "/" & godina), DateFormat.ShortDate))
                    Case 2
                        If godina Mod 4 = 0 Then
                            mjesecDO = CDate(FormatDateTime(CDate("29/" & mjesec & "/" & godina), DateFormat.ShortDate))
                        Else
                            mjesecDO = CDate(FormatDateTime(CDate("28/" & mjesec & "/" & godina), DateFormat.ShortDate))
                        End If
                    Case 4, 6, 9, 11
                        mjesecDO = CDate(FormatDateTime(CDate("30/" & mjesec & "/" & godina), DateFormat.ShortDate))
                End Select
            Case 1
                ' Case 1 runs from the start of the current year to today.
                rezDT = CDate("01/01/" & Year(Now))
                rezDT = CDate(FormatDateTime(rezDT, DateFormat.ShortDate))
                ' FormatDateTime with ShortDate drops the time of Now, so the end is today at
                ' midnight.
                mjesecDO = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            Case 2
                ' Case 2 is the previous month. January wraps to December of the previous year,
                ' e.g. month 1 becomes month 12 and godina goes down by one.
                If mjesec = 1 Then
                    mjesec = 12
                    godina = godina - 1
                Else
                    mjesec = mjesec - 1
                End If
                rezDT = CDate(FormatDateTime(CDate("1/" & mjesec & "/" & godina), DateFormat.ShortDate))
                Select Case mjesec
                    Case 1, 3, 5, 7, 8, 10, 12
                        mjesecDO = CDate(FormatDateTime(CDate("31/" & mjesec & "/" & godina), DateFormat.ShortDate))
                    Case 2
                        If godina Mod 4 = 0 Then
                            mjesecDO = CDate(FormatDateTime(CDate("29/" & mjesec & "/" & godina), DateFormat.ShortDate))
                        Else
                            mjesecDO = CDate(FormatDateTime(CDate("28/" & mjesec & "/" & godina), DateFormat.ShortDate))
                        End If
                    Case 4, 6, 9, 11
                        mjesecDO = CDate(FormatDateTime(CDate("30/" & mjesec & "/" & godina), DateFormat.ShortDate))
                End Select
            Case 3
                ' Case 3 covers the whole previous calendar year.
                rezDT = CDate(FormatDateTime(CDate("1/1/" & godina - 1), DateFormat.ShortDate))
                mjesecDO = CDate(FormatDateTime(CDate("31/12/" & godina - 1), DateFormat.ShortDate))
            Case 4
                ' Cases 4 and 5 share the fixed start given here. Case 4 ends today, and case 5
                ' ends on the last day of the previous year.
                rezDT = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                mjesecDO = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            Case 5
                rezDT = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                mjesecDO = CDate(FormatDateTime(CDate("31/12/" & godina - 1), DateFormat.ShortDate))
            Case 6 'za zavrsni
                ' Case 6 is the current quarter, found from the month, e.g. month 5 gives 1/4 to
                ' 30/6.
                Select Case mjesec
                    Case 1, 2, 3
                        rezDT = CDate(FormatDateTime(CDate("1/1/" & godina), DateFormat.ShortDate))
                        mjesecDO = CDate(FormatDateTime(CDate("31/3/" & godina), DateFormat.ShortDate))
                    Case 4, 5, 6
                        rezDT = CDate(FormatDateTime(CDate("1/4/" & godina), DateFormat.ShortDate))
                        mjesecDO = CDate(FormatDateTime(CDate("30/6/" & godina), DateFormat.ShortDate))
                    Case 7, 8, 9
                        rezDT = CDate(FormatDateTime(CDate("1/7/" & godina), DateFormat.ShortDate))
                        mjesecDO = CDate(FormatDateTime(CDate("30/9/" & godina), DateFormat.ShortDate))
                    Case 10, 11, 12
                        rezDT = CDate(FormatDateTime(CDate("1/10/" & godina), DateFormat.ShortDate))
                        mjesecDO = CDate(FormatDateTime(CDate("31/12/" & godina), DateFormat.ShortDate))
                End Select
            Case 7 'za meduzavrsni
                ' Case 7 is the previous quarter. Months 1 to 3 wrap to October through December
                ' of the previous year.
                Select Case mjesec
                    Case 1, 2, 3
                        rezDT = CDate(FormatDateTime(CDate("1/10/" & godina - 1), DateFormat.ShortDate))
                        mjesecDO = CDate(FormatDateTime(CDate("31/12/" & godina - 1), DateFormat.ShortDate))
                    Case 4, 5, 6
                        rezDT = CDate(FormatDateTime(CDate("1/1/" & godina), DateFormat.ShortDate))
                        mjesecDO = CDate(FormatDateTime(CDate("31/3/" & godina), DateFormat.ShortDate))
                    Case 7, 8, 9
                        rezDT = CDate(FormatDateTime(CDate("1/4/" & godina), DateFormat.ShortDate))
                        mjesecDO = CDate(FormatDateTime(CDate("30/6/" & godina), DateFormat.ShortDate))
                    Case 10, 11, 12
                        rezDT = CDate(FormatDateTime(CDate("1/7/" & godina), DateFormat.ShortDate))
                        mjesecDO = CDate(FormatDateTime(CDate("30/9/" & godina), DateFormat.ShortDate))
                End Select


        End Select
        ' Any nonzero Koji returns the end date.
        If Koji = 0 Then
            Return rezDT
        Else
            Return mjesecDO
        End If

    End Function

    '---------------------------------------------------------------------------------------------------------------------
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------------------
    Private Sub Printaj()
        ' Builds the list of ticked VN values and opens the report for the dates shown in the
        ' editors.
        Dim dr As DataRow

        Dim s As String = String.Empty
        Dim sb As New System.Text.StringBuilder

        ' Only checked rows are visited. Each is a DataRowView, and its underlying row supplies
        ' VN.
        For i As Integer = 0 To selektiranO.SelectedCount - 1
            dr = CType(selektiranO.GetSelectedRow(i), DataRowView).Row

            ' A comma is added only before the second and later items, so ticked VN values 10 and
            ' 20 give '10','20'. With nothing ticked the loop does not run and sb stays empty.
            If sb.Length = 0 Then
                sb.Append("'" & dr("VN") & "'")
            Else
                sb.Append(",'" & dr("VN") & "'")
            End If
        Next
        s = sb.ToString
        ' The dates are read back from the editors with CDate, so a range the user typed by hand
        ' takes effect as well as one set from the combo.
        Dim r As New GKBrutoBilans(0, CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue), s,
                                   False, False, False, "", 92, "", Nothing, False, False, False)

        ' The report opens in a ribbon preview, and BringToFront raises that preview above this
        ' form.
        Dim rpt As New DevExpress.XtraReports.UI.ReportPrintTool(r, False)
        rpt.ShowRibbonPreview()
        rpt.PreviewRibbonForm.BringToFront()

    End Sub

End Class
