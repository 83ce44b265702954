' Collects an article code, a date range and a set of checked grid rows, then previews an
' RMIKULObrazacReport built from them. On load the form fills the grid from classSklad with every
' row checked and fills the period combo. Picking a period writes the start and end dates computed
' by DatumiPrijedlog_Vrati into the two date editors. The code box is resolved on Validating
' through classCjenovnik, falling back to ArtikliForm, whose callback writes the chosen code back.
' The name shown in lbnSifra is what the print button later checks, and myVS must be set by the
' caller before the form loads.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.TextEdit
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils.ToolTipTitleInfo
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Mask


Public Class RMUpitna3PoljaForm

    ''' <summary>
    ''' Read only in PopulateGrid and converted with CByte, so it has to be assigned before Load and
    ''' its value must fit in a byte.
    ''' </summary>
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' True only during Load, so that filling the period combo does not trigger the date fill in
    ''' cboPeriodi_SelectedIndexChanged.
    ''' </summary>
    Private isLoading As Boolean

    ''' <summary>
    ''' The position of each entry is the index passed to DatumiPrijedlog_Vrati, so A is case 0 and
    ''' H is case 7; reordering the array changes which range each entry produces.
    ''' </summary>
    Private nizPerioda() As String = {"A. " & LR(473, -1), _
                                      "B. " & LR(471, -1), _
             "C. " & LR(2750, -1), "D. " & LR(472, -1), "E. " & LR(2753, -1), "F. " & LR(2754, -1), "G. " & LR(2752, -1), "H. " & LR(2751, -1)}

    ''' <summary>
    ''' Holds the result of the latest lookup from Validating or ArtikalCallBack; its NazivZaLablu
    ''' is what appears in lbnSifra.
    ''' </summary>
    Private myArtikalStruktura As modConstants.ArtikalStruktura
    Private myStaraSifra As String
    ''' <summary>
    ''' Check-mark column over GView; its SelectedCount and the per-row check values decide which
    ''' SKL_ID values go to the report.
    ''' </summary>
    Private selektSklad As GridCheckMarkSelection

    ''' <summary>
    ''' isLoading must be set before PopulateCboPeriodi runs and cleared only after it.
    ''' </summary>
    Private Sub RMUpitna3PoljaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        isLoading = True
        RESURSI()
        PopulateGrid()
        PopulateCboPeriodi()
        isLoading = False
    End Sub


    Private Sub RESURSI()
        Me.Text = "Obrazac IKUL"
        GView.ViewCaption = LR(1040, -1)
        colSKL_ID.Caption = LR(181, -1)
        colSKL_NAZIV.Caption = LR(1040, -1)
        lblSifra.Text = LR(181, -1)
        lbnSifra.Text = String.Empty
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)
    End Sub

    Private Sub PopulateGrid()

        ' The cast in the loop below assumes this data source is a DataView.
        GControl.DataSource = classSklad.PopulateGridSklad(True, CByte(myVS))

        selektSklad = New GridCheckMarkSelection(GView, False)
        selektSklad.CheckMarkColumn.VisibleIndex = 0
        selektSklad.CheckMarkColumn.Width = 30
        selektSklad.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektSklad.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektSklad.CheckMarkColumn.OptionsFilter.AllowFilter = False

        ' Checks every row by index so the report covers all rows unless the user unchecks some;
        ' the count comes from the DataView's table copy.
        Dim i As Integer
        For i = 0 To CType(GControl.DataSource, DataView).ToTable.Rows.Count - 1
            selektSklad.SelectRow(i, True)
        Next
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' Three checks in order: a code must be entered, it must have been resolved (lbnSifra is
        ' filled only by a successful lookup), and at least one row must be checked.
        If String.IsNullOrEmpty(txtSifra.Text) Then
            WarningMessage(LR(176, -1) & vbNewLine & " - " & lblSifra.Text)
            Exit Sub
        End If
        If (Not String.IsNullOrEmpty(txtSifra.Text) AndAlso String.IsNullOrEmpty(lbnSifra.Text)) Then
            WarningMessage(LR(177, -1) & vbNewLine & " - " & lblSifra.Text)
            Exit Sub
        End If

        Dim brRedaka As Integer = selektSklad.SelectedCount
        If brRedaka = 0 Then
            WarningMessage(String.Format("{0} - {1}", LR(175, -1), GView.ViewCaption))
            GControl.Focus()
            GControl.Select()
            Exit Sub
        End If

        Dim rowView As DataRow
        Dim sklStr As String = ""

        Dim CheckMark As Object
        ' Joins the SKL_ID of each checked row with commas, so checked IDs 4 and 7 give "4,7".
        ' Only rows the view currently shows are visited, since the loop uses GView.RowCount.
        For i = 0 To GView.RowCount - 1
            rowView = GView.GetDataRow(i)
            CheckMark = GView.GetRowCellValue(i, "CheckMarkSelection")
            If Not (CheckMark Is Nothing) AndAlso CBool(CheckMark) Then
                If String.IsNullOrEmpty(sklStr) Then
                    sklStr = rowView("SKL_ID")
                Else
                    sklStr = sklStr & "," & rowView("SKL_ID")
                End If
            End If
        Next

        ' The report receives the raw code text, both editor dates and the ID list, and is shown
        ' in a ribbon preview window.
        Dim report As XtraReport = New RMIKULObrazacReport(txtSifra.Text, CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue), sklStr)
        Dim tool As ReportPrintTool = New ReportPrintTool(report, False)
        tool.ShowRibbonPreview()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub PopulateCboPeriodi()
        ' Clearing first keeps a repeated call from duplicating the eight entries.
        cboPeriodi.Properties.Items.Clear()

        For Each e As String In nizPerioda
            cboPeriodi.Properties.Items.Add(e)
        Next

    End Sub

    ''' <summary>
    ''' Fills both date editors from the chosen entry, then moves focus to the print button.
    ''' </summary>
    Private Sub cboPeriodi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPeriodi.SelectedIndexChanged
        If Not isLoading Then
            Dim myIndex As Integer = cboPeriodi.SelectedIndex

            deOdDatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 0), DateFormat.ShortDate)
            deDodatuma.EditValue = FormatDateTime(DatumiPrijedlog_Vrati(myIndex, 1), DateFormat.ShortDate)

            btnPrintaj.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Returns the start (Koji = 0) or end (any other Koji) of the range for period index MyIndex,
    ''' based on today's date. Dates are built as day/month/year strings, converted with CDate and
    ''' passed through FormatDateTime. An index outside 0 to 7 matches no case, so the result is
    ''' Date's default value.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date

        Dim tOdDatuma As Date
        Dim tDoDatuma As Date

        Dim tMyYear As Integer = DateAndTime.Year(DateAndTime.Now)
        Dim tMyMont As Integer = DateAndTime.Month(DateAndTime.Now)

        Select Case MyIndex
            Case 0
                'tekuci mjesec
                tOdDatuma = FormatDateTime(CDate("1/" & tMyMont & "/" & tMyYear), DateFormat.ShortDate)

                ' Month length: 30 for months 4, 6, 9 and 11; for month 2, day 29 when the year
                ' Mod 4 is 0, otherwise 28; 31 for every other month.
                Select Case tMyMont
                    Case 4, 6, 9, 11
                        tDoDatuma = FormatDateTime(CDate("30/" & tMyMont & "/" & tMyYear), DateFormat.ShortDate)

                    Case 2
                        If tMyYear Mod 4 = 0 Then
                            tDoDatuma = FormatDateTime(CDate("29/" & tMyMont & "/" & tMyYear), DateFormat.ShortDate)
                        Else
                            tDoDatuma = FormatDateTime(CDate("28/" & tMyMont & "/" & tMyYear), DateFormat.ShortDate)
                        End If

                    Case Else
                        tDoDatuma = FormatDateTime(CDate("31/" & tMyMont & "/" & tMyYear), DateFormat.ShortDate)

                End Select

            ' From the first of January of the current year up to today.
            Case 1
                'u tekucoj godini do danas
                tOdDatuma = "01/01/" & DateAndTime.Year(DateAndTime.Now)
                tOdDatuma = FormatDateTime(tOdDatuma, DateFormat.ShortDate)

                tDoDatuma = FormatDateTime(DateAndTime.Now, DateFormat.ShortDate)

            ' Steps back one month, wrapping month 1 to month 12 of the previous year, so in
            ' January the range runs from 1/12 to 31/12 of the year before. The end day follows
            ' the same month-length rules as case 0.
            Case 2
                'prosli mjesec
                If tMyMont = 1 Then
                    tMyMont = 12
                    tMyYear -= 1
                Else
                    tMyMont -= 1
                End If

                tOdDatuma = FormatDateTime(CDate("1/" & tMyMont & "/" & tMyYear), DateFormat.ShortDate)

                Select Case tMyMont
                    Case 4, 6, 9, 11
                        tDoDatuma = FormatDateTime(CDate("30/" & tMyMont & "/" & tMyYear), DateFormat.ShortDate)

                    Case 2
                        If tMyYear Mod 4 = 0 Then
                            tDoDatuma = FormatDateTime(CDate("29/" & tMyMont & "/" & tMyYear), DateFormat.ShortDate)
                        Else
                            tDoDatuma = FormatDateTime(CDate("28/" & tMyMont & "/" & tMyYear), DateFormat.ShortDate)
                        End If

                    Case Else
                        tDoDatuma = FormatDateTime(CDate("31/" & tMyMont & "/" & tMyYear), DateFormat.ShortDate)

                End Select

            ' The whole previous calendar year.
            Case 3
                'prosla godina
                tOdDatuma = FormatDateTime(CDate("1/1/" & tMyYear - 1), DateFormat.ShortDate)
                tDoDatuma = FormatDateTime(CDate("31/12/" & tMyYear - 1), DateFormat.ShortDate)

            ' Cases 4 and 5 both start at a fixed first of January; case 4 ends today, case 5 ends
            ' on the last day of the previous year.
            Case 4
                tOdDatuma = FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate)
                tDoDatuma = FormatDateTime(DateAndTime.Now, DateFormat.ShortDate)
            Case 5
                tOdDatuma = FormatDateTime(CDate("1/1/2009"), DateFormat.ShortDate)
                tDoDatuma = FormatDateTime(CDate("31/12/" & tMyYear - 1), DateFormat.ShortDate)

            ' The quarter containing the current month, grouped as months 1–3, 4–6, 7–9 and 10–12.
            Case 6
                'ovaj kvartal
                Select Case tMyMont
                    Case 1, 2, 3
                        tOdDatuma = FormatDateTime(CDate("1/1/" & tMyYear), DateFormat.ShortDate)
                        tDoDatuma = FormatDateTime(CDate("31/3/" & tMyYear), DateFormat.ShortDate)

                    Case 4, 5, 6
                        tOdDatuma = FormatDateTime(CDate("1/4/" & tMyYear), DateFormat.ShortDate)
                        tDoDatuma = FormatDateTime(CDate("30/6/" & tMyYear), DateFormat.ShortDate)

                    Case 7, 8, 9
                        tOdDatuma = FormatDateTime(CDate("1/7/" & tMyYear), DateFormat.ShortDate)
                        tDoDatuma = FormatDateTime(CDate("30/9/" & tMyYear), DateFormat.ShortDate)

                    Case 10, 11, 12
                        tOdDatuma = FormatDateTime(CDate("1/10/" & tMyYear), DateFormat.ShortDate)
                        tDoDatuma = FormatDateTime(CDate("31/12/" & tMyYear), DateFormat.ShortDate)

                End Select

            ' The quarter before the current one: in months 1 to 3 it is October to December of
            ' the previous year, and in month 5 it is January to March of the same year.
            Case 7
                'prosli kvartal
                Select Case tMyMont
                    Case 1, 2, 3
                        tOdDatuma = FormatDateTime(CDate("1/10/" & tMyYear - 1), DateFormat.ShortDate)
                        tDoDatuma = FormatDateTime(CDate("31/12/" & tMyYear - 1), DateFormat.ShortDate)

                    Case 4, 5, 6
                        tOdDatuma = FormatDateTime(CDate("1/1/" & tMyYear), DateFormat.ShortDate)
                        tDoDatuma = FormatDateTime(CDate("31/3/" & tMyYear), DateFormat.ShortDate)

                    Case 7, 8, 9
                        tOdDatuma = FormatDateTime(CDate("1/4/" & tMyYear), DateFormat.ShortDate)
                        tDoDatuma = FormatDateTime(CDate("30/6/" & tMyYear), DateFormat.ShortDate)

                    Case 10, 11, 12
                        tOdDatuma = FormatDateTime(CDate("1/7/" & tMyYear), DateFormat.ShortDate)
                        tDoDatuma = FormatDateTime(CDate("30/9/" & tMyYear), DateFormat.ShortDate)

                End Select
        End Select

        If Koji = 0 Then
            DatumiPrijedlog_Vrati = tOdDatuma
        Else
            DatumiPrijedlog_Vrati = tDoDatuma
        End If

    End Function

    ''' <summary>
    ''' Value of the code box when it gained focus; Validating skips the lookup if the value is
    ''' unchanged.
    ''' </summary>
    Private OLDSifra As String = ""
    Private _konto As Int16
    Private _KontoKodSifre As Short = -1

    ''' <summary>
    ''' Remembers the current code and selects the whole text so typing replaces it.
    ''' </summary>
    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        OLDSifra = NullToPrazno(DirectCast(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only the first character typed switches the caption, using the same prefixes Validating uses
    ''' to pick the search kind; later characters leave it. Emptying the box resets the caption and
    ''' clears the found name.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged

        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/" : lblSifra.Text = LR(340, -1)
                Case "*" : lblSifra.Text = LR(339, -1)
                Case "-" : lblSifra.Text = LR(1118, -1)
                Case Else : lblSifra.Text = LR(181, -1)
            End Select

        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181, -1)
            lbnSifra.Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Resolves the typed text through classCjenovnik.GetArtikalNameEx; an empty or blank
    ''' NazivZaLablu counts as no match.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating

        Dim myTextEdit As TextEdit = DirectCast(sender, TextEdit)

        If myTextEdit.Text <> "" Then

            If OLDSifra = myTextEdit.EditValue Then
                Exit Sub
            End If

            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(myTextEdit.Text, 0, False)

            If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then

                ' On no match, opens ArtikliForm as a dialog seeded with the text, with the search
                ' kind chosen by the first character; a selection there arrives through
                ' ArtikalCallBack. If the dialog does not return OK, the box and labels are reset
                ' and e.Cancel keeps focus in the box.
                Dim fArt As New ArtikliForm
                fArt.PosiljalacVrijednost = myTextEdit.Text

                Select Case myTextEdit.Text.Substring(0, 1)
                    Case "/" : fArt.VrstaPoziva = VrstaPozivaEnum.KatBr
                    Case "*" : fArt.VrstaPoziva = VrstaPozivaEnum.BarKod
                    Case "-" : fArt.VrstaPoziva = VrstaPozivaEnum.Naziv
                    Case Else
                        fArt.VrstaPoziva = VrstaPozivaEnum.Sifra
                End Select
                fArt.SetArtikalCallBack = AddressOf ArtikalCallBack

                If fArt.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                    txtSifra.Text = String.Empty
                    lblSifra.Text = LR(181, -1)
                    lbnSifra.Text = String.Empty
                    e.Cancel = True
                End If

                fArt.Close()
                fArt.Dispose()

            Else
                ' On a match, the box is replaced with the stored Sifra, so text typed with a
                ' prefix becomes the actual code.
                lblSifra.Text = LR(181, -1)
                myTextEdit.EditValue = myArtikalStruktura.Sifra
                lbnSifra.Text = myArtikalStruktura.NazivZaLablu
            End If

        Else

            ' An empty code clears the name, so the first check in btnPrintaj_Click blocks
            ' printing.
            lbnSifra.Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Passed to ArtikliForm as SetArtikalCallBack. Setting txtSifra.Text raises EditValueChanged,
    ''' and the name is looked up again with the third argument True rather than the False used in
    ''' Validating.
    ''' </summary>
    Private Sub ArtikalCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)
        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, 0, True)
        lbnSifra.Text = myArtikalStruktura.NazivZaLablu
    End Sub
End Class
