' Collects filter and layout choices for an RMStareZaliheReport and opens its preview. On load,
' Resursi sets captions and the price option. PopulateCetiriGrida binds four grids (GControl,
' GCGrupe, GCUvoznik, GCProizvodjaci), each with a check-mark column and every row checked, and
' PopulateCheckList and PopulateCBOJM fill the grouping list and the cboJM combo. btnGore and
' btnDole reorder the grouping list, and that order decides the order of the grouping string.
' btnPrintaj_Click validates the grid selections, turns the checked rows into tables of a DataSet,
' joins the checked grouping fields and passes all of it with the date, day count and option
' values to the report.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI

Public Class RMStareZaliheUpitnaForm
    ''' <summary>
    ''' myVS picks the help topic, can preset rgCijene in Resursi and is passed to
    ''' PopulateGridSklad_PoPravima during Load, so it has to be set before the form loads.
    ''' </summary>
    Friend myVS As VrsteSkladista

    ''' <summary>
    ''' Each helper is tied to one grid view and is created in PopulateCetiriGrida. btnPrintaj_Click
    ''' reads their SelectedCount, so they are Nothing until Load has run.
    ''' </summary>
    Private selektUvoznici As GridCheckMarkSelection
    Private selektGrupa As GridCheckMarkSelection
    Private selektSklad As GridCheckMarkSelection
    Private selektProizv As GridCheckMarkSelection

    'postavlja se na TRUE prije nego forma krene raditi. skida se tek nakon sto je sve gotovo
    Private isLoading As Boolean

    Private Sub RMStareZaliheUpitnaForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call SetHourGlass(True)

        isLoading = True

        Call Resursi()
        Call PopulateCetiriGrida()
        Call PopulateCheckList()

        ' Built from the current year and month with day 1, so the start date is the first day of
        ' the month the form is opened in, formatted by FMDT as a short date.
        deOdDatuma.EditValue = FMDT(New Date(Year(Now), Month(Now), 1), DateFormat.ShortDate)

        ' Default day count, passed to the report as brojDana.
        ceBrojDana.EditValue = 90


        'CBOJM
        Call PopulateCBOJM()

        isLoading = False
        Call SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' Each VrsteSkladista value opens its own help topic, and any other value opens none. Setting
    ''' e.Cancel stops the form's built-in help-button behaviour.
    ''' </summary>
    Private Sub KontniPlanForm_HelpButtonClicked(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case myVS
            Case VrsteSkladista.VeleprodajnoSkladiste
                Call HelpPoziv(121322)
            Case VrsteSkladista.MaloprodajnoSkladiste
                Call HelpPoziv(131523)
            Case VrsteSkladista.ProizvodnoSkladiste
                Call HelpPoziv(1415025)
        End Select
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Sets captions from LR and the starting choice in rgCijene.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(896)

        If myVS = VrsteSkladista.MaloprodajnoSkladiste Then
            'sakrivanje nabavne
            rgCijene.SelectedIndex = 2
        End If

        'prava za prodajnu
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            ' Without the Profit right, item 0 is disabled and item 1 is chosen. This runs after
            ' the MaloprodajnoSkladiste check, so with myVS = MaloprodajnoSkladiste and Profit = 0
            ' the final index is 1, not 2.
            rgCijene.Properties.Items(0).Enabled = False
            rgCijene.SelectedIndex = 1
        End If

        GView.ViewCaption = LR(1040)
        gViewGrupe.ViewCaption = LR(341)
        gvProizvodjaci.ViewCaption = LR(344)
        GViewUvoznici.ViewCaption = LR(1908)

        colP_SIFRA.Caption = LR(181)
        colP_NAZIV.Caption = LR(1908)
        colSKL_ID.Caption = LR(181)
        colSKL_NAZIV.Caption = LR(1040)

        colAGP_ID.Caption = "ID"
        colAGP_NAZIV.Caption = LR(341)
        colAGP_KATEGORIJA.Caption = LR(1125)

        colPRO_P_SIFRA.Caption = LR(181)
        colPRO_P_NAZIV.Caption = LR(344)

        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)

        GCPeriod.Text = LR(470)
        lblOdDatuma.Text = LR(104)
        lblStarijeOd.Text = LR(895)
        lblDana.Text = LR(729)

        GCGrupiranje.Text = LR(1698)

        lblJM.Text = LR(338)

        rgVrsta.Properties.Items(0).Description = LR(2915)
        rgVrsta.Properties.Items(1).Description = LR(2916)
        rgVrsta.Properties.Items(2).Description = LR(2105)

        chkDnevnaObrada.Text = LR(1600)

        rgCijene.Properties.Items(0).Description = LR(1081)
        rgCijene.Properties.Items(1).Description = LR(1215)
        rgCijene.Properties.Items(2).Description = LR(1216)
    End Sub

    ''' <summary>
    ''' Binds each grid, adds a GridCheckMarkSelection with a fixed 30-pixel, unfilterable check
    ''' column at position 0, then checks every row so all rows start selected.
    ''' </summary>
    Private Sub PopulateCetiriGrida()
        '  -sklad-------------

        GControl.DataSource = PopulateGridSklad_PoPravima(True, myVS)

        selektSklad = New GridCheckMarkSelection(GView, False)
        selektSklad.CheckMarkColumn.VisibleIndex = 0
        selektSklad.CheckMarkColumn.Width = 30
        selektSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False

        'postavljanje da bude checked
        Dim i As Int32
        ' GControl gets a DataView while the other three grids get a DataTable, hence the
        ' different cast. The row count of ToTable sets the upper bound of the SelectRow indices.
        For i = 0 To CType(GControl.DataSource, DataView).ToTable.Rows.Count - 1
            selektSklad.SelectRow(i, True)
        Next

        '  -grupa----------------

        GCGrupe.DataSource = PopulateGridGrupeNaUpitnimLINQ()

        selektGrupa = New GridCheckMarkSelection(gViewGrupe, False)
        selektGrupa.CheckMarkColumn.VisibleIndex = 0
        selektGrupa.CheckMarkColumn.Width = 30
        selektGrupa.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowFilter = False

        'postavljanje da bude checked
        For i = 0 To CType(GCGrupe.DataSource, DataTable).Rows.Count - 1
            selektGrupa.SelectRow(i, True)
        Next


        '-------------Uvoznik
        GCUvoznik.DataSource = PopulateUvoznikeLINQ()

        ' If GCUvoznik is bound to an empty table, no row is checked. btnPrintaj_Click accepts
        ' that for this grid and for GCProizvodjaci, but not for the first two grids.
        selektUvoznici = New GridCheckMarkSelection(GViewUvoznici, False)
        selektUvoznici.CheckMarkColumn.VisibleIndex = 0
        selektUvoznici.CheckMarkColumn.Width = 30
        selektUvoznici.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektUvoznici.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektUvoznici.CheckMarkColumn.OptionsFilter.AllowFilter = False

        'postavljanje da bude checked
        For i = 0 To CType(GCUvoznik.DataSource, DataTable).Rows.Count - 1
            selektUvoznici.SelectRow(i, True)
        Next

        '-------------Proizvodjac

        GCProizvodjaci.DataSource = PopulateProizvodjaceLINQ()

        selektProizv = New GridCheckMarkSelection(gvProizvodjaci, False)
        selektProizv.CheckMarkColumn.VisibleIndex = 0
        selektProizv.CheckMarkColumn.Width = 30
        selektProizv.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektProizv.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektProizv.CheckMarkColumn.OptionsFilter.AllowFilter = False

        'postavljanje da bude checked
        For i = 0 To CType(GCProizvodjaci.DataSource, DataTable).Rows.Count - 1
            selektProizv.SelectRow(i, True)
        Next

    End Sub

    ''' <summary>
    ''' Fills cboJM from an in-memory table. VM holds the Int16 value 0 to 4 that goes to the
    ''' report, and DM holds the LR caption. Only DM is shown as a lookup column, and 0 is
    ''' preselected.
    ''' </summary>
    Private Sub PopulateCBOJM()
        Dim dt As New DataTable
        dt.Columns.Add("VM", GetType(Int16))
        dt.Columns.Add("DM", GetType(String))

        'Dodavanje česti
        Dim dr As DataRow
        dr = dt.NewRow
        dr("VM") = CShort(0)
        dr("DM") = LR(2977)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("VM") = CShort(1)
        dr("DM") = LR(778) & " " & LR(783)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("VM") = CShort(2)
        dr("DM") = LR(824) & " " & LR(783)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("VM") = CShort(3)
        dr("DM") = LR(1779)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("VM") = CShort(4)
        dr("DM") = LR(2037)
        dt.Rows.Add(dr)

        cboJM.Properties.DataSource = dt
        cboJM.Properties.ValueMember = "VM"
        cboJM.Properties.DisplayMember = "DM"

        Dim lci As LookUpColumnInfo
        lci = New LookUpColumnInfo("DM", "DM", 100)
        cboJM.Properties.Columns.Add(lci)

        cboJM.EditValue = CShort(0)
    End Sub

    Private Sub ceBrojDana_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceBrojDana.GotFocus, deOdDatuma.GotFocus
        ' SelectAll is a late-bound call on sender, so whichever of the two editors gets focus has
        ' its whole content selected and typing replaces it.
        sender.SelectAll()
    End Sub

    Private Sub GControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
            Handles GControl.ProcessGridKey, GCProizvodjaci.ProcessGridKey, _
                    GCGrupe.ProcessGridKey, GCUvoznik.ProcessGridKey
        ' Enter is turned into a TAB so it moves focus to the next control. e.Handled keeps the
        ' grid from also acting on Enter.
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Adds the four grouping fields in a fixed start order. Each item's Value is a table.column
    ''' text that ends up in the grouping string, and only the first two start checked.
    ''' </summary>
    Private Sub PopulateCheckList()
        Dim chkLIstaItem As CheckedListBoxItem
        Dim i As Int16
        For i = 0 To 3
            chkLIstaItem = New CheckedListBoxItem
            Select Case i
                Case 0
                    chkLIstaItem.Value = "dbo.tblRMZag.RMZ_SKLADISTE"
                    chkLIstaItem.Description = LR(1040)
                    chkLIstaItem.CheckState = CheckState.Checked
                Case 1
                    chkLIstaItem.Value = "dbo.tblArtikli.ART_GRUPA"
                    chkLIstaItem.Description = LR(341)
                    chkLIstaItem.CheckState = CheckState.Checked
                Case 2
                    chkLIstaItem.Value = "dbo.tblArtikli.ART_UVOZNIK"
                    chkLIstaItem.Description = LR(1908)
                    chkLIstaItem.CheckState = CheckState.Unchecked
                Case Else
                    chkLIstaItem.Value = "dbo.tblArtikli.ART_PROIZVID"
                    chkLIstaItem.Description = LR(344)
                    chkLIstaItem.CheckState = CheckState.Unchecked

            End Select
            chkLIstaItem.Enabled = True

            CheckLista.Items.Add(chkLIstaItem)
        Next
    End Sub

    ''' <summary>
    ''' Moves the selected item one place up by removing and reinserting it, then reselects it so
    ''' repeated clicks keep moving the same item. The first item cannot move up.
    ''' </summary>
    Private Sub btnGore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGore.Click
        Dim izabrano As Object = CheckLista.SelectedItem
        Dim tmpIndex As Int32 = CheckLista.SelectedIndex

        If tmpIndex = 0 Then Exit Sub
        CheckLista.Items.RemoveAt((tmpIndex))
        CheckLista.Items.Insert((tmpIndex) - 1, izabrano)

        'vracanje selectiranosti
        CheckLista.SelectedIndex = tmpIndex - 1
    End Sub

    ''' <summary>
    ''' Mirror of btnGore_Click. Index 3 is the last of the four items PopulateCheckList adds, so
    ''' that item cannot move down.
    ''' </summary>
    Private Sub btnDole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDole.Click
        Dim izabrano As Object = CheckLista.SelectedItem
        Dim tmpIndex As Int32 = CheckLista.SelectedIndex

        If tmpIndex = 3 Then Exit Sub
        CheckLista.Items.RemoveAt((tmpIndex))
        CheckLista.Items.Insert((tmpIndex) + 1, izabrano)

        'vracanje selectiranosti
        CheckLista.SelectedIndex = tmpIndex + 1
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Call Sviraj("OTKAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates first and only then switches the hourglass on, so an early Exit Sub leaves no
    ''' hourglass behind.
    ''' </summary>
    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Dim i As Int32
        'ako nije selektiran nijedan  sklad
        i = selektSklad.SelectedCount
        ' At least one row must be checked in GControl and in GCGrupe. On failure the warning
        ' names the grid by its view caption and focus moves to that grid.
        If i = 0 Then
            Call WarningMessage(String.Format("{0} - {1}", LR(175), GView.ViewCaption))
            GControl.Focus()
            GControl.Select()
            Exit Sub
        End If

        'ako nije selektirano nijedna grupa
        i = selektGrupa.SelectedCount
        If i = 0 Then
            Call WarningMessage(String.Format("{0} - {1}", LR(175), gViewGrupe.ViewCaption))
            GCGrupe.Focus()
            GCGrupe.Select()
            Exit Sub
        End If

        'ako nije selektirano niti jedan uvoznik i ima podataka
        i = selektUvoznici.SelectedCount
        ' GCUvoznik and GCProizvodjaci may have nothing checked only when they have no rows at
        ' all.
        If i = 0 AndAlso CType(GCUvoznik.DataSource, DataTable).Rows.Count > 0 Then
            Call WarningMessage(String.Format("{0} - {1}", LR(175), GViewUvoznici.ViewCaption))
            GCUvoznik.Focus()
            GCUvoznik.Select()
            Exit Sub
        End If

        'ako nije selektirano niti jedan proizvajodac  i ima podataka
        i = selektProizv.SelectedCount
        If i = 0 AndAlso CType(GCProizvodjaci.DataSource, DataTable).Rows.Count > 0 Then
            Call WarningMessage(String.Format("{0} - {1}", LR(175), gvProizvodjaci.ViewCaption))
            GCProizvodjaci.Focus()
            GCProizvodjaci.Select()
            Exit Sub
        End If

        Call SetHourGlass(True)

        Dim drv As DataRow
        Dim dr As DataRow
        ' Each table added below holds only the key column of the checked rows.
        Dim ds As New DataSet("Source")
        Dim qwe As Object
        Dim sGrupiranje As String = String.Empty

        '---------------------------------------------------------------------------
        'Sklad-----------------------------------------------------------
        Dim dtSklad As New DataTable("tblSklad")
        dtSklad.Columns.Add("SKL_ID", GetType(Int16))
        ' Walks the view's rows and reads the check state from the CheckMarkSelection cell. A
        ' Nothing value counts as unchecked.
        For i = 0 To GView.RowCount - 1
            drv = GView.GetDataRow(i)

            '-------------------------------
            qwe = GView.GetRowCellValue(i, "CheckMarkSelection")
            If qwe IsNot Nothing AndAlso CBool(qwe) Then
                dr = dtSklad.NewRow
                dr(0) = drv("SKL_ID")
                dtSklad.Rows.Add(dr)
            End If
        Next
        ds.Tables.Add(dtSklad)

        '---------------------------------------------------------------------------
        'Artikli  Grupe-------------------------------------------------
        Dim dtGrupe As New DataTable("tblArtGrupe")
        dtGrupe.Columns.Add("AGP_ID", GetType(Int32))
        For i = 0 To gViewGrupe.RowCount - 1
            drv = gViewGrupe.GetDataRow(i)

            '-------------------------------
            qwe = gViewGrupe.GetRowCellValue(i, "CheckMarkSelection")
            If qwe IsNot Nothing AndAlso CBool(qwe) Then
                dr = dtGrupe.NewRow
                dr(0) = drv("AGP_ID")
                dtGrupe.Rows.Add(dr)
            End If
        Next
        ds.Tables.Add(dtGrupe)

        '---------------------------------------------------------------------------
        'Uvoznici--------------------------------------------------------
        If CType(GCUvoznik.DataSource, DataTable).Rows.Count > selektUvoznici.SelectedCount Then

            ' This table is added only when some rows are left unchecked. With 5 rows and 5
            ' checked it is left out, and with 5 rows and 3 checked it carries those 3 P_PLUKASE
            ' values. An empty grid (0 rows, 0 checked) also adds no table.
            Dim dtUvoznici As New DataTable("Uvoznici")
            dtUvoznici.Columns.Add("PLU", GetType(Int32))

            For i = 0 To GViewUvoznici.RowCount - 1
                drv = GViewUvoznici.GetDataRow(i)

                '-------------------------------
                qwe = GViewUvoznici.GetRowCellValue(i, "CheckMarkSelection")
                If qwe IsNot Nothing AndAlso CBool(qwe) Then
                    dr = dtUvoznici.NewRow
                    dr(0) = drv("P_PLUKASE")
                    dtUvoznici.Rows.Add(dr)
                End If
            Next

            ds.Tables.Add(dtUvoznici)
        End If

        '---------------------------------------------------------------------------
        'Proizvodjaci----------------------------------------------------

        If CType(GCProizvodjaci.DataSource, DataTable).Rows.Count > selektProizv.SelectedCount Then

            ' Same rule as for Uvoznici: the table is present only when the selection is partial.
            Dim dtProizvodjaci As New DataTable("Proizvodjaci")
            dtProizvodjaci.Columns.Add("PLU", GetType(Int32))

            For i = 0 To gvProizvodjaci.RowCount - 1
                drv = gvProizvodjaci.GetDataRow(i)

                '-------------------------------
                qwe = gvProizvodjaci.GetRowCellValue(i, "CheckMarkSelection")
                If qwe IsNot Nothing AndAlso CBool(qwe) Then
                    dr = dtProizvodjaci.NewRow
                    dr(0) = drv("P_PLUKASE")
                    dtProizvodjaci.Rows.Add(dr)
                End If
            Next

            ds.Tables.Add(dtProizvodjaci)
        End If

        'GRUPIRANJE

        For i = 0 To CheckLista.Items.Count - 1
            ' Joins the Value of each checked item in the current list order, separated by "|".
            ' With the start order and checks this gives
            ' dbo.tblRMZag.RMZ_SKLADISTE|dbo.tblArtikli.ART_GRUPA. Moving ART_GRUPA up first swaps
            ' the two parts, and with nothing checked the string stays empty.
            If CheckLista.Items.Item(i).CheckState = CheckState.Checked Then
                If String.IsNullOrEmpty(sGrupiranje) Then
                    sGrupiranje = CType(CheckLista.Items(i).Value, String)
                Else
                    sGrupiranje = String.Format("{0}|{1}", sGrupiranje, CheckLista.Items.Item(i).Value)
                End If
            End If
        Next

        'cijene ulaze
        Dim outputCIJENEulaze As Int16 = CType(rgCijene.EditValue, Int16)

        'broj dana
        Dim brojDana As Int32 = 1
        ' If the field has been cleared, brojDana keeps its value of 1 instead of the 90 set on
        ' load.
        If Not ceBrojDana.EditValue Is Nothing Then
            brojDana = CType(ceBrojDana.EditValue, Int32)
        End If

        ' Arguments in constructor order: DataSet, grouping string, rgCijene value, start date,
        ' day count, the chkDnevnaObrada flag, the rgVrsta index as Byte and the cboJM value.
        Dim report As XtraReport = New RMStareZaliheReport(ds, sGrupiranje, outputCIJENEulaze, CType(deOdDatuma.EditValue, Date), brojDana, chkDnevnaObrada.Checked, CType(rgVrsta.SelectedIndex, Byte), CType(cboJM.EditValue, Int16))


        'PREVIEW XTRA REPORT
        Dim x As DevExpress.XtraPrinting.PrintTool
        x = New DevExpress.XtraReports.UI.ReportPrintTool(report, False)
        ' Opens the report in a ribbon print preview. The hourglass is cleared once this call
        ' returns.
        x.ShowRibbonPreview()

        Call SetHourGlass(False)

    End Sub
End Class
