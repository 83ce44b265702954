' Collects filter choices for a report and opens the report in a ribbon preview. On load it fills
' a partner grid, a warehouse grid and a group grid, each with a check-mark column and every row
' checked. It also fills a reorderable checked list of four grouping expressions, a period combo
' and the cboJM lookup. Picking a period turns its index into start and end dates through
' DatumiPrijedlog_Vrati. Switching rgKupciDobavljaci reloads the partner grid for type "152" or
' "153". btnPrintaj_Click stops while any grid has nothing checked; otherwise it flattens the
' checked rows and the grouping list into comma-separated strings and passes them, with the dates
' and flags, to RMNarucenoIsporucenoReport.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI

Public Class RMNarucIsporucUpitnaForm

    ''' <summary>
    ''' Read by Load, which passes it to PopulateGridSklad, and by the help handler, so it must hold
    ''' the intended value before the form is shown.
    ''' </summary>
    Friend myVS As VrsteSkladista

    ''' <summary>
    ''' Only the value 0 gives the window a title in Resursi; other values leave Me.Text as it is.
    ''' </summary>
    Friend myVI As Short = 0

    ''' <summary>
    ''' Check-mark selectors for the partner, group and warehouse grids; btnPrintaj_Click reads
    ''' their SelectedCount to refuse an empty choice.
    ''' </summary>
    Dim selektDobav As GridCheckMarkSelection
    Dim selektGrupa As GridCheckMarkSelection
    Dim selektSklad As GridCheckMarkSelection

    ''' <summary>
    ''' True only while Load runs, so cboPeriodi_SelectedIndexChanged does not overwrite the date
    ''' editors during setup.
    ''' </summary>
    Dim isLoading As Boolean

    ''' <summary>
    ''' Position in this array is the index passed to DatumiPrijedlog_Vrati, so the eight entries
    ''' must stay in the same order as its Case 0 to Case 7.
    ''' </summary>
    Dim nizPerioda() As String = New String() {"A. " & LR(473, -1), "B. " & LR(471, -1), "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}

    ' spriječiti dodavanje chech'a za svaki pozovniboš
    Dim bDodaoCheck As Boolean = False


    Private Sub RMNarucIsporucUpitnaForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case myVS

            Case VrsteSkladista.VeleprodajnoSkladiste
                HelpPoziv(121307)
            Case VrsteSkladista.MaloprodajnoSkladiste
                HelpPoziv(131507)
            Case VrsteSkladista.ProizvodnoSkladiste
                HelpPoziv(141508)
        End Select

        ' Cancelling the event keeps the form from switching into the standard help mode after the
        ' topic has been opened; a myVS outside the three cases opens no topic.
        e.Cancel = True
    End Sub
    Private Sub RMNarucIsporucUpitnaForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        SetHourGlass(True)

        isLoading = True

        Resursi()
        ' Loads type "152" directly, matching the first rgKupciDobavljaci option that the radio
        ' group starts on.
        PopulateGidKupciDobavljaci("152")

        PopulateTriGrida()
        PopulateCheckList()
        PopulateCboPeriodi()
        PopulateCBOJM()


        ' Defaults the range to the first day of the current month through today, the same range
        ' period index 0 would give up to the month end.
        deOdDatuma.EditValue = FMDT(CDate(String.Format("1-{0}-{1}", Month(Now), Year(Now))), DateFormat.ShortDate)
        deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)

        isLoading = False

        SetHourGlass(False)

    End Sub

    Private Sub Resursi()

        Select Case myVI

            Case 0
                Me.Text = String.Format("{0}/{1}", LR(1178, -1), LR(2343, -1))

        End Select

        colP_SIFRA.Caption = LR(181, -1)
        colP_NAZIV.Caption = LR(251, -1)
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

        GCGrupiranje.Text = LR(1698, -1)
        rgSintAnalitika.Properties.Items(0).Description = LR(614, -1)
        rgSintAnalitika.Properties.Items(1).Description = LR(615, -1)

        rgKupciDobavljaci.Properties.Items(0).Description = LR(152, -1)
        rgKupciDobavljaci.Properties.Items(1).Description = LR(153, -1)

        chkSamoSaRazlikama.Text = LR(3040, -1)

        chkSamoSNarucenim.Text = "Samo sa Naručenim"
        chkSamoKolicine.Text = "Samo Količine"


        lblJM.Text = LR(338, -1)

        GCRazlike.Text = LR(1355, -1)
        rgRazlike.Properties.Items(0).Description = LR(1179, -1) & "/" & LR(2343, -1)
        rgRazlike.Properties.Items(1).Description = LR(1178, -1) & "/" & LR(2343, -1)
        rgRazlike.Properties.Items(2).Description = LR(1178, -1) & "/" & LR(1179, -1)

        ' When the licence function returns True, the second comparison option is preselected;
        ' otherwise the radio group keeps its existing selection.
        If ImaLicencuZENDELOR() Then
            rgRazlike.SelectedIndex = 1
        End If


    End Sub

    Private Sub PopulateTriGrida()

        ' The warehouse source is treated as a DataView here, while the group source below is a
        ' DataTable; each cast has to match what its populate method returns.
        GControl.DataSource = classSklad.PopulateGridSklad(True, myVS)
        selektSklad = New GridCheckMarkSelection(GView, False)
        selektSklad.CheckMarkColumn.VisibleIndex = 0
        selektSklad.CheckMarkColumn.Width = 30
        selektSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False

        ' Checks every row by position, so all warehouses start selected. For example, a view with
        ' 3 rows gets rows 0, 1 and 2 checked.
        For i = 0 To CType(GControl.DataSource, DataView).ToTable.Rows.Count - 1
            selektSklad.SelectRow(i, True)
        Next


        GCGrupe.DataSource = classArtikliKategorije.PopulateGridGrupeNaUpitnimLINQ()
        selektGrupa = New GridCheckMarkSelection(gViewGrupe, False)
        selektGrupa.CheckMarkColumn.VisibleIndex = 0
        selektGrupa.CheckMarkColumn.Width = 30
        selektGrupa.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowFilter = False
        For i = 0 To CType(GCGrupe.DataSource, DataTable).Rows.Count - 1
            selektGrupa.SelectRow(i, True)
        Next


    End Sub

    ''' <summary>
    ''' Can be called repeatedly. Each call swaps the partner data source, then checks every loaded
    ''' row, so a type change always starts with all partners selected.
    ''' </summary>
    Private Sub PopulateGidKupciDobavljaci(Tip As String)

        GCPartneri.DataSource = Nothing

        GCPartneri.DataSource = classServisiRM.ListaPartneraPoTipu(Tip)

        ' The selector is created on the first call only. Later calls reuse it and clear the old
        ' checks before the new rows are checked.
        If bDodaoCheck = False Then
            selektDobav = New GridCheckMarkSelection(GViewPartneri, False)
            selektDobav.CheckMarkColumn.VisibleIndex = 0
            selektDobav.CheckMarkColumn.Width = 30
            selektDobav.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektDobav.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektDobav.CheckMarkColumn.OptionsFilter.AllowFilter = False
            bDodaoCheck = True
        Else
            selektDobav.ClearSelection()
        End If


        For i = 0 To CType(GCPartneri.DataSource, DataTable).Rows.Count - 1
            selektDobav.SelectRow(i, True)
        Next

    End Sub

    ''' <summary>
    ''' Index 0 of the radio group reloads type "152"; any other value reloads "153". Loading either
    ''' one discards all earlier partner checks.
    ''' </summary>
    Private Sub rgKupciDobavljaci_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgKupciDobavljaci.SelectedIndexChanged
        If rgKupciDobavljaci.EditValue = CShort(0) Then
            PopulateGidKupciDobavljaci("152")
        Else
            PopulateGidKupciDobavljaci("153")
        End If
    End Sub

    Private Sub PopulateCboPeriodi()

        cboPeriodi.Properties.Items.Clear()
        For Each row As String In nizPerioda
            cboPeriodi.Properties.Items.Add(row)
        Next

    End Sub

    ''' <summary>
    ''' Builds an in-memory lookup with four rows: Short keys 0 to 3 in VM and captions in DM. The
    ''' chosen key goes unchanged into the report as cboJM.EditValue.
    ''' </summary>
    Private Sub PopulateCBOJM()

        Dim dt As New DataTable
        dt.Columns.Add("VM", GetType(Short))
        dt.Columns.Add("DM", GetType(String))

        Dim row As DataRow = dt.NewRow
        row("VM") = CShort(0)
        row("DM") = LR(2977, -1)
        dt.Rows.Add(row)


        row = dt.NewRow
        row("VM") = CShort(1)
        row("DM") = LR(778, -1) & " " & LR(783, -1)
        dt.Rows.Add(row)

        row = dt.NewRow
        row("VM") = CShort(2)
        row("DM") = LR(824, -1) & " " & LR(783, -1)
        dt.Rows.Add(row)

        row = dt.NewRow
        row("VM") = CShort(3)
        row("DM") = LR(1779, -1)
        dt.Rows.Add(row)

        cboJM.Properties.DataSource = dt

        cboJM.Properties.ValueMember = "VM"
        cboJM.Properties.DisplayMember = "DM"

        ' Shows only the DM caption in the dropdown. The VM key stays hidden but is still the
        ' EditValue.
        Dim col As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        cboJM.Properties.Columns.Add(col)

        ' Starts on key 0, the first row, so the report always receives a value even if the user
        ' never opens the lookup.
        cboJM.EditValue = CShort(0)


    End Sub


    Private Sub cboPeriodi_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPeriodi.SelectedIndexChanged

        If isLoading Then Exit Sub

        Dim i0 As Integer = cboPeriodi.SelectedIndex

        ' The same period index is asked twice, Koji 0 for the start and 1 for the end, and each
        ' date is formatted as a short date.
        deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(i0, 0), DateFormat.ShortDate)
        deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(i0, 1), DateFormat.ShortDate)

        ' Moves focus to the print button so Enter can run the report right after a period is
        ' chosen.
        btnPrintaj.Focus()

    End Sub

    ''' <summary>
    ''' Computes a date range from today's month and year and returns its start when Koji is 0 or
    ''' its end for any other Koji. Dates are built from day/month/year strings through CDate.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(MyIndex As Integer, Koji As Integer) As Date

        Dim myGodina As Integer = Year(Now)
        Dim myMjesec As Integer = Month(Now)
        Dim dtOd As Date
        Dim dtDo As Date
        Select Case MyIndex

            Case 0
                dtOd = CDate(FormatDateTime(CDate("1/" & myMjesec & "/" & CStr(myGodina)), DateFormat.ShortDate))

                ' Picks the last day of the month: 30 for months 4, 6, 9 and 11, 28 or 29 for
                ' month 2 depending on whether the year divides by 4, and 31 for the rest.
                Select Case myMjesec
                    Case 4, 6, 9, 11
                        dtDo = CDate(FormatDateTime(CDate("30/" & myMjesec & "/" & CStr(myGodina)), DateFormat.ShortDate))
                    Case 2
                        If myGodina Mod 4 = 0 Then
                            dtDo = CDate(FormatDateTime(CDate("29/" & myMjesec & "/" & CStr(myGodina)), DateFormat.ShortDate))
                        Else
                            dtDo = CDate(FormatDateTime(CDate("28/" & myMjesec & "/" & CStr(myGodina)), DateFormat.ShortDate))
                        End If

                    Case Else
                        dtDo = CDate(FormatDateTime(CDate("31/" & myMjesec & "/" & CStr(myGodina)), DateFormat.ShortDate))
                End Select

            ' From January 1 of the current year through today.
            Case 1
                dtOd = CDate("01/01/" & Year(Now))
                dtOd = CDate(FormatDateTime(dtOd, DateFormat.ShortDate))
                dtDo = CDate(FormatDateTime(Now, DateFormat.ShortDate))

            Case 2

                ' Steps back one month; in month 1 this wraps to month 12 of the previous year, so
                ' the range is December of last year.
                If myMjesec = 1 Then
                    myMjesec = 12
                    myGodina = myGodina - 1
                Else
                    myMjesec = myMjesec - 1
                End If
                dtOd = CDate(FormatDateTime(CDate("1/" & myMjesec & "/" & CStr(myGodina)), DateFormat.ShortDate))

                Select Case myMjesec
                    Case 4, 6, 9, 11
                        dtDo = CDate(FormatDateTime(CDate("30/" & myMjesec & "/" & CStr(myGodina)), DateFormat.ShortDate))
                    Case 2
                        If myGodina Mod 4 = 0 Then
                            dtDo = CDate(FormatDateTime(CDate("29/" & myMjesec & "/" & CStr(myGodina)), DateFormat.ShortDate))
                        Else
                            dtDo = CDate(FormatDateTime(CDate("28/" & myMjesec & "/" & CStr(myGodina)), DateFormat.ShortDate))
                        End If

                    Case Else
                        dtDo = CDate(FormatDateTime(CDate("31/" & myMjesec & "/" & CStr(myGodina)), DateFormat.ShortDate))
                End Select

            ' The whole previous calendar year, January 1 to December 31.
            Case 3
                dtOd = CDate(FormatDateTime(CDate("1/1/" & CStr(myGodina - 1)), DateFormat.ShortDate))
                dtDo = CDate(FormatDateTime(CDate("31/12/" & CStr(myGodina - 1)), DateFormat.ShortDate))

            ' Cases 4 and 5 both start from a fixed date in the code. Case 4 runs to today and
            ' case 5 runs to the end of the previous year.
            Case 4
                dtOd = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                dtDo = CDate(FormatDateTime(Now, DateFormat.ShortDate))

            Case 5
                dtOd = CDate(FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate))
                dtDo = CDate(FormatDateTime(CDate("31/12/" & CStr(myGodina - 1)), DateFormat.ShortDate))

            ' The current calendar quarter. For example, in month 5 the range is 1/4 to 30/6 of
            ' this year.
            Case 6
                Select Case myMjesec
                    Case 1, 2, 3
                        dtOd = CDate(FormatDateTime(CDate("1/1/" & CStr(myGodina)), DateFormat.ShortDate))
                        dtDo = CDate(FormatDateTime(CDate("31/3/" & CStr(myGodina)), DateFormat.ShortDate))
                    Case 4, 5, 6
                        dtOd = CDate(FormatDateTime(CDate("1/4/" & CStr(myGodina)), DateFormat.ShortDate))
                        dtDo = CDate(FormatDateTime(CDate("30/6/" & CStr(myGodina)), DateFormat.ShortDate))
                    Case 7, 8, 9
                        dtOd = CDate(FormatDateTime(CDate("1/7/" & CStr(myGodina)), DateFormat.ShortDate))
                        dtDo = CDate(FormatDateTime(CDate("30/9/" & CStr(myGodina)), DateFormat.ShortDate))
                    Case 10, 11, 12
                        dtOd = CDate(FormatDateTime(CDate("1/10/" & CStr(myGodina)), DateFormat.ShortDate))
                        dtDo = CDate(FormatDateTime(CDate("31/12/" & CStr(myGodina)), DateFormat.ShortDate))
                End Select

            ' The previous quarter. In months 1 to 3 it falls back to October through December of
            ' the previous year; in month 8 it gives 1/4 to 30/6.
            Case 7
                Select Case myMjesec
                    Case 1, 2, 3
                        dtOd = CDate(FormatDateTime(CDate("1/10/" & CStr(myGodina - 1)), DateFormat.ShortDate))
                        dtDo = CDate(FormatDateTime(CDate("31/12/" & CStr(myGodina - 1)), DateFormat.ShortDate))
                    Case 4, 5, 6
                        dtOd = CDate(FormatDateTime(CDate("1/1/" & CStr(myGodina)), DateFormat.ShortDate))
                        dtDo = CDate(FormatDateTime(CDate("31/3/" & CStr(myGodina)), DateFormat.ShortDate))
                    Case 7, 8, 9
                        dtOd = CDate(FormatDateTime(CDate("1/4/" & CStr(myGodina)), DateFormat.ShortDate))
                        dtDo = CDate(FormatDateTime(CDate("30/6/" & CStr(myGodina)), DateFormat.ShortDate))
                    Case 10, 11, 12
                        dtOd = CDate(FormatDateTime(CDate("1/7/" & CStr(myGodina)), DateFormat.ShortDate))
                        dtDo = CDate(FormatDateTime(CDate("30/9/" & CStr(myGodina)), DateFormat.ShortDate))

                End Select

        End Select

        If Koji = 0 Then
            DatumiPrijedlog_Vrati = dtOd
        Else
            DatumiPrijedlog_Vrati = dtDo
        End If

    End Function

    ''' <summary>
    ''' Shared by all three grids. Enter is turned into a Tab keystroke to move focus onward, and
    ''' marking it handled stops the grid from acting on Enter itself.
    ''' </summary>
    Private Sub GControl_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GCPartneri.ProcessGridKey, GControl.ProcessGridKey, GCGrupe.ProcessGridKey
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Adds four items, all checked at the start. Each Value holds a column expression and each
    ''' Description holds its caption. btnPrintaj_Click sends the Values in their current list
    ''' order, paired with their check states.
    ''' </summary>
    Private Sub PopulateCheckList()

        For i = CShort(0) To CShort(3)

            Dim chkLZ = New DevExpress.XtraEditors.Controls.CheckedListBoxItem
            chkLZ.CheckState = CheckState.Checked
            Select Case i
                Case 0
                    chkLZ.Value = " dbo.tblPartneri.P_SIFRA + N' - ' + dbo.tblPartneri.P_NAZIV "
                    chkLZ.Description = LR(452, -1)
                Case 1
                    chkLZ.Value = " CAST(dbo.tblSklad.SKL_ID AS NVARCHAR) + N' - ' + dbo.tblSklad.SKL_NAZIV "
                    chkLZ.Description = LR(1040, -1)
                Case 2
                    chkLZ.Value = " dbo.tblArtGrupe.AGP_NAZIV "
                    chkLZ.Description = LR(341, -1)
                Case Else
                    chkLZ.Value = " dbo.tblArtikli.ART_SIFRA + N' - ' + dbo.tblArtikli.ART_NAZIV + N' ' +  dbo.tblArtikli.ART_JM + N' (' + dbo.tblArtikli.ART_KATBR + N')'  "
                    chkLZ.Description = LR(346, -1)
            End Select

            chkLZ.Enabled = True
            CheckLista.Items.Add(chkLZ)
        Next

    End Sub

    ''' <summary>
    ''' Moves the selected grouping item up one place by removing it and reinserting it, then
    ''' reselects it so repeated clicks keep moving the same item.
    ''' </summary>
    Private Sub btnGore_Click(sender As Object, e As EventArgs) Handles btnGore.Click

        Dim myValue As Object = CheckLista.SelectedItem
        Dim Mydx As Integer = CheckLista.SelectedIndex

        ' The first item cannot move higher.
        If Mydx = 0 Then Exit Sub

        CheckLista.Items.RemoveAt(Mydx)
        CheckLista.Items.Insert(Mydx - 1, myValue)

        CheckLista.SelectedIndex = Mydx - 1


    End Sub

    Private Sub btnDole_Click(sender As Object, e As EventArgs) Handles btnDole.Click

        Dim myValue As Object = CheckLista.SelectedItem
        Dim Mydx As Integer = CheckLista.SelectedIndex

        ' The upper bound 3 assumes the four items from PopulateCheckList, so the last item cannot
        ' move lower.
        If Mydx = 3 Then Exit Sub

        CheckLista.Items.RemoveAt(Mydx)
        CheckLista.Items.Insert(Mydx + 1, myValue)

        CheckLista.SelectedIndex = Mydx + 1

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

        Sviraj("OTKAZ")
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each of the three grids needs at least one checked row; otherwise a warning is shown and
    ''' nothing is built.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click

        Dim iSelKupviKupci As Integer = selektDobav.SelectedCount
        Dim iSelGrupe As Integer = selektGrupa.SelectedCount
        Dim iSelSklad As Integer = selektSklad.SelectedCount

        If iSelKupviKupci = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        If iSelGrupe = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If


        If iSelSklad = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If


        SetHourGlass(True)

        Dim myNizGrupe As String = String.Empty
        Dim myNizDobav As String = String.Empty
        Dim myNizSkladista As String = String.Empty
        Dim myNizGrupiranje As String = String.Empty
        Dim row As DataRow
        Dim sTemp As New System.Text.StringBuilder


        ' Builds the group list from the AGP_ID of each view row whose CheckMarkSelection cell is
        ' True. For example, groups 3 and 7 give "3,7".
        For i = 0 To gViewGrupe.RowCount - 1
            row = gViewGrupe.GetDataRow(i)
            Dim obj As Object = gViewGrupe.GetRowCellValue(i, "CheckMarkSelection")
            If obj IsNot Nothing AndAlso CBool(obj) Then
                If sTemp.Length = 0 Then
                    sTemp.Append(row("AGP_ID"))
                Else
                    sTemp.Append("," & row("AGP_ID"))
                End If
            End If
        Next

        myNizGrupe = sTemp.ToString
        sTemp.Clear()

        ' The warehouse list uses the same pattern with SKL_ID.
        For i = 0 To GView.RowCount - 1
            row = GView.GetDataRow(i)
            Dim obj As Object = GView.GetRowCellValue(i, "CheckMarkSelection")
            If obj IsNot Nothing AndAlso CBool(obj) Then
                If sTemp.Length = 0 Then
                    sTemp.Append(row("SKL_ID"))
                Else
                    sTemp.Append("," & row("SKL_ID"))
                End If
            End If
        Next

        myNizSkladista = sTemp.ToString
        sTemp.Clear()


        For i = 0 To GViewPartneri.RowCount - 1
            row = GViewPartneri.GetDataRow(i)
            Dim obj As Object = GViewPartneri.GetRowCellValue(i, "CheckMarkSelection")
            If obj IsNot Nothing AndAlso CBool(obj) Then
                ' Partner codes are quoted, and any apostrophe inside is doubled. For example,
                ' codes A1 and O'B give "'A1','O''B'".
                Dim sSifra As String = Convert.ToString(row("P_SIFRA")).Replace("'", "''")
                If sTemp.Length = 0 Then
                    sTemp.Append("'" & sSifra & "'")
                Else
                    sTemp.Append(",'" & sSifra & "'")
                End If
            End If
        Next

        myNizDobav = sTemp.ToString
        sTemp.Clear()


        ' Every item is sent whatever its check state, as "Value|CheckState" in the current order.
        ' For example: "expr|Checked,expr|Unchecked". The order set with btnGore and btnDole
        ' therefore reaches the report.
        For i = 0 To CheckLista.Items.Count - 1

            If sTemp.Length = 0 Then
                sTemp.Append(CType(CheckLista.Items(i), DevExpress.XtraEditors.Controls.CheckedListBoxItem).Value & "|" & CheckLista.Items(i).CheckState.ToString)
            Else
                sTemp.Append("," & CType(CheckLista.Items(i), DevExpress.XtraEditors.Controls.CheckedListBoxItem).Value & "|" & CheckLista.Items(i).CheckState.ToString)
            End If

        Next

        myNizGrupiranje = sTemp.ToString
        sTemp.Clear()


        ' Both flags are 1 when their checkbox is ticked and 0 otherwise.
        Dim Flag0 As Short
        Dim FlagKol As Short

        If chkSamoSaRazlikama.Checked Then
            Flag0 = 1
        Else
            Flag0 = 0
        End If

        FlagKol = 0
        If chkSamoKolicine.Checked Then
            FlagKol = 1
        End If

        ' Argument order must match the report constructor. rgRazlike goes in as its selected
        ' index, while the other radio groups and cboJM go in as their EditValue.
        Dim report As XtraReport = New RMNarucenoIsporucenoReport(deOdDatuma.EditValue, deDodatuma.EditValue, myNizSkladista, myNizDobav, myNizGrupe, rgSintAnalitika.EditValue, myNizGrupiranje, rgKupciDobavljaci.EditValue, Flag0, cboJM.EditValue, chkSamoSNarucenim.Checked, rgRazlike.SelectedIndex, FlagKol)

        ' The preview opens through the print tool; the hourglass is cleared only after the
        ' preview call returns.
        Dim pt = New ReportPrintTool(report, False)
        pt.ShowRibbonPreview()

        SetHourGlass(False)

    End Sub

End Class
