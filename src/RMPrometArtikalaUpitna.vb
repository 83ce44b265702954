' Query form that gathers a warehouse selection, a date range, a unit filter and option flags,
' then builds one of two XtraReports and shows it in a ribbon print preview. The caller sets myVS
' and myVrsta before the form loads, and myVrsta picks the captions, the warehouse grid contents
' and the report type. Load fills the controls in a fixed order while isLoading is True, so the
' period combo handler cannot overwrite the default dates. In mode 1 warehouses are chosen with
' check marks and sent as a comma-joined ID list; in the other modes the focused grid row supplies
' a single ID.
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors.Controls
Imports System.Text
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Public Class RMPrometArtikalaUpitna

    ' ********************************************************
    ' header schanges:: 0 - prometArtikala
    '                 :: 1 - prometProizvedenihArtikala
    '                 :: 2 - prometNabavljenihArtikala 
    ' *********************************************************

    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' Read by Resursi, PopulateGridSkladista and Printaj, so it must be set before Load runs;
    ''' values other than 0, 1 and 2 take the final Else branch in PopulateGridSkladista but the
    ''' check-mark path in Printaj.
    ''' </summary>
    Friend myVrsta As Short = 0
    ''' <summary>
    ''' Starts True so that filling the period combo during Load does not trigger date recalculation
    ''' in cboPeriodi_SelectedIndexChanged.
    ''' </summary>
    Dim isLoading As Boolean = True
    ''' <summary>
    ''' Created only in mode 1; Printaj reads it only on that path.
    ''' </summary>
    Dim selektiranSklad As GridCheckMarkSelection
    ''' <summary>
    ''' Entry order must match the Case indexes 0 to 7 in DatumiPrijedlog_Vrati, because the combo's
    ''' SelectedIndex is passed there directly.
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
    ''' Guards the one-time creation of the check-mark column, so a repeated PopulateGridSkladista
    ''' call does not add a second column.
    ''' </summary>
    Dim bNapravioSelekt As Boolean = False

    Private Sub RMPrometArtikalaUpitna_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(121305)
        ' Cancelling stops the form's default help-cursor mode after the custom help topic opens.
        e.Cancel = True
    End Sub

    Private Sub RMPrometArtikalaUpitna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetHourGlass(True)

        isLoading = True
        ' The cash-register-only option is hidden and cleared for any other warehouse kind, so
        ' Printaj sends -5 for it.
        If myVS <> VrsteSkladista.MaloprodajnoSkladiste Then
            ceSamoSaKase.Visible = False
            ceSamoSaKase.Checked = False
        End If
        Resursi()

        PopulateCboPeriodi()

        ' The string is built day-month-year, so the starting date is the first of the current
        ' month when the culture reads the day first.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now), Year(Now))), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

        PopulateGridSkladista()
        PopulateCBOJM()

        SetHourGlass(False)
        isLoading = False
    End Sub

    ''' <summary>
    ''' Sets the caption and the visible options for each mode; in mode 2 the unit combo is hidden,
    ''' but cboJM.EditValue still reaches the report with the 0 that PopulateCBOJM sets.
    ''' </summary>
    Private Sub Resursi()
        Select Case myVrsta
            Case 0
                Text = LR(2832, -1) : 'Promet artikala
            Case 1 ' Prometa Proizvedenih
                Text = LR(1715, -1) ' Promet proizvedenih artikala
                rgVrsta.Visible = True
                rgVrsta.Properties.Items(0).Description = LR(566, -1)
                rgVrsta.Properties.Items(1).Description = LR(565, -1)
                rgVrsta.Properties.Items(2).Description = LR(2786, -1)

            Case 2
                Text = LR(604, -1) ' promet nabavljenih artikala
                rgVrsta.Visible = False
                ceSamoSaKase.Visible = False
                lblJM.Visible = False
                cboJM.Visible = False

        End Select

        ' The warehouse name column gets a different caption for retail warehouses.
        If myVS = VrsteSkladista.MaloprodajnoSkladiste Then
            colSKL_NAZIV.Caption = LR(1041, -1)
        Else
            colSKL_NAZIV.Caption = LR(1040, -1)
        End If

        colSKL_ID.Caption = "ID"

        ceSamoSaKase.Text = LR(2040, -1) ' samo sa kase
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)

        GCPeriod.Text = LR(470, -1) ' Period
        lblOdDatuma.Text = LR(568, -1) ' od datuma
        lblDoDatuma.Text = LR(569, -1) 'Do datuma
        ceDnevnaObrada.Text = LR(1600, -1) ' Dnevna obrad
        lblJM.Text = LR(338, -1) ' jm
    End Sub

    ''' <summary>
    ''' Fills the warehouse grid according to myVrsta; modes 0 and 2 rely on the focused row, mode 1
    ''' on check marks.
    ''' </summary>
    Private Sub PopulateGridSkladista()
        Dim DT As New DataTable("Sklad")
        SetHourGlass(True)
        If myVrsta = 0 Then
            GControl.DataSource = classSklad.PopulateGridSklad(True, myVS)
            ' Mode 0 binds a DataView, so the count is read through that type; focusing row 0
            ' gives Printaj a value even when the user clicks nothing.
            If CType(GControl.DataSource, DataView).Count > 0 Then
                GView.SelectRow(0) : GView.FocusedRowHandle = 0
            End If

        ElseIf myVrsta = 1 Then
            ' A copy of the cached table is bound, so changes made through the grid do not reach
            ' the cache.
            GControl.DataSource = classSklad.cacheSklad.Copy()

            If bNapravioSelekt = False Then
                bNapravioSelekt = True

                selektiranSklad = New GridCheckMarkSelection(GView, False)
                selektiranSklad.CheckMarkColumn.VisibleIndex = 0
                selektiranSklad.CheckMarkColumn.Width = 30
                selektiranSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
                selektiranSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
                selektiranSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False

                ' Every warehouse starts checked, so printing right away covers all of them.
                For i As Int32 = 0 To CType(GControl.DataSource, DataTable).Rows.Count - 1
                    selektiranSklad.SelectRow(i, True)
                Next
            End If
        Else ' nabavljenih nijedan skladist
            ' Mode 2 needs no real warehouse choice; one row with SKL_ID 1 is built with the same
            ' column names, so colSKL_ID and colSKL_NAZIV still bind.
            DT.Columns.Add("SKL_ID", GetType(Int16))
            DT.Columns.Add("SKL_NAZIV", GetType(String))
            DT.Columns.Add("SKL_VRSTA_SKLADISTA", GetType(Int16))

            Dim dr As DataRow = DT.NewRow()
            dr("SKL_ID") = 1 : dr("SKL_NAZIV") = LR(1490, -1) : dr("SKL_VRSTA_SKLADISTA") = 1
            DT.Rows.Add(dr)

            GControl.DataSource = DT
            If CType(GControl.DataSource, DataTable).Rows.Count > 0 Then
                GView.SelectRow(0) : GView.FocusedRowHandle = 0
            End If
        End If

        SetHourGlass(False)
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Call Printaj()
    End Sub

    ''' <summary>
    ''' Collects the filters from the controls and sends them to the report constructor that matches
    ''' the mode, then opens a preview window.
    ''' </summary>
    Private Sub Printaj()
        SetHourGlass(True)

        Dim DnevnaObrada As Boolean = ceDnevnaObrada.Checked
        ' -5 is sent when the cash-register box is clear and 0 when it is checked; the value is
        ' passed through to the report unchanged.
        Dim FiskaliziranaSamo As Short = -5
        If ceSamoSaKase.Checked Then FiskaliziranaSamo = 0

        Dim WR As DevExpress.XtraReports.UI.XtraReport

        ' Modes 0 and 2 share one report class and pass myVrsta on, so the report can tell them
        ' apart; only the focused row's SKL_ID is used.
        If myVrsta = 0 Or myVrsta = 2 Then
            WR = New RMPrometArtikalaReport(GView.GetFocusedRowCellValue(colSKL_ID), CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue),
                                            ceDnevnaObrada.Checked, FiskaliziranaSamo, rgVrsta.SelectedIndex, myVrsta, cboJM.EditValue)
        Else
            ' With no warehouse checked a warning is shown and no report is built.
            Dim brojSelektiranih As Int32 = selektiranSklad.SelectedCount
            If brojSelektiranih = 0 Then
                WarningMessage(LR(175, -1) & vbCrLf & LR(1040, -1)) : Exit Sub
            End If

            Dim sb As New Text.StringBuilder()
            Dim Poruka As String = String.Empty
            sb.Clear()

            ' Joins the checked IDs without a leading comma; for example, checked IDs 3 and 7 give
            ' "3,7".
            For i As Integer = 0 To selektiranSklad.SelectedCount - 1
                Dim DR As DataRow = CType(selektiranSklad.GetSelectedRow(i), DataRowView).Row
                If sb.Length = 0 Then
                    sb.Append(DR("SKL_ID"))
                Else
                    sb.Append("," & DR("SKL_ID"))
                End If
            Next

            ' This constructor takes the radio group's EditValue rather than its index, and has no
            ' cash-register or mode argument.
            WR = New RMProizvedeniArtikliReport(sb.ToString, CDate(deOdDatuma.EditValue), _
                                                        CDate(deDodatuma.EditValue), _
                                                        ceDnevnaObrada.Checked, rgVrsta.EditValue, _
                                                        cboJM.EditValue)
        End If

        Dim pt As ReportPrintTool = New ReportPrintTool(WR, False) : pt.ShowRibbonPreview()
    End Sub


#Region "Perioda prodaje"

    ''' <summary>
    ''' Rebuilds the combo from nizPerioda, clearing it first so a second call does not duplicate
    ''' entries.
    ''' </summary>
    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()
        For Each item As String In nizPerioda
            cboPeriodi.Properties.Items.Add(item)
        Next
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If Not isLoading Then
            Dim MyIndex As Int32 = cboPeriodi.SelectedIndex
            ' Both bounds come from the same index; each one goes through FormatDateTime, which
            ' leaves only the date part in the editors.
            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(MyIndex, 1), DateFormat.ShortDate)
            btnPrintaj.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Returns the start (Koji = 0) or end (Koji = 1) of the preset period at MyIndex, working from
    ''' today's month and year; any index outside 0 to 7 leaves both dates at the default Date
    ''' value.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(MyIndex As Integer, Koji As Int32) As Date
        'Koji ===> 0 - od datuma
        '      ===> 1 - do datuma
        Dim DatumOd As Date
        Dim DatumDo As Date
        Dim MyDatum As Date
        Dim MyGodina As Integer = Year(Now)
        Dim MyMonth As Integer = Month(Now)

        Select Case MyIndex
            Case 0
                ' FormatDateTime returns a string that is converted back to Date on assignment;
                ' the strings put the day first, so they depend on the current culture reading
                ' day/month/year.
                DatumOd = FormatDateTime("1/" & MyMonth & "/" & MyGodina, DateFormat.ShortDate)
                Select Case MyMonth
                    ' Case 0 ends on the month's last day: 30 for April, June, September and
                    ' November, 28 or 29 for February, and 31 for the rest.
                    Case 4, 6, 9, 11
                        DatumDo = FormatDateTime("30/" & MyMonth & "/" & MyGodina, DateFormat.ShortDate)
                    Case 2
                        If MyGodina Mod 4 = 0 Then
                            DatumDo = FormatDateTime("29/" & MyMonth & "/" & MyGodina, DateFormat.ShortDate)
                        Else
                            DatumDo = FormatDateTime("28/" & MyMonth & "/" & MyGodina, DateFormat.ShortDate)
                        End If

                    Case Else
                        DatumDo = FormatDateTime("31/" & MyMonth & "/" & MyGodina, DateFormat.ShortDate)
                End Select
            Case 1
                DatumOd = CDate("01/01/" & Year(Now))
                DatumOd = FormatDateTime(DatumOd, DateFormat.ShortDate)
                DatumDo = FormatDateTime(Now, DateFormat.ShortDate)
            Case 2
                ' The previous month wraps across the year: in month 1 it becomes month 12 of the
                ' previous year, so the range runs from day 1 to day 31 of that month.
                If MyMonth = 1 Then
                    MyMonth = 12 : MyGodina = MyGodina - 1
                Else
                    MyMonth = MyMonth - 1
                End If
                DatumOd = FormatDateTime("1/" & MyMonth & "/" & MyGodina, DateFormat.ShortDate)
                Select Case MyMonth
                    Case 4, 6, 9, 11
                        DatumDo = FormatDateTime("30/" & MyMonth & "/" & MyGodina, DateFormat.ShortDate)
                    Case 2
                        If MyGodina Mod 4 = 0 Then
                            DatumDo = FormatDateTime("29/" & MyMonth & "/" & MyGodina, DateFormat.ShortDate)
                        Else
                            DatumDo = FormatDateTime("28/" & MyMonth & "/" & MyGodina, DateFormat.ShortDate)
                        End If

                    Case Else
                        DatumDo = FormatDateTime("31/" & MyMonth & "/" & MyGodina, DateFormat.ShortDate)
                End Select
            Case 3
                ' The whole of the previous calendar year, from the first of January to the
                ' thirty-first of December.
                DatumOd = FormatDateTime("1/1/" & (MyGodina - 1), DateFormat.ShortDate)
                DatumDo = FormatDateTime("31/12/" & (MyGodina - 1), DateFormat.ShortDate)
            ' Cases 4 and 5 start from a fixed first date; case 5 ends on the last day of the
            ' previous year instead of today.
            Case 4 ' sve godine od startne i to unatrag
                DatumOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                DatumDo = FormatDateTime(Now, DateFormat.ShortDate)
            Case 5 'sve godine od startne unatrag i to do prethodne godine
                DatumOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                DatumDo = FormatDateTime("31/12/" & (MyGodina - 1), DateFormat.ShortDate)
            Case 6
                '     Tekući kvartal
                Select Case MyMonth
                    ' The current quarter comes from the month; for example, month 5 gives the
                    ' first of April to the thirtieth of June.
                    Case 1, 2, 3 : DatumOd = FormatDateTime("1/1/" & MyGodina, DateFormat.ShortDate) : DatumDo = FormatDateTime("31/3/" & MyGodina, DateFormat.ShortDate)
                    Case 4, 5, 6 : DatumOd = FormatDateTime("1/4/" & MyGodina, DateFormat.ShortDate) : DatumDo = FormatDateTime("30/6/" & MyGodina, DateFormat.ShortDate)
                    Case 7, 8, 9 : DatumOd = FormatDateTime("1/7/" & MyGodina, DateFormat.ShortDate) : DatumDo = FormatDateTime("30/9/" & MyGodina, DateFormat.ShortDate)
                    Case 10, 11, 12 : DatumOd = FormatDateTime("1/10/" & MyGodina, DateFormat.ShortDate) : DatumDo = FormatDateTime("31/12/" & MyGodina, DateFormat.ShortDate)
                End Select
            Case 7
                ' The previous quarter; in months 1 to 3 it is October to December of the previous
                ' year, and month 5 gives the first of January to the thirty-first of March.
                Select Case MyMonth
                    Case 1, 2, 3 : DatumOd = FormatDateTime("1/10/" & (MyGodina - 1), DateFormat.ShortDate) : DatumDo = FormatDateTime("31/12/" & (MyGodina - 1), DateFormat.ShortDate)
                    Case 4, 5, 6 : DatumOd = FormatDateTime("1/1/" & MyGodina, DateFormat.ShortDate) : DatumDo = FormatDateTime("31/3/" & MyGodina, DateFormat.ShortDate)
                    Case 7, 8, 9 : DatumOd = FormatDateTime("1/4/" & MyGodina, DateFormat.ShortDate) : DatumDo = FormatDateTime("30/6/" & MyGodina, DateFormat.ShortDate)
                    Case 10, 11, 12 : DatumOd = FormatDateTime("1/7/" & MyGodina, DateFormat.ShortDate) : DatumDo = FormatDateTime("30/9/" & MyGodina, DateFormat.ShortDate)
                End Select
        End Select

        ' The result is returned by assigning to the function name.
        If Koji = 0 Then DatumiPrijedlog_Vrati = DatumOd Else DatumiPrijedlog_Vrati = DatumDo
    End Function

#End Region

#Region "Grid TAB"
    Private Sub GControl_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GControl.ProcessGridKey
        If e.KeyData = Keys.Enter Then
            ' Enter inside the grid is turned into Tab, so focus moves on to the next control;
            ' marking it handled stops the grid from acting on Enter itself.
            SendKeys.SendWait("{TAB}") : e.Handled = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Builds the unit lookup from a local table: VM holds the Int16 code 0 to 4, and DM holds the
    ''' display text shown in a single column.
    ''' </summary>
    Private Sub PopulateCBOJM()

        Dim DT As New DataTable
        DT.Columns.Add("VM", GetType(Int16)) : DT.Columns.Add("DM", GetType(String))
        Dim DR As DataRow
        ' Code 0 is the first row, and it is the value set as the default below.
        DR = DT.NewRow() : DR("VM") = 0S : DR("DM") = LR(2977, -1) : DT.Rows.Add(DR) ' svi

        DR = DT.NewRow() : DR("VM") = 1S : DR("DM") = LR(778, -1) & " " & LR(783, -1) : DT.Rows.Add(DR) ' t - tona
        DR = DT.NewRow() : DR("VM") = 2S : DR("DM") = LR(824, -1) & " " & LR(783, -1) : DT.Rows.Add(DR)  'kg - kilogram
        DR = DT.NewRow() : DR("VM") = 3S : DR("DM") = LR(1779, -1) : DT.Rows.Add(DR)  'kom - komada
        DR = DT.NewRow() : DR("VM") = 4S : DR("DM") = LR(2037, -1) : DT.Rows.Add(DR)  'litar

        cboJM.Properties.DataSource = DT : cboJM.Properties.ValueMember = "VM" : cboJM.Properties.DisplayMember = "DM"

        ' Only DM is shown in the dropdown, so the numeric codes stay hidden.
        Dim col1 As New LookUpColumnInfo("DM", "DM", 100) : cboJM.Properties.Columns.Add(col1)

        ' The S suffix makes the value Int16, matching the VM column type, so the lookup finds its
        ' row and shows its text.
        cboJM.EditValue = 0S

    End Sub

End Class
