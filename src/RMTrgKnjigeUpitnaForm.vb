' Shows a parameter form that builds and previews one of three reports, chosen by myPozivalac,
' which also sets the help topic, captions and which controls are visible. On load the date range
' is filled first, then the captions, then the top grid and the group grid. The top grid holds
' either the rows from classSklad or, when myFU is set, one local row. _Konto holds the SKL_ID of
' the focused grid row and is passed to the report. selektGrupa holds the checked groups, which
' PRINTAJ joins into an ID list.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Security.Permissions
Imports System.Data.SqlClient
Imports System.Text
Imports System.ComponentModel
Public Class RMTrgKnjigeUpitnaForm

    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' The caller sets this before the form loads. The values 1, 2, 21 and 22 each have their own
    ''' branch; any other value takes the else branches.
    ''' </summary>
    Friend myPozivalac As Short
    ''' <summary>
    ''' When True, the top grid gets one locally built row instead of the rows from classSklad.
    ''' </summary>
    Friend myFU As Boolean = False
    ''' <summary>
    ''' Starts at 0 and stays 0 when the top grid has no rows.
    ''' </summary>
    Private _Konto As Short
    Private selektGrupa As GridCheckMarkSelection

    ''' <summary>
    ''' Values 21 and 22 open no help topic. Any value other than 1, 2, 21 or 22 falls through to
    ''' the last topic.
    ''' </summary>
    Private Sub RMTrgKnjigeUpitnaForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles MyBase.HelpButtonClicked
        If myPozivalac = 1 Then
            Call HelpPoziv(121308)
        ElseIf myPozivalac = 2 Then
            Call HelpPoziv(131509)
        ElseIf myPozivalac = 21 Then
            'ovdje ide samo ulaz
        ElseIf myPozivalac = 22 Then
            'ovdje ide samo upita 
        Else
            Call HelpPoziv(141510)
        End If

    End Sub
    Private Sub RMTrgKnjigeUpitnaForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' The date string starts with day 1 and month 1, so the order the culture reads day and
        ' month in does not change the result.
        deOdDatum.EditValue = FMDT(CDate("1-1-" & gUserGodina), DateFormat.ShortDate)

        Resursi()
        PopulateGrid()
        ' This runs for every caller, even when GCGrupe is hidden, so selektGrupa always exists by
        ' the time PRINTAJ reads it.
        PopulateGrupeGrida()

    End Sub

    Private Sub Resursi()


        ' Default caption, replaced for caller 1 and hidden for the final else branch.
        ceNoviSort.Text = "Sortiranje način 2"
        If myPozivalac = 1 Then

            Me.Text = LR(2131, -1)
            colSKL_NAZIV.Caption = LR(1040, -1)

            Me.rgVrsta.Visible = False
            Me.GCGrupe.Visible = False
            Me.GControl.Size = New System.Drawing.Size(514, 342)
            ceNoviSort.Text = "Bez Vir.Nivelacije VPC"
        ElseIf myPozivalac = 2 Then
            Me.Text = LR(2132, -1)
            colSKL_NAZIV.Caption = LR(1041, -1)
        ElseIf myPozivalac = 21 Then
            Me.Text = "TKK"
            colSKL_NAZIV.Caption = LR(1041, -1)
        ElseIf myPozivalac = 22 Then
            Me.Text = "TKKU"
            colSKL_NAZIV.Caption = LR(1041, -1)
            Me.rgVrsta.Visible = False
        Else

            Me.Text = LR(2133, -1)
            colSKL_NAZIV.Caption = LR(1040, -1)
            Me.rgVrsta.Visible = False
            Me.GCGrupe.Visible = False
            Me.GControl.Size = New System.Drawing.Size(514, 342)
            ceNoviSort.Visible = False
        End If


        lblOdDatum.Text = LR(568, -1)
        lblDoDatum.Text = LR(569, -1)
        btnIzlaz.Text = LR(15, 0) ' IZLAZ 
        btnPrintaj.Text = LR(160, 0) ' &Printaj
        colSKL_ID.Caption = "ID"
        ceDnevnaObrada.Text = LR(1600, -1) '  dnevna obrada
        ceMedjuzbirovi.Text = LR(3353, -1)
        ceSaZakljucenjenm.Text = LR(3354, -1)
        ' The item order matters: PRINTAJ uses SelectedIndex (0, 1 or 2) directly as the report's
        ' vrsta.
        rgVrsta.Properties.Items(0).Description = LR(2875, -1) '  Svi
        rgVrsta.Properties.Items(1).Description = LR(3032, -1) '  samo roba
        rgVrsta.Properties.Items(2).Description = LR(3033, -1) '  samo proizvodi

        colAGP_ID.Caption = "ID"
        colAGP_NAZIV.Caption = LR(341, -1) ' Naziv
        colAGP_KATEGORIJA.Caption = LR(1125, -1) ' Kategorija

    End Sub

    Private Sub PopulateGrid()

        If myFU = False Then
            Call SetHourGlass(True)
            GControl.DataSource = classSklad.PopulateGridSklad(True, myVS)
            Call SetHourGlass(False)

            ' The first row is the default choice until the user moves the focus.
            If GView.RowCount > 0 Then _Konto = GView.GetRowCellValue(0, colSKL_ID)
        Else
            'pravim jedan DataTable lokalni sa jednim redom
            Dim lDT As New DataTable
            ' The local table repeats the column names the grid columns are bound to, so the same
            ' columns show it. Its single row has ID 1, so _Konto becomes 1.
            lDT.Columns.Add("SKL_ID", GetType(Short))
            lDT.Columns.Add("SKL_NAZIV", GetType(String))
            lDT.Columns.Add("SKL_VRSTA_SKLADISTA", GetType(Short))
            Dim row As DataRow
            row = lDT.NewRow
            row("SKL_ID") = 1
            row("SKL_NAZIV") = LR(1490, -1)
            row("SKL_VRSTA_SKLADISTA") = 1
            lDT.Rows.Add(row)
            GControl.DataSource = lDT

            If GView.RowCount > 0 Then _Konto = GView.GetRowCellValue(0, colSKL_ID)
        End If

    End Sub

    Private Sub PopulateGrupeGrida()

        Me.GCGrupe.DataSource = classArtikliKategorije.PopulateGridGrupeNaUpitnimLINQ()

        selektGrupa = New GridCheckMarkSelection(gViewGrupe, False)
        selektGrupa.CheckMarkColumn.VisibleIndex = 0
        selektGrupa.CheckMarkColumn.Width = 30
        selektGrupa.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektGrupa.CheckMarkColumn.OptionsFilter.AllowFilter = False

        ' The cast needs the data source to be a DataTable. Every group starts checked.
        For i = 0 To CType(Me.GCGrupe.DataSource, DataTable).Rows.Count - 1
            selektGrupa.SelectRow(i, True)
        Next

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

        Sviraj("OTKAZ")
        Me.Close()

    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Call PRINTAJ()

    End Sub

    Private Sub Kontrole_GotFocus(sender As Object, e As EventArgs) Handles deOdDatum.GotFocus, deDoDatum.GotFocus
        ' Late-bound call on sender, which works only because both handled editors have SelectAll.
        sender.SelectAll()

    End Sub

    Private Sub PRINTAJ()
        ' u zavisnosti od toga koja forma me je pozvala

        Dim dnevnaObrada As Short = 0
        Dim dr As DataRow
        Dim AGPids As String = ""
        Dim sb As New System.Text.StringBuilder
        Dim vrsta As Short
        Dim medjuzbirovi As Short
        Dim zakljuceni As Short

        Call SetHourGlass(True)

        If ceDnevnaObrada.Checked = True Then dnevnaObrada = 1

        ' Only callers 2, 21 and 22 refuse an empty group selection. The hourglass is turned off
        ' before the early exit.
        If myPozivalac = 2 Or myPozivalac = 21 Or myPozivalac = 22 Then

            Dim brojSEL = selektGrupa.SelectedCount
            If brojSEL = 0 Then
                Call SetHourGlass(False)
                WarningMessage(LR(175, -1) & " - " & gViewGrupe.ViewCaption)
                GCGrupe.Focus()
                GCGrupe.Select()
                Exit Sub
            End If
        End If

        ' Walks the view's rows, so rows hidden by a filter are skipped. For example, checked
        ' AGP_IDs 3, 7 and 12 give "3,7,12".
        For i = 0 To gViewGrupe.RowCount - 1
            dr = gViewGrupe.GetDataRow(i)
            Dim Selected = gViewGrupe.GetRowCellValue(i, "CheckMarkSelection")
            If Not Selected Is Nothing AndAlso CBool(Selected) = True Then
                If sb.Length = 0 Then
                    sb.Append(dr("AGP_ID"))
                Else
                    sb.Append("," & dr("AGP_ID"))
                End If
            End If
        Next

        AGPids = sb.ToString

        vrsta = rgVrsta.SelectedIndex

        ' Adds 4 to the index, so "samo proizvodi" (2) with this box checked sends 6. Caller 1
        ' gets the checkbox itself as a Boolean instead.
        If ceNoviSort.Checked = True Then vrsta += 4

        medjuzbirovi = 0
        zakljuceni = 0

        If ceMedjuzbirovi.Checked Then medjuzbirovi = 1
        If ceSaZakljucenjenm.Checked Then zakljuceni = 1

        Dim frm As DevExpress.XtraReports.UI.XtraReport

        If myPozivalac = 1 Then
            frm = New TKVReport(_Konto, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), dnevnaObrada, ceNoviSort.Checked)

        ElseIf myPozivalac = 2 Or myPozivalac = 21 Or myPozivalac = 22 Then
            frm = New TKMReport(_Konto, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), dnevnaObrada, vrsta, AGPids, myPozivalac, medjuzbirovi, zakljuceni)
        Else
            frm = New TKUReport(_Konto, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), dnevnaObrada)
        End If

        ' The preview opens in a ribbon window, and only after that is the hourglass turned off.
        Dim pt As PrintTool = New ReportPrintTool(frm, False)
        pt.ShowRibbonPreview()
        Call SetHourGlass(False)

    End Sub

    Private Sub GControl_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GControl.ProcessGridKey

        If e.KeyData = Keys.Enter Then
            ' Enter becomes Tab, so the key moves the focus instead of being handled inside the
            ' grid.
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If

    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged


        ' Keeps _Konto in step with the focused row, so the report uses whichever row the user
        ' last moved to.
        _Konto = GView.GetRowCellValue(e.FocusedRowHandle, colSKL_ID)

    End Sub

End Class
