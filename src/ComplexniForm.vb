' Edits, for the article focused in the master grid, a list of component rows (a second article
' with price, frequency, quantity and flags) that are stored through the CloudHotel service. Load
' fills the lookups and the master grid, then loads the detail grid for the focused master row,
' and every later master focus change reloads it. Novi and Izmjeni lock the window into an edit
' panel, where the print button saves through Snimi and the exit button cancels. Snimi writes the
' row to the service and then copies it into the local detail table instead of reloading. The
' fields isNew, MyID and myRowIndex carry the edit state from Novi or Izmjeni to Snimi.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Public Class ComplexniForm
	''' <summary>
	''' Grid layout file for the detail view: LoadUserSettings restores it only if it exists,
	''' SaveUserSettings writes it and DeleteUserSettings removes it.
	''' </summary>
	Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_ComplexniForm_GV.xml"

	''' <summary>
	''' MyTip is shown in browse mode and MyTip2 in edit mode by LockBasicWindow; both start from
	''' the same call.
	''' </summary>
	Private MyTip As String = LR(1669, -1)
	Private MyTip2 As String = LR(1669, -1)
	Friend myPosiljalac As String = ""
	Private isLockedWindow As Boolean
	Private isNew As Boolean
	Private MyID As Integer = -1
	''' <summary>
	''' Grid row handle of the row being edited or deleted; for a new row it is 0 until Snimi
	''' locates the saved row.
	''' </summary>
	Dim myRowIndex As Integer
	''' <summary>
	''' Stays true until the master grid is filled, so the focus-change and options handlers ignore
	''' events raised while the controls are being populated.
	''' </summary>
	Dim isLoading As Boolean = True

	Private dsArtikal As New DataSet()
	Private dvManagerArtikal As DataViewManager
	Private dvArtikal As DataView

	''' <summary>
	''' Detail rows for the focused master article; each PopulateGridArtikal2 call replaces it, and
	''' ButtonsEnabled counts its view dvArtikal2.
	''' </summary>
	Private dsArtikal2 As New DataSet()
	Private dvManagerArtikal2 As DataViewManager
	Private dvArtikal2 As DataView

	Private Sub ComplexniForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
		fHotComplex = Nothing
	End Sub
	Private Sub ComplexniForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		isLoading = True
		' Layout is restored before the grids are filled. Once isLoading is false, master focus
		' changes reload the detail grid, so the first detail load is done explicitly here.
		LoadUserSettings()
		Resursi()
		PopulateComboOpcije()
		PopulateCBOArtikal2()
		PopulateCBOFreq()
		PopulateGridArtikal()
		isLoading = False
		PopulateGridArtikal2()
		ButtonsEnabled()
		' Quantity, frequency, in-price, voucher and active controls and columns are hidden, yet
		' ClearFields, LoadFields and Snimi still set and send their values.
		lblKol.Visible = False
		seKol.Visible = False
		col_COM_KOL.Visible = False
		lblFreq.Visible = False
		cboFreq.Visible = False
		col_COM_FREQ.Visible = False
		ceUCijeni.Visible = False
		col_COM_UCIJENI.Visible = False
		ceVaucher.Visible = False
		col_COM_VAUCHER.Visible = False
		ceAktivno.Visible = False
	End Sub

	Private Sub Resursi()
		Text = LR(1610, -1) & " - " & gHotel_ObjekatNaziv
		lblTIP.Text = MyTip
		xTP1.Text = LR(628, -1)
		btnNovi.Text = LR(157, 0)
		btnIzmjeni.Text = LR(158, 0)
		btnPrintaj.Text = LR(160, 0)
		btnBrisi.Text = LR(159, 0)
		btnIzlaz.Text = LR(56, 1)
		lblArtikal2.Text = LR(347, -1)
		lblCijena.Text = LR(824, -1) & " " & LR(922, -1)
		lblFreq.Text = LR(1589, -1)
		ceUCijeni.Text = LR(1590, -1)
		lblKol.Text = LR(929, -1)
		ceAktivno.Text = LR(1920, -1)
		ceVaucher.Text = LR(1175, -1)

		col_ART_SIFRA.Caption = LR(347, -1)
		col_ART_NAZIV.Caption = LR(336, -1)
		col_Ima.Caption = " "
		col_MPC.Caption = LR(1216, -1)
		col_COM_ID.Caption = "ID"
		col_COM_ARTIKAL2.Caption = LR(347, -1)
		col_ART_NAZIV2.Caption = LR(336, -1)
		col_COM_CIJENA.Caption = LR(824, -1) & " " & LR(922, -1)
		col_COM_FREQ.Caption = LR(1589, -1)
		col_COM_UCIJENI.Caption = LR(1590, -1)
		col_COM_KOL.Caption = LR(929, -1)
		col_COM_VAUCHER.Caption = LR(1175, -1)

	End Sub

	''' <summary>
	''' Edit, delete and print need at least one detail row; btnNovi is left as it is.
	''' </summary>
	Private Sub ButtonsEnabled()
		If dvArtikal2 Is Nothing OrElse dvArtikal2.Count = 0 Then
			btnIzmjeni.Enabled = False
			btnBrisi.Enabled = False
			btnPrintaj.Enabled = False
		Else
			btnIzmjeni.Enabled = True
			btnBrisi.Enabled = True
			btnPrintaj.Enabled = True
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
		' While the window is locked this button carries the save caption, so it saves instead of
		' printing.
		If isLockedWindow = True Then
			Snimi()
			Return
		End If
		Printaj()
	End Sub

	Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
		' In edit mode the exit button cancels, unlocking without saving; otherwise it closes the
		' form.
		If isLockedWindow = True Then
			Sviraj("OTKAZ")
			LockBasicWindow(False)
		Else
			Sviraj("IZLAZ")
			Close()
		End If
	End Sub

	Private Sub PopulateGridArtikal()
		' Each service call builds its own client with the auto-login credentials, and closes it
		' only when the call succeeds.
		Dim c As New CloudHotel.CloudHotelClient
		c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		c.ClientCredentials.UserName.Password = gAutoLoginPassword
		c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
		Try
			dsArtikal = c.Complexi_PopulateGridArtikal(gFirmaGUID, gHotel_SkladisteID)
			c.Close()
		Catch ex2 As Net.WebException
			GlobalServiceMessage("RatesForm-PopulateGridTipKat", ex2.ToString)
			Return
		Catch ex As Exception
			WarningMessage(ex.ToString)
			Return
		End Try
		dvManagerArtikal = New DataViewManager(dsArtikal)
		dvArtikal = dvManagerArtikal.CreateDataView(dsArtikal.Tables(0))
		GCArtikal.DataSource = dvArtikal
	End Sub

	Private Sub PopulateGridArtikal2()
		' Clearing first, then calling ButtonsEnabled, empties the bound detail view and disables
		' the buttons, so a missing master row or a failed call leaves no stale rows behind.
		dsArtikal2.Clear()
		ButtonsEnabled()
		' ART_SIFRA of the focused master row; null becomes empty through NullToPrazno, which
		' means there is no row and nothing is loaded.
		Dim sArtSifra As String = NullToPrazno(DirectCast(GCArtikal.FocusedView, ColumnView).GetRowCellValue(DirectCast(GCArtikal.FocusedView, ColumnView).FocusedRowHandle, col_ART_SIFRA))
		If sArtSifra = "" Then Return
		Dim c As New CloudHotel.CloudHotelClient
		c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		c.ClientCredentials.UserName.Password = gAutoLoginPassword
		c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
		Dim sMessage As String = ""
		Try
			dsArtikal2 = c.Complexi_PopulateGridArtikal2(gFirmaGUID, gHotel_ObjekatID, sArtSifra, sMessage)
			c.Close()
			' A non-empty sMessage after the call is shown as a warning and the new rows are not
			' bound.
			If sMessage <> "" Then
				WarningMessage("sMessage:" & sMessage)
				Return
			End If
		Catch exw As Net.WebException
			GlobalServiceMessage("exw:RatesForm-PopulateGridTipKat", exw.ToString)
			Return
		Catch ex As Exception
			WarningMessage("ex:" & ex.ToString)
			Return
		End Try
		' The stored COM_FREQ value is replaced by display text. "0" maps to LR(1591) and any
		' other value to LR(1592), the same two texts as the cboFreq lookup rows 0 and 1.
		For i As Integer = 0 To dsArtikal2.Tables(0).Rows.Count - 1
			If dsArtikal2.Tables(0).Rows(i)("COM_FREQ") = "0" Then
				dsArtikal2.Tables(0).Rows(i)("COM_FREQ") = LR(1591, -1)
			Else
				dsArtikal2.Tables(0).Rows(i)("COM_FREQ") = LR(1592, -1)
			End If
		Next
		dvManagerArtikal2 = New DataViewManager(dsArtikal2)
		dvArtikal2 = dvManagerArtikal2.CreateDataView(dsArtikal2.Tables(0))
		' Setting the source to Nothing first makes the grid rebind to the newly created view.
		GCArtikal2.DataSource = Nothing
		GCArtikal2.DataSource = dvArtikal2
		ButtonsEnabled()
	End Sub

	''' <summary>
	''' Frequency lookup with value 0 or 1 and the display texts that PopulateGridArtikal2 and Snimi
	''' also put into COM_FREQ.
	''' </summary>
	Private Sub PopulateCBOFreq()
		Dim cbo As New DataTable
		cbo = New DataTable
		cbo.Columns.Add("VM", Type.GetType("System.Int16"))
		cbo.Columns.Add("DM", Type.GetType("System.String"))
		cbo.Rows.Add(New String() {0, LR(1591, -1)})
		cbo.Rows.Add(New String() {1, LR(1592, -1)})
		cboFreq.Properties.DataSource = cbo
		cboFreq.Properties.ValueMember = "VM"
		cboFreq.Properties.DisplayMember = "DM"
		Dim column As New LookUpColumnInfo("DM", "", 80)
		cboFreq.Properties.Columns.Add(column)
		cbo.Dispose()
	End Sub

	''' <summary>
	''' Component article lookup from Rates_PopulateCBOUsluge. VM is the value saved as
	''' COM_ARTIKAL2, and SKC_CIJENASA, shown with two decimals and right-aligned, is the price
	''' copied by cboArtikal2_EditValueChanged.
	''' </summary>
	Private Sub PopulateCBOArtikal2()
		Dim c As New CloudHotel.CloudHotelClient
		c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		c.ClientCredentials.UserName.Password = gAutoLoginPassword
		c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
		Dim cbo As DataTable
		Try
			cbo = c.Rates_PopulateCBOUsluge(gFirmaGUID, gHotel_SkladisteID).Tables(0)
			c.Close()
		Catch ex2 As Net.WebException
			GlobalServiceMessage("RatesForm-ComplexniForm", ex2.ToString)
			Return
		Catch ex As Exception
			WarningMessage(ex.ToString)
			Return
		End Try
		cboArtikal2.Properties.DataSource = cbo
		cboArtikal2.Properties.ValueMember = "VM"
		cboArtikal2.Properties.DisplayMember = "DM"
		Dim column As New LookUpColumnInfo("ART_SIFRA", "", 80)
		cboArtikal2.Properties.Columns.Add(column)
		column = New LookUpColumnInfo("ART_NAZIV", "", 280)
		cboArtikal2.Properties.Columns.Add(column)
		column = New LookUpColumnInfo("SKC_CIJENASA", "", 80)
		column.FormatType = DevExpress.Utils.FormatType.Custom
		column.FormatString = "N2"
		column.Alignment = DevExpress.Utils.HorzAlignment.Far
		cboArtikal2.Properties.Columns.Add(column)
		cbo.Dispose()
	End Sub

	''' <summary>
	''' Options lookup where value 0 saves the layout and window settings and value 1 deletes the
	''' layout file.
	''' </summary>
	Private Sub PopulateComboOpcije()
		Dim cbo As New DataTable("Opcije")
		cbo.Columns.Add("ID", Type.GetType("System.Int16"))
		cbo.Columns.Add("Naziv", Type.GetType("System.String"))
		Dim row As DataRow = cbo.NewRow
		row("ID") = 0
		row("Naziv") = LR(61, -1)
		cbo.Rows.Add(row)
		row = cbo.NewRow
		row("ID") = 1
		row("Naziv") = LR(62, -1)
		cbo.Rows.Add(row)
		cboOpcije.Properties.DataSource = cbo
		cboOpcije.Properties.DisplayMember = "Naziv"
		cboOpcije.Properties.ValueMember = "ID"
		Dim Column As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
		cboOpcije.Properties.Columns.Add(Column)
	End Sub

	Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
		If isLoading = True Then Return
		Dim OpcijeVrijednost As Object = cboOpcije.EditValue
		' Resetting EditValue at the end raises this event again with Nothing, which exits here.
		If OpcijeVrijednost Is Nothing Then Exit Sub
		Select Case OpcijeVrijednost.ToString
			Case "0"
				SaveUserSettings()
			Case "1"
				DeleteUserSettings()
		End Select
		' Clearing the value lets the same option be chosen again.
		cboOpcije.EditValue = Nothing
	End Sub

	Private Sub LoadUserSettings()
		If IO.File.Exists(putDoXML) Then
			' The grid control is initialised before the layout is restored into its view.
			GCArtikal2.ForceInitialize()
			GView.RestoreLayoutFromXml(putDoXML)
			Try
				' Settings are keyed as "UserID|form Name|setting", for example
				' "<id>|<Name>|Size". Any failure here is swallowed, so the designer size and
				' position remain.
				StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "StartUp").Value1)
				ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Size").Value2))
				Location = New System.Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Location").Value2))
			Catch ex As Exception
			End Try
		End If
	End Sub

	Private Sub SaveUserSettings()
		GView.SaveLayoutToXml(putDoXML)
		Dim userSettingsType As New classUserSettings(GetUser.UserID, Name.ToString)
		userSettingsType.SettingName = "Size"
		userSettingsType.Value1 = ClientSize.Width
		userSettingsType.Value2 = ClientSize.Height
		GetUser.UserSettings.Save(userSettingsType, GetUser.UserID & "|" & Name.ToString & "|" & "Size")
		userSettingsType = New classUserSettings(GetUser.UserID, Name.ToString)
		userSettingsType.SettingName = "Location"
		userSettingsType.Value1 = Location.X
		userSettingsType.Value2 = Location.Y
		GetUser.UserSettings.Save(userSettingsType, GetUser.UserID & "|" & Name.ToString & "|" & "Location")
		userSettingsType = New classUserSettings(GetUser.UserID, Name.ToString)
		userSettingsType.SettingName = "StartUp"
		' StartUp is saved as 0 and restored as StartPosition on the next load.
		userSettingsType.Value1 = 0
		userSettingsType.Value2 = 0
		GetUser.UserSettings.Save(userSettingsType, GetUser.UserID & "|" & Name.ToString & "|" & "StartUp")
	End Sub

	Private Sub DeleteUserSettings()
		' The form closes only when a layout file existed, so the next opening uses the designer
		' layout.
		If IO.File.Exists(putDoXML) Then
			IO.File.Delete(putDoXML)
			Close()
		End If
	End Sub

	Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
		' Enter edits and Delete deletes the focused detail row; both actions check their button's
		' Enabled state first.
		Select Case e.KeyCode
			Case Keys.Enter
				Izmjeni()
			Case Keys.Delete
				Brisi()
		End Select
	End Sub

	Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick
		' Only a left double-click on a data row (handle 0 or above) opens editing.
		If DirectCast(e, MouseEventArgs).Button = Windows.Forms.MouseButtons.Left And DirectCast(e, MouseEventArgs).Clicks >= 2 AndAlso e.RowHandle >= 0 Then
			Izmjeni()
		End If
	End Sub

	Private Sub LockBasicWindow(ulaz As Boolean)
		' Locking disables the master grid, replaces the detail grid with the edit panel xTC at a
		' fixed position, hides new, edit and delete, and turns print into save. Unlocking
		' reverses this and recomputes the buttons.
		If ulaz = True Then
			isLockedWindow = True
			lblTIP.Text = MyTip2
			GCArtikal.Enabled = False
			xTC.Location = New Point(296, 100)
			GCArtikal2.Visible = False
			xTC.Visible = True
			btnNovi.Visible = False
			btnIzmjeni.Visible = False
			btnBrisi.Visible = False
			btnPrintaj.Enabled = True
			btnPrintaj.Text = LR(162, 0)
			btnIzlaz.Text = LR(15, 0)
			cboOpcije.Visible = False
		Else
			isLockedWindow = False
			GCArtikal.Enabled = True
			lblTIP.Text = MyTip
			GCArtikal2.Visible = True
			xTC.Visible = False
			btnNovi.Visible = True
			btnIzmjeni.Visible = True
			btnBrisi.Visible = True
			btnPrintaj.Text = LR(160, 0)
			btnIzlaz.Text = LR(56, 1)
			cboOpcije.Visible = True
			ButtonsEnabled()
		End If
	End Sub

	''' <summary>
	''' Defaults: no article, price 0, frequency 0, in-price checked, quantity 1, active checked,
	''' voucher unchecked.
	''' </summary>
	Private Sub ClearFields()
		cboArtikal2.EditValue = Nothing
		ceCijena.Text = FormatNumber(0, 2)
		cboFreq.EditValue = CShort(0)
		ceUCijeni.Checked = True
		seKol.Text = FormatNumber(1, 2)
		ceAktivno.Checked = True
		ceVaucher.Checked = False
	End Sub

	Private Sub Novi()
		If btnNovi.Enabled = True Then
			LockBasicWindow(True)
			ClearFields()
			cboArtikal2.Focus()
			isNew = True
			' isNew true with MyID -1 makes Snimi send an insert and add a new local row.
			myRowIndex = 0
			MyID = -1
		End If
	End Sub

	Private Sub Izmjeni()
		If btnIzmjeni.Enabled = True Then
			' Fields are cleared before LoadFields so that values the service does not return keep
			' their defaults; the row handle is kept so Snimi updates that same DataRow.
			ClearFields()
			LockBasicWindow(True)
			Dim ComID As Integer = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, col_COM_ID))
			LoadFields(ComID)
			myRowIndex = GView.FocusedRowHandle
			isNew = False
		End If
	End Sub

	Private Sub LoadFields(ID As Integer)
		' MyID is set before the call, so it keeps the ID even if loading fails.
		MyID = ID
		Dim ds As New DataTable
		Dim c As New CloudHotel.CloudHotelClient
		c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		c.ClientCredentials.UserName.Password = gAutoLoginPassword
		c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
		Try
			ds = c.Complexi_LoadFields(gFirmaGUID, ID).Tables(0)
			c.Close()
		Catch ex2 As Net.WebException
			GlobalServiceMessage("ComplexniForm-LoadFields", ex2.ToString)
			Return
		Catch ex As Exception
			WarningMessage(ex.ToString)
			Return
		End Try
		' If several rows come back the last one wins; with none, the cleared defaults remain.
		For i As Integer = 0 To ds.Rows.Count - 1
			' Setting the article fires cboArtikal2_EditValueChanged, which writes the list price;
			' the stored price on the next line then overwrites it.
			cboArtikal2.EditValue = ds.Rows(i)("COM_ARTIKAL2")
			ceCijena.Text = FormatNumber(ds.Rows(i)("COM_CIJENA"), 2)
			cboFreq.EditValue = ds.Rows(i)("COM_FREQ")
			ceUCijeni.Checked = CBool(ds.Rows(i)("COM_UCIJENI"))
			seKol.Text = FormatNumber(ds.Rows(i)("COM_KOL"), 2)
			ceAktivno.Checked = CBool(ds.Rows(i)("COM_Aktivno"))
			ceVaucher.Checked = CBool(ds.Rows(i)("COM_VAUCHER"))
		Next
		ds.Dispose()
	End Sub

	Private Sub Printaj()
		Dim Header1 As String = "Line.System - " & GetFirma.FirmaIme
		Dim Header2 As String
		Dim tbl As String = ""
		Dim Header3 As String = My.Application.Info.Copyright
		Dim Footer1 As String = "[Page # of Pages #]"
		Dim Footer2 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
		Dim sRez As String = CStr(DirectCast(GCArtikal.FocusedView, ColumnView).GetRowCellValue(DirectCast(GCArtikal.FocusedView, ColumnView).FocusedRowHandle, col_ART_NAZIV))
		Header2 = LR(2692, -1) & " - " & sRez
		If GetFirma.DatumNaDokumentima = True Then
			Footer2 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & CStr(Now)
		Else
			Footer2 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
		End If
		Dim TabHeader As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
		TabHeader.Header.Content.Clear()
		TabHeader.Footer.Content.Clear()
		TabHeader.Header.Content.AddRange(New String() {Header1, Header2, tbl})
		TabHeader.Footer.Content.AddRange(New String() {Header3, Footer1, Footer2})
		PrintableComponentLink1.CreateDocument()
		PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
	End Sub

	Private Sub Brisi()
		If btnBrisi.Enabled = True Then
			Dim RowID As Integer
			Dim Naziv As String = ""
			' A row with COM_ID 0 is skipped without prompting. The service deletes by ID, and on
			' an empty reply the row is removed from the local table rather than reloaded.
			RowID = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, col_COM_ID))
			Naziv = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_ART_NAZIV2))
			myRowIndex = 0
			If RowID = 0 Then Exit Sub
			ShowYesNo(LR(2362, -1), Naziv, LR(21, -1), False)
			' gYesNo holds the answer from ShowYesNo; a "no" ends the method with nothing deleted.
			If gYesNo = False Then Return
			myRowIndex = GView.FocusedRowHandle
			Dim sMessage As String = ""
			Dim c As New CloudHotel.CloudHotelClient
			c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
			c.ClientCredentials.UserName.Password = gAutoLoginPassword
			c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
			Try
				sMessage = c.Complexi_Brisi(gFirmaGUID, RowID)
				c.Close()
				If sMessage <> "" Then
					WarningMessage(sMessage)
					Return
				End If
			Catch ex2 As Net.WebException
				GlobalServiceMessage("ComplexniForm-Brisi", ex2.ToString)
				Return
			Catch ex As Exception
				WarningMessage(ex.ToString)
				Return
			End Try
			dsArtikal2.Tables(0).Rows.Remove(GView.GetDataRow(myRowIndex))
			' The previous row is selected, for example deleting handle 3 selects handle 2; after
			' deleting handle 0 nothing is selected explicitly.
			If myRowIndex > 0 And dvArtikal2.Count > 0 Then
				GView.SelectRow(myRowIndex - 1)
			End If
			ButtonsEnabled()
		End If
	End Sub

	Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
		' GridView1 is the master view; each focus change after load reloads the detail rows for
		' the new article.
		If isLoading = True Then Return
		PopulateGridArtikal2()
	End Sub

	Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles cboArtikal2.GotFocus, ceCijena.GotFocus, cboFreq.GotFocus, seKol.GotFocus
		' Late-bound call: every listed editor gets its text selected on focus.
		sender.SelectAll()
	End Sub

	Private Sub cboArtikal2_EditValueChanged(sender As Object, e As EventArgs) Handles cboArtikal2.EditValueChanged
		' Choosing a component article copies its list price from the lookup row into the price
		' field.
		ceCijena.EditValue = cboArtikal2.GetColumnValue("SKC_CIJENASA")
	End Sub

	Private Sub lblCijena_Click(sender As Object, e As EventArgs) Handles lblCijena.Click
		' When the chosen component is the master article itself, its price becomes the master MPC
		' minus the prices of every detail row for another article. For example, MPC 100 with
		' other rows at 30 and 20 gives 50.
		If cboArtikal2.EditValue <> Nothing Then
			If GridView1.GetFocusedRowCellValue(col_ART_SIFRA) = cboArtikal2.EditValue Then
				Dim cijena As Decimal = CDec(GridView1.GetFocusedRowCellValue(col_MPC))
				For i As Integer = 0 To GView.RowCount - 1
					If GridView1.GetFocusedRowCellValue(col_ART_SIFRA) <> GView.GetRowCellValue(i, col_COM_ARTIKAL2) Then
						cijena -= (GView.GetRowCellValue(i, col_COM_CIJENA))
					End If
				Next
				ceCijena.EditValue = cijena
			End If
		End If
	End Sub

	Private Sub Snimi()

		' Empty price or quantity becomes 0; the only required field is the component article.
		If ceCijena.EditValue = Nothing Then ceCijena.EditValue = FormatNumber(0, 2)
		If seKol.EditValue = Nothing Then seKol.EditValue = FormatNumber(0, 2)

		Dim sOpis As String = ""
		Dim ctrlFocus As System.Windows.Forms.Control = Nothing
		' sOpis collects missing-field lines and ctrlFocus remembers the first such control for
		' focusing after the warning.
		If cboArtikal2.EditValue = Nothing Then
			If sOpis = "" Then
				sOpis = LR(176, -1) & vbNewLine
				ctrlFocus = cboArtikal2
			End If
			sOpis = sOpis & " - " & lblArtikal2.Text & vbNewLine
		End If

		If sOpis <> "" Then
			WarningMessage(sOpis & vbNewLine & LR(352, -1))
			ctrlFocus.Focus()
			Exit Sub
		End If

		Dim ArtSifra As String = CStr(DirectCast(GCArtikal.FocusedView, ColumnView).GetRowCellValue(DirectCast(GCArtikal.FocusedView, ColumnView).FocusedRowHandle, col_ART_SIFRA))

		Dim c As New CloudHotel.CloudHotelClient
		c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
		c.ClientCredentials.UserName.Password = gAutoLoginPassword
		c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
		Try
			' The service returns the saved row's ID, which replaces MyID, so a new row gets its
			' real COM_ID.
			MyID = c.Complexi_Snimi(gFirmaGUID, isNew, MyID, gHotel_ObjekatID, "", ArtSifra, cboArtikal2.EditValue, ceCijena.EditValue, cboFreq.EditValue, ceUCijeni.Checked, seKol.EditValue, ceAktivno.Checked, ceVaucher.Checked)
			c.Close()
		Catch ex2 As Net.WebException
			GlobalServiceMessage("RatesForm-Snimi", ex2.ToString)
			Return
		Catch ex As Exception
			WarningMessage(ex.ToString)
			Return
		End Try

		Dim dr As DataRow
		' A new row gets a fresh DataRow and an edit reuses the row at myRowIndex. Only the grid
		' columns are written; COM_FREQ receives the display text, and the active and voucher
		' flags are not copied locally.
		If isNew = True Then
			dr = dsArtikal2.Tables(0).NewRow
		Else
			dr = GView.GetDataRow(myRowIndex)
		End If
		dr("COM_ID") = MyID
		dr("COM_ARTIKAL2") = cboArtikal2.EditValue
		dr("ART_NAZIV") = cboArtikal2.GetColumnValue("ART_NAZIV")
		dr("COM_CIJENA") = ceCijena.EditValue
		dr("COM_FREQ") = cboFreq.GetColumnValue("DM")
		dr("COM_UCIJENI") = ceUCijeni.Checked
		dr("COM_KOL") = seKol.EditValue

		If isNew = True Then
			dsArtikal2.Tables(0).Rows.Add(dr)
		End If

		GCArtikal2.RefreshDataSource()

		If isNew = True Then
			Try
				' LocateByValue gives Int32.MinValue when the ID is not found; that case, or an
				' exception, falls back to row 0.
				myRowIndex = GView.LocateByValue(0, col_COM_ID, MyID)
				If myRowIndex = Int32.MinValue Then myRowIndex = 0
			Catch
				myRowIndex = 0
			End Try
		End If

		GView.SelectRow(myRowIndex)

		Sviraj("STAVKA")

		' Leaving edit mode restores the detail grid and the browse buttons once the save has
		' succeeded.
		LockBasicWindow(False)
		ButtonsEnabled()
	End Sub

End Class
