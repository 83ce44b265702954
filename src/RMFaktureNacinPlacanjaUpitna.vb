' Lets the user pick storages and a date range, then builds and previews a report of invoices
' broken down by payment method. Load fills the check-mark storage grid with every row selected,
' fills the period combo and sets default dates, while isLoading keeps the period handler from
' overwriting those defaults. Choosing a preset period calls DatumiPrijedlog_Vrati twice, once for
' the start and once for the end date. Printing joins the selected SKL_ID values with commas and
' packs the two check boxes into a flag value. It passes these with the dates and the grouping
' choice to RMFaktPoNacinuPlacanjaReport. myVS must be set before the form loads, because it
' decides the grid rows, a column caption and the help topic.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Public Class RMFaktureNacinPlacanjaUpitna
    ''' <summary>
    ''' Set by the caller before the form is shown; it is read in Load, in Resursi and in the help
    ''' handler.
    ''' </summary>
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' Created in PopulateGridSkladista; btnPrintaj_Click reads the checked rows from it.
    ''' </summary>
    Dim selektiranSklad As GridCheckMarkSelection
    ''' <summary>
    ''' The combo's SelectedIndex goes straight into DatumiPrijedlog_Vrati, so entry order must
    ''' match the Case numbers there (A = 0 … H = 7); reordering this array would pair labels with
    ''' the wrong ranges.
    ''' </summary>
    Dim nizPerioda() As String = {"A. " & LR(473), "B. " & LR(471), "C. " & LR(2750), "D. " & LR(472), "E. " & LR(2753), "F. " & LR(2754), "G. " & LR(2752), "H. " & LR(2751)}
    Private isLoading As Boolean

    Private Sub RMFaktureNacinPlacanjaUpitna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Raised before the combo and date editors are filled, so any SelectedIndexChanged fired
        ' during setup returns early.
        isLoading = True

        Resursi()
        PopulateGridSkladista()
        PopulateCboPeriodi()

        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' The start date defaults to the first of January of gUserGodina rather than of the
        ' clock's year, while the end date is today.
        deOdDatuma.EditValue = FMDT("1-1-" & gUserGodina, DateFormat.ShortDate)

        isLoading = False
    End Sub

    ''' <summary>
    ''' Any myVS value other than the three listed opens no help; Cancel is always set so the form
    ''' does not enter the default help-cursor mode.
    ''' </summary>
    Private Sub KontniPlanForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case myVS
            Case VrsteSkladista.VeleprodajnoSkladiste
                HelpPoziv("121314")
            Case VrsteSkladista.MaloprodajnoSkladiste
                HelpPoziv("131514")
            Case VrsteSkladista.ProizvodnoSkladiste
                HelpPoziv("1415016")
        End Select
        e.Cancel = True
    End Sub

    Private Sub Resursi()
        Me.Text = LR(2127)
        If myVS = VrsteSkladista.MaloprodajnoSkladiste Then
            Me.colSKL_NAZIV.Caption = LR(1041)
        Else
            Me.colSKL_NAZIV.Caption = LR(1040)
        End If
        colSKL_ID.Caption = "ID"
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        GCPeriod.Text = LR(470)
        lblOdDatuma.Text = LR(568)
        lblDoDatuma.Text = LR(569)
        ceDnevnaObrada.Text = LR(1600)
        cePoSmjeniKasi.Text = LR(3029)
        ' Item order matters, because btnPrintaj passes rgNacin.SelectedIndex to the report as its
        ' grouping mode.
        rgNacin.Properties.Items(0).Description = LR(2251) 'po skladistu
        rgNacin.Properties.Items(1).Description = LR(2390) 'po danu
    End Sub

    Private Sub PopulateGridSkladista()
        Dim myTABLE As New DataTable("Sklad")

        SetHourGlass(True)
        ' The later loop casts this data source to DataView, so PopulateGridSklad must return one.
        GCSkladista.DataSource = classSklad.PopulateGridSklad(True, CByte(myVS))

        selektiranSklad = New GridCheckMarkSelection(GVSkladista, False)
        selektiranSklad.CheckMarkColumn.VisibleIndex = 0
        selektiranSklad.CheckMarkColumn.Width = 30
        selektiranSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektiranSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektiranSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False
        ' Every storage starts checked, so printing right after opening covers all of them.
        For i As Integer = 0 To DirectCast(GCSkladista.DataSource, DataView).Count - 1
            selektiranSklad.SelectRow(i, True)
        Next i
        SetHourGlass(False)
    End Sub

    Private Sub PopulateCboPeriodi()
        ' Clearing first keeps a repeated call from duplicating entries.
        cboPeriodi.Properties.Items.Clear()
        For Each s As String In nizPerioda
            cboPeriodi.Properties.Items.Add(s)
        Next
    End Sub

    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If isLoading Then Return
        Dim period As Integer = cboPeriodi.SelectedIndex
        ' Argument 0 asks for the start of the range, 1 for the end.
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(period, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(period, 1), DateFormat.ShortDate)
        btnPrintaj.Focus()
    End Sub

    ''' <summary>
    ''' Returns the start (Koji = 0) or end (any other Koji) of a preset period relative to the
    ''' clock. An index outside 0–7 leaves both bounds at the default Date value.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        Dim godina As Integer = Year(Now)
        Dim mjesec As Integer = Month(Now)
        Dim datum As Date
        Dim DatumOd As Date
        Dim DatumDo As Date

        Select Case MyIndex
            Case 0      'Tekući mjesec
                ' The strings are built as day/month/year and CDate parses them with the current
                ' culture's date order.
                DatumOd = CDate(FormatDateTime("1/" & mjesec & "/" & godina, DateFormat.ShortDate))
                Select Case mjesec
                    ' Month length is looked up rather than computed: months 4, 6, 9 and 11 end on
                    ' the 30th, February on the 29th when the year divides by 4, and all others on
                    ' the 31st.
                    Case 4, 6, 9, 11
                        DatumDo = CDate(FormatDateTime("30/" & mjesec & "/" & godina, DateFormat.ShortDate))
                    Case 2
                        If godina Mod 4 = 0 Then
                            DatumDo = CDate(FormatDateTime("29/" & mjesec & "/" & godina, DateFormat.ShortDate))
                        Else
                            DatumDo = CDate(FormatDateTime("28/" & mjesec & "/" & godina, DateFormat.ShortDate))
                        End If
                    Case Else
                        DatumDo = CDate(FormatDateTime("31/" & mjesec & "/" & godina, DateFormat.ShortDate))
                End Select
            Case 1      'Tekuca Godina
                ' Current year runs from the first of January to today.
                DatumOd = CDate("01/01/" & Year(Now))
                DatumOd = FormatDateTime(DatumOd, DateFormat.ShortDate)
                DatumDo = FormatDateTime(Now, DateFormat.ShortDate)
            Case 2    'Prošli mjesec
                ' Stepping back wraps the year: month 1 becomes month 12 of the previous year, and
                ' then the same month-length table applies.
                If mjesec = 1 Then
                    mjesec = 12
                    godina = godina - 1
                Else
                    mjesec = mjesec - 1
                End If
                DatumOd = CDate(FormatDateTime("1/" & mjesec & "/" & godina, DateFormat.ShortDate))
                Select Case mjesec
                    Case 4, 6, 9, 11
                        DatumDo = CDate(FormatDateTime("30/" & mjesec & "/" & godina, DateFormat.ShortDate))
                    Case 2
                        If godina Mod 4 = 0 Then
                            DatumDo = CDate(FormatDateTime("29/" & mjesec & "/" & godina, DateFormat.ShortDate))
                        Else
                            DatumDo = CDate(FormatDateTime("28/" & mjesec & "/" & godina, DateFormat.ShortDate))
                        End If
                    Case Else
                        DatumDo = CDate(FormatDateTime("31/" & mjesec & "/" & godina, DateFormat.ShortDate))
                End Select
            Case 3  'Prošla godina
                DatumOd = CDate(FormatDateTime("1/1/" & godina - 1, DateFormat.ShortDate))
                DatumDo = CDate(FormatDateTime("31/12/" & godina - 1, DateFormat.ShortDate))
            Case 4  'Trenutak
                ' Both this case and the next start at the same fixed literal date; this one runs
                ' to today, the next to the end of last year.
                DatumOd = CDate(FormatDateTime("1/1/2009", DateFormat.ShortDate))
                DatumDo = CDate(FormatDateTime(Now, DateFormat.ShortDate))
            Case 5  'Sve do kraja proslu godinu
                DatumOd = CDate(FormatDateTime("1/1/2009", DateFormat.ShortDate))
                DatumDo = CDate(FormatDateTime("31/12/" & godina - 1, DateFormat.ShortDate))
            Case 6  'Tekući kvartal
                ' The quarter comes from the month; for example mjesec = 5 gives the first of
                ' April to the 30th of June.
                Select Case mjesec
                    Case 1, 2, 3
                        DatumOd = CDate(FormatDateTime("1/1/" & godina, DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime("31/3/" & godina, DateFormat.ShortDate))
                    Case 4, 5, 6
                        DatumOd = CDate(FormatDateTime("1/4/" & godina, DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime("30/6/" & godina, DateFormat.ShortDate))
                    Case 7, 8, 9
                        DatumOd = CDate(FormatDateTime("1/7/" & godina, DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime("30/9/" & godina, DateFormat.ShortDate))
                    Case 10, 11, 12
                        DatumOd = CDate(FormatDateTime("1/10/" & godina, DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime("31/12/" & godina, DateFormat.ShortDate))
                End Select
            Case 7  'Prošli kvartal
                ' Months 1–3 wrap to the October–December quarter of the previous year.
                Select Case mjesec
                    Case 1, 2, 3
                        DatumOd = CDate(FormatDateTime("1/10/" & godina - 1, DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime("31/12/" & godina - 1, DateFormat.ShortDate))
                    Case 4, 5, 6
                        DatumOd = CDate(FormatDateTime("1/1/" & godina, DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime("31/3/" & godina, DateFormat.ShortDate))
                    Case 7, 8, 9
                        DatumOd = CDate(FormatDateTime("1/4/" & godina, DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime("30/6/" & godina, DateFormat.ShortDate))
                    Case 10, 11, 12
                        DatumOd = CDate(FormatDateTime("1/7/" & godina, DateFormat.ShortDate))
                        DatumDo = CDate(FormatDateTime("30/9/" & godina, DateFormat.ShortDate))
                End Select
        End Select
        If Koji = 0 Then datum = DatumOd Else datum = DatumDo
        DatumiPrijedlog_Vrati = datum
    End Function

    Private Sub GControl_ProcessGridKey(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GCSkladista.ProcessGridKey
        If e.KeyData = Keys.Enter Then
            ' Enter acts like Tab inside the storage grid; Handled stops the grid's own Enter
            ' handling.
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim i As Integer, odabrafaktureSb As New System.Text.StringBuilder, odabrafakture As String = "", ruRow As DataRow
        Dim vrsta As Short, ispis As XtraReport

        i = selektiranSklad.SelectedCount

        'Ako nije odabrana niti jedan zapis: prekini!
        If i = 0 Then
            WarningMessage(LR(175) & vbCrLf & LR(1040))
            Exit Sub
        End If

        'Napravi string sa ID-ovima i napravi Report
        For i = 0 To selektiranSklad.SelectedCount - 1
            ' Each selected item is expected to be a DataRowView over the source view.
            ruRow = DirectCast(selektiranSklad.GetSelectedRow(i), DataRowView).Row
            ' Only the first ID goes in without a comma; for example, IDs 3 and 7 give "3,7".
            If odabrafaktureSb.Length = 0 Then
                odabrafaktureSb.Append(ruRow("SKL_ID"))
            Else
                odabrafaktureSb.Append("," & ruRow("SKL_ID"))
            End If
        Next
        odabrafakture = odabrafaktureSb.ToString

        ' Flags: daily processing adds 1 and per shift/till adds 2, so both checked gives 3 and
        ' neither gives 0.
        vrsta = 0
        If ceDnevnaObrada.Checked Then vrsta = 1
        If cePoSmjeniKasi.Checked Then vrsta += 2
        ' The dates are passed as the editors' raw EditValue objects.
        ispis = New RMFaktPoNacinuPlacanjaReport(odabrafakture, deOdDatuma.EditValue, deDodatuma.EditValue, CShort(rgNacin.SelectedIndex), vrsta)

        Dim printTool As New ReportPrintTool(ispis, False)
        ' Opens a ribbon preview window from which the user can print or export.
        printTool.ShowRibbonPreview()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
