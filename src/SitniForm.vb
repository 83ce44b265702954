''' <summary>
''' Shows the rows of the shared classSitni.cacheSitni table in a grid and lets the user add, edit,
''' delete and print them. When Posiljalac is set, the form also works as a picker that returns the
''' chosen code and name through SetSitniCallBack. Browsing and editing share one window.
''' LockBasicWindow swaps the grid for the edit tab page and turns Print into Save and Exit into
''' Cancel, and isLockedWindow decides which action those buttons run. Novi and Izmjeni fill the
''' edit fields, Snimi validates them and writes a row through classSitni.Snimi, and ButtonsEnabled
''' recomputes the buttons after each change of mode. Grid layout and window geometry are kept in an
''' XML file and in per-user settings, driven from the options combo.
''' </summary>
Public Class SitniForm

   ''' <summary>
   ''' An empty value means plain maintenance mode. "Naziv" filters the grid by name and sorts by
   ''' name ascending, and any other non-empty value filters by code.
   ''' </summary>
   Public Property Posiljalac() As String = String.Empty 'Naziv ili Sifra
   Public Property PosiljalacVrijednost() As String = String.Empty

   ''' <summary>
   ''' True while the edit panel is shown; btnPrintaj and btnIzlaz check it to act as Save and
   ''' Cancel.
   ''' </summary>
   Dim isLockedWindow As Boolean
   ''' <summary>
   ''' Tells Snimi whether to insert or update, and tells LockBasicWindow where to put focus.
   ''' </summary>
   Dim isNew As Boolean
   ''' <summary>
   ''' Set for the whole of Load so that cboOpcije_EditValueChanged runs option actions only after
   ''' loading ends.
   ''' </summary>
   Dim isLoading As Boolean

   ''' <summary>
   ''' A single layout file used by LoadUserSettings, SaveUserSettings and DeleteUserSettings.
   ''' </summary>
   Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_Sitni_GV.xml"
   ''' <summary>
   ''' Grid row handle to reselect after a save or delete. It stays 0 for a new row until Snimi
   ''' locates that row by code.
   ''' </summary>
   Dim myRowIndex As Integer
   Dim dvMain As DataView
   ''' <summary>
   ''' Hides inactive rows by default. Option 3 replaces it with an empty filter, which shows all
   ''' rows.
   ''' </summary>
   Dim myFilter As String = "SI_Aktivno <> 0"

   ''' <summary>
   ''' myTip is the label text in browse mode and myTip2 the text in edit mode, switched by
   ''' LockBasicWindow.
   ''' </summary>
   Dim myTip As String = modPomocneFunkcije.LR(923, -1)
   Dim myTip2 As String = modPomocneFunkcije.LR(924, -1)

   ''' <summary>
   ''' Called by Prenesi with the code first and the name second.
   ''' </summary>
   Private _SetSitniCallBack As SetSitniDelegat
   Public WriteOnly Property SetSitniCallBack As SetSitniDelegat
      Set(value As SetSitniDelegat)
         _SetSitniCallBack = value
      End Set
   End Property

   ''' <summary>
   ''' Loading the settings in the constructor restores size and location before Load runs and the
   ''' form is shown.
   ''' </summary>
   Public Sub New()

      ' This call is required by the designer.
      InitializeComponent()

      ' Add any initialization after the InitializeComponent() call.
      LoadUserSettings()

      'podešavanja ceSI_KOL polja za unos Količine
      ceSI_KOL.Properties.DisplayFormat.FormatString = "n" & gZ
      ' The quantity editor uses gZ decimals for both display and edit; for example, gZ of 3 gives
      ' the format "n3".
      ceSI_KOL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
      ceSI_KOL.Properties.EditFormat.FormatString = "n" & gZ
      ceSI_KOL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom

   End Sub

#Region "Form"
   Private Sub SitniForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
      If Not dvMain Is Nothing Then dvMain.Dispose()
   End Sub
   Private Sub SitniForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      OnRequestSifrarnici("tblSitni")
      ' Cleared only at the end of Load, after PopulateComboOpcije has bound the combo.
      isLoading = True
      PopulateGrid()
      isLockedWindow = False
      Resursi()

      ' Picker mode. The Info background on the label and picture marks that the form was opened
      ' to choose a row.
      If Not String.IsNullOrEmpty(_Posiljalac) Then 'SitniZaduzeni
         lblTIP.BackColor = SystemColors.Info
         PictureEdit1.BackColor = SystemColors.Info
         If _Posiljalac = "Naziv" Then
            Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colSI_NAZIV, DevExpress.Data.ColumnSortOrder.Ascending)})
            ' -2147483646 is the XtraGrid auto-filter row handle, so writing the cleaned value
            ' there filters the grid by name.
            GView.SetRowCellValue(-2147483646, colSI_NAZIV, OcistiPrenos(PosiljalacVrijednost))
         Else
            GView.SetRowCellValue(-2147483646, colSI_SIFRA, OcistiPrenos(PosiljalacVrijednost))
         End If
         ' Focusing the first filtered row lets Enter or a double-click hand it back at once.
         If GView.RowCount > 0 Then
            GView.FocusedRowHandle = 0
            GView.SelectRow(0)
         End If
      End If

      PopulateComboOpcije()
      isLoading = False
   End Sub
   Private Sub ButtonsEnabled()
      ' An empty view, including one emptied by a filter, leaves nothing to edit, delete or print.
      If dvMain.Count = 0 Then
         btnIzmjeni.Enabled = False
         btnBrisi.Enabled = False
         btnPrintaj.Enabled = False
      Else
         btnIzmjeni.Enabled = True
         btnBrisi.Enabled = True
         btnPrintaj.Enabled = True
      End If
      ' Runs after the count check so it overrides it: low rights or offline mode disable edit,
      ' delete and new even when rows exist, while print still follows the row count.
      If GetUser.UserRights(gFirmaGUID).mnuSS < 1 Or gOnlineOffLine = OnlineOffLine.OffLine Then
         btnIzmjeni.Enabled = False
         btnBrisi.Enabled = False
         btnNovi.Enabled = False
      End If
   End Sub
   Private Sub Resursi()
      Me.Text = modPomocneFunkcije.LR(148, -1) & " - " & modPomocneFunkcije.LR(101, -1)
      lblTIP.Text = myTip
      xTP1.Text = modPomocneFunkcije.LR(281, -1)
      btnNovi.Text = modPomocneFunkcije.LR(157, 0)
      btnIzmjeni.Text = modPomocneFunkcije.LR(158, 0)
      btnPrintaj.Text = modPomocneFunkcije.LR(160, 0)
      btnBrisi.Text = modPomocneFunkcije.LR(159, 0)
      btnIzlaz.Text = LR(56, 1)
      colSI_SIFRA.Caption = LR(181, -1)
      colSI_NAZIV.Caption = LR(336, -1)
      colSI_NAPOMENA.Caption = LR(290, -1)
      colSI_KOL.Caption = LR(929, -1)
      colSI_Aktivno.Caption = LR(1920, -1)

      lblSI_SIFRA.Text = LR(181, -1)
      lblSI_NAZIV.Text = LR(336, -1)
      lblSI_NAPOMENA.Text = LR(290, -1)
      lblSI_KOL.Text = LR(929, -1)
      ceSI_Aktivno.Text = LR(1920, -1)
   End Sub
#End Region

#Region "Buttons"
   Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
      Novi()
   End Sub
   Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
      Izmjeni()
   End Sub
   Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
      Brisi()
   End Sub
   Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
      ' In edit mode this button is Save.
      If isLockedWindow Then
         Snimi()
      Else
         Printaj()
      End If
   End Sub
   Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
      ' Cancel only leaves edit mode. The fields are never written to the cache unless Snimi runs.
      If isLockedWindow Then
         Sviraj("OTKAZ")
         LockBasicWindow(False)
         ButtonsEnabled()
      Else
         Sviraj("IZLAZ")
         Me.Close()
      End If
   End Sub
#End Region

#Region "Basic"
   Private Sub PopulateGrid()
      SetHourGlass(True)
      dvMain = New DataView(classSitni.cacheSitni)
      ' The filter is applied only when the cache holds rows; otherwise the view gets an empty
      ' filter.
      If Not classSitni.cacheSitni Is Nothing AndAlso classSitni.cacheSitni.Rows.Count > 0 Then
         dvMain.RowFilter = myFilter
      Else
         dvMain.RowFilter = ""
      End If
      GControl.DataSource = dvMain
      ButtonsEnabled()
      SetHourGlass(False)
   End Sub
   Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
      Select Case e.KeyCode
         Case Keys.Enter
            ' In maintenance mode Enter opens the editor; in picker mode it hands the row back.
            If _Posiljalac = "" Then
               Izmjeni()
            Else
               Prenesi()
            End If
         Case Keys.Delete
            Brisi()
      End Select
   End Sub
   Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
      If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
         ' Negative handles are not data rows, so they are ignored.
         If e.RowHandle < 0 Then Exit Sub
         If _Posiljalac = "" Then
            Izmjeni()
         Else
            Prenesi()
         End If
      End If
   End Sub
   Private Sub LockBasicWindow(ByVal ulaz As Boolean)
      If ulaz Then
         isLockedWindow = True
         lblTIP.Text = myTip2
         ' The edit tab page is shown at a fixed position in place of the hidden grid.
         xTC.Location = New Point(12, 95)
         GControl.Visible = False
         xTC.Visible = True
         btnNovi.Visible = False
         btnIzmjeni.Visible = False
         btnBrisi.Visible = False
         btnPrintaj.Enabled = True
         btnPrintaj.Text = modPomocneFunkcije.LR(162, 0)
         btnIzlaz.Text = modPomocneFunkcije.LR(15, 0)
         cboOpcije.Visible = False
      Else
         isLockedWindow = False
         lblTIP.Text = myTip
         GControl.Visible = True
         xTC.Visible = False
         btnNovi.Visible = True
         btnIzmjeni.Visible = True
         btnBrisi.Visible = True
         btnPrintaj.Text = modPomocneFunkcije.LR(160, 0)
         btnIzlaz.Text = modPomocneFunkcije.LR(56, 1)
         cboOpcije.Visible = True
      End If
      ' After a new row the focus goes to the New button, so adding several rows in a row stays
      ' quick.
      If isNew Then btnNovi.Focus() Else GControl.Focus()
   End Sub
   Private Sub ClearFields()
      txtSI_SIFRA.Text = String.Empty
      txtSI_NAZIV.Text = String.Empty
      txtSI_NAPOMENA.Text = String.Empty
      ' The quantity resets to zero with two decimals, for example "0.00" in the current culture.
      ceSI_KOL.EditValue = FormatNumber(0, 2)
      ceSI_Aktivno.Checked = True
   End Sub
   Private Sub Prenesi()
      If GView.FocusedRowHandle < 0 Then Exit Sub
      ' Nothing is returned and the form stays open when no callback was supplied.
      If Not _SetSitniCallBack Is Nothing Then
         Dim txt As String = GView.GetRowCellValue(GView.FocusedRowHandle, Me.colSI_NAZIV).ToString
         Dim Sifra As String = GView.GetRowCellValue(GView.FocusedRowHandle, Me.colSI_SIFRA).ToString
         _SetSitniCallBack.Invoke(Sifra, txt)
         ' Setting DialogResult closes the form when it was opened with ShowDialog.
         Me.DialogResult = Windows.Forms.DialogResult.OK
      End If
   End Sub
   Private Sub Novi()
      ' Keyboard paths also come through here, so the rights checks done by ButtonsEnabled apply
      ' to them as well.
      If Not btnNovi.Enabled Then Exit Sub
      LockBasicWindow(True)
      ClearFields()
      txtSI_SIFRA.Enabled = True
      txtSI_SIFRA.Select()
      txtSI_SIFRA.Focus()
      isNew = True
      ' A placeholder; Snimi finds the real handle after the save.
      myRowIndex = 0
   End Sub
   Private Sub Izmjeni()
      If Not btnIzmjeni.Enabled Then Exit Sub
      If GView.FocusedRowHandle < 0 Then Exit Sub

      ' The code is read before ClearFields and LockBasicWindow change the window.
      Dim Sifra As String = GView.GetRowCellValue(GView.FocusedRowHandle, colSI_SIFRA).ToString

      ClearFields()
      LockBasicWindow(True)

      txtSI_SIFRA.Text = Sifra
      txtSI_NAZIV.Text = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colSI_NAZIV))
      txtSI_NAPOMENA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colSI_NAPOMENA))
      ceSI_KOL.Text = FormatNumber(CDec(GView.GetRowCellValue(GView.FocusedRowHandle, colSI_KOL)), 2)
      ceSI_Aktivno.Checked = CBool(GView.GetRowCellValue(GView.FocusedRowHandle, colSI_Aktivno))

      myRowIndex = GView.FocusedRowHandle
      ' The code is the lookup key Snimi uses to find the row, so it cannot be changed while
      ' editing.
      txtSI_SIFRA.Enabled = False
      txtSI_NAZIV.Select()
      txtSI_NAZIV.Focus()
      isNew = False
   End Sub
   Private Sub Brisi()
      If Not btnBrisi.Enabled Then Exit Sub
      If GView.FocusedRowHandle < 0 Then Exit Sub

      Dim Sifra As String = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colSI_SIFRA))
      myRowIndex = 0
      Dim OK As Boolean = False
      ' A row with an empty code skips both the confirmation and the delete.
      If Sifra <> "" Then
         ShowYesNo(modPomocneFunkcije.LR(2362, -1) & " " & Sifra & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colSI_NAZIV), "", modPomocneFunkcije.LR(21, -1), False)
         ' ShowYesNo reports the answer through the global gYesNo.
         If gYesNo = ENUM_YES_NO.NO Then Exit Sub
         myRowIndex = GView.FocusedRowHandle
         OK = classSitni.Brisi(Sifra)
      End If
      If OK Then
         ' Focus moves to the row above. Deleting handle 3 focuses handle 2; deleting handle 0
         ' leaves myRowIndex at 0, so nothing is reselected.
         If myRowIndex > 0 And GView.RowCount > 0 Then
            GView.SelectRow(myRowIndex - 1)
            GView.FocusedRowHandle = myRowIndex - 1
         End If
      End If
   End Sub
   Private Sub Printaj()
      Dim FirmaNaziv As String = "Line.System - " & GetFirma.FirmaIme
      Dim FormText As String = Me.Text
      Dim FirmaInfoLine As String = My.Application.Info.Copyright
      Dim PageNumber As String = "[Page # of Pages #]"
      ' Takes the first letter of the surname, or none when the surname is empty.
      Dim UserInfo As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
      ' The current date and time are added to the user text only when the firm setting asks for
      ' it.
      If GetFirma.DatumNaDokumentima Then
         UserInfo = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
      Else
         UserInfo = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
      End If
      Dim xPageHeaderFooter As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
      xPageHeaderFooter.Header.Content.Clear()
      xPageHeaderFooter.Footer.Content.Clear()
      ' The three footer entries fill the left, centre and right slots; "[Page # of Pages #]" is
      ' the printing system's page-count placeholder.
      xPageHeaderFooter.Footer.Content.AddRange(New String() {FirmaInfoLine, PageNumber, UserInfo})
      PrintableComponent1.CreateDocument()

      'VIEW
      PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)

   End Sub
   Private Sub PrintableComponent1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
      Dim rtb As DevExpress.XtraPrinting.TextBrick
      ' The title is centred in a box that starts a quarter of the page width plus 40 and is half
      ' the page wide. With a width of 800 the box starts at x = 240 and is 400 wide, using
      ' integer division.
      rtb = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF((e.Graph.ClientPageSize.Width \ 4) + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)
      rtb.Font = New Font("Tahoma", 14, FontStyle.Bold)
      rtb.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)

      Dim r As DevExpress.XtraPrinting.TextBrick
      ' The firm name goes in a small box at the top left.
      r = e.Graph.DrawString(modMain.GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
      r.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
      r.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)
   End Sub
   Private Sub Snimi()
      Dim NedosajeTekst As String = ""
      Dim cc As Control = Nothing
      ' Checks code, name and quantity in that order. The message lists every missing field, but
      ' only the first one found gets focus.
      If txtSI_SIFRA.Text = "" Then
         NedosajeTekst = modPomocneFunkcije.LR(176, -1) & vbNewLine
         NedosajeTekst &= " - " & lblSI_SIFRA.Text & vbNewLine
         cc = txtSI_SIFRA
      End If
      If txtSI_NAZIV.Text = "" Then
         ' The heading is added only once, by whichever check fails first.
         If NedosajeTekst = "" Then
            NedosajeTekst = modPomocneFunkcije.LR(176, -1) & vbNewLine
            cc = txtSI_NAZIV
         End If
         NedosajeTekst &= " - " & lblSI_NAZIV.Text & vbNewLine
      End If
      If ceSI_KOL.Text = "" Then
         If NedosajeTekst = "" Then
            NedosajeTekst = modPomocneFunkcije.LR(176, -1) & vbNewLine
            cc = ceSI_KOL
         End If
         NedosajeTekst &= " - " & lblSI_KOL.Text & vbNewLine
      End If

      If NedosajeTekst <> "" Then
         WarningMessage(NedosajeTekst & vbNewLine & modPomocneFunkcije.LR(352, -1))
         cc.Focus()
         Exit Sub
      End If

      If isNew Then
         ' The duplicate check runs only for new rows. Rows.Find searches by the table's primary
         ' key, here the code.
         If classSitni.cacheSitni.Rows.Find(txtSI_SIFRA.Text) IsNot Nothing Then
            WarningMessage(modPomocneFunkcije.LR(173, -1))
            Exit Sub
         End If
      End If

      Dim r As DataRow
      If isNew Then
         r = classSitni.cacheSitni.NewRow
      Else
         ' For an edit, the existing cache row is found by code. AcceptChanges first clears any
         ' earlier pending change, so the row starts unchanged before the new values are written.
         r = classSitni.cacheSitni.Rows.Find(txtSI_SIFRA.Text)
         r.AcceptChanges()
      End If

      r.Item("SI_SIFRA") = txtSI_SIFRA.Text
      r.Item("SI_NAZIV") = txtSI_NAZIV.Text
      r.Item("SI_KOL") = CDec(ceSI_KOL.EditValue)
      r.Item("SI_AKTIVNO") = ceSI_Aktivno.Checked
      r.Item("SI_NAPOMENA") = txtSI_NAPOMENA.Text

      Dim TestSnimanja As Boolean = False
      ' If classSitni.Snimi returns False, the window stays in edit mode so the user can retry or
      ' cancel.
      TestSnimanja = classSitni.Snimi(isNew, r)

      If TestSnimanja Then
         If isNew Then
            ' For a new row its handle is looked up by code, searching from row 0.
            myRowIndex = GView.LocateByValue(0, colSI_SIFRA, txtSI_SIFRA.Text)
         End If
         GView.SelectRow(myRowIndex)
         GView.FocusedRowHandle = myRowIndex
      Else
         Exit Sub
      End If

      ' Browse mode is restored only after a successful save.
      Sviraj("STAVKA")
      LockBasicWindow(False)
      ButtonsEnabled()
   End Sub
#End Region

#Region "comboOpcije"
   Private Sub PopulateComboOpcije()
      ' IDs 0 to 5 match the Select Case in cboOpcije_EditValueChanged through their string form.
      Dim dt As New DataTable("Opcije")
      dt.Columns.Add("ID", GetType(System.Int16))
      dt.Columns.Add("Naziv", GetType(System.String))
      Dim dtRow As DataRow
      dtRow = dt.NewRow
      dtRow.Item("ID") = 0
      dtRow.Item("Naziv") = modPomocneFunkcije.LR(61, -1)
      dt.Rows.Add(dtRow)
      dtRow = dt.NewRow
      dtRow.Item("ID") = 1
      dtRow.Item("Naziv") = modPomocneFunkcije.LR(62, -1)
      dt.Rows.Add(dtRow)
      dtRow = dt.NewRow
      dtRow.Item("ID") = 2
      dtRow.Item("Naziv") = modPomocneFunkcije.LR(138, -1)
      dt.Rows.Add(dtRow)
      dtRow = dt.NewRow
      dtRow.Item("ID") = 3
      dtRow.Item("Naziv") = modPomocneFunkcije.LR(161, -1)
      dt.Rows.Add(dtRow)
      dtRow = dt.NewRow
      dtRow.Item("ID") = 4
      dtRow.Item("Naziv") = "Sync"
      dt.Rows.Add(dtRow)
      dtRow = dt.NewRow
      dtRow.Item("ID") = 5
      dtRow.Item("Naziv") = "Refresh"
      dt.Rows.Add(dtRow)

      cboOpcije.Properties.DataSource = dt
      cboOpcije.Properties.DisplayMember = "Naziv"
      cboOpcije.Properties.ValueMember = "ID"
      Dim popup As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
      cboOpcije.Properties.Columns.Add(popup)
   End Sub
   Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
      If isLoading Then Exit Sub
      Dim datEdita As Object = cboOpcije.EditValue
      If datEdita Is Nothing Then Exit Sub
      Dim datString As String = datEdita.ToString
      Select Case datString
         Case "0" 'Spasi
            SaveUserSettings()
         Case "1" 'Briši
            DeleteUserSettings()
         Case "2" 'Kolone
            ' The column chooser opens to the right of the grid.
            GView.ColumnsCustomization(New System.Drawing.Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
         Case "3" 'Postavljanje filtera
            ' Clearing the filter shows inactive rows too, until the form is reopened.
            myFilter = ""
            dvMain.RowFilter = myFilter
            ButtonsEnabled()
         Case "4" 'Sync
            ' QueueSitni runs on a thread pool thread, with 2 as its state for Sync and 1 for
            ' Refresh, so the UI does not wait for it.
            Threading.ThreadPool.QueueUserWorkItem(AddressOf classSitni.QueueSitni, 2)
         Case "5" 'Refresh
            Threading.ThreadPool.QueueUserWorkItem(AddressOf classSitni.QueueSitni, 1)
      End Select
      ' Resetting the value lets the same option fire again the next time it is chosen.
      cboOpcije.EditValue = Nothing
   End Sub
   Private Sub LoadUserSettings()
      ' Layout and geometry are restored only when the layout file exists. A missing or bad
      ' setting is swallowed by the empty Catch, leaving the designer defaults.
      If System.IO.File.Exists(putDoXML) Then
         GControl.ForceInitialize()
         GView.RestoreLayoutFromXml(putDoXML)
         Try
            ' Settings are keyed as "UserID|FormName|Setting", the same keys SaveUserSettings
            ' writes.
            Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1)
            Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2))
            Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2))
         Catch Ex As Exception
         End Try
      End If
   End Sub
   Private Sub SaveUserSettings()
      GView.SaveLayoutToXml(putDoXML)
      Dim usSettings As New classUserSettings(GetUser.UserID, Me.Name.ToString)
      'Velicina Forme
      usSettings.SettingName = "Size"
      usSettings.Value1 = Me.ClientSize.Width
      usSettings.Value2 = Me.ClientSize.Height
      GetUser.UserSettings.Save(usSettings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")
      'Pozicija Forme
      usSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
      usSettings.SettingName = "Location"
      usSettings.Value1 = Me.Location.X
      usSettings.Value2 = Me.Location.Y
      GetUser.UserSettings.Save(usSettings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")
      'StartPosition
      usSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
      usSettings.SettingName = "StartUp"
      ' Zero is FormStartPosition.Manual, so the saved Location is honoured on the next load.
      usSettings.Value1 = 0
      usSettings.Value2 = 0
      GetUser.UserSettings.Save(usSettings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")
   End Sub
   Private Sub DeleteUserSettings()
      If System.IO.File.Exists(putDoXML) Then
         System.IO.File.Delete(putDoXML)
         ' Closing the form makes the next opening start from the designer layout. Without a file,
         ' nothing happens.
         Me.Close()
      End If
   End Sub
#End Region

#Region "テstalo"
   Private Sub ceSI_Aktivno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ceSI_Aktivno.KeyPress
      ' Enter on the check box moves on to the next control as Tab would.
      If Asc(e.KeyChar) = Keys.Enter Then
         SendKeys.Send("{tab}")
         e.Handled = True
      End If
   End Sub
   Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSI_SIFRA.GotFocus, _
       txtSI_NAZIV.GotFocus, txtSI_NAPOMENA.GotFocus
      ' A late-bound call, so it works for any of the three text boxes that raise this event.
      sender.SelectAll()
   End Sub
#End Region

End Class
