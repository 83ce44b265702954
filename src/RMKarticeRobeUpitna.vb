' Collects the filters for a goods-card report and opens the chosen report in a ribbon print
' preview. The caller sets myVS before the form loads; Load saves it in pocetniVS, and while
' isLoading is True the other handlers do nothing. Two check-mark grids choose warehouses and
' article groups. A preset-period combo fills the two date editors through DatumiPrijedlog_Vrati,
' and further editors set producer, order type and report level. On print, the checked IDs become
' comma-separated lists, and the report level chooses which report class is built.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public Class RMKarticeRobeUpitna

    ''' <summary>
    ''' Warehouse type the form works on. It is read by Load, Resursi, the help handler, the
    ''' warehouse query and both reports, so it must be set before the form loads. chkSvaSkladista
    ''' overwrites it with 0.
    ''' </summary>
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' Copy of myVS taken at Load, so that unchecking chkSvaSkladista can restore the type the form
    ''' was opened with.
    ''' </summary>
    Private pocetniVS As VrsteSkladista
    ''' <summary>
    ''' Created anew each time PopulateGridova runs with saGrupama True. In this class that happens
    ''' only at Load.
    ''' </summary>
    Private selektGrupa As GridCheckMarkSelection
    ''' <summary>
    ''' Created only once, because dodaoSelektSkladista guards it, even though the warehouse grid is
    ''' rebound several times.
    ''' </summary>
    Private selektSklad As GridCheckMarkSelection
    ''' <summary>
    ''' True only while Load runs. It stops the period, report-level and all-warehouses handlers
    ''' from reacting to the values Load sets.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' The position of each entry must match the Case numbers in DatumiPrijedlog_Vrati, because
    ''' cboPeriodi.SelectedIndex is passed straight through. For example, entry "C." is index 2.
    ''' There are eight entries for Cases 0 to 7.
    ''' </summary>
    Private nizPerioda() As String = {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), _
                                       "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}
    Dim dodaoSelektSkladista As Boolean = False

    ''' <summary>
    ''' pocetniVS is captured before anything can change myVS. The combo items are added while
    ''' isLoading is True, so no period handler fires. The default range runs from the first of the
    ''' current month to today.
    ''' </summary>
    Private Sub RMKarticeRobeUpitna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetHourGlass(True)
        isLoading = True
        pocetniVS = myVS
        Resursi()
        PopulateGridova()
        PopulateCboPeriodi()
        ' For example, in month 3 the string "1-3-<year>" is parsed by CDate and then formatted as
        ' a short date.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now), Year(Now))), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        PopulateCboProizvodjacUvoznik()
        PopulateCboVrstaNaloga()
        isLoading = False
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' The help topic depends on myVS. When myVS is 0, no case matches and no help is called.
    ''' Setting e.Cancel suppresses the form's default help-button handling in every case.
    ''' </summary>
    Private Sub KontniPlanForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked

        Select Case myVS
            Case VrsteSkladista.VeleprodajnoSkladiste
                HelpPoziv(121315)
            Case VrsteSkladista.MaloprodajnoSkladiste
                HelpPoziv(131515)
            Case VrsteSkladista.ProizvodnoSkladiste
                HelpPoziv(1415018)
        End Select
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Sets the window title by warehouse type and localises every caption. The four report-level
    ''' items keep their order, because btnPrintaj treats values below 3 differently from value 3.
    ''' </summary>
    Private Sub Resursi()

        Select Case myVS
            Case VrsteSkladista.MaloprodajnoSkladiste
                Me.Text = LR(1583, -1) & " - " & LR(86, -1)
            Case VrsteSkladista.ProizvodnoSkladiste
                Me.Text = LR(1583, -1) & " - " & LR(88, -1)
            Case VrsteSkladista.VeleprodajnoSkladiste
                Me.Text = LR(1583, -1) & " - " & LR(73, -1)
        End Select
        colSKL_ID.Caption = LR(181, -1)
        colSKL_NAZIV.Caption = LR(1040, -1)
        colAGP_ID.Caption = "ID"
        colAGP_NAZIV.Caption = LR(341, -1)
        colAGP_KATEGORIJA.Caption = LR(1125, -1)
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        GCPeriod.Text = LR(470, -1)
        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)
        ceDnevnaObrada.Text = LR(1600, -1)
        rgNivoIzvjestaja.Properties.Items.Item(0).Description = LR(1125, -1)
        rgNivoIzvjestaja.Properties.Items.Item(1).Description = LR(341, -1)
        rgNivoIzvjestaja.Properties.Items.Item(2).Description = LR(181, -1)
        rgNivoIzvjestaja.Properties.Items.Item(3).Description = LR(567, -1)
        GCNivo.Text = LR(1603, -1)
        GView.ViewCaption = LR(1040, -1)
        gViewGrupe.ViewCaption = LR(341, -1)
        GCProizvodjac.Text = "Filter"
        rgProizvodjac.Properties.Items(0).Description = LR(344, -1)
        rgProizvodjac.Properties.Items(1).Description = LR(1908, -1)
        rgProizvodjac.Properties.Items(2).Description = LR(497, -1)
        chkSvaSkladista.Text = LR(1599, -1)
        chkSamoTekuci.Text = LR(2844, -1)
        chkSvakaPosebno.Text = LR(2311, -1)
        ceSaPredracunima.Text = LR(3173, -1)

    End Sub

    Private Sub deDatumi_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deOdDatuma.GotFocus, deDodatuma.GotFocus
        ' Late-bound call on the sender, which can be either date editor, so the whole date is
        ' selected when the editor gains focus.
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Rebinds the warehouse grid on every call and checks all its rows. The group grid is rebuilt
    ''' only when saGrupama is True, so the all-warehouses toggle leaves the group selection as it
    ''' is.
    ''' </summary>
    Private Sub PopulateGridova(Optional ByVal saGrupama As Boolean = True)

        GControl.DataSource = classSklad.PopulateGridSklad(True, myVS)
        If dodaoSelektSkladista = False Then
            selektSklad = New GridCheckMarkSelection(GView, False)
            selektSklad.CheckMarkColumn.VisibleIndex = 0
            selektSklad.CheckMarkColumn.Width = 30
            selektSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False
            dodaoSelektSkladista = True
        End If

        ' ToTable only supplies a row count here. Rows 0 to count-1 are checked, so each rebind
        ' checks every warehouse again and discards whatever the user had unchecked.
        For i As Integer = 0 To CType(GControl.DataSource, DataView).ToTable.Rows.Count - 1
            selektSklad.SelectRow(i, True)
        Next
        If saGrupama Then
            GCGrupe.DataSource = classArtikliKategorije.PopulateGridGrupeNaUpitnimLINQ
            selektGrupa = New GridCheckMarkSelection(gViewGrupe, False)
            selektGrupa.CheckMarkColumn.VisibleIndex = 0
            selektGrupa.CheckMarkColumn.Width = 30
            selektGrupa.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektGrupa.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektGrupa.CheckMarkColumn.OptionsFilter.AllowFilter = False
            ' Every article group starts out checked.
            For i As Integer = 0 To CType(GCGrupe.DataSource, DataTable).Rows.Count - 1
                selektGrupa.SelectRow(i, True)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Loads the producer/importer lookup and adds a row with an empty code at position 0. Because
    ''' EditValue is set to "", that row is what appears by default, and the empty code is what
    ''' reaches the report when no producer is picked.
    ''' </summary>
    Private Sub PopulateCboProizvodjacUvoznik()
        Dim dT As New DataTable
        dT = classPartneri.PopulateLookupProizvodjacUvoznik
        Dim r As DataRow
        r = dT.NewRow
        r("P_SIFRA") = ""
        r("P_NAZIV") = "<" & LR(253, -1) & ">"
        r("PUNINAZIV") = "<" & LR(253, -1) & ">"
        dT.Rows.InsertAt(r, 0)
        ' Marks the inserted row as unchanged, so the table carries no pending additions.
        dT.AcceptChanges()

        cboProizvodjac.Properties.DataSource = dT
        cboProizvodjac.Properties.ValueMember = "P_SIFRA"
        cboProizvodjac.Properties.DisplayMember = "PUNINAZIV"
        Dim NameCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PUNINAZIV", "PUNINAZIV", 100)
        ' The display column is added on each call. This sub runs only once, from Load.
        cboProizvodjac.Properties.Columns.Add(NameCol)
        cboProizvodjac.EditValue = ""
    End Sub

    Private Sub PopulateCboVrstaNaloga()

        Dim dT As New DataTable
        dT = classVrsteNaloga.PopulateLookUpVN(False, True)
        cboVN.Properties.DataSource = dT
        cboVN.Properties.ValueMember = "VM"
        cboVN.Properties.DisplayMember = "DM"
        Dim NameCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        cboVN.Properties.Columns.Add(NameCol)
        ' The default value "%" is passed unchanged to either report through
        ' CStr(cboVN.EditValue).
        cboVN.EditValue = "%"

    End Sub

    Private Sub PopulateCboPeriodi()
        cboPeriodi.Properties.Items.Clear()
        For Each nizP As String In nizPerioda
            cboPeriodi.Properties.Items.Add(nizP)
        Next nizP
    End Sub

    ''' <summary>
    ''' Fills both date editors from the chosen preset and then moves focus to the print button.
    ''' </summary>
    Private Sub cboPeriodi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If isLoading Then Exit Sub
        Dim odabranaPeriodi As Integer = cboPeriodi.SelectedIndex
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(odabranaPeriodi, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(odabranaPeriodi, 1), DateFormat.ShortDate)
        btnPrintaj.Focus()
    End Sub

    ''' <summary>
    ''' Computes both bounds for the preset at MyIndex and returns only the one Koji asks for, so
    ''' callers invoke it twice. Each bound is built from a day/month/year string parsed by CDate.
    ''' For an index outside 0 to 7, both bounds stay at the Date default.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        ' koji---> 0-odDatuma, 1-doDatuma

        Dim result As Date
        Dim odDatuma As Date
        Dim doDatuma As Date

        Dim Year As Integer = Date.Now.Year
        Dim Month As Integer = Date.Now.Month

        Select Case MyIndex
            ' Current month, from day 1 to the month's last day. For example, month 4 gives 1/4 to
            ' 30/4 of the current year.
            Case 0 'tekuci mjesec
                odDatuma = CType(FormatDateTime(CDate("1/" & Month & "/" & Year), DateFormat.ShortDate), Date)
                Select Case Month
                    Case 1, 3, 5, 7, 8, 10, 12
                        doDatuma = CType(FormatDateTime(CDate("31/" & Month & "/" & Year), DateFormat.ShortDate), Date)
                    Case 4, 6, 9, 11
                        doDatuma = CType(FormatDateTime(CDate("30/" & Month & "/" & Year), DateFormat.ShortDate), Date)
                    Case 2
                        If Year Mod 4 = 0 Then
                            doDatuma = CType(FormatDateTime(CDate("29/" & Month & "/" & Year), DateFormat.ShortDate), Date)
                        Else
                            doDatuma = CType(FormatDateTime(CDate("28/" & Month & "/" & Year), DateFormat.ShortDate), Date)
                        End If
                End Select
            ' Current year, from 1 January up to today rather than to year end.
            Case 1 'tekuca godina
                odDatuma = CDate("01/01/" & DateAndTime.Year(Now))
                odDatuma = CType(FormatDateTime(odDatuma, DateFormat.ShortDate), Date)
                doDatuma = CType(FormatDateTime(Now, DateFormat.ShortDate), Date)
            ' Previous month. In month 1 it wraps to month 12 of the previous year. In month 5 it
            ' gives 1/4 to 30/4.
            Case 2 ' proslog mjesec
                If Month = 1 Then
                    Month = 12
                    Year = Year - 1
                Else
                    Month = Month - 1
                End If

                odDatuma = CType(FormatDateTime(CDate("1/" & Month & "/" & Year), DateFormat.ShortDate), Date)
                Select Case Month
                    Case 1, 3, 5, 7, 8, 10, 12
                        doDatuma = CType(FormatDateTime(CDate("31/" & Month & "/" & Year), DateFormat.ShortDate), Date)
                    Case 4, 6, 9, 11
                        doDatuma = CType(FormatDateTime(CDate("30/" & Month & "/" & Year), DateFormat.ShortDate), Date)
                    Case 2
                        If Year Mod 4 = 0 Then
                            doDatuma = CType(FormatDateTime(CDate("29/" & Month & "/" & Year), DateFormat.ShortDate), Date)
                        Else
                            doDatuma = CType(FormatDateTime(CDate("28/" & Month & "/" & Year), DateFormat.ShortDate), Date)
                        End If
                End Select
            ' The whole of the previous calendar year.
            Case 3 ' prosla godina
                odDatuma = CType(FormatDateTime(CDate("1/1/" & Year - 1), DateFormat.ShortDate), Date)
                doDatuma = CType(FormatDateTime(CDate("31/12/" & Year - 1), DateFormat.ShortDate), Date)
            ' Cases 4 and 5 share the fixed start year written in the code. Case 4 ends today, and
            ' Case 5 ends on 31 December of the previous year.
            Case 4 'od pocetka (2009)
                odDatuma = CType(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate), Date)
                doDatuma = CType(FormatDateTime(Now, DateFormat.ShortDate), Date)
            Case 5 ' od pocetka do prosle godine
                odDatuma = CType(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate), Date)
                doDatuma = CType(FormatDateTime("31/12/" & Year - 1, DateFormat.ShortDate), Date)
            ' Quarter that contains the current month. For example, month 5 gives 1/4 to 30/6.
            Case 6 ' tekuci kvartal
                Select Case Month
                    Case 1, 2, 3
                        odDatuma = CType(FormatDateTime(CDate("1/1/" & Year), DateFormat.ShortDate), Date)
                        doDatuma = CType(FormatDateTime(CDate("31/3/" & Year), DateFormat.ShortDate), Date)
                    Case 4, 5, 6
                        odDatuma = CType(FormatDateTime(CDate("1/4/" & Year), DateFormat.ShortDate), Date)
                        doDatuma = CType(FormatDateTime(CDate("30/6/" & Year), DateFormat.ShortDate), Date)
                    Case 7, 8, 9
                        odDatuma = CType(FormatDateTime(CDate("1/7/" & Year), DateFormat.ShortDate), Date)
                        doDatuma = CType(FormatDateTime(CDate("30/9/" & Year), DateFormat.ShortDate), Date)
                    Case 10, 11, 12
                        odDatuma = CType(FormatDateTime(CDate("1/10/" & Year), DateFormat.ShortDate), Date)
                        doDatuma = CType(FormatDateTime(CDate("31/12/" & Year), DateFormat.ShortDate), Date)
                End Select
            ' The quarter before the current one. In months 1 to 3 this is 1/10 to 31/12 of the
            ' previous year, and in month 8 it is 1/4 to 30/6.
            Case 7 ' prosli kvartal
                Select Case Month
                    Case 1, 2, 3
                        odDatuma = CType(FormatDateTime(CDate("1/10/" & Year - 1), DateFormat.ShortDate), Date)
                        doDatuma = CType(FormatDateTime(CDate("31/12/" & Year - 1), DateFormat.ShortDate), Date)
                    Case 4, 5, 6
                        odDatuma = CType(FormatDateTime(CDate("1/1/" & Year), DateFormat.ShortDate), Date)
                        doDatuma = CType(FormatDateTime(CDate("31/3/" & Year), DateFormat.ShortDate), Date)
                    Case 7, 8, 9
                        odDatuma = CType(FormatDateTime(CDate("1/4/" & Year), DateFormat.ShortDate), Date)
                        doDatuma = CType(FormatDateTime(CDate("30/6/" & Year), DateFormat.ShortDate), Date)
                    Case 10, 11, 12
                        odDatuma = CType(FormatDateTime(CDate("1/7/" & Year), DateFormat.ShortDate), Date)
                        doDatuma = CType(FormatDateTime(CDate("30/9/" & Year), DateFormat.ShortDate), Date)
                End Select
        End Select

        ' Koji 0 returns the start date, and any other value returns the end date.
        If Koji = 0 Then
            result = odDatuma
        Else
            result = doDatuma
        End If

        Return result

    End Function

    ''' <summary>
    ''' In either grid, Enter is turned into a Tab keystroke, so the key moves focus instead of
    ''' being handled by the grid.
    ''' </summary>
    Private Sub GControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GControl.ProcessGridKey, GCGrupe.ProcessGridKey
        If e.KeyData = Windows.Forms.Keys.Return Then
            Windows.Forms.SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub chkSvaSkladista_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSvaSkladista.CheckedChanged
        If isLoading Then Exit Sub

        ' Sets myVS to 0 while checked and restores the type the form was opened with when
        ' unchecked.
        If chkSvaSkladista.Checked Then
            ' The value 0 reaches classSklad.PopulateGridSklad and, later, the report
            ' constructors. Only the warehouse grid is reloaded, with every row checked again.
            myVS = 0
        Else
            myVS = pocetniVS
        End If

        PopulateGridova(False)
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Requires at least one checked group and then at least one checked warehouse. The groups are
    ''' tested first. On failure it warns, names the grid, moves focus there and prints nothing.
    ''' </summary>
    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click

        Dim redova As Integer = selektGrupa.SelectedCount
        If (redova = 0) Then
            WarningMessage(LR(175, -1) & " - " & gViewGrupe.ViewCaption)
            GCGrupe.Focus()
            GCGrupe.Select()
            Exit Sub
        End If
        redova = selektSklad.SelectedCount
        If (redova = 0) Then
            WarningMessage(LR(175, -1) & " - " & GView.ViewCaption)
            GControl.Focus()
            GControl.Select()
            Exit Sub
        End If
        SetHourGlass(True)
        Dim dr As DataRow
        Dim SB As New Text.StringBuilder
        Dim listaSkladista As String = ""
        Dim listaGrupa As String = ""
        ' Walks the rows the warehouse view currently lists and reads the selector's
        ' "CheckMarkSelection" column. The SKL_ID of each checked row is joined with commas,
        ' giving for example "3,7,12". A null cell counts as unchecked.
        For kk As Integer = 0 To GView.RowCount - 1
            dr = GView.GetDataRow(kk)
            Dim r As Object = GView.GetRowCellValue(kk, "CheckMarkSelection")
            If Not r Is Nothing AndAlso CBool(r) Then
                If SB.Length = 0 Then
                    SB.Append(dr.Item("SKL_ID"))
                Else
                    SB.Append("," & dr.Item("SKL_ID"))
                End If
            End If
        Next
        listaSkladista = SB.ToString
        ' The same builder is reused for the group list, so it must be emptied first.
        SB.Clear()
        ' Same pass over the group grid, collecting AGP_ID values.
        For kk As Integer = 0 To gViewGrupe.RowCount - 1
            dr = gViewGrupe.GetDataRow(kk)
            Dim r As Object = gViewGrupe.GetRowCellValue(kk, "CheckMarkSelection")
            If Not r Is Nothing AndAlso CBool(r) Then
                If SB.Length = 0 Then
                    SB.Append(dr.Item("AGP_ID"))
                Else
                    SB.Append("," & dr.Item("AGP_ID"))
                End If
            End If
        Next
        listaGrupa = SB.ToString

        ' Levels below 3 build the summary report and pass it the level. Level 3 builds the
        ' detailed report, which does not take the level but does take the two extra flags that
        ' only this level enables.
        Dim nivoIzv As Short = CShort(rgNivoIzvjestaja.EditValue)
        Dim ReportToPrint As XtraReport
        If nivoIzv < 3 Then
            ReportToPrint = New RMKarticeRobeSintRpt(myVS, listaSkladista, listaGrupa, CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue), _
                                                     ceDnevnaObrada.Checked, nivoIzv, CShort(rgProizvodjac.EditValue), _
                                                     CStr(cboProizvodjac.EditValue), cboProizvodjac.Text, _
                                                     CStr(cboVN.EditValue), chkSamoTekuci.Checked)
        Else
            ReportToPrint = New RMKarticeRobeRpt(myVS, listaSkladista, listaGrupa, CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue), _
                                                     ceDnevnaObrada.Checked, CShort(rgProizvodjac.EditValue), _
                                                     CStr(cboProizvodjac.EditValue), cboProizvodjac.Text, _
                                                     CStr(cboVN.EditValue), chkSamoTekuci.Checked, chkSvakaPosebno.Checked, ceSaPredracunima.Checked)
        End If

        ' Opens a preview rather than printing directly. The hourglass is cleared after the
        ' preview call returns.
        Dim printTool As PrintTool = New ReportPrintTool(ReportToPrint, False)
        printTool.ShowRibbonPreview()
        SetHourGlass(False)

    End Sub

    Private Sub rgNivoIzvjestaja_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgNivoIzvjestaja.SelectedIndexChanged
        If isLoading Then Exit Sub
        ' For levels below 3, the two detail-only options are cleared as well as disabled, so
        ' stale checks never carry over. At level 3 they are re-enabled, but their state is not
        ' restored.
        If rgNivoIzvjestaja.SelectedIndex < 3 Then
            chkSvakaPosebno.Enabled = False
            chkSvakaPosebno.Checked = False
            ceSaPredracunima.Enabled = False
            ceSaPredracunima.Checked = False
        Else
            chkSvakaPosebno.Enabled = True
            ceSaPredracunima.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' This handler has no isLoading guard. Checking the option forces ceDnevnaObrada on and locks
    ''' it. Unchecking it only unlocks ceDnevnaObrada, which stays checked.
    ''' </summary>
    Private Sub ceSaPredracunima_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceSaPredracunima.CheckedChanged

        If ceSaPredracunima.Checked Then
            ceDnevnaObrada.Checked = True
            ceDnevnaObrada.Enabled = False
        Else
            ceDnevnaObrada.Enabled = True
        End If

    End Sub

End Class
