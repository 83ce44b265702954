''' <summary>
''' A form for picking the criteria of a stock-list report and opening the report in a print
''' preview. On load it fills the storage grid for the storage kind in myVS and the check-marked
''' list of groups or manufacturers, then sets the price-basis lookup; isLoading keeps the
''' radio-group handler from reloading during this. While the user works, _konto follows the focused
''' storage row, and the check-box handlers keep the stock filters mutually exclusive. PRINTAJ turns
''' the checked rows into a comma-separated ID list and passes it, with every other option, to
''' RMLagerLista.
''' </summary>
Public Class RMLagerUpitnaForm
    ''' <summary>
    ''' ovo varijabla upisati na mjestu gdje se treba zvati forma
    ''' </summary>
    Friend myVS As VrsteSkladista

    ''' <summary>
    ''' Chooses the help topic by storage kind; a myVS value not listed here opens no help.
    ''' </summary>
    Private Sub RMLagerUpitnaForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case myVS
            Case VrsteSkladista.VeleprodajnoSkladiste
                HelpPoziv(121302)
            Case VrsteSkladista.MaloprodajnoSkladiste
                HelpPoziv(131502)
            Case VrsteSkladista.ProizvodnoSkladiste
                HelpPoziv(141502)
        End Select
    End Sub

    Private myArtikalStruktura As ArtikalStruktura
    ''' <summary>
    ''' ID of the storage the report runs for, set from the storage grid's first row on load and
    ''' then from each focus change.
    ''' </summary>
    Dim _konto As Int16

    ''' <summary>
    ''' Check-mark helper attached once to gViewGrupe; dodaoSelekt guards against attaching a second
    ''' one when the list is reloaded.
    ''' </summary>
    Private selektiranO As GridCheckMarkSelection
    Dim dodaoSelekt As Boolean


    Private Sub RMLagerUpitnaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dodaoSelekt = False
        isLoading = True
        ' Defaults the date to today only if the editor is still empty, so a date set before
        ' loading is kept.
        If deStanjeNaDan.Text = "" Then deStanjeNaDan.EditValue = FMDT(Now, DateFormat.ShortDate)

        Resursi()
        PopulateGrid()
        PopulateGridGrupeProizvodjaci(0)
        PopulateCBOJM()

        isLoading = False
    End Sub

    Private Sub Resursi()
        Me.Text = LR(1487)
        lblStanjeNaDan.Text = LR(104)
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        ceDnevnaObrada.Text = LR(1600)
        ceSamoSaStanjem.Text = LR(1601)
        ceSortPoNazivu.Text = LR(1967)
        ceNegativnoSamo.Text = LR(3034)
        If myVS = VrsteSkladista.MaloprodajnoSkladiste Then
            colSKL_NAZIV.Caption = LR(1041)
        Else
            colSKL_NAZIV.Caption = LR(1040)
        End If
        colSKL_ID.Caption = "ID"
        colID.Caption = "ID"
        colNAZIV.Caption = LR(341)
        colAGP_KATEGORIJA.Caption = LR(1125)
        rgCijene.Properties.Items(0).Description = LR(1081)
        rgCijene.Properties.Items(1).Description = LR(1215)
        rgCijene.Properties.Items(2).Description = LR(1216)
        rgGrupaProizv.Properties.Items(0).Description = LR(2625)
        rgGrupaProizv.Properties.Items(1).Description = LR(2297)
        rgGrupaProizv.Properties.Items(2).Description = LR(2636)
        rgGrupaProizv.Properties.Items(3).Description = LR(137)
        rgGrupaProizv.Properties.Items(4).Description = LR(436)
        lblJM.Text = LR(338)
        chkBarKod.Text = LR(339)
        rgVrsta.Properties.Items(0).Description = LR(2875)
        rgVrsta.Properties.Items(1).Description = LR(3032)
        rgVrsta.Properties.Items(2).Description = LR(3033)

        ' Users whose Profit right is 0 get price option 1 preselected and cannot pick option 0.
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            rgCijene.SelectedIndex = 1
            rgCijene.Properties.Items(0).Enabled = False
        End If
    End Sub

    Private Sub PopulateGrid()

        SetHourGlass(True)

        ' Lists only the storages of kind myVS that the current user has rights to.
        GControl.DataSource = classSklad.PopulateGridSklad_PoPravima(True, myVS)

        SetHourGlass(False)

        ' Seeds _konto from the first row so a report can print without any focus change; with an
        ' empty grid _konto keeps its old value.
        If GView.RowCount > 0 Then
            _konto = CShort(GView.GetRowCellValue(0, colSKL_ID))
        End If

    End Sub

    Private isLoading As Boolean

    ''' <summary>
    ''' Only ulaz = 1 loads manufacturers; every other value (0, 2, 3 or 4 from the radio group)
    ''' loads groups with the category column shown.
    ''' </summary>
    Private Sub PopulateGridGrupeProizvodjaci(ulaz As Byte)

        SetHourGlass(True)

        If ulaz <> 1 Then
            GCGrupeProizvodjaci.DataSource = classArtikliKategorije.PopulateGridGrupeLager_LINQ
            colAGP_KATEGORIJA.Visible = True
        Else
            GCGrupeProizvodjaci.DataSource = classArtikal.PopulateGridProizvodjaciLager_LINQ
            colAGP_KATEGORIJA.Visible = False

        End If


        SetHourGlass(False)

        If Not dodaoSelekt Then
            dodaoSelekt = True
            selektiranO = New GridCheckMarkSelection(gViewGrupe, False)
            selektiranO.CheckMarkColumn.VisibleIndex = 0
            selektiranO.CheckMarkColumn.Width = 30
            selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
            selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False
        End If


        ' Checks every row after each load, so a freshly switched list starts fully selected; the
        ' cast means the data source must be a DataTable or this throws.
        For i As Integer = 0 To CType(GCGrupeProizvodjaci.DataSource, DataTable).Rows.Count - 1
            selektiranO.SelectRow(i, True)
        Next

    End Sub

    ''' <summary>
    ''' Builds a fixed lookup with values 0 to 4; the chosen value goes to the report as a short,
    ''' and 0 is the default.
    ''' </summary>
    Private Sub PopulateCBOJM()
        Dim dt As New DataTable
        dt.Columns.Add("VM", GetType(Int16))
        dt.Columns.Add("DM", GetType(String))

        Dim row As DataRow = dt.NewRow
        row("VM") = CShort(0)
        row("DM") = LR(2977) 'nabavna jedinična cijena
        dt.Rows.Add(row)
        row = dt.NewRow
        row("VM") = CShort(1)
        row("DM") = LR(778) + " " + LR(783)  'prodajna jedinična cijena
        dt.Rows.Add(row)
        row = dt.NewRow
        row("VM") = CShort(2)
        row("DM") = LR(824) + " " + LR(783)  'mpC iz cjenovnika 
        dt.Rows.Add(row)
        row = dt.NewRow
        row("VM") = CShort(3)
        row("DM") = LR(1779) 'vpC kat. proizvoda 
        dt.Rows.Add(row)
        row = dt.NewRow
        row("VM") = CShort(4)
        row("DM") = LR(2037) 'mpC kat. proizvoda
        dt.Rows.Add(row)

        cboJM.Properties.DataSource = dt
        cboJM.Properties.ValueMember = "VM"
        cboJM.Properties.DisplayMember = "DM"

        Dim col As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        col = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        cboJM.Properties.Columns.Add(col)

        cboJM.EditValue = CShort(0)

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        PRINTAJ()
    End Sub

    Private Sub deNaDan_GotFocus(sender As Object, e As EventArgs) Handles deStanjeNaDan.GotFocus
        ' Late-bound call on sender, which only works because sender is the date editor.
        sender.SelectAll()
    End Sub

    Private Sub PRINTAJ()

        ' Stops with a warning when no row is checked, so the report never gets an empty ID list.
        Dim count As Integer = selektiranO.SelectedCount
        If count = 0 Then
            WarningMessage(LR(175))
            Exit Sub
        End If 'If

        Dim drGrupa As DataRow
        Dim grupaID As String = String.Empty
        Dim idsCSV As New Text.StringBuilder

        ' Index 1 is the manufacturer list, whose rows carry PLU instead of ID; e.g. checked rows
        ' with ID 4, 7 and 9 give "4,7,9".
        If rgGrupaProizv.SelectedIndex <> 1 Then

            For i As Integer = 0 To gViewGrupe.RowCount - 1
                drGrupa = gViewGrupe.GetDataRow(i)
                ' Reads the helper's unbound check column; rows with no value there are skipped.
                Dim selected As Object = gViewGrupe.GetRowCellValue(i, "CheckMarkSelection")

                If selected IsNot Nothing Then
                    If CBool(selected) Then
                        If idsCSV.Length = 0 Then
                            idsCSV.Append(drGrupa("ID"))
                        Else
                            idsCSV.Append("," & drGrupa("ID"))
                        End If
                    End If 'if
                End If 'if IsNot Nothing
            Next 'For i
        Else
            For i As Integer = 0 To gViewGrupe.RowCount - 1
                drGrupa = gViewGrupe.GetDataRow(i)
                Dim selected As Object = gViewGrupe.GetRowCellValue(i, "CheckMarkSelection")

                If selected IsNot Nothing Then
                    If CBool(selected) Then
                        If idsCSV.Length = 0 Then
                            idsCSV.Append(drGrupa("PLU"))
                        Else
                            idsCSV.Append("," & drGrupa("PLU"))
                        End If
                    End If 'if
                End If 'if IsNot Nothing
            Next 'For i
        End If

        grupaID = idsCSV.ToString

        SetHourGlass(True)

        ' 0 means all items, 1 only those with stock, 2 only negative; the handlers below keep at
        ' most one box checked.
        Dim IzborStanjeNaDan As Int16 = 0
        If ceSamoSaStanjem.Checked Then IzborStanjeNaDan = 1
        If ceNegativnoSamo.Checked Then IzborStanjeNaDan = 2

        ' The flag becomes 1 only for price option 1, when the cached storage row has SKL_VPC = 1
        ' and ceVPCNeto is unchecked; a storage missing from the cache leaves it 0.
        Dim actZadnjegCijena As Int16 = 0
        If rgCijene.SelectedIndex = 1 Then
            drGrupa = classSklad.cacheSklad.Rows.Find(_konto)
            If drGrupa IsNot Nothing Then
                If drGrupa("SKL_VPC") = 1 Then
                    actZadnjegCijena = 1
                End If
            End If

            If ceVPCNeto.Checked Then actZadnjegCijena = 0
        End If

        ' The argument order must match the RMLagerLista constructor; the radio-group indexes and
        ' lookup value are passed as shorts.
        Dim aRpt As New RMLagerLista(_konto, grupaID, ceDnevnaObrada.Checked, IzborStanjeNaDan, ceSortPoNazivu.Checked, _
                                     CDate(deStanjeNaDan.EditValue), CShort(rgCijene.SelectedIndex), CShort(cboJM.EditValue), _
                                     CShort(rgGrupaProizv.SelectedIndex), chkBarKod.Checked, chkEur.Checked, _
                                     CShort(rgVrsta.EditValue), actZadnjegCijena)

        ' Opens the report in a ribbon preview instead of printing it directly.
        Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(aRpt, False)
        pt.ShowRibbonPreview()
    End Sub

    Private Sub GControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GControl.ProcessGridKey, GCGrupeProizvodjaci.ProcessGridKey
        ' Turns Enter in either grid into Tab so focus moves on instead of the grid handling the
        ' key.
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        ' Keeps _konto on the storage the user focuses, so PRINTAJ and the cache lookup use that
        ' storage.
        _konto = GView.GetRowCellValue(e.FocusedRowHandle, colSKL_ID)
    End Sub

    Private Sub ceNegativnoSamo_CheckedChanged(sender As Object, e As EventArgs) Handles ceNegativnoSamo.CheckedChanged
        ' Negative-only implies daily processing and excludes the stock-only filter.
        If ceNegativnoSamo.Checked Then
            ceSamoSaStanjem.Checked = False
            ceDnevnaObrada.Checked = True
        End If
    End Sub

    Private Sub ceSamoSaStanjem_CheckedChanged(sender As Object, e As EventArgs) Handles ceSamoSaStanjem.CheckedChanged
        If ceSamoSaStanjem.Checked Then
            ceNegativnoSamo.Checked = False
        End If
    End Sub

    Private Sub rgGrupaProizv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgGrupaProizv.SelectedIndexChanged
        ' Skipped while loading because Load already fills the list with ulaz 0; afterwards each
        ' switch reloads and rechecks every row.
        If Not isLoading Then
            PopulateGridGrupeProizvodjaci(rgGrupaProizv.SelectedIndex)

            If rgGrupaProizv.SelectedIndex <> 1 Then
                colNAZIV.Caption = LR(341)
            Else
                colNAZIV.Caption = LR(344)
            End If
        End If
    End Sub
End Class
