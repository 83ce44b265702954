' Drives the policy list form's options menu, record editing and deletion, printing, code lookups
' and saving of layout and window settings. The options lookup gets numeric IDs 0–7 from
' PopulateComboOpcije, and cboOpcije_EditValueChanged maps each ID to an action, then clears the
' combo so the same option can be picked again. Edit and delete both start from the focused grid
' row. Izmjeni copies the cached row into the _2 editor fields, while Brisi sends the selected IDs
' to classPolitike.BrisiMultiple. Keyboard, double-click and button handlers all call the same
' Izmjeni, Brisi and Printaj methods.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports LineWin.modConstants
Imports LineWin.modMain
Imports LineWin.modPomocneFunkcije
Imports System.IO

Partial Public Class PolitikeForm
	Inherits DevExpress.XtraEditors.XtraForm

#Region "--- Kontrole Filtera"
	''' <summary>
	''' The value is compared as text, so the ID column arrives as "0" to "7". Any other value falls
	''' through to clearing the combo. Setting EditValue to Nothing at the end raises this event
	''' again, and that second call stops at the Nothing check.
	''' </summary>
	Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
		If isLoading Then Exit Sub
		Dim EditValue As Object = cboOpcije.EditValue
		If EditValue Is Nothing Then Exit Sub
		Select Case EditValue.ToString()
			Case "0"
				SaveUserSettings()
			Case "1" 'Vrati defaultne postavke
				DeleteUserSettings()
			Case "2" 'Postavke kolona
				GView.ColumnsCustomization(New Point(Me.GControl.Width + Me.Left, Me.Top + Me.GControl.Top + 300))
			Case "3" 'Poništi filter
				myFilter = ""
				PopulateGrid()
				ButtonsEnabled()
			Case "4" 'SYNC
				' Sync (state 2) and refresh (state 1) queue QueuePolitike_Stream on a pool
				' thread. PopulateGrid then runs right away, without waiting for the queued work
				' to finish.
				Threading.ThreadPool.QueueUserWorkItem(AddressOf classPolitike.QueuePolitike_Stream, 2)
				PopulateGrid()
			Case "5" 'refresh
				Threading.ThreadPool.QueueUserWorkItem(AddressOf classPolitike.QueuePolitike_Stream, 1)
				PopulateGrid()
			Case "6" 'Obriši sve istekle politike
				' A No answer clears the combo and returns before the hourglass is shown, so
				' nothing is deleted.
				ShowYesNo("Da li ste sigurni da želite obrisati SVE istekle politike?", LR(1811), "lorneTra EDI")
				If gYesNo = ENUM_YES_NO.NO Then
					cboOpcije.EditValue = Nothing
					Exit Sub
				End If
				SetHourGlass(True)
				' Deletion runs on the UI thread under the hourglass; only the reload stream that
				' follows is queued.
				classPolitike.ObrsiSveIstekle()
				Threading.ThreadPool.QueueUserWorkItem(AddressOf classPolitike.QueuePolitike_Stream, 1)
				PopulateGrid()
				SetHourGlass(False)
			Case "7" 'Obriši po nazivu
				' The name comes from the focused row only. NullToPrazno covers a null cell, and
				' the delete call also passes MyPosiljalac.
				Dim naziv As String = NullToPrazno(GView.GetFocusedRowCellValue(colNaziv))
				ShowYesNo("Da li ste sigurni da želite obrisati sve stavke politike " & naziv, LR(1811), "lorneTra EDI")
				If gYesNo = ENUM_YES_NO.NO Then
					cboOpcije.EditValue = Nothing
					Exit Sub
				End If
				SetHourGlass(True)
				classPolitike.ObrisiPoNazivu(naziv, MyPosiljalac)
				Threading.ThreadPool.QueueUserWorkItem(AddressOf classPolitike.QueuePolitike_Stream, 1)
				PopulateGrid()
				SetHourGlass(False)
		End Select
		cboOpcije.EditValue = Nothing
	End Sub
	Private Sub PopulateComboOpcije()
		' The Int16 ID values must match the Case strings in cboOpcije_EditValueChanged, which
		' reads them through ToString.
		Dim DTable As New DataTable("Opcije")
		DTable.Columns.Add("ID", Type.GetType("System.Int16"))
		DTable.Columns.Add("Naziv", Type.GetType("System.String"))
		Dim dRow = DTable.NewRow()
		dRow("ID") = 0
		dRow("Naziv") = LR(61)
		DTable.Rows.Add(dRow)
		dRow = DTable.NewRow()
		dRow("ID") = 1
		dRow("Naziv") = LR(62)
		DTable.Rows.Add(dRow)
		dRow = DTable.NewRow()
		dRow("ID") = 2
		dRow("Naziv") = LR(138)
		DTable.Rows.Add(dRow)
		dRow = DTable.NewRow()
		dRow("ID") = 3
		dRow("Naziv") = LR(161) '"Ponisti Filter"
		DTable.Rows.Add(dRow)
		dRow = DTable.NewRow()
		dRow("ID") = 4
		dRow("Naziv") = "Sync"
		DTable.Rows.Add(dRow)

		dRow = DTable.NewRow()
		dRow("ID") = 5
		dRow("Naziv") = "Refresh"
		DTable.Rows.Add(dRow)

		dRow = DTable.NewRow()
		dRow("ID") = 6
		dRow("Naziv") = LR(3211) 'Obriši sve istekle politike
		DTable.Rows.Add(dRow)

		dRow = DTable.NewRow()
		dRow("ID") = 7
		dRow("Naziv") = "Obriši (po Nazivu)" 'Obriši sve politike po nazivu
		DTable.Rows.Add(dRow)

		cboOpcije.Properties.DataSource = DTable
		cboOpcije.Properties.DisplayMember = "Naziv"
		cboOpcije.Properties.ValueMember = "ID"
		' Only the Naziv column is shown in the dropdown, at width 60.
		Dim columnInfo As New LookUpColumnInfo("Naziv", "Naziv", 60)
		cboOpcije.Properties.Columns.Add(columnInfo)
	End Sub
#End Region

	''' <summary>
	''' Exits if the edit button is disabled or no row is focused (Integer.MinValue handle). While
	''' online it also exits for negative IDs. MyID, isNew and myRowIndex are set even when several
	''' rows are selected. In that case the fields stay cleared, because they are filled only when
	''' exactly one row is selected.
	''' </summary>
	Private Sub Izmjeni()
		If btnIzmjeni.Enabled = False Then Exit Sub

		If GView.FocusedRowHandle = Integer.MinValue Then Exit Sub
		If CInt(GView.GetFocusedRowCellValue(colPolitikaID)) < 0 AndAlso gOnlineOffLine = OnlineOffLine.OnLine Then Exit Sub
		Dim CurrentRowCount As Integer = GView.SelectedRowsCount
		Dim KeyID As Integer = CInt(GView.GetFocusedRowCellValue(colPolitikaID))
		ClearFields()
		LockBasicWindow(True)
		myRowIndex = GView.FocusedRowHandle
		isNew = False
		MyID = KeyID
		If CurrentRowCount = 1 Then
			' Rows.Find needs a primary key on cachePolitike. If the ID is not in the cache, it
			' returns Nothing and the fields stay empty.
			Dim row As DataRow = classPolitike.cachePolitike.Rows.Find(KeyID)
			If row IsNot Nothing Then
				POL_NAZIV_2.Text = row("POL_NAZIV")
				POL_TIPPARTNERA_2.EditValue = classPolitike.Prazno2Posto(row("POL_TIPPARTNERA"))
				POL_GRUPA_2.EditValue = classPolitike.Prazno2Posto(row("POL_GRUPA"))
				POL_TIP_2.EditValue = CStr(row("POL_TIP"))
				POL_PARTNER_2.Text = classPolitike.Posto2Prazno(row("POL_PARTNER"))
				POL_PROIZVODJAC_2.Text = classPolitike.Posto2Prazno(row("POL_PROIZVODJAC"))
				POL_SIFRA_2.EditValue = classPolitike.Posto2Prazno(row("POL_SIFRA"))
				POL_VP_2.EditValue = FMDec(row("POL_VP"), 2)
				POL_MP_2.EditValue = FMDec(row("POL_MP"), 2)
				POL_PRO_2.EditValue = FMDec(row("POL_PRO"), 2)
				POL_PRIORITET_2.EditValue = FMDec(row("POL_PRIORITET"), 0)
				POL_VRIJEDIOD_2.EditValue = FMDT(row("POL_VRIJEDIOD"), DateFormat.ShortDate)
				POL_VRIJEDIDO_2.EditValue = FMDT(row("POL_VRIJEDIDO"), DateFormat.ShortDate)
				Dim DatumOd As DateTime = row("POL_VRIJEDIOD")
				Dim DatumDo As DateTime = row("POL_VRIJEDIDO")
				' Time parts are joined without zero padding, so 09:05:00 becomes "9:5:0".
				teVrijediOd.EditValue = Hour(DatumOd) & ":" & Minute(DatumOd) & ":" & Second(DatumOd)
				teVrijediDo.EditValue = Hour(DatumDo) & ":" & Minute(DatumDo) & ":" & Second(DatumDo)
				POL_SUPERPOLJE_2.EditValue = NullToInt16((row("POL_SUPERPOLJE")))
				ceAktivno.Checked = BitUBoolean(row("POL_AKTIVNO"))
				POL_MARKA_2.Text = classPolitike.Prazno2Posto(row("POL_MARKA"))
				POL_RANG_2.Text = classPolitike.Prazno2Posto(row("POL_RANG"))
				' Numeric warehouse text is loaded as a Short; anything else is assigned as
				' returned by Prazno2Posto.
				If IsNumeric(classPolitike.Prazno2Posto(row("POL_SKLADISTE"))) Then
					POL_SKLADISTE_2.EditValue = CShort(classPolitike.Prazno2Posto(row("POL_SKLADISTE")))
				Else
					POL_SKLADISTE_2.EditValue = classPolitike.Prazno2Posto(row("POL_SKLADISTE"))
				End If
			End If
		End If

		' Moving focus through these fields raises their LostFocus handlers, which refresh the
		' partner, producer and article name labels for the loaded values. Final focus then lands
		' on the partner type, or on the producer when MyPosiljalac is 2.
		POL_PARTNER_2.Focus()
		POL_PROIZVODJAC_2.Focus()
		POL_SIFRA_2.Focus()
		If MyPosiljalac <> 2 Then
			POL_TIPPARTNERA_2.Select()
			POL_TIPPARTNERA_2.Focus()

		Else
			POL_PROIZVODJAC_2.Focus()
			POL_PROIZVODJAC_2.Select()
		End If

	End Sub
	Private Sub GenericFunction()
		PopulateGrid()
	End Sub

	''' <summary>
	''' Confirms with the user, deletes every selected row through BrisiMultiple, then updates the
	''' grid. An empty result string means success; any other result is shown as a warning.
	''' </summary>
	Private Sub Brisi()
		If btnDelete.Enabled = False Then Exit Sub
		If GView.FocusedRowHandle < 0 Then Exit Sub
		' The ID is parsed from the cell's display text; negative IDs cannot be deleted while
		' online.
		If CInt(GView.GetRowCellDisplayText(GView.FocusedRowHandle, colPolitikaID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine Then Exit Sub
		Dim rezBrisanja As String = ""
		Dim RowIndex As Integer = 0
		Dim RowIDs As String = ""
		Dim theMessage As String = ""
		Dim br As Integer = 0

		For Each RowIndex In GView.GetSelectedRows
			br = br + 1
		Next


		' One row shows "ID - Naziv" in the prompt, several rows show a general message, and zero
		' rows exits.
		If br = 1 Then
			theMessage = String.Format("{0} - {1}", GView.GetFocusedRowCellValue(colPolitikaID), GView.GetFocusedRowCellValue(colNaziv))
			ShowYesNo(LR(2362), theMessage, LR(21))
		ElseIf br > 1 Then
			theMessage = LR(1469)
			ShowYesNo(theMessage, "", LR(21))
		Else
			Exit Sub
		End If

		If gYesNo = ENUM_YES_NO.NO Then Exit Sub
		' Builds a comma list of IDs; for example, selected IDs 12, 15 and 20 give "12,15,20".
		For Each RowIndex In GView.GetSelectedRows
			If RowIDs = "" Then
				RowIDs = GView.GetRowCellValue(RowIndex, colPolitikaID).ToString
			Else
				RowIDs = String.Format("{0},{1}", RowIDs, GView.GetRowCellValue(RowIndex, colPolitikaID))
			End If

		Next
		If NullToPrazno(RowIDs) <> "" Then
			myRowIndex = GView.FocusedRowHandle
			rezBrisanja = classPolitike.BrisiMultiple(RowIDs)
		End If

		' A single deletion removes the row locally and moves focus up one row, so deleting handle
		' 3 focuses 2. Deleting the first row focuses the new row 0. Multi-row deletions reload
		' the whole grid instead.
		If rezBrisanja = "" Then
			If br = 1 Then
				GView.DeleteRow(myRowIndex)
				If myRowIndex > 0 And GView.RowCount > 0 Then
					GView.SelectRow(myRowIndex - 1)
					GView.FocusedRowHandle = myRowIndex - 1
				Else
					If myRowIndex = 0 And GView.RowCount > 0 Then
						GView.SelectRow(0)
						GView.FocusedRowHandle = 0
					End If
				End If
			Else
				PopulateGrid()
			End If
		Else
			WarningMessage(rezBrisanja)
		End If

	End Sub

	Private Sub Printaj()
		Dim Line1 As String = "Line.System - " & GetFirma.FirmaIme
		Dim Line2 As String = Me.Text
		Dim Line3 As String = ""

		Dim FooterArea1Copyright As String = My.Application.Info.Copyright
		' DevExpress replaces this placeholder with the page numbers when the document is created.
		Dim FooterArea2PageXofN As String = "[Page # of Pages #]"

		' Only the surname's first letter is kept, so "Ana Kovač" becomes "Ana K. ". The current
		' time is appended when DatumNaDokumentima is set.
		Dim FooterArea3 As String = GetUser.Ime & " " & Mid(GetUser.Prezime, 1, 1) & ". "
		If GetFirma.DatumNaDokumentima = True Then
			FooterArea3 = GetUser.Ime & " " & Mid(GetUser.Prezime, 1, 1) & ". " & Now
		Else
			FooterArea3 = GetUser.Ime & " " & Mid(GetUser.Prezime, 1, 1) & ". "
		End If

		' Retrieving the standard object representing the page header and footer.
		Dim pageHF As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)

		' Specifying the dynamic contents of the page margins.
		pageHF.Header.Content.Clear()
		pageHF.Footer.Content.Clear()
		pageHF.Header.Content.AddRange(New String() {Line1, Line2, Line3})
		pageHF.Footer.Content.AddRange(New String() {FooterArea1Copyright, FooterArea2PageXofN, FooterArea3})

		' Generating the document.
		PrintableComponentLink1.CreateDocument()

		' Displaying the document in the Preview window.
		PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
	End Sub

	''' <summary>
	''' Runs only when the layout file exists. ForceInitialize builds the grid first so the restored
	''' layout can apply to its columns. Any missing setting or bad value is swallowed by the empty
	''' Catch, leaving the default size and position.
	''' </summary>
	Private Sub LoadUserSettings()
		If File.Exists(putDoXML) Then
			GControl.ForceInitialize()
			GView.RestoreLayoutFromXml(putDoXML)
			Try
				Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "StartUp").Value1
				Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Size").Value2)
				Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|" & "Location").Value2)
			Catch ex As Exception
			End Try

		End If
	End Sub

	''' <summary>
	''' Column filters are cleared before saving, so no filter is stored in the layout. StartUp is
	''' saved as 0, which LoadUserSettings assigns to StartPosition as FormStartPosition.Manual so
	''' the saved Location takes effect.
	''' </summary>
	Private Sub SaveUserSettings()
		GView.ClearColumnsFilter()
		GView.SaveLayoutToXml(putDoXML)
		Dim Settings As classUserSettings = New classUserSettings(GetUser.UserID, Name.ToString)
		Settings.SettingName = "Size"
		Settings.Value1 = Me.ClientSize.Width
		Settings.Value2 = Me.ClientSize.Height
		GetUser.UserSettings.Save(Settings, GetUser.UserID & "|" & Name.ToString & "|" & "Size")
		Settings = New classUserSettings(GetUser.UserID, Name.ToString)
		Settings.SettingName = "Location"
		Settings.Value1 = Me.Location.X
		Settings.Value2 = Me.Location.Y
		GetUser.UserSettings.Save(Settings, GetUser.UserID & "|" & Name.ToString & "|" & "Location")
		Settings = New classUserSettings(GetUser.UserID, Name.ToString)
		Settings.SettingName = "StartUp"
		Settings.Value1 = 0
		Settings.Value2 = 0
		GetUser.UserSettings.Save(Settings, GetUser.UserID & "|" & Name.ToString & "|" & "StartUp")
	End Sub

	''' <summary>
	''' Restores defaults by deleting the layout file and closing the form. When no file exists,
	''' nothing happens.
	''' </summary>
	Private Sub DeleteUserSettings()
		If File.Exists(putDoXML) Then
			File.Delete(putDoXML)
			Me.Close()
		End If
	End Sub

	Private Sub ce_Aktivno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ceAktivno.KeyPress
		' Enter (code 13) moves to the next control through a Tab keystroke, and is marked
		' handled.
		If CShort(Asc(e.KeyChar)) = 13 Then
			SendKeys.Send("{tab}")
			e.Handled = True
		End If
	End Sub

	Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles POL_NAZIV_2.GotFocus, POL_TIPPARTNERA_2.GotFocus, POL_VP_2.GotFocus, POL_GRUPA_2.GotFocus, POL_SIFRA_2.GotFocus, POL_PROIZVODJAC_2.GotFocus, POL_PARTNER_2.GotFocus, POL_PRO_2.GotFocus, POL_MP_2.GotFocus, POL_VRIJEDIDO_2.GotFocus, POL_VRIJEDIOD_2.GotFocus, POL_PRIORITET_2.GotFocus, POL_RANG_2.GotFocus, POL_MARKA_2.GotFocus
		' Selects the whole content on focus, so typing replaces the old value.
		sender.SelectAll()
	End Sub

	''' <summary>
	''' An empty code shows the placeholder label, and a known code shows the article name.
	''' Otherwise ArtikliForm opens, searching by name when the text starts with "-" and by code
	''' otherwise. SifraCallback fills in the chosen item, and cancelling clears the field.
	''' </summary>
	Private Sub txtSifra_LostFocus(sender As Object, e As EventArgs) Handles POL_SIFRA_2.LostFocus
		If isLoading Then Exit Sub
		Dim txt As TextEdit = DirectCast(sender, TextEdit)
		If txt.Text = "" Then
			lbnSifra.Text = "<" & LR(253) & ">"
			Exit Sub
		End If
		Dim Artikal As New classArtikal(POL_SIFRA_2.Text)
		If Artikal.Naziv <> "" Then
			lbnSifra.Text = Artikal.Naziv
		Else
			Dim f As New ArtikliForm
			f.SetArtikalCallBack = AddressOf SifraCallback
			If txt.Text.StartsWith("-") Then
				f.VrstaPoziva = VrstaPozivaEnum.Naziv
			Else
				f.VrstaPoziva = VrstaPozivaEnum.Sifra
			End If
			f.PosiljalacVrijednost = txt.Text
			If f.ShowDialog(Me) <> DialogResult.OK Then
				txt.Text = ""
				lbnSifra.Text = "<" & LR(253) & ">"
			End If
			f.Close()
		End If
		Artikal.Dispose()
	End Sub

	Private Sub SifraCallback(Sifra As String, Naziv As String, Vrsta As Integer)
		POL_SIFRA_2.Text = Sifra
		lbnSifra.Text = Naziv
	End Sub
	''' <summary>
	''' Same flow as the article lookup, but without the isLoading guard. Only text starting with
	''' "-" sets name search; otherwise PartneriForm keeps its own default.
	''' </summary>
	Private Sub txtPartner_LostFocus(sender As Object, e As EventArgs) Handles POL_PARTNER_2.LostFocus
		Dim txt As TextEdit = DirectCast(sender, TextEdit)
		If txt.Text <> "" Then
			Dim Partner As New classPartneri(txt.Text)
			If Partner.Naziv <> "" Then
				lbnPartner.Text = Partner.Naziv
			Else
				Dim f As New PartneriForm(1)
				If txt.Text.StartsWith("-") Then
					f.VrstaPoziva = VrstaPozivaEnum.Naziv
				End If
				f.SetPartnerCallBack = AddressOf PartnerCallback
				f.PosiljalacVrijednost = txt.Text
				If f.ShowDialog(Me) <> DialogResult.OK Then
					txt.Text = ""
					lbnPartner.Text = "<" & LR(253) & ">"
				End If
				f.Close()
			End If
			Partner.Dispose()
		Else
			lbnPartner.Text = "<" & LR(253) & ">"
		End If
	End Sub

	Private Sub PartnerCallback(novaSifra As String, noviNaziv As String)
		POL_PARTNER_2.Text = novaSifra
		lbnPartner.Text = noviNaziv
	End Sub

	''' <summary>
	''' Producers are looked up in the partner register with the same flow as the partner field.
	''' </summary>
	Private Sub txtProizvodjac_LostFocus(sender As Object, e As EventArgs) Handles POL_PROIZVODJAC_2.LostFocus
		Dim txt As TextEdit = DirectCast(sender, TextEdit)
		If txt.Text <> "" Then
			Dim Partner As New classPartneri(txt.Text)
			If Partner.Naziv <> "" Then
				lbnProizvodjac.Text = Partner.Naziv
			Else
				Dim f As New PartneriForm(1)
				If txt.Text.StartsWith("-") Then
					f.VrstaPoziva = VrstaPozivaEnum.Naziv
				End If
				f.SetPartnerCallBack = AddressOf ProizvodjacCallback
				f.PosiljalacVrijednost = txt.Text
				If f.ShowDialog(Me) <> DialogResult.OK Then
					txt.Text = ""
					lbnProizvodjac.Text = "<" & LR(253) & ">"
				End If
				f.Close()
			End If
			Partner.Dispose()
		Else
			lbnProizvodjac.Text = "<" & LR(253) & ">"
		End If
	End Sub

	Private Sub ProizvodjacCallback(novaSifra As String, noviNaziv As String)
		POL_PROIZVODJAC_2.Text = novaSifra
		lbnProizvodjac.Text = noviNaziv
	End Sub

    ''' <summary>
    ''' Enter edits and Delete deletes, using the same checks as the buttons.
    ''' </summary>
    Private Sub GView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left double-click on a data row opens the editor; negative row handles are
        ' skipped.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle < 0 Then Exit Sub
            Izmjeni()
        End If
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Brisi()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub
End Class
