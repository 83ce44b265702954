' Shows a form where the user picks a warehouse, a date or shift range and report options, then
' builds a shift turnover report and opens it in a ribbon preview. Load adapts the form to the
' warehouse kind in myVS, sets captions and the period list, and defaults the dates to the first
' of the current month through today. It then fills the warehouse grid and the register lookup.
' While Load runs, isLoading keeps the change handlers from rewriting defaults. The period combo
' turns its index into a date pair through DatumiPrijedlog_Vrati, and Printaj reads the focused
' grid row plus the option boxes to choose one of three report shapes.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI

Public Class PrometSmjeneUpitna
    ''' <summary>
    ''' Must be set by the caller before Load runs. It decides whether the register filter is shown,
    ''' which caption the name column gets, and whether register lookup changes lock the checkbox.
    ''' </summary>
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' Starts True so that handlers fired while Load fills the controls are ignored. Load sets it
    ''' False as its last step.
    ''' </summary>
    Dim isLoading As Boolean = True
    ''' <summary>
    ''' Order matters: the combo index of each entry is passed straight to DatumiPrijedlog_Vrati as
    ''' MyIndex, so A maps to case 0 and H to case 7. Reordering or inserting entries needs a
    ''' matching change to that Select Case.
    ''' </summary>
    Dim nizPerioda() As String = New String() {
                    "A. " & LR(473, -1),
                    "B. " & LR(471, -1),
                    "C. " & LR(2750, -1),
                    "D. " & LR(472, -1),
                    "E. " & LR(2753, -1),
                    "F. " & LR(2754, -1),
                    "G. " & LR(2752, -1),
                    "H. " & LR(2751, -1)}

    Private Sub PrometSmjeneUpitna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetHourGlass(True)
        isLoading = True

        ' Outside retail warehouses the register-only box is hidden and cleared, so Printaj always
        ' passes 0 for the register there.
        If myVS <> VrsteSkladista.MaloprodajnoSkladiste Then
            ceSamoSaKase.Visible = False
            ceSamoSaKase.Checked = False
        End If
        Resursi()
        PopulateCboPeriodi()
        ' The string is built day-month-year from the current month, giving the first day of this
        ' month as the default start.
        deOdDatuma.EditValue = FMDT($"1-{Month(Now)}-{Year(Now)}", DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

        ' Both data sources are filled while isLoading is still True, so setting the lookup's
        ' default does not trigger the register lock.
        PopulateGridSkladista()
        PopulateLookupKasa()

        ' The fuel-separately option is shown only when ImaLicencuZaPumpe returns True.
        ceGorivoPosebno.Visible = ImaLicencuZaPumpe()

        SetHourGlass(False)
        isLoading = False

    End Sub

    Private Sub PrometSmjeneUpitna_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(CStr(121305))
        ' Cancelling stops the form's default help-button behaviour after the help topic has been
        ' opened.
        e.Cancel = True
    End Sub

    Private Sub Resursi()
        Text = LR(1867, -1)

        ' Retail and other warehouse kinds use different captions for the same name column.
        If myVS = VrsteSkladista.MaloprodajnoSkladiste Then colSKL_NAZIV.Caption = LR(1041, -1) Else colSKL_NAZIV.Caption = LR(1040, -1)
        colSKL_ID.Caption = "ID"

        ceSamoSaKase.Text = LR(2040, -1)

        cePoArtiklima.Text = LR(1987, -1)
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        GCPeriod.Text = LR(470, -1)  'Period
        lblOdDatuma.Text = LR(568, -1) 'Od Datuma
        lblDoDatuma.Text = LR(569, -1) 'Do Datuma
        ceDnevnaObrada.Text = LR(1600, -1) 'Dnevna obrada
        cePoDatumu.Text = LR(607, -1) 'Po datumu
        ceGorivoPosebno.Text = LR(3027, -1) 'Posebno ispis za gorivo 
        lblKasa.Text = LR(2091, -1) 'Kasa
    End Sub

    Private Sub PopulateGridSkladista()
        Dim dtSklad As New DataTable("Sklad")
        SetHourGlass(True)

        ' PopulateGridSklad's result is treated as a DataView by the cast below. Selecting and
        ' focusing row 0 lets Printaj run at once without the user clicking a row.
        GControl.DataSource = classSklad.PopulateGridSklad(True, myVS)

        If CType(GControl.DataSource, DataView).Count > 0 Then
            GView.SelectRow(0)
            GView.FocusedRowHandle = 0
        End If


        SetHourGlass(False)

    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub

    Private Sub Printaj()
        Dim cReport As XtraReport
        Dim OnlyDayWork As Short = 0
        Dim SamoSaKase As Byte = 0
        ' The selection count is only a guard; the values themselves are read from the focused row
        ' below.
        If GView.SelectedRowsCount = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        SetHourGlass(True)
        If ceDnevnaObrada.Checked Then OnlyDayWork = 1
        ' When the box is checked, SamoSaKase takes the lookup value (1 to 10, or 255 for all
        ' registers, which still fits a Byte). When it is unchecked, it stays 0.
        If ceSamoSaKase.Checked Then SamoSaKase = LookupKasa.EditValue

        Dim _skid As String = ""
        Dim _izvsklid As Integer = 0
        Dim _izvsklvrst As Short = 2


        ' The default of 2 above is always replaced by the focused row's warehouse kind.
        _izvsklid = GView.GetFocusedRowCellValue(colSKL_ID)
        _skid = GView.GetFocusedRowCellValue(colSKL_NAZIV)
        ' Builds the label shown on the report. For example, ID 5 with name "Central" gives "5 -
        ' Central".
        _skid = CStr(_izvsklid) & " - " & _skid
        _izvsklvrst = GView.GetFocusedRowCellValue(colvrsta_skladista)

        ' The fuel option takes priority over the per-article option. Two per-article pump reports
        ' are built, differing only in the last argument (0 and then 1), followed by a pump recap.
        ' Each CreateDocument must run before its pages are appended to the first report.
        ' Continuous numbering makes the merged document number its pages straight through.
        If ceGorivoPosebno.Checked Then
            Dim cRep1 As XtraReport = Nothing
            cReport = New RMPrometSmjenePoArtPumpe(_izvsklid, _skid, cePoDatumu.Checked, txtOdSmjene.Text, txtDoSmjene.Text, deOdDatuma.EditValue, deDodatuma.EditValue, OnlyDayWork, SamoSaKase, 0)
            cReport.CreateDocument()
            cRep1 = New RMPrometSmjenePoArtPumpe(_izvsklid, _skid, cePoDatumu.Checked, txtOdSmjene.Text, txtDoSmjene.Text, deOdDatuma.EditValue, deDodatuma.EditValue, OnlyDayWork, SamoSaKase, 1)
            cRep1.CreateDocument()

            Dim cReportPumpe As XtraReport = Nothing
            cReportPumpe = New RMPrometSmjenePumpeRekap(_izvsklid, _skid, _izvsklvrst, cePoDatumu.Checked, txtOdSmjene.Text, txtDoSmjene.Text, deOdDatuma.EditValue, deDodatuma.EditValue, OnlyDayWork, SamoSaKase)
            cReportPumpe.CreateDocument()


            cReport.Pages.AddRange(cRep1.Pages)
            cReport.Pages.AddRange(cReportPumpe.Pages)

            cReport.PrintingSystem.ContinuousPageNumbering = True

        ElseIf cePoArtiklima.Checked Then
            ' The per-article report takes Nothing as its first argument and also receives the
            ' warehouse kind. The fuel reports above receive the kind only in the recap.
            cReport = New RMPrometSmjenePoArtReport(Nothing, _izvsklid, _skid, _izvsklvrst, cePoDatumu.Checked, txtOdSmjene.Text, txtDoSmjene.Text, deOdDatuma.EditValue, deDodatuma.EditValue, OnlyDayWork, SamoSaKase)
        Else

            ' Both date bounds and shift bounds are always passed, together with
            ' cePoDatumu.Checked, whichever set the user can currently see.
            cReport = New RMPrometSmjeneReport(_izvsklid, _skid, _izvsklvrst, cePoDatumu.Checked, txtOdSmjene.Text, txtDoSmjene.Text, deOdDatuma.EditValue, deDodatuma.EditValue, OnlyDayWork, SamoSaKase)

        End If
        Dim myReportPrintTool As ReportPrintTool = New ReportPrintTool(cReport, False)
        myReportPrintTool.ShowRibbonPreview()
        SetHourGlass(False)

    End Sub

    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()
        For Each st As String In nizPerioda
            cboPeriodi.Properties.Items.Add(st)
        Next
    End Sub

    ''' <summary>
    ''' Skipped during Load so the default dates set there stay. Afterwards, focus moves to Print so
    ''' Enter can start the report.
    ''' </summary>
    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If Not isLoading Then
            Dim _selektovaniPeriod As Integer = cboPeriodi.SelectedIndex
            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(_selektovaniPeriod, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(_selektovaniPeriod, 1), DateFormat.ShortDate)
            btnPrintaj.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Recomputes both bounds from Now on every call and returns the start when Koji is 0,
    ''' otherwise the end. The combo handler therefore calls it twice per selection. Each date is
    ''' built as a day/month/year string and converted by FormatDateTime. For example, index 6 in
    ''' May gives 1/4 to 30/6 of this year.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        Dim _DatumDo As DateTime
        Dim _DatumOd As DateTime
        Dim LocalGodina As Integer = Year(Now())
        Dim LocalMjesec As Integer = Month(Now())

        Dim Vrati As Date
        Select Case MyIndex
            Case 0 'MJESEČNI REGISTAR
                _DatumOd = FormatDateTime("1/" & LocalMjesec & "/" & LocalGodina, DateFormat.ShortDate)
                ' The month end depends on the month number: 30 for months 4, 6, 9 and 11; for
                ' February, 29 when the year divides by 4 and 28 otherwise; 31 for all other
                ' months.
                Select Case LocalMjesec
                    Case 4, 6, 9, 11
                        _DatumDo = FormatDateTime("30/" & LocalMjesec & "/" & LocalGodina, DateFormat.ShortDate)
                    Case 2
                        If LocalGodina Mod 4 = 0 Then
                            _DatumDo = FormatDateTime("29/" & LocalMjesec & "/" & LocalGodina, DateFormat.ShortDate)
                        Else
                            _DatumDo = FormatDateTime("28/" & LocalMjesec & "/" & LocalGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        _DatumDo = FormatDateTime("31/" & LocalMjesec & "/" & LocalGodina, DateFormat.ShortDate)
                End Select
            Case 1 'OD POČETKA GODINE
                _DatumOd = "01/01/" & Year(Now)
                _DatumOd = FormatDateTime(_DatumOd, DateFormat.ShortDate)
                _DatumDo = FormatDateTime(Now(), DateFormat.ShortDate)
            Case 2 'MJESEČNI REGISTAR PROŠLOG MJESECA
                ' January wraps to December of the previous year, so the result for index 2 is the
                ' whole of last December.
                If LocalMjesec = 1 Then
                    LocalMjesec = 12
                    LocalGodina = LocalGodina - 1
                Else
                    LocalMjesec = LocalMjesec - 1
                End If
                _DatumOd = FormatDateTime("1/" & LocalMjesec & "/" & LocalGodina, DateFormat.ShortDate)
                Select Case LocalMjesec
                    Case 4, 6, 9, 11
                        _DatumDo = FormatDateTime("30/" & LocalMjesec & "/" & LocalGodina, DateFormat.ShortDate)
                    Case 2
                        If LocalGodina Mod 4 = 0 Then
                            _DatumDo = FormatDateTime("29/" & LocalMjesec & "/" & LocalGodina, DateFormat.ShortDate)
                        Else
                            _DatumDo = FormatDateTime("28/" & LocalMjesec & "/" & LocalGodina, DateFormat.ShortDate)
                        End If
                    Case Else
                        _DatumDo = FormatDateTime("31/" & LocalMjesec & "/" & LocalGodina, DateFormat.ShortDate)
                End Select
            Case 3 'PROŠLA GODINA
                ' In VB, & binds looser than -, so the year is decremented before being joined to
                ' the string.
                _DatumOd = FormatDateTime("1/1/" & LocalGodina - 1, DateFormat.ShortDate)
                _DatumDo = FormatDateTime("31/12/" & LocalGodina - 1, DateFormat.ShortDate)
            Case 4 'OD 1.1.2009.
                ' Cases 4 and 5 share the same fixed literal start. Case 4 ends today, while case
                ' 5 ends on the last day of last year.
                _DatumOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                _DatumDo = FormatDateTime(Now(), DateFormat.ShortDate)
            Case 5 'PO GODINAMA
                _DatumOd = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                _DatumDo = FormatDateTime("31/12/" & LocalGodina - 1, DateFormat.ShortDate)
            Case 6 'KVARTALNO  
                Select Case LocalMjesec
                    Case 1, 2, 3
                        _DatumOd = FormatDateTime("1/1/" & LocalGodina, DateFormat.ShortDate)
                        _DatumDo = FormatDateTime("31/3/" & LocalGodina, DateFormat.ShortDate)
                    Case 4, 5, 6
                        _DatumOd = FormatDateTime("1/4/" & LocalGodina, DateFormat.ShortDate)
                        _DatumDo = FormatDateTime("30/6/" & LocalGodina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        _DatumOd = FormatDateTime("1/7/" & LocalGodina, DateFormat.ShortDate)
                        _DatumDo = FormatDateTime("30/9/" & LocalGodina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        _DatumOd = FormatDateTime("1/10/" & LocalGodina, DateFormat.ShortDate)
                        _DatumDo = FormatDateTime("31/12/" & LocalGodina, DateFormat.ShortDate)
                End Select

            Case 7 'PRETHODNO KVARTALNO  
                Select Case LocalMjesec
                    Case 1, 2, 3
                        ' In the first quarter, the previous quarter is October to December of
                        ' last year. Later quarters stay in the current year.
                        _DatumOd = FormatDateTime("1/10/" & LocalGodina - 1, DateFormat.ShortDate)
                        _DatumDo = FormatDateTime("31/12/" & LocalGodina - 1, DateFormat.ShortDate)
                    Case 4, 5, 6
                        _DatumOd = FormatDateTime("1/1/" & LocalGodina, DateFormat.ShortDate)
                        _DatumDo = FormatDateTime("31/3/" & LocalGodina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        _DatumOd = FormatDateTime("1/4/" & LocalGodina, DateFormat.ShortDate)
                        _DatumDo = FormatDateTime("30/6/" & LocalGodina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        _DatumOd = FormatDateTime("1/7/" & LocalGodina, DateFormat.ShortDate)
                        _DatumDo = FormatDateTime("30/9/" & LocalGodina, DateFormat.ShortDate)

                End Select

        End Select

        If Koji = 0 Then
            Vrati = _DatumOd
        Else
            Vrati = _DatumDo
        End If
        Return Vrati
    End Function

    ''' <summary>
    ''' Enter inside the grid is turned into Tab, so focus leaves the grid for the next control
    ''' instead of the grid handling the key.
    ''' </summary>
    Private Sub GControl_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GControl.ProcessGridKey
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub cePoDatumu_CheckedChanged(sender As Object, e As EventArgs) Handles cePoDatumu.CheckedChanged
        ' Switches between date pickers with the period combo and the from/to shift text boxes.
        ' The labels are reused for both modes with different captions.
        If cePoDatumu.Checked Then
            lblOdDatuma.Text = LR(568, -1)
            lblDoDatuma.Text = LR(569, -1)
            deOdDatuma.Visible = True
            deDodatuma.Visible = True
            cboPeriodi.Visible = True
            txtOdSmjene.Visible = False
            txtDoSmjene.Visible = False

        Else
            lblOdDatuma.Text = LR(1869, -1)
            lblDoDatuma.Text = LR(1870, -1)
            deOdDatuma.Visible = False
            deDodatuma.Visible = False
            cboPeriodi.Visible = False
            txtOdSmjene.Visible = True
            txtDoSmjene.Visible = True

        End If

    End Sub

    Private Sub Textovi_GotFocus(sender As Object, e As EventArgs) Handles txtOdSmjene.GotFocus, txtDoSmjene.GotFocus, deOdDatuma.GotFocus, deDodatuma.GotFocus
        ' sender is used late-bound, which relies on every handled control exposing SelectAll.
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Builds a fixed lookup in which value 255 means all registers and 1 to 10 are single
    ''' registers. The value member goes into Printaj's Byte SamoSaKase, so values must stay within
    ''' 0 to 255.
    ''' </summary>
    Private Sub PopulateLookupKasa()
        Dim dtKase As New DataTable("Kase")
        Dim dr As DataRow

        dtKase.Columns.Add("VM", GetType(Integer))
        dtKase.Columns.Add("DM", GetType(String))

        dr = dtKase.NewRow : dr("VM") = 255 : dr("DM") = "<SVE>" : dtKase.Rows.Add(dr)
        dr = dtKase.NewRow : dr("VM") = 1 : dr("DM") = "1" : dtKase.Rows.Add(dr)
        dr = dtKase.NewRow : dr("VM") = 2 : dr("DM") = "2" : dtKase.Rows.Add(dr)
        dr = dtKase.NewRow : dr("VM") = 3 : dr("DM") = "3" : dtKase.Rows.Add(dr)
        dr = dtKase.NewRow : dr("VM") = 4 : dr("DM") = "4" : dtKase.Rows.Add(dr)
        dr = dtKase.NewRow : dr("VM") = 5 : dr("DM") = "5" : dtKase.Rows.Add(dr)
        dr = dtKase.NewRow : dr("VM") = 6 : dr("DM") = "6" : dtKase.Rows.Add(dr)
        dr = dtKase.NewRow : dr("VM") = 7 : dr("DM") = "7" : dtKase.Rows.Add(dr)
        dr = dtKase.NewRow : dr("VM") = 8 : dr("DM") = "8" : dtKase.Rows.Add(dr)
        dr = dtKase.NewRow : dr("VM") = 9 : dr("DM") = "9" : dtKase.Rows.Add(dr)
        dr = dtKase.NewRow : dr("VM") = 10 : dr("DM") = "10" : dtKase.Rows.Add(dr)

        ' Columns are cleared before the single display column is added, so the dropdown shows
        ' only the number or the all-registers text.
        LookupKasa.Properties.Columns.Clear()
        LookupKasa.Properties.DataSource = dtKase
        LookupKasa.Properties.ValueMember = "VM"
        LookupKasa.Properties.DisplayMember = "DM"

        Dim liKasa As New LookUpColumnInfo("DM", LR(2091, -1), 200)
        LookupKasa.Properties.Columns.Add(liKasa)
        ' The default is all registers. It is set while isLoading is True, so the register-lock
        ' handler does not react to it.
        LookupKasa.EditValue = 255
    End Sub

    ''' <summary>
    ''' In a retail warehouse, choosing one register forces the register filter on and locks it, so
    ''' that register's number reaches the report. Going back to 255 only unlocks the box and leaves
    ''' it checked.
    ''' </summary>
    Private Sub LookupKasa_EditValueChanged(sender As Object, e As EventArgs) Handles LookupKasa.EditValueChanged
        If Not isLoading AndAlso myVS = VrsteSkladista.MaloprodajnoSkladiste Then
            ' EditValue is compared to 255 late-bound; any single register from 1 to 10 takes the
            ' locking branch.
            If LookupKasa.EditValue <> 255 Then
                ceSamoSaKase.Checked = True
                ceSamoSaKase.Enabled = False
            Else
                ceSamoSaKase.Enabled = True
            End If
        End If
    End Sub

End Class
