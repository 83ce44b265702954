' The form lists customs tariffs from the shared cached table
' classCarinskeTarife.cacheCarinskeTarife in a grid, where the user can add, edit, delete and
' print them. When opened for picking, it instead hands the focused tariff back through a
' callback. LockBasicWindow swaps the grid for the edit panel: Novi and Izmjeni fill the fields
' and lock the window, then the print button calls Snimi and the exit button cancels back to the
' grid. Snimi writes a row of the cached table and passes it to classCarinskeTarife.Snimi, packing
' the mode combo index and the customs-recording check box into one CT_NACIN code. Grid layout is
' kept per user in an XML file under My Documents, and window size and position in the user
' settings store.
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public Class CarinskeTarifeForm

	''' <summary>
	''' True while the edit panel replaces the grid; btnPrintaj and btnIzlaz then act as save and
	''' cancel instead of print and close.
	''' </summary>
	Private isLockedWindow As Boolean
	''' <summary>
	''' Set by Novi and Izmjeni; tells Snimi whether to add a row or update the found one, and tells
	''' LockBasicWindow which control gets focus.
	''' </summary>
	Private isNew As Boolean
	''' <summary>
	''' Guards cboOpcije_EditValueChanged so filling the controls during Load cannot trigger an
	''' option action.
	''' </summary>
	Private isLoading As Boolean
	''' <summary>
	''' Grid row handle that Snimi refocuses after saving and that Brisi uses to step focus back
	''' after deleting.
	''' </summary>
	Private myRowIndex As Integer

	''' <summary>
	''' LoadUserSettings restores layout only when this file exists, and DeleteUserSettings removes
	''' it.
	''' </summary>
	Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CarinskeTarifeForm_GV.xml"
	''' <summary>
	''' Created by PopulateGrid over the cached table and disposed on closing; its Count drives
	''' ButtonsEnabled.
	''' </summary>
	Private dvMain As DataView

	Private myID As Integer

	''' <summary>
	''' Order matters: the position of each entry becomes the cboNacin index, which Snimi stores as
	''' the low bit of CT_NACIN.
	''' </summary>
	Private nizNacina() As String = {LR(202), LR(338)}

	''' <summary>
	''' Standard is plain editing; any other value makes Enter and double-click call Prenesi, and
	''' makes Load pre-filter the grid.
	''' </summary>
	Friend VrstaPoziva As VrstaPozivaEnum
	''' <summary>
	''' Search text from the caller; Load places it, cleaned by OcistiPrenos, in the auto-filter row
	''' of the name or ID column.
	''' </summary>
	Private _PosiljalacVrijednost As String = String.Empty
	Public Property PosiljalacVrijednost() As String
		Get
			Return _PosiljalacVrijednost
		End Get
		Set
			_PosiljalacVrijednost = Value
		End Set
	End Property

	''' <summary>
	''' Prenesi passes it the ID, the display text and the rate; while it is unset, Prenesi does
	''' nothing.
	''' </summary>
	Private _SetTarifeCallBack As SetDvaStringaDecimalDelegat
	Public WriteOnly Property SetTarifeCallBack As SetDvaStringaDecimalDelegat
		Set(dlgt As SetDvaStringaDecimalDelegat)
			_SetTarifeCallBack = dlgt
		End Set
	End Property


	Private Sub CarinskeTarifeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		' Set first so the combos filled below do not fire option actions; PopulateGrid must come
		' before the auto-filter, which needs the bound data.
		isLoading = True

		PopulateGrid()

		isLockedWindow = False
		Resursi()

		If VrstaPoziva <> VrstaPozivaEnum.Standard Then
			lblTIP.BackColor = SystemColors.Info
			PictureEdit1.BackColor = SystemColors.Info

			' Searching by name also sorts by name, so the closest matches come first.
			If VrstaPoziva = VrstaPozivaEnum.Naziv Then
				GView.SortInfo.ClearAndAddRange(
							New GridColumnSortInfo() {
							New GridColumnSortInfo(colCT_NAZIV, ColumnSortOrder.Ascending)}
							)
				GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colCT_NAZIV, modPomocneFunkcije.OcistiPrenos(PosiljalacVrijednost))
			Else
				GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colCT_ID, modPomocneFunkcije.OcistiPrenos(PosiljalacVrijednost))
			End If

			' Focusing the first match lets Enter pass it back at once.
			If GView.RowCount > 0 Then
				GView.FocusedRowHandle = 0
				GView.SelectRow(0)
			End If


		End If

		PopulateComboOpcije()

		PopulateCboNacina()

		isLoading = False
	End Sub

	Public Sub New()
		InitializeComponent()

		' Runs after InitializeComponent because it needs the grid created, and before Load so
		' saved size and location apply before the form is shown.
		LoadUserSettings()

	End Sub

	Private Sub CarinskeTarifeForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
		If dvMain IsNot Nothing Then
			dvMain.Dispose()
		End If
	End Sub

	Private Sub CarinskeTarifeForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
		modMain.HelpPoziv(1716)
		' Cancelling stops the default help-cursor mode once the help topic has been opened.
		e.Cancel = True
	End Sub
	''' <summary>
	''' Works in three passes that only ever disable: by row count, then offline state, then rights.
	''' With rights level 3 online and rows present, new and edit stay on and delete is off; levels
	''' above 4 add no limit.
	''' </summary>
	Private Sub ButtonsEnabled()

		If dvMain.Count = 0 Then
			btnIzmjeni.Enabled = False
			btnBrisi.Enabled = False
			btnPrintaj.Enabled = False
		Else
			btnIzmjeni.Enabled = True
			btnBrisi.Enabled = True
			btnPrintaj.Enabled = True
		End If

		If gOnlineOffLine = OnlineOffLine.OffLine Then
			btnIzmjeni.Enabled = False
			btnBrisi.Enabled = False
			btnNovi.Enabled = False
		End If

		If GetUser.UserRights(gFirmaGUID).Sifrarnici < 2 Then
			btnIzmjeni.Enabled = False
			btnBrisi.Enabled = False
			btnNovi.Enabled = False
		ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 2 Then
			btnIzmjeni.Enabled = False
			btnBrisi.Enabled = False
		ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 3 Then
			btnBrisi.Enabled = False
		ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 4 Then
			btnIzmjeni.Enabled = False
		End If
	End Sub
	''' <summary>
	''' Sets every caption through LR; LockBasicWindow sets the print and exit captions again when
	''' switching modes.
	''' </summary>
	Private Sub Resursi()
		Me.Text = LR(148) + " - " + LR(1645)

		lblTIP.Text = LR(118)
		xTP1.Text = LR(281)
		btnNovi.Text = LR(157, 0)
		btnIzmjeni.Text = LR(158, 0)
		btnPrintaj.Text = LR(160, 0)
		btnBrisi.Text = LR(159, 0)
		btnIzlaz.Text = LR(56, 1)

		colCT_ID.Caption = LR(1649)
		colCT_NAZIV.Caption = LR(201)
		colCT_STOPA.Caption = LR(1308)
		colCT_NACIN.Caption = LR(1920)
		colCT_JM.Caption = LR(338)
		colCT_EUPORIJEKLO.Caption = LR(3245)
		colCT_POSTOTAKSKARTA.Caption = LR(3246)

		lblCT_ID.Text = LR(1649)
		lblCT_NAZIV.Text = LR(201)
		lblCT_STOPA.Text = LR(1308)
		lblCT_JM.Text = LR(338)

		ceCarinskoEvidentiranje.Text = LR(3130)
		ceEUProrijeklo.Text = LR(3245)
		lblCT_POSTOTAKSKARTA.Text = LR(3246)
	End Sub

	Private Sub btnNovi_Click(sender As System.Object, e As System.EventArgs) Handles btnNovi.Click
		Novi()
	End Sub

	Private Sub btnIzmjeni_Click(sender As System.Object, e As System.EventArgs) Handles btnIzmjeni.Click
		Izmjeni()
	End Sub

	Private Sub btnBrisi_Click(sender As System.Object, e As System.EventArgs) Handles btnBrisi.Click
		Brisi()
	End Sub

	Private Sub btnPrintaj_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintaj.Click
		' The same button saves while the edit panel is shown.
		If isLockedWindow Then Snimi() Else Printaj()
	End Sub

	Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
		' While editing, exit discards the edits and returns to the grid without closing the form.
		If isLockedWindow Then
			Sviraj("OTKAZ")
			LockBasicWindow(False)
			ButtonsEnabled()
			Return
		End If

		Sviraj("IZLAZ")

		Me.Close()
	End Sub

	Private Sub PopulateGrid()
		SetHourGlass(True)

		' The view wraps the shared cached table, so rows that classCarinskeTarife adds, changes
		' or removes there show in the grid without rebinding.
		dvMain = New DataView(classCarinskeTarife.cacheCarinskeTarife)
		dvMain.RowFilter = ""

		GControl.DataSource = dvMain

		ButtonsEnabled()

		SetHourGlass(False)
	End Sub

	Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				If VrstaPoziva = VrstaPozivaEnum.Standard Then Izmjeni() Else Prenesi()
			' Brisi checks the button state and asks for confirmation itself, so the key needs no
			' checks of its own.
			Case Keys.Delete
				Brisi()
		End Select
	End Sub

	Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick
		If e.Button = System.Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
			' Negative handles, such as the filter row, are ignored so double-clicking them does
			' not open an edit.
			If e.RowHandle < 0 Then Return

			If VrstaPoziva = VrstaPozivaEnum.Standard Then Izmjeni() Else Prenesi()
		End If
	End Sub

	Private Sub GView_RowCountChanged(sender As Object, e As EventArgs) Handles GView.RowCountChanged
		ButtonsEnabled()
	End Sub

	Private Sub LockBasicWindow(ulaz As Boolean)
		If ulaz Then
			isLockedWindow = True
			' The edit panel takes the grid's place on screen; the print button is forced on
			' because here it saves, even when the grid is empty.
			xTC.Location = New Point(GControl.Left, GControl.Top)
			GControl.Visible = False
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
			GControl.Visible = True
			xTC.Visible = False
			btnNovi.Visible = True
			btnIzmjeni.Visible = True
			btnBrisi.Visible = True
			btnPrintaj.Text = LR(160, 0)
			btnIzlaz.Text = LR(56, 1)

			cboOpcije.Visible = True
		End If

		If isNew Then btnNovi.Focus() Else GControl.Focus()
	End Sub

	Private Sub ClearFields()
		txtCT_ID.Text = String.Empty
		txtCT_NAZIV.Text = String.Empty
		ceCT_STOPA.EditValue = FMDec(0, 2)

		' Nothing converts to 0 for an Integer property, so the first mode is selected.
		cboNacin.SelectedIndex = Nothing

		txtCT_JM.Text = String.Empty
		ceCarinskoEvidentiranje.Checked = False
		' New records default to EU origin checked, customs recording off and both rates 0.
		ceEUProrijeklo.Checked = True
		ceCT_POSTOTAKSKARTA.EditValue = FMDec(0, 2)

	End Sub

	''' <summary>
	''' Reads the focused row, sends it to the caller and sets DialogResult, which closes the form
	''' when it was shown as a dialog.
	''' </summary>
	Private Sub Prenesi()
		If GView.FocusedRowHandle < 0 OrElse GView.RowCount = 0 Then Return
		If Me._SetTarifeCallBack Is Nothing Then Return

		Dim tarifa As String
		Dim tarifa_id As String

		tarifa = GView.GetFocusedRowCellValue(colCT_NAZIV).ToString
		' The rate goes through its string form, so CDec parses it with the current culture.
		Dim posto As Decimal = CDec(GView.GetFocusedRowCellValue(colCT_STOPA).ToString)
		tarifa_id = GView.GetFocusedRowCellValue(colCT_ID).ToString

		' Even CT_NACIN values (0 and 2) get the percent sign; odd values show the bare number. For
		' example, name "X" with rate 5 and mode 0 becomes "X (5%)".
		If CInt(GView.GetFocusedRowCellValue(colCT_NACIN)) Mod 2 = 0 Then
			tarifa &= " (" & posto & "%)"
		Else
			tarifa &= " (" & posto & ")"
		End If

		_SetTarifeCallBack.Invoke(tarifa_id, tarifa, posto)

		Me.DialogResult = DialogResult.OK

	End Sub

	Private Sub Novi()
		If btnNovi.Enabled = False Then Return

		LockBasicWindow(True)

		ClearFields()

		txtCT_ID.Enabled = True
		txtCT_ID.Select()
		txtCT_ID.Focus()

		isNew = True
		' Only a placeholder; Snimi replaces it with the handle it locates for the new ID.
		myRowIndex = 0
	End Sub

	Private Sub Izmjeni()
		If btnIzmjeni.Enabled = False Then Return
		If GView.FocusedRowHandle < 0 Then Return

		Dim oldid As String = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colCT_ID))

		ClearFields()

		LockBasicWindow(True)

		txtCT_ID.Text = oldid
		txtCT_NAZIV.Text = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colCT_NAZIV))
		ceCT_STOPA.EditValue = FMDec(CDec(GView.GetRowCellValue(GView.FocusedRowHandle, colCT_STOPA)), 2)

		' CT_NACIN packs two values: 2 marks customs recording and the rest is the combo index, so
		' 3 gives index 1 and a checked box. Values outside 0 to 3 keep the ClearFields defaults.
		Select Case CShort(GView.GetRowCellValue(GView.FocusedRowHandle, colCT_NACIN))
			Case 0
				cboNacin.SelectedIndex = 0
				ceCarinskoEvidentiranje.Checked = False
			Case 1
				cboNacin.SelectedIndex = 1
				ceCarinskoEvidentiranje.Checked = False
			Case 2
				cboNacin.SelectedIndex = 0
				ceCarinskoEvidentiranje.Checked = True
			Case 3
				cboNacin.SelectedIndex = 1
				ceCarinskoEvidentiranje.Checked = True
		End Select

		ceEUProrijeklo.Checked = CBool(GView.GetRowCellValue(GView.FocusedRowHandle, colCT_EUPORIJEKLO))
		ceCT_POSTOTAKSKARTA.EditValue = FMDec(CDec(GView.GetRowCellValue(GView.FocusedRowHandle, colCT_POSTOTAKSKARTA)), 2)

		txtCT_JM.Text = NullToPrazno(GView.GetFocusedRowCellValue(colCT_JM))

		' Kept so Snimi can refocus the same row after saving.
		myRowIndex = GView.FocusedRowHandle

		' The ID is the key Snimi uses with Rows.Find, so it cannot be changed while editing.
		txtCT_ID.Enabled = False

		txtCT_NAZIV.Select()
		txtCT_NAZIV.Focus()

		isNew = False
	End Sub

	Private Sub Brisi()
		If btnBrisi.Enabled = False Then Return
		' Integer.MinValue is the grid's invalid handle; the filter row holds no record to delete.
		If GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Return

		Dim odg As String = ""
		Dim id_a As String

		id_a = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colCT_ID))

		myRowIndex = 0

		If Not String.IsNullOrEmpty(id_a) Then
			ShowYesNo(LR(2362) & " " & id_a & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colCT_NAZIV), "", LR(21), False)

			If gYesNo = ENUM_YES_NO.NO Then Return

			myRowIndex = GView.FocusedRowHandle
			' An empty result is treated as success. Deleting handle 5 then focuses handle 4,
			' while deleting handle 0 leaves focus to the grid.
			odg = classCarinskeTarife.Brisi(id_a)
		End If

		If String.IsNullOrEmpty(odg) Then
			If myRowIndex > 0 And dvMain.Count > 0 Then
				GView.SelectRow(myRowIndex - 1)
				GView.FocusedRowHandle = myRowIndex - 1
			End If
		End If
	End Sub

	Private Sub Printaj()

		Dim Naslov As String = "lorneTra Cloud - " + GetFirma.FirmaIme
		Dim Podnaslov As String = Me.Text

		Dim FooterText As String = My.Application.Info.Copyright
		' A DevExpress placeholder that is filled with the page number and page count when
		' printing.
		Dim PageText As String = "[Page # of Pages #]"
		Dim UserText As String = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "

		' The print time is appended only when the firm's setting asks for dates on documents.
		If GetFirma.DatumNaDokumentima Then
			UserText = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + CStr(Now)
		Else
			UserText = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
		End If

		Dim hf As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
		hf.Header.Content.Clear()
		hf.Footer.Content.Clear()
		' The three strings fill the footer's left, centre and right areas in that order.
		hf.Footer.Content.AddRange(New String() {FooterText, PageText, UserText})

		PrintableComponent1.CreateDocument()
		PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
	End Sub

	Private Sub PrintableComponent1_CreateReportHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
		' The title box starts a quarter of the page width plus 40 and spans half the width; on an
		' 800-wide page it runs from 240 and is 400 wide.
		Dim tb As TextBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(CLng(e.Graph.ClientPageSize.Width) \ 4 + 40, 0, CLng(e.Graph.ClientPageSize.Width) \ 2, 40), BorderSide.None)
		tb.Font = New Font("Tahoma", 14, FontStyle.Bold)
		tb.StringFormat = New BrickStringFormat(StringAlignment.Center)

		' The firm name sits top left in a fixed 150 by 25 box.
		Dim ibFirma As TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)
		ibFirma.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
		ibFirma.StringFormat = New BrickStringFormat(StringAlignment.Near)

	End Sub


	''' <summary>
	''' Validation collects every missing required field into one warning and focuses the first one
	''' missing; nothing is saved until all three are filled.
	''' </summary>
	Private Sub Snimi()
		Dim odg As String = ""
		Dim focusCtrl As Control = Nothing

		If txtCT_ID.Text = "" Then
			odg = LR(176) + vbCrLf
			odg += " - " + lblCT_ID.Text + vbCrLf
			focusCtrl = txtCT_ID
		End If

		If txtCT_NAZIV.Text = "" Then
			If odg = "" Then
				odg = LR(176) + vbCrLf
				focusCtrl = txtCT_NAZIV
			End If
			odg += " - " + lblCT_NAZIV.Text + vbCrLf
		End If

		If ceCT_STOPA.EditValue Is Nothing Then
			If odg = "" Then
				odg = LR(176) + vbCrLf
				focusCtrl = ceCT_STOPA
			End If
			odg += " - " + lblCT_STOPA.Text + vbCrLf
		End If

		If odg <> "" Then
			WarningMessage(odg + vbCrLf + LR(352))
			focusCtrl.Focus()
			Return
		End If

		' The duplicate check applies only to new rows and uses the ID with spaces removed, the
		' same form that is saved below.
		If isNew AndAlso classCarinskeTarife.cacheCarinskeTarife.Rows.Contains(txtCT_ID.Text.Replace(" ", "")) Then
			WarningMessage(LR(173))
			Return
		End If

		' Trimming then removing spaces turns " 01 02 " into "0102".
		txtCT_ID.Text = txtCT_ID.Text.Trim()
		txtCT_ID.Text = txtCT_ID.Text.Replace(" ", "")

		Dim row As DataRow
		If isNew Then
			row = classCarinskeTarife.cacheCarinskeTarife.NewRow
		Else
			row = classCarinskeTarife.cacheCarinskeTarife.Rows.Find(txtCT_ID.Text)
			row.AcceptChanges()
		End If

		row("CT_ID") = txtCT_ID.Text
		row("CT_NAZIV") = txtCT_NAZIV.Text
		row("CT_STOPA") = FMDec(CDec(ceCT_STOPA.EditValue), 2)
		Dim nacin As Short = CShort(cboNacin.SelectedIndex)
		' Index 1 with customs recording checked stores 3, matching the decoding in Izmjeni.
		If ceCarinskoEvidentiranje.Checked Then nacin += 2
		row("CT_NACIN") = nacin
		row("CT_JM") = txtCT_JM.Text
		row("CT_EUPORIJEKLO") = ceEUProrijeklo.Checked
		row("CT_POSTOTAKSKARTA") = FMDec(CDec(ceCT_POSTOTAKSKARTA.EditValue), 2)

		' Focus moves only when the save succeeds; LocateByValue finds the new row's handle by its
		' ID. The edit panel closes either way.
		If classCarinskeTarife.Snimi(isNew, row) Then
			If isNew Then
				myRowIndex = GView.LocateByValue(0, colCT_ID, txtCT_ID.Text)
			End If

			GView.SelectRow(myRowIndex)
			GView.FocusedRowHandle = myRowIndex
		End If

		Sviraj("STAVKA")

		LockBasicWindow(False)
		ButtonsEnabled()
	End Sub

	''' <summary>
	''' The IDs 0 to 4 are the values cboOpcije_EditValueChanged switches on.
	''' </summary>
	Private Sub PopulateComboOpcije()
		Dim vt As New DataTable("Opcije")
		vt.Columns.Add("ID", Type.GetType("System.Int16"))
		vt.Columns.Add("Naziv", Type.GetType("System.String"))

		Dim vr As DataRow
		vr = vt.NewRow
		vr("ID") = 0
		vr("Naziv") = LR(61)
		vt.Rows.Add(vr)

		vr = vt.NewRow
		vr("ID") = 1
		vr("Naziv") = LR(62)
		vt.Rows.Add(vr)

		vr = vt.NewRow
		vr("ID") = 2
		vr("Naziv") = LR(138)
		vt.Rows.Add(vr)

		vr = vt.NewRow
		vr("ID") = 3
		vr("Naziv") = "Sync"
		vt.Rows.Add(vr)

		vr = vt.NewRow
		vr("ID") = 4
		vr("Naziv") = "Refresh"
		vt.Rows.Add(vr)

		cboOpcije.Properties.DataSource = vt
		cboOpcije.Properties.DisplayMember = "Naziv"
		cboOpcije.Properties.ValueMember = "ID"

		Dim col As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
		cboOpcije.Properties.Columns.Add(col)

	End Sub

	Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
		If isLoading Then Return

		Dim val As Object = cboOpcije.EditValue
		If val Is Nothing Then Return

		Select Case val.ToString
			Case "0"
				SaveUserSettings()
			Case "1"
				DeleteUserSettings()
			Case "2"
				GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
			Case "3"
				' Sync and Refresh queue QueueCarinskeTarife on the thread pool with state 2 or 1;
				' the form does not wait for it.
				System.Threading.ThreadPool.QueueUserWorkItem(AddressOf classCarinskeTarife.QueueCarinskeTarife, 2)
			Case "4"
				System.Threading.ThreadPool.QueueUserWorkItem(AddressOf classCarinskeTarife.QueueCarinskeTarife, 1)
		End Select

		' Clearing the value lets the same option be picked again; the change event this raises
		' returns early on Nothing.
		cboOpcije.EditValue = Nothing

	End Sub
	Private Sub LoadUserSettings()
		' Without the layout file, the window settings are skipped as well.
		If Not File.Exists(putDoXML) Then Return

		GControl.ForceInitialize()
		GView.RestoreLayoutFromXml(putDoXML)

		' A missing key or failed conversion stops the remaining assignments, so the designer
		' values stay for those.
		Try
			Me.StartPosition = GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|StartUp").Value1
			Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value1, GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Size").Value2)
			Me.Location = New Point(GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value1, GetUser.UserSettings(GetUser.UserID + "|" + Me.Name.ToString + "|Location").Value2)
		Catch ex As Exception
			' Nemoj raditi gresku ...
		End Try

	End Sub

	Private Sub SaveUserSettings()
		' Filters are cleared first so the saved layout does not carry an active filter.
		GView.ClearColumnsFilter()
		GView.SaveLayoutToXml(putDoXML)

		Dim obj As classUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
		obj.SettingName = "Size"
		obj.Value1 = CStr(Me.ClientSize.Width)
		obj.Value2 = CStr(Me.ClientSize.Height)
		GetUser.UserSettings.Save(obj, GetUser.UserID + "|" + Me.Name.ToString + "|Size")

		obj = New classUserSettings(GetUser.UserID, Me.Name.ToString)
		obj.SettingName = "Location"
		obj.Value1 = CStr(Me.Location.X)
		obj.Value2 = CStr(Me.Location.Y)
		GetUser.UserSettings.Save(obj, GetUser.UserID + "|" + Me.Name.ToString + "|Location")

		obj = New classUserSettings(GetUser.UserID, Me.Name.ToString)
		obj.SettingName = "StartUp"
		' 0 is FormStartPosition.Manual, which makes the stored Location take effect on the next
		' load.
		obj.Value1 = CStr(0)
		obj.Value2 = CStr(0)
		GetUser.UserSettings.Save(obj, GetUser.UserID + "|" + Me.Name.ToString + "|StartUp")

	End Sub

	''' <summary>
	''' Closing after the delete means the next opening uses the designer layout; stored size and
	''' location remain but are skipped without the file.
	''' </summary>
	Private Sub DeleteUserSettings()
		If File.Exists(putDoXML) Then
			File.Delete(putDoXML)
			Me.Close()
		End If
	End Sub

	Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtCT_NAZIV.GotFocus, txtCT_ID.GotFocus, txtCT_JM.GotFocus, ceCT_POSTOTAKSKARTA.GotFocus
		' Calls SelectAll late bound on whichever editor raised the event, so the whole value is
		' selected on entry.
		sender.SelectAll()
	End Sub

	Private Sub PopulateCboNacina()
		Dim stavka As String
		' Items are added in array order, so each combo index matches the mode value used in
		' CT_NACIN.
		For Each stavka In nizNacina
			cboNacin.Properties.Items.Add(stavka)
		Next

	End Sub

End Class
