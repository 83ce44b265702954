''' <summary>
''' Shows fixed assets in a grid and prints a plates report for the rows the user selects. Load sets
''' the captions through LR and binds the grid. The print button turns the selection into a quoted,
''' comma-separated list of SS_SIFRA codes for PlociceReport, or passes String.Empty when every row
''' of an unfiltered grid is selected. The note checkbox state goes to the report as its second
''' argument.
''' </summary>
Public Class SSUpitnaPlocice
	'SS Upitna Ploƒçica 
	Friend myPosiljalac As Short		'0 - iz VPP, 1 - iz forme Stalna Sredstva.
	Dim isLoading As Boolean
	''' <summary>
	''' Built once when the form is created, so it keeps the year current at that moment.
	''' </summary>
	Private myPERIOD As String = " AND YEAR(GKM_DATNALOG) = " & CStr(Year(Now))

	Private Sub SSUpitnaPlocice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		' isLoading is True only while the grid is being loaded.
		isLoading = True
		OnRequestSifrarnici("tblStalnaSredstva")
		RESURSI()
		Call PopulateGrid()
		isLoading = False
	End Sub

	Private Sub RESURSI()
		Text = LR(97, -1)			'"Stalna sredstva - Ploƒçice"
		btnIzlaz.Text = LR(56, 1)	'"&Izlaz"
		btnPrint.Text = LR(160, 0)	'"Print"
		colSS_SIFRA.Caption = LR(181, -1)		'"≈†ifra"
		colSS_NAZIV.Caption = LR(909, -1)		'"Naziv S.S."
		colSS_DATUMNAB.Caption = LR(788, -1)	'"Datum nabave"
		colOBRJED.Caption = LR(932, -1)			'"Obrasloƒçje delo"
		colNG_NAZIV.Caption = LR(1624, -1)		'"Namjena ploƒçice - grupa"
		ceNapomena.Text = LR(1192, -1)			'"Dodaj napomenu u izvje≈°taj"
		colSS_TEXT.Caption = LR(290, -1)		'"napomena"
	End Sub

	Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
		Sviraj("IZLAZ")
		Me.Close()
	End Sub

	Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
		Dim drSS As DataRow
		Dim RKfilterSS As New System.Text.StringBuilder
		Dim ps As PlociceReport
		Dim pt As DevExpress.XtraReports.UI.ReportPrintTool
		Dim row_i As Integer = GView.SelectedRowsCount
		If row_i = 0 Then
			WarningMessage(LR(175, -1)) ' Nemate selektirano nijedan slog (zapis) ...
			Exit Sub
		End If
		' With a filter active, the selected codes are always listed, even if every visible row is
		' selected.
		If Not GView.ActiveFilter.IsEmpty Then
			For z As Integer = 0 To GView.SelectedRowsCount - 1
				drSS = GView.GetDataRow(GView.GetSelectedRows(z))
				' SS_SIFRA: '060106'
				If RKfilterSS.Length = 0 Then
					' Doubling single quotes keeps a code containing ' inside its literal; e.g.
					' codes 060106 and 060107 give '060106','060107'.
					RKfilterSS.Append("'" & drSS.Item("SS_SIFRA").ToString.Replace("'", "''") & "'")
				Else
					RKfilterSS.Append(",'" & drSS.Item("SS_SIFRA").ToString.Replace("'", "''") & "'")
				End If
			Next
			ps = New PlociceReport(RKfilterSS.ToString, ceNapomena.Checked)
			pt = New DevExpress.XtraReports.UI.ReportPrintTool(ps, False)
			pt.ShowRibbonPreview()
		Else
			' Reached only with no filter, so equal counts mean the whole grid is selected.
			If row_i = GView.RowCount Then
				ps = New PlociceReport(String.Empty, ceNapomena.Checked)
				pt = New DevExpress.XtraReports.UI.ReportPrintTool(ps, False)
				pt.ShowRibbonPreview()
			Else
				For z As Integer = 0 To GView.SelectedRowsCount - 1
					drSS = GView.GetDataRow(GView.GetSelectedRows(z))
					' SS_SIFRA: '060106'
					If RKfilterSS.Length = 0 Then
						RKfilterSS.Append("'" & drSS.Item("SS_SIFRA").ToString.Replace("'", "''") & "'")
					Else
						RKfilterSS.Append(",'" & drSS.Item("SS_SIFRA").ToString.Replace("'", "''") & "'")
					End If
				Next
				ps = New PlociceReport(RKfilterSS.ToString, ceNapomena.Checked)
				pt = New DevExpress.XtraReports.UI.ReportPrintTool(ps, False)
				pt.ShowRibbonPreview()
			End If
		End If
	End Sub

	Private Sub PopulateGrid()
		' Replaces the whole data source with a fresh query result.
		GCC.DataSource = classSSSifrarnik.PopulateGridPlociceSQL()
	End Sub

End Class
