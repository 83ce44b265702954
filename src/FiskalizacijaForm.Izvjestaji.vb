' Builds the form's printable reports, loads and annotates its grid, keeps per-user layout and
' window settings, and switches the form between grid mode and edit mode. Data arrives through the
' CloudAlati service client or from rows visible in GView, and each report is shown or printed
' through a ReportPrintTool. PopulateGrid must bind the data source before it computes the I, P
' and U counts, because it reads and writes those values through GView. The isLockedWindow flag,
' set only by LockBasicWindow, decides whether the print and exit buttons act as save and cancel.
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.IO
Imports DevExpress.XtraReports.UI

Partial Public Class FiskalizacijaForm
	Inherits XtraForm

#Region "FUNKCIJE"

#Region "PRINTAJ"

	''' <summary>
	''' Prints an address label for the focused row. The partner code comes from colPARTNER and is
	''' used to look up street, zip and city through classPartneri, while the name is taken from the
	''' grid's colP_NAZIV. A blank partner code does nothing. With isDirect set, the report goes
	''' straight to the printer instead of opening a ribbon preview.
	''' </summary>
	Private Sub Printaj_Adresu(Optional isDirect As Boolean = False)
		Dim sNaziv As String = ""
		Dim sUlica As String = ""
		Dim sGradZip As String = ""
		Dim sPartner As String = ""
		Dim sUgovor As String = ""
		Dim sIBFU As String = ""

		sPartner = NullToPrazno(GView.GetFocusedRowCellValue(colPARTNER)).Trim()

		If sPartner <> "" Then

			Dim iPartner = New classPartneri(sPartner)
			sNaziv = NullToPrazno(GView.GetFocusedRowCellValue(colP_NAZIV)).Trim()
			sUlica = iPartner.Ulica
			sGradZip = iPartner.Zip & " " & iPartner.GradIme
			' The partner object is disposed only after its street, zip and city have been copied
			' into local strings.
			iPartner.Dispose()

			sUgovor = GView.GetFocusedRowCellValue(colUGOVOR)
			sIBFU = GView.GetFocusedRowCellValue(colIBFU)

			Dim myReport As New ALFiskAdresarReport(sNaziv, sUlica, sGradZip, sUgovor, sIBFU, "")
			Dim printTool As New ReportPrintTool(myReport, False)

			If isDirect = False Then
				printTool.ShowRibbonPreview()
				printTool.PreviewRibbonForm.BringToFront()
			Else
				printTool.Print()
			End If

		End If

	End Sub

	''' <summary>
	''' Lists device counts for the current firm, filtered by Status. The service reports errors in
	''' two ways: as text in sError or as an exception. Either one shows a warning and returns
	''' before any report is built.
	''' </summary>
	Private Sub Broj_Uredjaja(ByVal Status As String)

		Dim ds As New DataSet
		Dim CService As New CloudAlati.CloudAlatiClient

		' Specify the credentials used to log in with the service
		CService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		CService.ClientCredentials.UserName.Password = gAutoLoginPassword

		CService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

		Dim sError As String = ""

		Try
			ds = CService.Fiskalizacija_BrojUredjaja(gFirmaGUID, Status, sError)

			If sError <> "" Then
				WarningMessage(sError)
				Exit Sub
			End If

		Catch ex As Exception
			WarningMessage(ex.ToString())
			Exit Sub
		Finally
			' A WCF channel in the Faulted state throws on Close, so it is aborted instead; the
			' Finally block also runs on the Exit Sub paths.
			If CService.State = System.ServiceModel.CommunicationState.Faulted Then
				CService.Abort()
			Else
				CService.Close()
			End If
		End Try

		' Renaming the service columns to F1–F4 matches the F-named columns that the other
		' LocalListReport tables in this file build. If SIFRA, NAZIV, STATUS or BROJ is missing
		' from the returned table, this line throws.
		ds.Tables(0).Columns("SIFRA").ColumnName = "F1"
		ds.Tables(0).Columns("NAZIV").ColumnName = "F2"
		ds.Tables(0).Columns("STATUS").ColumnName = "F3"
		ds.Tables(0).Columns("BROJ").ColumnName = "F4"
		ds.Tables(0).AcceptChanges()
		ds.AcceptChanges()

		Dim myReport As New LocalListReport("FISKALIZACIJA", "Šifra", "Naziv", "Status", "Broj", "", ds.Tables(0))
		Dim printTool As New ReportPrintTool(myReport, False)
		printTool.ShowRibbonPreview()
		printTool.PreviewRibbonForm.BringToFront()

		ds.Dispose()

	End Sub

	''' <summary>
	''' Compares every pair of visible rows by IBFU, so the work grows with the square of the row
	''' count. A value shared by k rows is appended k×(k−1) times; for example, two rows with the
	''' same IBFU add it twice, once from each side of the pair.
	''' </summary>
	Private Sub Dupli_IBFU()

		Dim i As Integer = 0
		Dim q As Integer = 0
		Dim sText As String = ""

		For i = 0 To GView.RowCount - 1
			For q = 0 To GView.RowCount - 1
				If GView.GetRowCellValue(i, colIBFU) = GView.GetRowCellValue(q, colIBFU) And i <> q Then
					sText = sText & GView.GetRowCellValue(i, colIBFU) & vbNewLine
				End If
			Next
		Next

		If sText = "" Then
			MsgBox("Nema duplig IBFU")
		Else
			MyNotePad(sText)
		End If

	End Sub

	''' <summary>
	''' Shows device counts per type. The table from the service is passed to the report unchanged.
	''' isAktivni only selects the title and column headers: the inactive variant leaves the fourth
	''' header blank, and both variants end with a total column.
	''' </summary>
	Private Sub Broj_Uredjaja_po_Tipu(isAktivni As Boolean)

		Dim ds As New DataSet
		Dim CService As New CloudAlati.CloudAlatiClient

		' Specify the credentials used to log in with the service
		CService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		CService.ClientCredentials.UserName.Password = gAutoLoginPassword

		CService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

		Dim sError As String = ""

		Try
			ds = CService.Fiskalizacija_Broj_Uredjaja_po_Tipu(gFirmaGUID, isAktivni, sError)

			If sError <> "" Then
				WarningMessage(sError)
				Exit Sub
			End If

		Catch ex As Exception
			WarningMessage(ex.ToString())
			Exit Sub
		Finally
			If CService.State = System.ServiceModel.CommunicationState.Faulted Then
				CService.Abort()
			Else
				CService.Close()
			End If
		End Try

		ds.Tables(0).AcceptChanges()
		ds.AcceptChanges()

		If isAktivni = True Then
			Dim myReport As New LocalListReport("FISKALIZACIJA Aktivni", "TIP", "FISKALIZOVAN", "BESPLATAN", "LIMBO", "UKUPNO", ds.Tables(0))
			Dim printTool As New ReportPrintTool(myReport, False)
			printTool.ShowRibbonPreview()
			printTool.PreviewRibbonForm.BringToFront()
			ds.Dispose()
		Else
			Dim myReport As New LocalListReport("FISKALIZACIJA Neaktivni", "TIP", "DE-FISKALIZOVAN", "PROSLIJEĐEN", "", "UKUPNO", ds.Tables(0))
			Dim printTool As New ReportPrintTool(myReport, False)
			printTool.ShowRibbonPreview()
			printTool.PreviewRibbonForm.BringToFront()
			ds.Dispose()
		End If

	End Sub

	''' <summary>
	''' Copies each visible grid row into a five-column string table for the list report, so the
	''' report shows the current filter and sort order.
	''' </summary>
	Private Sub Lista()

		Dim iTable As New DataTable

		iTable.Columns.Add("F1", GetType(String))
		iTable.Columns.Add("F2", GetType(String))
		iTable.Columns.Add("F3", GetType(String))
		iTable.Columns.Add("F4", GetType(String))
		iTable.Columns.Add("F5", GetType(String))

		Dim iRow As DataRow
		Dim i As Integer

		For i = 0 To GView.RowCount - 1

			iRow = iTable.NewRow
			iRow("F1") = GView.GetRowCellValue(i, colP_NAZIV)
			iRow("F2") = GView.GetRowCellValue(i, colIBFU)
			iRow("F3") = GView.GetRowCellValue(i, colMJESTO)

			' Checking for a blank value before CDate keeps null or empty dates from being
			' converted. A filled date is formatted as a short date in the current culture.
			If NullToPrazno(GView.GetRowCellValue(i, colTEH_DATUM)) = "" Then
				iRow("F4") = ""
			Else
				iRow("F4") = (FormatDateTime(CDate(GView.GetRowCellValue(i, colTEH_DATUM)), DateFormat.ShortDate))
			End If

			iRow("F5") = GView.GetRowCellValue(i, colTEH_STATUS)

			iTable.Rows.Add(iRow)

		Next

		iTable.AcceptChanges()

		Dim myReport As New LocalListReport("Fiskalizacija - Lista", "Partner", "IBFU", "Mjesto", "Datum", "Status", iTable)
		Dim printTool As New ReportPrintTool(myReport, False)
		printTool.ShowRibbonPreview()
		printTool.PreviewRibbonForm.BringToFront()

		iTable.Dispose()

	End Sub

	''' <summary>
	''' Prints the service intake form for the focused row. The partner line is built as "name,
	''' city". Only the fiscalisation date and the two service fields pass through NullToPrazno.
	''' isPovrat is passed to the report unchanged.
	''' </summary>
	Private Sub Preuzimanje_na_Servis(Optional isPovrat As Int16 = 0)

		Dim sPartner As String = GView.GetFocusedRowCellValue(colP_NAZIV) & ", " & GView.GetFocusedRowCellValue(colG_GRADIME)
		Dim sMjesto As String = GView.GetFocusedRowCellValue(colMJESTO)
		Dim sIBFU As String = GView.GetFocusedRowCellValue(colIBFU)
		Dim slUgovor As String = GView.GetFocusedRowCellValue(colUGOVOR)
		Dim sDatFisk As String = NullToPrazno(GView.GetFocusedRowCellValue(colDAT_FIS))
		Dim sStatus As String = GView.GetFocusedRowCellValue(colSTATUS)
		Dim sDatPrimanjeServis As String = NullToPrazno(GView.GetFocusedRowCellValue(colSERVISDATUM))
		Dim sNapomenaTehnica As String = NullToPrazno(GView.GetFocusedRowCellValue(colSERVISNAPOMENA))

		Dim myReport As New Fisk_PreuzimanjeNaServis_Report(sPartner, sMjesto, sIBFU, slUgovor, sDatFisk, sStatus, sDatPrimanjeServis, sNapomenaTehnica, isPovrat)
		Dim printTool As New ReportPrintTool(myReport, False)
		printTool.ShowRibbonPreview()
		printTool.PreviewRibbonForm.BringToFront()

	End Sub

	''' <summary>
	''' Works the same way as Lista, but the fourth and fifth columns come from the service date and
	''' service note instead of the technical date and status.
	''' </summary>
	Private Sub Uredjaji_na_Servisu()

		Dim iTable As New DataTable

		iTable.Columns.Add("F1", GetType(String))
		iTable.Columns.Add("F2", GetType(String))
		iTable.Columns.Add("F3", GetType(String))
		iTable.Columns.Add("F4", GetType(String))
		iTable.Columns.Add("F5", GetType(String))

		Dim iRow As DataRow
		Dim i As Integer

		For i = 0 To GView.RowCount - 1

			iRow = iTable.NewRow
			iRow("F1") = GView.GetRowCellValue(i, colP_NAZIV)
			iRow("F2") = GView.GetRowCellValue(i, colIBFU)
			iRow("F3") = GView.GetRowCellValue(i, colMJESTO)

			If NullToPrazno(GView.GetRowCellValue(i, colSERVISDATUM)) = "" Then
				iRow("F4") = ""
			Else
				iRow("F4") = (FormatDateTime(CDate(GView.GetRowCellValue(i, colSERVISDATUM)), DateFormat.ShortDate))
			End If

			iRow("F5") = GView.GetRowCellValue(i, colSERVISNAPOMENA)

			iTable.Rows.Add(iRow)

		Next

		iTable.AcceptChanges()

		Dim myReport As New LocalListReport("Uređaji na Servisu", "Partner", "IBFU", "Mjesto", "Datum Servisa", "Status Servisa", iTable)
		Dim printTool As New ReportPrintTool(myReport, False)
		printTool.ShowRibbonPreview()
		printTool.PreviewRibbonForm.BringToFront()

		iTable.Dispose()

	End Sub

	''' <summary>
	''' Collects the e-mail address of each visible row's partner into one semicolon-separated
	''' string and opens it in a notepad. Blank partner codes and blank addresses are skipped.
	''' </summary>
	Private Sub Pripremi_Email_Adrese()

		Dim i As Integer = 0
		Dim sPartner As String = ""
		Dim iPartner As classPartneri
		Dim sTxt As String = ""

		For i = 0 To GView.RowCount - 1

			sPartner = NullToPrazno(GView.GetRowCellValue(i, colPARTNER)).Trim()
			If sPartner <> "" Then
				iPartner = New classPartneri(sPartner)
				If iPartner IsNot Nothing Then
					If NullToPrazno(iPartner.Email).Trim() <> "" Then
						If sTxt = "" Then
							sTxt = NullToPrazno(iPartner.Email).Trim()
						Else
							sTxt = sTxt & ";" & NullToPrazno(iPartner.Email).Trim()
						End If
						' The break depends on the row index, not on how many addresses were
						' added. With every row holding an address, a blank line follows the 31st
						' address (i = 30), then the 61st (i = 60). Rows that were skipped shift
						' where these breaks fall.
						If i Mod 30 = 0 AndAlso i <> 0 Then
							sTxt = sTxt + vbNewLine + vbNewLine
						End If

					End If
				End If
				iPartner.Dispose()
			End If

		Next

		If sTxt <> "" Then
			MyNotePad(sTxt)
		End If

	End Sub

	''' <summary>
	''' Restores settings only when the layout file exists. Deleting that file therefore also stops
	''' the size and location from being restored.
	''' </summary>
	Private Sub LoadUserSettings()

		If File.Exists(putDoXML) = True Then

			' ForceInitialize creates the grid before the layout is applied from the XML file.
			GControl.ForceInitialize()
			GView.RestoreLayoutFromXml(putDoXML)

			' The keys are composed as "UserID|FormName|Setting". A missing key or a non-numeric
			' value is silently ignored, and the form's current values are kept.
			Try
				Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
				Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
				Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
			Catch ex As Exception
			End Try

		End If

	End Sub

	''' <summary>
	''' Saves the layout and three window settings under the same key pattern that LoadUserSettings
	''' reads back.
	''' </summary>
	Private Sub SaveUserSettings()

		' The column filter is cleared before saving, so the saved layout never carries a filter.
		' This also clears the filter on the live view.
		GView.ClearColumnsFilter()
		GView.SaveLayoutToXml(putDoXML)

		Dim pSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
		pSetting.SettingName = "Size"
		pSetting.Value1 = CStr(Me.ClientSize.Width)
		pSetting.Value2 = CStr(Me.ClientSize.Height)
		GetUser.UserSettings.Save(pSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

		pSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
		pSetting.SettingName = "Location"
		pSetting.Value1 = CStr(Me.Location.X)
		pSetting.Value2 = CStr(Me.Location.Y)
		GetUser.UserSettings.Save(pSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

		pSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
		pSetting.SettingName = "StartUp"
		' StartUp is stored as 0, which is FormStartPosition.Manual. When restored, it lets the
		' saved Location take effect.
		pSetting.Value1 = CStr(0) 'Nema Nikakvog Value-a
		pSetting.Value2 = CStr(0)
		GetUser.UserSettings.Save(pSetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

	End Sub

	''' <summary>
	''' Deletes the saved layout and closes the form. If no layout file exists, the form stays open.
	''' </summary>
	Private Sub DeleteUserSettings()

		If File.Exists(putDoXML) = True Then
			File.Delete(putDoXML)
			Me.Close()
		End If

	End Sub

#End Region

	''' <summary>
	''' Loads the firm's records from the service and binds them to the grid. For each visible row,
	''' it then counts the rows sharing the same IBFU (I), partner (P) and contract (U). Each count
	''' includes the row itself, so a unique value gives 1, and three rows sharing a partner each
	''' get P = 3.
	''' </summary>
	Private Sub PopulateGrid()

		Cursor.Current = Cursors.WaitCursor

		Dim ds As New DataSet
		Dim CService As New CloudAlati.CloudAlatiClient

		' Specify the credentials used to log in with the service
		CService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		CService.ClientCredentials.UserName.Password = gAutoLoginPassword

		CService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

		Dim sError As String = String.Empty

		Dim i As Integer = 0
		Dim q As Integer = 0
		Dim ic As Integer = 0
		Dim pc As Integer = 0
		Dim uc As Integer = 0

		Try
			ds = CService.Fiskalizacija_PopulateGRID(gFirmaGUID, sError)

			If sError <> "" Then
				Cursor.Current = Cursors.Default
				WarningMessage(sError)
				Exit Sub
			Else
				' The count columns are added on the client and set to 1 so every row has a value
				' before the real counts are written.
				ds.Tables(0).Columns.Add("I", GetType(Int32))
				ds.Tables(0).Columns.Add("P", GetType(Int32))
				ds.Tables(0).Columns.Add("U", GetType(Int32))

				For i = 0 To ds.Tables(0).Rows.Count - 1
					ds.Tables(0).Rows(i).Item("I") = 1
					ds.Tables(0).Rows(i).Item("P") = 1
					ds.Tables(0).Rows(i).Item("U") = 1
				Next

				ds.Tables(0).AcceptChanges()
				ds.AcceptChanges()

			End If

		Catch ex As Exception
			Cursor.Current = Cursors.Default
			WarningMessage(ex.ToString())
			Exit Sub

		Finally
			If CService.State = System.ServiceModel.CommunicationState.Faulted Then
				CService.Abort()
			Else
				CService.Close()
			End If
		End Try

		' A copy is bound so that the service DataSet can be disposed on the next line without
		' affecting the grid.
		GControl.DataSource = ds.Tables(0).Copy()
		ds.Dispose()

		' The nested loops run over view rows, which makes the work quadratic in the row count.
		' The counts cover only rows visible under the filter active at this moment.
		For i = 0 To GView.RowCount - 1

			ic = 0
			pc = 0
			uc = 0

			For q = 0 To GView.RowCount - 1
				If GView.GetRowCellValue(i, colIBFU) = GView.GetRowCellValue(q, colIBFU) Then
					ic = ic + 1
				End If

				If GView.GetRowCellValue(i, colPARTNER) = GView.GetRowCellValue(q, colPARTNER) Then
					pc = pc + 1
				End If

				If GView.GetRowCellValue(i, colUGOVOR) = GView.GetRowCellValue(q, colUGOVOR) Then
					uc = uc + 1
				End If

			Next

			GView.SetRowCellValue(i, colI, ic)
			GView.SetRowCellValue(i, colP, pc)
			GView.SetRowCellValue(i, colU, uc)

		Next

		GView.RefreshData()

		Cursor.Current = Cursors.Default

	End Sub

#End Region

#Region "EVENTS"

	''' <summary>
	''' Colours the BOJA cell by the text in colSTATUS. Values must match exactly, including the
	''' trailing " &gt;" on the PROSLIJEĐEN value, and any other status turns red. The TEH_BOJA cell
	''' is coloured by its own letter code, and B or an unknown code stays transparent. Negative row
	''' handles, such as group rows, are skipped.
	''' </summary>
	Private Sub GView_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GView.CustomDrawCell

		If e.Column.FieldName = "BOJA" Then
			If e.RowHandle >= 0 Then

				Dim iCheck As Object

				iCheck = GView.GetRowCellValue(e.RowHandle, colSTATUS)

				If iCheck = "FISKALIZOVAN" Then
					e.Appearance.BackColor = Color.Green
				ElseIf iCheck = "DE-FISKALIZOVAN" Then
					e.Appearance.BackColor = Color.Blue
				ElseIf iCheck = "PROSLIJEĐEN >" Then
					e.Appearance.BackColor = Color.Khaki
				ElseIf iCheck = "BESPLATAN" Then
					e.Appearance.BackColor = Color.Purple
				Else
					e.Appearance.BackColor = Color.Red
				End If

			End If

		ElseIf e.Column.FieldName = "TEH_BOJA" Then
			If e.RowHandle >= 0 Then

				Dim iCheck As Object = GView.GetRowCellValue(e.RowHandle, colTEH_BOJA)

				If iCheck = "B" Then
					e.Appearance.BackColor = Color.Transparent
				ElseIf iCheck = "C" Then
					e.Appearance.BackColor = Color.Red
				ElseIf iCheck = "Z" Then
					e.Appearance.BackColor = Color.Green
				ElseIf iCheck = "P" Then
					e.Appearance.BackColor = Color.Blue
				Else
					e.Appearance.BackColor = Color.Transparent
				End If

			End If
		End If

	End Sub

	''' <summary>
	''' Enter opens the focused record for editing, and Delete deletes it.
	''' </summary>
	Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown

		Select Case e.KeyCode
			Case Keys.Enter
				Izmjeni()
			Case Keys.Delete
				Brisi()
		End Select

	End Sub

	Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick

		' Only a left double-click on a data row opens it for editing; group and other rows with
		' negative handles are ignored.
		If e.Button = MouseButtons.Left And e.Clicks >= 2 Then

			If (e.RowHandle >= 0) Then
				Izmjeni()
			End If

		End If

	End Sub

	Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
		Novi()
	End Sub

	Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
		Izmjeni()
	End Sub

	Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
		Brisi()
	End Sub

	Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click

		' While the edit panel is shown, this button has been relabelled by LockBasicWindow and
		' saves the record instead of printing.
		If isLockedWindow = True Then
			Snimi()
			Exit Sub
		End If

		Printaj()

	End Sub

	Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

		' In edit mode, exit cancels the edit and returns to the grid instead of closing the form.
		If isLockedWindow = True Then
			Call Sviraj("OTKAZ")
			Call LockBasicWindow(False)
		Else
			Call Sviraj("IZLAZ")
			Me.Close()
		End If

	End Sub

	''' <summary>
	''' Switches between edit mode (true) and grid mode (false). Edit mode hides the grid and the
	''' new, edit and delete buttons, shows xTC at the top-left, and relabels the print and exit
	''' buttons; grid mode reverses each of these changes.
	''' </summary>
	Private Sub LockBasicWindow(ulaz As Boolean)

		If ulaz = True Then

			isLockedWindow = True    'pali glavni lock kontrole

			xTC.Location = New Point(12, 12)

			GControl.Visible = False
			xTC.Visible = True

			btnNovi.Visible = False
			btnIzmjeni.Visible = False
			btnBrisi.Visible = False

			btnPrintaj.Enabled = True
			btnPrintaj.Text = LR(162) 'Snimi
			btnIzlaz.Text = LR(15) 'Otkaži
			cboOpcije.Visible = False

		Else

			isLockedWindow = False   'gasi glavni lock kontrole

			GControl.Visible = True
			xTC.Visible = False

			btnNovi.Visible = True
			btnIzmjeni.Visible = True
			btnBrisi.Visible = True

			btnPrintaj.Text = LR(160) 'Printaj
			btnIzlaz.Text = LR(56, 1) 'Izlaz
			cboOpcije.Visible = True

			' When myID is -1, focus goes to the new-record button; otherwise it returns to the
			' grid.
			If myID = -1 Then
				btnNovi.Focus()
			Else
				GControl.Focus()
			End If

		End If

	End Sub

#End Region

End Class
