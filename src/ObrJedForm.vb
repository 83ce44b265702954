' Shows the cached table classObrJed.cacheObrJed in a grid and lets the user add, edit, delete,
' print, import and export its rows. The form has a browse state and a locked edit state. In the
' edit state the grid is hidden and the xTC panel is shown, btnPrintaj saves and btnIzlaz cancels.
' When VrstaPoziva is not the default, the form works as a picker: it pre-filters the grid by
' PosiljalacVrijednost and hands the chosen ID and name back through SetObrJedCallBack. Saving
' changes the cache at once and sends a copy of the row to a background thread, whose result comes
' back through SnimiEnd.
Imports LineWin
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Threading
Imports LineWin.classUserSettings
Imports DevExpress.XtraEditors

Public Class ObrJedForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' isLockedWindow is True while the edit panel is shown, and it switches the meaning of
    ''' btnPrintaj and btnIzlaz. isNew chooses between insert and update in Snimi. isLoading keeps
    ''' cboOpcije_EditValueChanged from acting while Load binds the controls.
    ''' </summary>
    Dim isLockedWindow, isNew, isLoading As Boolean
    ''' <summary>
    ''' Grid row handle used to put focus back on a row after an edit, a save or a delete.
    ''' </summary>
    Dim myRowIndex As Integer
    ''' <summary>
    ''' Grid layout file in the current Windows user's Documents folder. Its presence also decides
    ''' whether LoadUserSettings restores the window size and position.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_ObrJedForm_GV.xml"
    Dim dvMain As DataView
    ''' <summary>
    ''' Default view filter that shows only active rows. Option 3 clears it for the rest of the
    ''' form's life, so a later PopulateGrid keeps showing inactive rows as well.
    ''' </summary>
    Dim myFilter As String = "OJ_Aktivno <> 0"
    ''' <summary>
    ''' Text for lblTIP in browse mode, while myTip2 on the next line is used in edit mode.
    ''' </summary>
    Dim myTip As String = LR(951, -1)
    Dim myTip2 As String = LR(952, -1)
    ''' <summary>
    ''' Holds only the most recent save thread. Each Snimi replaces it, and nothing waits on it.
    ''' </summary>
    Dim snimiThread As Thread
    ''' <summary>
    ''' Set by the caller before the form is shown. It decides whether Enter and double-click edit
    ''' the row or pass it back to the caller.
    ''' </summary>
    Friend VrstaPoziva As VrstaPozivaEnum
    Public Property PosiljalacVrijednost As String = ""
    Private _SetObrJedCallBack As SetObrJedDelegat
    ''' <summary>
    ''' The delegate is invoked by Prenesi with the ID first and the name second. If it is never
    ''' set, picking a row does nothing.
    ''' </summary>
    Public WriteOnly Property SetObrJedCallBack As SetObrJedDelegat
        Set(ByVal value As SetObrJedDelegat)
            _SetObrJedCallBack = value
        End Set
    End Property

    ''' <summary>
    ''' LoadUserSettings must run after InitializeComponent, because it restores the layout into
    ''' GView, which is created there.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()

    End Sub

    ''' <summary>
    ''' Only the DataView over the shared cache is disposed here, so the cached table stays
    ''' available to other code.
    ''' </summary>
    Private Sub ObrJedForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If dvMain IsNot Nothing Then dvMain.Dispose()
    End Sub

    ''' <summary>
    ''' Setting Cancel stops the default help-cursor mode after the help topic is opened.
    ''' </summary>
    Private Sub ObrJedForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(CStr(1703))
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' The order of steps matters here. PopulateGrid creates dvMain before anything calls
    ''' ButtonsEnabled. isLoading stays True until the combo has been bound, so binding it cannot
    ''' trigger an option.
    ''' </summary>
    Private Sub ObrJedForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        Check_Available("tblObrJed")

        isLoading = True
        Call PopulateGrid()

        isLockedWindow = False
        Call Resursi()
        ' Picker mode is marked by tinting the info area, then the grid's auto-filter row is
        ' filled with the passed value.
        If VrstaPoziva <> VrstaPozivaEnum.VrstaPoziva_Default Then
            lblTIP.BackColor = SystemColors.Info
            PictureEdit1.BackColor = SystemColors.Info

            If VrstaPoziva = VrstaPozivaEnum.Naziv Then
                ' When the search is by name, the grid is also sorted by name, so the closest
                ' matches appear in order.
                GView.SortInfo.AddRange(New GridColumnSortInfo() {New GridColumnSortInfo(colOJ_NAZIV, DevExpress.Data.ColumnSortOrder.Ascending)})
                GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colOJ_NAZIV, OcistiPrenos(PosiljalacVrijednost))
            Else
                GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colOJ_ID, OcistiPrenos(PosiljalacVrijednost))
            End If
            ' The first filtered row is focused so that pressing Enter picks it straight away.
            If GView.RowCount > 0 Then
                GView.FocusedRowHandle = 0
                GView.SelectRow(0)
            End If
        End If

        Call PopulateLookUpGrad()

        Call PopulateComboOpcije()

        isLoading = False

    End Sub

    ''' <summary>
    ''' Works out button state in layers. The first block enables or disables by row count, and each
    ''' later block can only disable. Example: with rows present, online, mnuSIF non-zero and
    ''' Sifrarnici = 3, btnIzmjeni and btnNovi stay usable and btnBrisi is disabled. btnNovi is
    ''' never re-enabled here.
    ''' </summary>
    Private Sub ButtonsEnabled()
        ' dvMain.Count follows the view's RowFilter, not the grid's auto-filter row, so typing in
        ' the filter row does not change this test.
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

        If GetUser.UserRights(gFirmaGUID).mnuSIF = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If

        ' Rights levels: below 2 means nothing, 2 means view only, 3 means no delete, 4 means no
        ' edit. Any value above 4 leaves the earlier layers as they are.
        If GetUser.UserRights(gFirmaGUID).Sifrarnici < 2 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 2 Then 'samo pregled
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 3 Then 'Puna prava bez Brisanja
            btnBrisi.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 4 Then 'Puna prava bez Izmjene
            btnIzmjeni.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Every caption comes from LR. Each grid column and its matching edit label use the same
    ''' resource number, so the grid and the editor read the same.
    ''' </summary>
    Private Sub Resursi()

        Me.Text = LR(148, -1) & " - " & LR(950, -1)
        lblTIP.Text = myTip
        xTP1.Text = LR(281, -1)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        colOJ_ID.Caption = LR(932, -1)
        colOJ_NAZIV.Caption = LR(336, -1)
        colG_GRADIME.Caption = LR(252, -1)
        colOJ_Aktivno.Caption = LR(1920, -1)
        colOJ_ADRESA.Caption = LR(272, -1)
        colOJ_JIB.Caption = LR(633, -1)
        colOJ_GLAVNARS.Caption = LR(1146, -1)

        lblOJ_ID.Text = LR(932, -1)
        lblOJ_NAZIV.Text = LR(336, -1)
        lblOJ_GRADID.Text = LR(252, -1)
        ceAktivno.Text = LR(1920, -1)
        lblOJ_ADRESA.Text = LR(272, -1)
        lblOJ_JIB.Text = LR(633, -1)
        ceGlavnaRS.Text = LR(1146, -1)
        colOJ_RACUN.Caption = LR(223, -1)
        lblOJ_RACUN.Text = LR(223, -1)
        btnDodajPartnerima.Text = LR(2923, 0)

    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Call Novi()
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Call Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Call Brisi()
    End Sub

    ''' <summary>
    ''' LockBasicWindow renames this button while editing, so the same button saves in edit mode and
    ''' prints in browse mode.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click

        If isLockedWindow = True Then
            Call Snimi()
        Else    'Priprema printa
            Call Printaj()
        End If

    End Sub

    ''' <summary>
    ''' In edit mode this cancels: the edit panel is dropped without touching the cache, and button
    ''' rights are worked out again.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        If isLockedWindow = True Then
            Call Sviraj("OTKAZ")
            Call LockBasicWindow(False)
            Call ButtonsEnabled()
        Else
            Call Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds a new DataView over the shared cache on each call and rebinds the grid, so rows added
    ''' to the cache by other code show up. The active-only filter is applied only when the cache
    ''' has rows.
    ''' </summary>
    Private Sub PopulateGrid()
        SetHourGlass(True)
        dvMain = New DataView(classObrJed.cacheObrJed)

        'Grid
        If classObrJed.cacheObrJed.Rows.Count > 0 Then
            dvMain.RowFilter = myFilter
        Else
            dvMain.RowFilter = ""
        End If
        GControl.DataSource = dvMain
        Call ButtonsEnabled()

        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' The lookup's EditValue is a GRAD_ID, which Snimi stores in OJ_GRADID, and its display text
    ''' is copied into G_GRADIME. Each call adds another display column, and only Load calls it.
    ''' </summary>
    Private Sub PopulateLookUpGrad()
        Dim dt As New DataTable("Gradovi")

        dt = classDrzaveKantoniOpcine.PopulateLookupGradEx()

        LookUpGrad.Properties.DataSource = dt
        LookUpGrad.Properties.ValueMember = "GRAD_ID"
        LookUpGrad.Properties.DisplayMember = "G_GRADIME"
        Dim infoGrad As LookUpColumnInfo = New LookUpColumnInfo("G_GRADIME", "Grad", 100)
        LookUpGrad.Properties.Columns.Add(infoGrad)

    End Sub

    ''' <summary>
    ''' Delete goes through Brisi in both modes, and Brisi checks the button's rights.
    ''' </summary>
    Private Sub GView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown

        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Enter
                If VrstaPoziva = VrstaPozivaEnum.VrstaPoziva_Default Then Call Izmjeni() Else Call Prenesi()
            Case System.Windows.Forms.Keys.Delete
                Call Brisi()
        End Select

    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            ' Negative handles, such as the auto-filter row and group rows, are skipped, so a
            ' double-click there neither edits nor picks.
            If e.RowHandle >= 0 Then
                If VrstaPoziva = VrstaPozivaEnum.VrstaPoziva_Default Then Call Izmjeni() Else Call Prenesi()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Re-runs ButtonsEnabled whenever the number of visible rows changes, for example after a
    ''' delete or a cache refresh.
    ''' </summary>
    Private Sub GView_RowCountChanged(sender As Object, e As EventArgs) Handles GView.RowCountChanged
        Call ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' True puts the edit panel over the grid's position and hides the browse-only controls.
    ''' btnPrintaj is enabled so that a new record can be saved even when there are no rows. False
    ''' does not restore btnPrintaj.Enabled, so callers run ButtonsEnabled afterwards.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            lblTIP.Text = myTip2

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
            lblTIP.Text = myTip

            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            cboOpcije.Visible = True
            ' Focus goes back to btnNovi after entering a new record, so several records can be
            ' entered one after another, and to the grid after an edit.
            If isNew Then
                Call btnNovi.Focus()
            Else
                Call GControl.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A new record starts as active and not marked as main (ceGlavnaRS).
    ''' </summary>
    Private Sub ClearFields()
        txtOJ_ID.Text = String.Empty
        txtOJ_NAZIV.Text = String.Empty
        LookUpGrad.EditValue = Nothing
        ceAktivno.Checked = True

        txtOJ_ADRESA.Text = String.Empty
        txtOJ_JIB.Text = String.Empty
        ceGlavnaRS.Checked = False
        txtOJ_RACUN.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Setting DialogResult closes a modal form, so the picker closes only when a callback is
    ''' present.
    ''' </summary>
    Private Sub Prenesi()
        If GView.FocusedRowHandle < 0 Then Exit Sub
        If GView.RowCount = 0 Then Exit Sub

        If _SetObrJedCallBack IsNot Nothing Then
            Dim returnValue As String = GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_NAZIV).ToString
            Dim ID As String = GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_ID).ToString
            _SetObrJedCallBack.Invoke(ID, returnValue)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' The Enabled check applies the same rights to the keyboard and menu paths as to the button.
    ''' The partner button is hidden because the new ID is not saved yet.
    ''' </summary>
    Private Sub Novi()
        If btnNovi.Enabled = False Then Exit Sub

        Call LockBasicWindow(True)

        Call ClearFields()

        txtOJ_ID.Enabled = True
        txtOJ_ID.Select()
        txtOJ_ID.Focus()
        isNew = True
        myRowIndex = 0


        btnDodajPartnerima.Visible = False
    End Sub

    ''' <summary>
    ''' The ID is read before ClearFields and LockBasicWindow change the form. The ID box is then
    ''' locked, because Snimi finds the row to update by that text.
    ''' </summary>
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled = False Then Exit Sub
        If GView.FocusedRowHandle < 0 Then Exit Sub

        Dim myRegID As String = GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_ID).ToString

        Call ClearFields()

        Call LockBasicWindow(True)

        Me.txtOJ_ID.Text = myRegID
        Me.txtOJ_NAZIV.Text = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_NAZIV))
        Me.ceAktivno.Checked = CBool(GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_Aktivno))
        ' CInt expects a numeric OJ_GRADID in the focused row, and the lookup then shows the
        ' matching city.
        Me.LookUpGrad.EditValue = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_GRADID))
        Me.txtOJ_ADRESA.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_ADRESA))
        Me.txtOJ_JIB.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_JIB))
        Me.ceGlavnaRS.Checked = CBool(GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_GLAVNARS))
        Me.txtOJ_RACUN.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_RACUN))

        myRowIndex = GView.FocusedRowHandle
        txtOJ_ID.Enabled = False
        txtOJ_NAZIV.Select()
        txtOJ_NAZIV.Focus()
        isNew = False
        btnDodajPartnerima.Visible = True
    End Sub

    Private Sub Brisi()
        If btnBrisi.Enabled = False Then Exit Sub
        ' The auto-filter row and the invalid handle are rejected, since they hold no record to
        ' delete.
        If GView.FocusedRowHandle = GridControl.InvalidRowHandle Or GView.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub

        Dim myOJID As String = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_ID))
        myRowIndex = 0

        Dim success As Boolean = False
        ' An empty ID skips the confirmation and the delete, and success stays False.
        If myOJID <> "" Then
            Call ShowYesNo(LR(2362, -1) & " " & myOJID & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colOJ_NAZIV), "", LR(21, -1), False)
            ' gYesNo is the global answer set by ShowYesNo.
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
            myRowIndex = GView.FocusedRowHandle
            success = classObrJed.Brisi(myOJID)
        End If

        ' After a successful delete, focus moves to the row above. Example: deleting at handle 5
        ' focuses handle 4. Deleting handle 0 leaves focus to the grid.
        If success AndAlso myRowIndex > 0 And GView.RowCount > 0 Then
            GView.SelectRow(myRowIndex - 1)
            GView.FocusedRowHandle = myRowIndex - 1
        End If
    End Sub

    Private Sub Printaj()
        Dim tit As String, subTit As String, footer As String, pageString As String, author As String
        tit = "lorneTra EDI - " & GetFirma.FirmaIme
        subTit = Me.Text
        footer = My.Application.Info.Copyright
        ' DevExpress replaces these placeholders with the current page number and the page count.
        pageString = "[Page # of Pages #]"
        author = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima Then
            author = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            author = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim phf As PageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, PageHeaderFooter)
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()
        phf.Footer.Content.AddRange(New String() {footer, pageString, author})

        PrintableComponent1.CreateDocument()
        PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    ''' <summary>
    ''' The title box starts at a quarter of the page width plus 40 and is half the page wide.
    ''' Example: on an 800-wide page it spans 240 to 640, centred 40 right of the page centre. The
    ''' company name goes in a 150 by 25 box at the top left.
    ''' </summary>
    Private Sub PrintableComponent1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
        Dim br As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(Me.Text, _
            Color.Navy, New RectangleF(CLng(e.Graph.ClientPageSize.Width) \ 4 + 40, 0, CLng(e.Graph.ClientPageSize.Width) \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)

        br.Font = New Font("Tahoma", 14, FontStyle.Bold)
        br.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)
        Dim brFirma As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        brFirma.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        brFirma.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)
    End Sub

    ''' <summary>
    ''' Validation collects every missing or bad field into one message, and focus goes to the first
    ''' one that failed. Example: with both the ID and the name empty, the message lists both and
    ''' focus goes to txtOJ_ID.
    ''' </summary>
    Private Sub Snimi()
        Dim dll As DataRow
        Dim dlk As New classObrJed

        Dim myMSG As String = ""
        Dim myEL As Control = Nothing
        If txtOJ_ID.Text = "" Then
            myMSG = LR(176, -1) & vbCrLf
            myMSG = myMSG & " - " & Me.lblOJ_ID.Text & vbCrLf
            myEL = txtOJ_ID
        End If

        ' The ID is checked against DisallowedUrlChars, and the message lists all of those
        ' characters.
        If txtOJ_ID.Text.ToLower.IndexOfAny(DisallowedUrlChars) >= 0 Then
            If myMSG = "" Then
                myMSG = LR(176, -1) & vbCrLf
                myEL = txtOJ_ID
            End If
            myMSG = myMSG & " - " & Me.lblOJ_ID.Text & " - " & LR(428, -1) & ": " & String.Join(", ", {New String(DisallowedUrlChars)}) & vbCrLf
        End If
        If txtOJ_NAZIV.Text = "" Then
            If myMSG = "" Then
                myMSG = LR(176, -1) & vbCrLf
                myEL = txtOJ_NAZIV

            End If
            myMSG = myMSG & " - " & Me.lblOJ_NAZIV.Text & vbCrLf
        End If
        If LookUpGrad.EditValue Is Nothing Then
            If myMSG = "" Then
                myMSG = LR(176, -1) & vbCrLf
                myEL = LookUpGrad
            End If
            myMSG = myMSG & " - " & Me.lblOJ_GRADID.Text & vbCrLf
        End If
        If myMSG <> "" Then
            Call WarningMessage(myMSG & vbCrLf & LR(352, -1))
            myEL.Focus()
            Exit Sub
        End If

        If isNew Then
            ' Rows.Contains and Rows.Find work through the cache table's primary key, which must
            ' be on OJ_ID for the duplicate check and the update lookup.
            If classObrJed.cacheObrJed.Rows.Contains(txtOJ_ID.Text) Then
                WarningMessage(LR(173, -1))
                Exit Sub
            End If
            dll = classObrJed.cacheObrJed.NewRow
        Else
            dll = classObrJed.cacheObrJed.Rows.Find(txtOJ_ID.Text)
            ' Marks the found row as unchanged before new values are written into it.
            dll.AcceptChanges()
        End If

        dll.Item("OJ_ID") = txtOJ_ID.Text.Trim
        dll.Item("OJ_NAZIV") = txtOJ_NAZIV.Text
        dll.Item("OJ_AKTIVNO") = ceAktivno.Checked
        dll.Item("OJ_JIB") = txtOJ_JIB.Text
        dll.Item("OJ_ADRESA") = txtOJ_ADRESA.Text
        dll.Item("OJ_GLAVNARS") = ceGlavnaRS.Checked
        dll.Item("OJ_RACUN") = txtOJ_RACUN.Text

        ' The city id and its display name are stored together, so the grid's city column shows
        ' the right name without a reload.
        If LookUpGrad.EditValue IsNot Nothing Then
            dll.Item("OJ_GRADID") = LookUpGrad.EditValue
            dll.Item("G_GRADIME") = LookUpGrad.Text
        Else
            dll.Item("OJ_GRADID") = 0
            dll.Item("G_GRADIME") = String.Empty
        End If

        'InsertUpdate u remote DB u posebnom threadu
        dlk = New classObrJed(Me)
        ' The save to the remote database runs on its own background thread so the form does not
        ' wait for it. The lambda gets copies of isNew and dll taken before the thread starts,
        ' and the cache is updated below without waiting for the save to finish.
        Dim snimiNovi As Boolean = isNew
        ' Clone copies only the table's schema, so the copy is a detached row that never joins the
        ' cache.
        Dim dllKopija As DataRow = classObrJed.cacheObrJed.Clone().NewRow()
        dllKopija.ItemArray = dll.ItemArray
        snimiThread = New Thread(New ThreadStart(Sub() dlk.SnimiAsync(snimiNovi, dllKopija)))
        snimiThread.Name = "SnimiObrJed"
        snimiThread.IsBackground = True
        snimiThread.Start()

        ' A new row enters the cache only after the save thread has started. It is then located by
        ' its trimmed ID. If the active-only filter hides it, for example when it is inactive,
        ' LocateByValue returns the invalid handle.
        If isNew Then
            classObrJed.cacheObrJed.Rows.Add(dll)      'kada je novi red ubaci ga u cache
            GControl.RefreshDataSource()
            myRowIndex = GView.LocateByValue(0, colOJ_ID, txtOJ_ID.Text.Trim)
            GView.FocusedRowHandle = myRowIndex
        Else
            ' AcceptChanges leaves the edited cache row in the unchanged state.
            dll.AcceptChanges()               'update row
        End If

        SetHourGlass(False)
        Call Sviraj("STAVKA")

        Call LockBasicWindow(False)

        Call ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Public so that the save result can be passed back with the row's ID. A numeric sMessage is a
    ''' resource number shown through LR, and other text is shown as it is.
    ''' </summary>
    Public Sub SnimiEnd(Sifra As String, newPLU As Integer, sMessage As String)
        Dim myERP As Integer = 0
        ' LocateByValue returns GridControl.InvalidRowHandle, which is Integer.MinValue, when the
        ' ID is not among the visible rows. The check below relies on that.
        myERP = GView.LocateByValue(0, colOJ_ID, Sifra)

        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage(sMessage)
            End If
            ' On failure this queues the same full refresh as option 5 in the options list, since
            ' the local cache row has already been changed by then.
            Threading.ThreadPool.QueueUserWorkItem(Sub() classObrJed.QueueObrJed(1))
        Else
            ' On success the PLU number from the save is written into the visible row, unless the
            ' row was not found or newPLU is -1.
            If myERP <> Integer.MinValue AndAlso myERP >= 0 AndAlso newPLU <> -1 Then
                GView.SetRowCellValue(myERP, colOJ_PLUKASE, newPLU)
            End If
        End If


    End Sub

    ''' <summary>
    ''' The option list is built in code. Handlers match on the ID as text ("0" to "7"), so a new
    ''' option needs a row here and a Case in cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim tabela2 As DataTable = New DataTable("Opcije")
        tabela2.Columns.Add("ID", System.Type.GetType("System.Int16"))
        tabela2.Columns.Add("Naziv", System.Type.GetType("System.String"))
        Dim row As DataRow = tabela2.NewRow()
        row("ID") = 0
        row("Naziv") = LR(61, -1)
        tabela2.Rows.Add(row)
        row = tabela2.NewRow()
        row("ID") = 1
        row("Naziv") = LR(62, -1)
        tabela2.Rows.Add(row)
        row = tabela2.NewRow()
        row("ID") = 2
        row("Naziv") = LR(138, -1)
        tabela2.Rows.Add(row)
        row = tabela2.NewRow()
        row("ID") = 3
        row("Naziv") = LR(161, -1)
        tabela2.Rows.Add(row)
        row = tabela2.NewRow()
        row("ID") = 4
        row("Naziv") = "Sync"
        tabela2.Rows.Add(row)
        row = tabela2.NewRow()
        row("ID") = 5
        row("Naziv") = "Refresh"
        tabela2.Rows.Add(row)
        row = tabela2.NewRow()
        row("ID") = 6
        row("Naziv") = "Import Excel"
        tabela2.Rows.Add(row)
        row = tabela2.NewRow()
        row("ID") = 7
        row("Naziv") = "Export Excel"
        tabela2.Rows.Add(row)

        cboOpcije.Properties.DataSource = tabela2
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim infoAdrese As LookUpColumnInfo = New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(infoAdrese)
    End Sub

    ''' <summary>
    ''' The combo works as a command menu. Resetting EditValue to Nothing at the end lets the same
    ''' option be chosen again. That reset fires this event again, and the Nothing check below ends
    ''' it.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub

        Dim temp As Object = cboOpcije.EditValue
        If temp Is Nothing Then Exit Sub
        Dim b As String = temp.ToString

        Select Case b
            Case "0"
                Call SaveUserSettings()
            Case "1"
                Call DeleteUserSettings()
            Case "2"
                ' Opens the column chooser to the right of the grid, relative to the form's
                ' position on screen.
                Call GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
            Case "3"
                myFilter = ""
                dvMain.RowFilter = myFilter
                Call ButtonsEnabled()
            Case "4"
                ' The cache work runs on the thread pool so the form keeps responding while it
                ' runs.
                Threading.ThreadPool.QueueUserWorkItem(Sub() classObrJed.QueueObrJed(2))   'sync and refresh
            Case "5"
                Threading.ThreadPool.QueueUserWorkItem(Sub() classObrJed.QueueObrJed(1))   'refresh only, no sync
            Case "6"
                Call Import_Excel_Novi()
            Case "7"
                Call Export_Excel_Novi()
        End Select

        cboOpcije.EditValue = Nothing

    End Sub

    ''' <summary>
    ''' The import dialog gets zero for its context values and the name of the table and columns it
    ''' expects. It returns its data through Import_Excel_Novi_CallBack.
    ''' </summary>
    Private Sub Import_Excel_Novi()

        Using myFormIE As New RMUpitnaImportExcel

            myFormIE.mySkladiste = 0
            myFormIE.myVS = 0
            myFormIE.myZagID = 0
            myFormIE.CallBackExcel = AddressOf Import_Excel_Novi_CallBack
            myFormIE.myKonvencija = "Kolone: OJ_ID, OJ_NAZIV, OJ_GRADID, OJ_JIB, OJ_ADRESA, OJ_RACUN"
            myFormIE.myPosiljalac = "tblObrJed"

            Call myFormIE.ShowDialog(Me)
        End Using

    End Sub
    ''' <summary>
    ''' Nacin is the import mode sent by the dialog. Every mode needs OJ_ID. Mode 0 also needs
    ''' OJ_NAZIV, and any missing optional column is filled with a default: the company's city for
    ''' OJ_GRADID and empty text for the others. A table with one column or no rows is ignored.
    ''' </summary>
    Private Sub Import_Excel_Novi_CallBack(DT As DataTable, Nacin As String)
        Dim i As Integer = 0
        SetHourGlass(True)
        If DT IsNot Nothing Then
            If DT.Rows.Count > 0 AndAlso DT.Columns.Count > 1 Then

                Try
                    If DT.Columns.Contains("OJ_ID") = False Then
                        SetHourGlass(False)
                        MsgBox("Ne postoji kolona OJ_ID", vbExclamation, "UPOZORENJE")
                        Exit Sub
                    End If
                    If CDbl(Nacin) = 0 Then
                        If DT.Columns.Contains("OJ_NAZIV") = False Then
                            SetHourGlass(False)
                            MsgBox("Ne postoji kolona OJ_NAZIV", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                    End If

                    If CDbl(Nacin) = 0 Then
                        If Not DT.Columns.Contains("OJ_GRADID") Then
                            DT.Columns.Add("OJ_GRADID", GetType(Integer))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i).Item("OJ_GRADID") = GetFirma.GradID
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("OJ_JIB") Then
                            DT.Columns.Add("OJ_JIB", GetType(String))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i).Item("OJ_JIB") = ""
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("OJ_ADRESA") Then
                            DT.Columns.Add("OJ_ADRESA", GetType(String))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i).Item("OJ_ADRESA") = ""
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("OJ_RACUN") Then
                            DT.Columns.Add("OJ_RACUN", GetType(String))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i).Item("OJ_RACUN") = ""
                            Next
                            DT.AcceptChanges()
                        End If
                    End If

                    Dim myDataSet As New DataSet("ExportSimple")
                    ' Tables.Add throws if DT already belongs to another DataSet, and the outer
                    ' Catch reports that.
                    myDataSet.Tables.Add(DT)

                    Dim msg As String = ""
                    ' The service call uses the global auto-login credentials and an endpoint
                    ' looked up by service name. A non-empty reply is a rejection message from the
                    ' service, shown as a warning.
                    Dim BS_ImportClient As New CloudSifrarnici2.CloudSifrarnici2Client
                    BS_ImportClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    BS_ImportClient.ClientCredentials.UserName.Password = gAutoLoginPassword
                    BS_ImportClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))

                    Try
                        msg = BS_ImportClient.ObrJed_ImportExcel_Novi(gFirmaGUID, myDataSet, CShort(Nacin))
                        If msg <> "" Then
                            Call WarningMessage(msg)
                            SetHourGlass(False)
                            Exit Sub
                        End If
                    Catch ex As Exception
                        SetHourGlass(False)
                        GlobalServiceMessage("ExcellCallBack_ObrJed_ImportExcel_Novi", ex.ToString)
                        Exit Sub
                    Finally
                        ' A faulted channel cannot be closed normally, so it is aborted. If Close
                        ' itself throws, Abort releases the channel.
                        Try
                            If BS_ImportClient.State = CommunicationState.Faulted Then
                                BS_ImportClient.Abort()
                            Else
                                BS_ImportClient.Close()
                            End If
                        Catch
                            BS_ImportClient.Abort()
                        End Try
                    End Try

                    ' The refresh runs directly on this thread here, unlike the menu options.
                    ' PopulateGrid then rebinds the grid to a new view over the cache.
                    Call classObrJed.QueueObrJed(1)

                    Call PopulateGrid()

                Catch ex As Exception
                    SetHourGlass(False)
                    Call WarningMessage(ex.Message)
                    Exit Sub
                End Try
            End If
        End If
        SetHourGlass(False)
    End Sub
    ''' <summary>
    ''' Exports only the rows passing the current view filter. A single Try covers all five
    ''' removals, so removal stops at the first column that is not present.
    ''' </summary>
    Private Sub Export_Excel_Novi()
        Dim DT As New DataTable
        DT = DirectCast(GControl.DataSource, DataView).ToTable.Copy
        Try
            DT.Columns.Remove("OJ_AKTIVNO")
            DT.Columns.Remove("OJ_DATUM_VRIJEME")
            DT.Columns.Remove("G_GRADIME")
            DT.Columns.Remove("OJ_GLAVNARS")
            DT.Columns.Remove("OJ_PLUKASE")
        Catch
        End Try
        DT.AcceptChanges()

        ' The export form is opened modeless and is not owned by this form.
        Dim frm As New ExportToExcelForm With {.myFileName = "Export_VN", .inDT = DT}
        Call frm.Show()
    End Sub

    ''' <summary>
    ''' Window geometry is restored only when the layout file exists. Settings are keyed as
    ''' "UserID|FormName|Setting". A missing or non-numeric value throws, and the empty Catch skips
    ''' the rest of the restore. StartUp is saved as 0, which is FormStartPosition.Manual, so the
    ''' saved Location is the one used.
    ''' </summary>
    Private Sub LoadUserSettings()

        If IO.File.Exists(putDoXML) Then
            Call Me.GControl.ForceInitialize()
            Call Me.GView.RestoreLayoutFromXml(putDoXML)

            Try
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clearing the column filter first keeps filter text, such as a picker's pre-filter, out of
    ''' the saved layout. It also clears the filter on screen.
    ''' </summary>
    Private Sub SaveUserSettings()
        GView.ClearColumnsFilter()
        Call GView.SaveLayoutToXml(putDoXML)

        Dim oUS As New classUserSettings(GetUser.UserID, Me.Name.ToString)

        oUS.SettingName = "Size"
        oUS.Value1 = CStr(Me.ClientSize.Width)
        oUS.Value2 = CStr(Me.ClientSize.Height)
        Call GetUser.UserSettings.Save(oUS, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        oUS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        oUS.SettingName = "Location"
        oUS.Value1 = CStr(Me.Location.X)
        oUS.Value2 = CStr(Me.Location.Y)
        Call GetUser.UserSettings.Save(oUS, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        oUS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        oUS.SettingName = "StartUp"
        oUS.Value1 = CStr(0)
        oUS.Value2 = CStr(0)
        Call GetUser.UserSettings.Save(oUS, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    ''' <summary>
    ''' Deleting the layout file and closing means the next opening uses the designer layout. Saved
    ''' size and position are then ignored, because LoadUserSettings reads them only when the file
    ''' exists. With no file, nothing happens and the form stays open.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtOJ_NAZIV.GotFocus, txtOJ_ID.GotFocus, txtOJ_JIB.GotFocus, txtOJ_ADRESA.GotFocus, txtOJ_RACUN.GotFocus
        ' SelectAll is called late-bound on sender, so any of the handled text boxes selects its
        ' whole content when it gets focus.
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Opens the partner-linking dialog for the ID being edited. The button is visible only while
    ''' an existing record is being edited.
    ''' </summary>
    Private Sub btnDodajPartnerima_Click(sender As Object, e As EventArgs) Handles btnDodajPartnerima.Click
        Using frm As New PridruziPartnereObrJedForm
            frm.myObrJed = txtOJ_ID.Text
            Call frm.ShowDialog()
        End Using
    End Sub

End Class
