' Maintains the payment-method list: a grid shows rows of the shared
' classNaciniPlacanja.cacheNaciniPlacanja through a DataView that hides inactive rows, and an edit
' tab takes the grid's place while one row is added or edited. LockBasicWindow switches between
' the two modes, and isLockedWindow decides whether the print button prints or saves and whether
' the exit button cancels or closes. Novi and Izmjeni fill the editors and set isNew and myID;
' Snimi then validates, writes a cached DataRow and hands it to classNaciniPlacanja.Snimi. Account
' fields are checked against classKonta.cacheKonta when they lose focus, falling back to a
' KontniPlanForm dialog whose callback fills whichever field trenutniDelegatKonta names. Grid
' layout and window geometry are kept per user in an XML file and in user settings.
Imports LineWin
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Controls

Public Class NaciniPlacanjaForm
    ''' <summary>
    ''' True while the edit tab is shown. In that mode btnPrintaj saves and btnIzlaz cancels instead
    ''' of printing and closing.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Set to True by Novi and to False by Izmjeni. Snimi uses it to choose between NewRow and
    ''' Rows.Find, and LockBasicWindow uses it to choose where focus goes.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' True during Load, so that cboOpcije_EditValueChanged ignores changes raised while the combos
    ''' are being filled.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Grid row handle to reselect after a save or delete. For a new row it stays 0 until Snimi
    ''' finds the saved row with LocateByValue.
    ''' </summary>
    Private myRowIndex As Integer
    ''' <summary>
    ''' Layout file in the user's Documents folder. LoadUserSettings restores the window geometry
    ''' only when this file exists.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NaciniPlacanjaForm_GV.xml"
    Private dvMain As DataView
    ''' <summary>
    ''' Default filter that hides rows whose NP_AKTIVNO is zero. Option 3 clears it, and nothing
    ''' re-applies it while the form stays open.
    ''' </summary>
    Private myFilter As String = "NP_AKTIVNO <> 0"
    ''' <summary>
    ''' Label text for list mode; myTip2 below is the label text for edit mode.
    ''' </summary>
    Private myTip As String = LR(2244, -1)
    Private myTip2 As String = LR(2436, -1)
    ''' <summary>
    ''' Key of the row being edited. For a new row it comes from NewInt and is written to NP_ID; for
    ''' an edit it is passed to Rows.Find.
    ''' </summary>
    Private myID As Integer
    ''' <summary>
    ''' Help chapter passed to HelpPoziv. The code that creates the form sets it.
    ''' </summary>
    Friend myEnum As PoglavljeHelpa
    ''' <summary>
    ''' When non-empty, the form was opened on behalf of a caller. The type label and picture get
    ''' the Info colour, and Enter or a double-click no longer opens the editor.
    ''' </summary>
    Private _Posiljalac As String = String.Empty
    Public Property Posiljalac() As String
        Get
            Return _Posiljalac
        End Get
        Set(ByVal Value As String)
            _Posiljalac = Value
        End Set
    End Property

    ''' <summary>
    ''' Tells KontoCallback which account field to fill. It is set to "KONTO" or "PROVIZIJAKONTO"
    ''' just before the chart-of-accounts dialog opens.
    ''' </summary>
    Private trenutniDelegatKonta As String = ""

    Public Sub New()
        InitializeComponent()
        ' The saved grid layout is restored in the constructor, before Load binds data.
        Call LoadUserSettings()
    End Sub

    Private Sub NaciniPlacanjaForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only the view made by PopulateGrid is disposed; the shared cached table stays with
        ' classNaciniPlacanja.
        If (dvMain IsNot Nothing) Then dvMain.Dispose()
    End Sub
    Private Sub NaciniPlacanjaForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Call HelpPoziv(myEnum)
        ' Cancelling stops WinForms from entering its help-cursor mode after the help is shown.
        e.Cancel = True
    End Sub
    Private Sub NaciniPlacanjaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        isLoading = True
        Call PopulateGrid()
        isLockedWindow = False
        Call Resursi()
        If (Not String.IsNullOrEmpty(_Posiljalac)) Then
            lblTIP.BackColor = SystemColors.Info
            PictureEdit1.BackColor = SystemColors.Info
        End If
        ' The option combo is filled while isLoading is still True, so binding it cannot trigger
        ' an option.
        Call PopulateLookupTip()
        Call PopulateComboOpcije()
        isLoading = False

        ' The commission editors and columns are hidden on every load. Snimi still reads
        ' NP_PROVIZIJA and NP_PROVIZIJAKONTO from these hidden editors, and ClearFields gives them
        ' 0 and empty text for new rows.
        lblNP_PROVIZIJA.Visible = False
        ceNP_PROVIZIJA.Visible = False
        lblNP_PROVIZIJAKONTO.Visible = False
        lbnNP_PROVIZIJAKONTO.Visible = False
        txtNP_PROVIZIJAKONTO.Visible = False
        colNP_PROVIZIJA.Visible = False
        colNP_PROVIZIJAKONTO.Visible = False
    End Sub
    ''' <summary>
    ''' Three layers run in order, and each later layer only disables buttons: row count, then
    ''' offline mode, then the Sifrarnici rights level. Example: online with rows at level 3 leaves
    ''' Novi, Izmjeni and Printaj enabled and Brisi disabled; level 4 disables only Izmjeni; a level
    ''' below 2 leaves only Printaj enabled.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If (dvMain.Count = 0) Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If

        If (gOnlineOffLine = OnlineOffLine.OffLine) Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If

        ' Levels above 4 add no restriction here.
        If (GetUser.UserRights(gFirmaGUID).Sifrarnici < 2) Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        ElseIf (GetUser.UserRights(gFirmaGUID).Sifrarnici = 2) Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        ElseIf (GetUser.UserRights(gFirmaGUID).Sifrarnici = 3) Then
            btnBrisi.Enabled = False
        ElseIf (GetUser.UserRights(gFirmaGUID).Sifrarnici = 4) Then
            btnIzmjeni.Enabled = False
        End If

    End Sub
    Private Sub Resursi()
        ' The btnPrintaj and btnIzlaz captions set below are set again to the same values by
        ' LockBasicWindow(False), so the two places must stay in step.
        Me.Text = LR(148, -1) & " - " & LR(2242, -1)
        lblTIP.Text = myTip
        xTP1.Text = LR(281, -1)                                                                                 'Osnovno
        btnNovi.Text = LR(157, 0)                                                                               'Novi
        btnIzmjeni.Text = LR(158, 0)                                                                            'Izmjeni
        btnPrintaj.Text = LR(160, 0)                                                                            'Printaj
        btnBrisi.Text = LR(159, 0)                                                                              'Brisi
        btnIzlaz.Text = LR(56, 1)                                                                               'Skloni
        colNP_ID.Caption = LR(181, -1)                                                                          'ID
        colNP_NAZIV.Caption = LR(1271, -1)                                                                      'Naziv
        colNP_KONTO.Caption = LR(145, -1)                                                                       'Konto
        colNP_PROVIZIJA.Caption = LR(2245, -1)                                                                  'Komisioni procenat
        colNP_PROVIZIJAKONTO.Caption = LR(2245, -1) & " " & LR(145, -1)                                         'Komisioni procenat Konto
        colNP_TIP.Caption = LR(147, -1)                                                                         'Tip
        colNP_Aktivno.Caption = LR(1920, -1)                                                                    'Aktivno
        colNP_POPUSTPOS.Caption = LR(1077, -1) & " %"                                                           'Popust
        colNP_MINIZNOS.Caption = LR(3160, -1)                                                                   'Min iznos

        lblNP_NAZIV.Text = LR(1271, -1)                                                                         'Naziv
        lblNP_KONTO.Text = LR(145, -1)                                                                          'Konto
        lblNP_PROVIZIJA.Text = LR(2245, -1)                                                                     'Komisioni procenat
        lblNP_PROVIZIJAKONTO.Text = LR(2245, -1) & " " & LR(145, -1)                                            'Komisioni procenat Konto
        lblNP_TIP.Text = LR(2637, -1)                                                                           'Tip naloga
        lblNP_POPUSTPOS.Text = LR(1077, -1) & " %"                                                              'Popust
        lblNP_MINIZNOS.Text = LR(3160, -1)                                                                      'Min iznos
        ceNP_Aktivno.Text = LR(1920, -1)                                                                        'Aktivno
    End Sub
    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        Call Novi()
    End Sub
    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Call Izmjeni()
    End Sub
    Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Call Brisi()
    End Sub
    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        ' In edit mode LockBasicWindow relabels this button, and it saves instead of printing.
        If (isLockedWindow = True) Then
            Call Snimi()
        Else
            Call Printaj()
        End If
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' Cancelling discards the editor values. The cached row is only written by Snimi, so it is
        ' left as it was.
        If (isLockedWindow = True) Then
            Call Sviraj("OTKAZ")
            Call LockBasicWindow(False)
            Call ButtonsEnabled()
        Else
            Call Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub
    Private Sub PopulateGrid()
        Call SetHourGlass(True)
        ' The view wraps the shared cache table. The active-only filter is applied only when the
        ' table has rows; otherwise the filter is left empty.
        dvMain = New System.Data.DataView(classNaciniPlacanja.cacheNaciniPlacanja)
        If (classNaciniPlacanja.cacheNaciniPlacanja IsNot Nothing) AndAlso (classNaciniPlacanja.cacheNaciniPlacanja.Rows.Count > 0) Then dvMain.RowFilter = myFilter Else dvMain.RowFilter = ""
        GControl.DataSource = dvMain
        ' ButtonsEnabled runs after binding, so dvMain.Count reflects the filter.
        Call ButtonsEnabled()
        Call SetHourGlass(False)
    End Sub
    Private Sub PopulateLookupTip()
        Dim dt As New DataTable("VP")
        dt = classNaciniPlacanja.PopulateLookupTipPlacanja()
        ' The lookup shows DM and stores VM as EditValue. Snimi later reads DM back into NP_TIP2
        ' through GetColumnValue.
        With cboNP_TIP.Properties
            .DataSource = dt
            .ValueMember = "VM"
            .DisplayMember = "DM"
            Dim colValue As LookUpColumnInfo = New LookUpColumnInfo("DM", "NP", 200)
            .Columns.Add(colValue)

        End With
        dt.Dispose()
    End Sub
    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            ' Enter opens the editor only when no Posiljalac is set. Delete always goes to Brisi,
            ' which checks the button state and the focused row itself.
            Case Keys.Enter : If (_Posiljalac = "") Then Call Izmjeni()
            Case Keys.Delete : Call Brisi()
        End Select
    End Sub
    Private Sub GView_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GView.RowCountChanged
        ' Keeps the buttons in step with filtering and deletions, since dvMain.Count changes with
        ' both.
        Call ButtonsEnabled()
    End Sub
    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As RowClickEventArgs) Handles GView.RowClick
        ' Only a left double-click on a data row (handle 0 or above) opens the editor.
        If (e.Button = MouseButtons.Left And e.Clicks >= 2) Then
            If (e.RowHandle >= 0 AndAlso _Posiljalac = "") Then
                Call Izmjeni()
            End If
        End If
    End Sub
    ''' <summary>
    ''' True lays the edit tab over the grid, hides the list buttons, and relabels Printaj and Izlaz
    ''' as save and cancel. False reverses this but does not recheck rights, so callers follow it
    ''' with ButtonsEnabled.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If (ulaz = True) Then
            isLockedWindow = True
            lblTIP.Text = myTip2
            ' The tab is moved to the grid's top-left corner so it takes the grid's place.
            xTC.Location = New Point(GControl.Left, GControl.Top)
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            ' Printaj is enabled in edit mode even when the list is empty, because it is the only
            ' way to save the first new row.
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
        End If
        ' A new row returns focus to btnNovi; an edit returns it to the grid.
        If (isNew = True) Then
            btnNovi.Focus()
        Else
            GControl.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Defaults for a new row: active checked, amounts zero with two decimals, and the type unset,
    ''' so Snimi rejects the row until a type is chosen. The settings button is hidden until the
    ''' name matches again.
    ''' </summary>
    Private Sub ClearFields()
        txtNP_NAZIV.Text = String.Empty
        txtNP_KONTO.Text = String.Empty
        ceNP_PROVIZIJA.EditValue = FMDec(0, 2)
        cboNP_TIP.EditValue = Nothing
        ceNP_Aktivno.Checked = True
        lbnNP_KONTO.Text = String.Empty
        txtNP_PROVIZIJAKONTO.Text = String.Empty
        lbnNP_PROVIZIJAKONTO.Text = String.Empty
        ceNP_POPUSTPOS.EditValue = FMDec(0, 2)
        ceNP_MINIZNOS.EditValue = FMDec(0, 2)
        btnPostavkeZing.Visible = False
    End Sub
    Private Sub Novi()
        ' Checking the button state keeps the user's rights and the offline rule in force for
        ' every caller.
        If (btnNovi.Enabled = True) Then
            Call LockBasicWindow(True)
            Call ClearFields()
            txtNP_NAZIV.Enabled = True
            txtNP_NAZIV.Select()
            txtNP_NAZIV.Focus()
            isNew = True
            myID = NewInt()
            ' A new row has no grid handle yet; Snimi replaces this 0 after saving.
            myRowIndex = 0
        End If
    End Sub
    Private Sub Izmjeni()
        If (btnIzmjeni.Enabled = True) Then
            ' Negative handles (group and filter rows) are skipped. In online mode, a row whose ID
            ' display text converts to a negative number cannot be edited.
            If (GView.FocusedRowHandle >= 0) Then
                If (CInt(GView.GetRowCellDisplayText(GView.FocusedRowHandle, colNP_ID)) < 0) And (gOnlineOffLine = OnlineOffLine.OnLine) Then Exit Sub
                ' ClearFields runs before loading, so btnPostavkeZing starts hidden and is shown
                ' again only for a matching name.
                Call ClearFields()
                myID = GView.GetRowCellValue(GView.FocusedRowHandle, colNP_ID)
                Call LockBasicWindow(True)
                txtNP_NAZIV.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colNP_NAZIV)
                txtNP_KONTO.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colNP_KONTO))
                ceNP_PROVIZIJA.EditValue = FMDec(GView.GetRowCellValue(GView.FocusedRowHandle, colNP_PROVIZIJA), 2)
                cboNP_TIP.EditValue = CShort(GView.GetRowCellValue(GView.FocusedRowHandle, colNP_TIP))
                txtNP_PROVIZIJAKONTO.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colNP_PROVIZIJAKONTO))
                ' Calling the lost-focus handler fills the commission-account description. If the
                ' account is not in classKonta.cacheKonta, this opens the chart-of-accounts dialog
                ' while the row is still loading.
                Call txtNP_PROVIZIJAKONTO_LostFocus(txtNP_PROVIZIJAKONTO, EventArgs.Empty)
                ceNP_Aktivno.Checked = GView.GetRowCellValue(GView.FocusedRowHandle, colNP_Aktivno)
                ceNP_POPUSTPOS.EditValue = FMDec(GView.GetRowCellValue(GView.FocusedRowHandle, colNP_POPUSTPOS), 2)
                ceNP_MINIZNOS.EditValue = FMDec(GView.GetRowCellValue(GView.FocusedRowHandle, colNP_MINIZNOS), 2)
                myRowIndex = GView.FocusedRowHandle
                ' Focusing txtNP_KONTO and then txtNP_NAZIV raises txtNP_KONTO's LostFocus, which
                ' fills lbnNP_KONTO. Snimi rejects a filled account whose description is empty.
                txtNP_KONTO.Focus()

                txtNP_NAZIV.Select()
                txtNP_NAZIV.Focus()
                ' Only the exact name "OPA" shows the settings button; txtNP_NAZIV_LostFocus
                ' applies the same test.
                If (String.IsNullOrWhiteSpace(txtNP_NAZIV.Text) = False AndAlso txtNP_NAZIV.Text = "OPA") Then
                    btnPostavkeZing.Visible = True
                End If
                isNew = False
            End If
        End If
    End Sub
    Private Sub Brisi()
        If (btnBrisi.Enabled = True) Then


            ' Stops on any negative handle, such as group rows and the auto-filter row. Every other
            ' handle is treated as a data row.
            If (GView.FocusedRowHandle < 0) Then : Exit Sub : End If
            ' Same rule as in Izmjeni: in online mode, rows with a negative ID cannot be deleted.
            If (CInt(GView.GetRowCellDisplayText(GView.FocusedRowHandle, colNP_ID)) < 0) And (gOnlineOffLine = OnlineOffLine.OnLine) Then Exit Sub
            Dim myMessage As String = ""
            myRowIndex = 0
            myID = GView.GetRowCellValue(GView.FocusedRowHandle, colNP_ID)
            ' The Integer converts to Boolean, so only a nonzero ID goes on to confirmation and
            ' deletion. For zero, myMessage stays empty and myRowIndex stays 0, so no row is
            ' reselected.
            If (myID) Then
                Call ShowYesNo(LR(2362, -1) & " " & CStr(myID) & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colNP_NAZIV), "", LR(21, -1), False)
                If (gYesNo = ENUM_YES_NO.NO) Then Exit Sub
                myRowIndex = GView.FocusedRowHandle
                ' An empty return from classNaciniPlacanja.Brisi is treated as success, and only
                ' then does the selection move.
                myMessage = classNaciniPlacanja.Brisi(myID)
            End If
            If (myMessage = "") Then
                ' Focus moves to the row above the deleted one. Deleting handle 3 selects handle
                ' 2; deleting handle 0 leaves the grid's own focus.
                If (myRowIndex > 0 And dvMain.Count > 0) Then
                    GView.SelectRow(myRowIndex - 1)
                    GView.FocusedRowHandle = myRowIndex - 1
                End If
            End If
        End If
    End Sub
    Private Sub Printaj()
        Dim Tekst1 As String = String.Concat("Line.System - ", GetFirma.FirmaIme)
        Dim Tekst2 As String = Me.Text
        Dim Tekst3 As String = My.Application.Info.Copyright
        Dim Tekst4 As String = "[Page # of Pages #]"
        ' Footer signature: the first name, the first letter of the surname and a period, with the
        ' current date and time added when DatumNaDokumentima is set.
        Dim Tekst5 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If (GetFirma.DatumNaDokumentima = True) Then
            Tekst5 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Tekst5 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        ' The three footer strings fill the left, centre and right cells. "[Page # of Pages #]" is
        ' a DevExpress placeholder that becomes the page numbering. The header is cleared because
        ' the title is drawn in CreateReportHeaderArea.
        Dim header As PageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, PageHeaderFooter)
        header.Header.Content.Clear()
        header.Footer.Content.Clear()
        header.Footer.Content.AddRange(New String() {Tekst3, Tekst4, Tekst5})

        ' Building the document raises CreateReportHeaderArea, before the ribbon preview opens.
        PrintableComponent1.CreateDocument()

        PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub
    Private Sub PrintableComponent1_CreateReportHeaderArea(ByVal sender As System.Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
        Dim textBrick As TextBrick
        ' The title box starts at a quarter of the page width plus 40 and spans half the width.
        ' For a width of 800 that is x = 240 with a width of 400, and the text is centred inside
        ' it.
        textBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)
        textBrick.Font = New System.Drawing.Font("Tahoma", 14, FontStyle.Bold)
        textBrick.StringFormat = New BrickStringFormat(StringAlignment.Center)

        ' The company name goes in a 150 by 25 box at the top-left corner, in a smaller regular
        ' font.
        Dim br As TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        br.Font = New System.Drawing.Font("Tahoma", 8.25, FontStyle.Regular)
        br.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub
    ''' <summary>
    ''' Validation collects every missing field into one warning but focuses the first missing
    ''' control. Example: an empty name and no type give the heading line, " - name" and " - type",
    ''' with focus on txtNP_NAZIV.
    ''' </summary>
    Private Sub Snimi()

        Dim myNP_TIP As Object = cboNP_TIP.EditValue
        Dim myMessage As String = ""
        Dim myMessageControl As Control = Nothing
        ' The heading line and the focus target are set only by the first failing check; later
        ' checks only append a line.
        If (txtNP_NAZIV.Text = "") Then myMessage = LR(176, -1) & vbNewLine : myMessage = myMessage & " - " & lblNP_NAZIV.Text & vbNewLine : myMessageControl = txtNP_NAZIV
        If (txtNP_KONTO.Text = "") Then
            If (myMessage = "") Then myMessage = LR(176, -1) & vbNewLine : myMessageControl = txtNP_KONTO
            myMessage = myMessage & " - " & lblNP_KONTO.Text & vbNewLine
        End If
        'Ako je konto-block komponenta 
        If (txtNP_KONTO.Text <> "" And lbnNP_KONTO.Text = "") Then
            If (myMessage = "") Then myMessage = LR(176, -1) & vbNewLine : myMessageControl = txtNP_KONTO
            myMessage = myMessage & " - " & lblNP_KONTO.Text & vbNewLine
        End If

        If (String.IsNullOrWhiteSpace(txtNP_PROVIZIJAKONTO.Text) = False And String.IsNullOrWhiteSpace(lbnNP_PROVIZIJAKONTO.Text) = True) Then
            If (myMessage = "") Then myMessage = LR(176, -1) & vbNewLine : myMessageControl = txtNP_PROVIZIJAKONTO
            myMessage = myMessage & " - " & lblNP_PROVIZIJAKONTO.Text & vbNewLine
        End If

        ' The hidden commission editor is still checked. ClearFields and Izmjeni give it a value,
        ' so it normally passes.
        If (ceNP_PROVIZIJA.Text = "") Then
            If (myMessage = "") Then myMessage = LR(176, -1) & vbNewLine : myMessageControl = ceNP_PROVIZIJA
            myMessage = myMessage & " - " & lblNP_PROVIZIJA.Text & vbNewLine
        End If

        If (myNP_TIP Is Nothing) Then
            If (myMessage = "") Then myMessage = LR(176, -1) & vbNewLine : myMessageControl = cboNP_TIP
            myMessage = myMessage & " - " & lblNP_TIP.Text & vbNewLine
        End If

        If (myMessage <> "") Then
            Call WarningMessage(myMessage & vbNewLine & LR(352, -1))
            myMessageControl.Focus()
            Exit Sub
        End If

        Dim myNP As DataRow
        If (isNew = True) Then
            ' A new row is only created here and is not added to the table;
            ' classNaciniPlacanja.Snimi receives isNew along with the row.
            myNP = classNaciniPlacanja.cacheNaciniPlacanja.NewRow
        Else
            myNP = classNaciniPlacanja.cacheNaciniPlacanja.Rows.Find(myID)
            ' AcceptChanges first makes the row's original version equal its current values, so
            ' only the assignments below are pending.
            myNP.AcceptChanges()
        End If
        myNP("NP_ID") = myID
        myNP("NP_NAZIV") = txtNP_NAZIV.Text
        myNP("NP_KONTO") = txtNP_KONTO.Text
        myNP("NP_PROVIZIJA") = ceNP_PROVIZIJA.EditValue
        myNP("NP_TIP") = cboNP_TIP.EditValue
        ' NP_TIP2 stores the display text of the chosen type next to its value in NP_TIP.
        myNP("NP_TIP2") = cboNP_TIP.GetColumnValue("DM")
        myNP("NP_PROVIZIJAKONTO") = txtNP_PROVIZIJAKONTO.Text
        myNP("NP_POPUSTPOS") = ceNP_POPUSTPOS.EditValue
        myNP("NP_MINIZNOS") = ceNP_MINIZNOS.EditValue
        myNP("NP_Aktivno") = ceNP_Aktivno.Checked
        If (classNaciniPlacanja.Snimi(isNew, myNP) = True) Then
            ' A new row's handle is found by its ID after saving; an edit reselects the handle
            ' remembered in Izmjeni.
            If (isNew = True) Then myRowIndex = GView.LocateByValue(0, colNP_ID, myID)
            GView.SelectRow(myRowIndex)
            GView.FocusedRowHandle = myRowIndex
        Else
            ' classNaciniPlacanja.Snimi has already restored an edited cached row.
            Exit Sub
        End If
        ' The sound, the unlock and the button refresh run only after the save succeeded.
        Call Sviraj("STAVKA")
        Call LockBasicWindow(False)
        Call ButtonsEnabled()
    End Sub
    ''' <summary>
    ''' Option IDs 0 to 5 match the cases in cboOpcije_EditValueChanged, so the two lists must stay
    ''' in step.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim dr As DataRow
        dr = dt.NewRow : dr("ID") = 0 : dr("Naziv") = LR(61, -1) : dt.Rows.Add(dr)
        dr = dt.NewRow : dr("ID") = 1 : dr("Naziv") = LR(62, -1) : dt.Rows.Add(dr)
        dr = dt.NewRow : dr("ID") = 2 : dr("Naziv") = LR(138, -1) : dt.Rows.Add(dr)
        dr = dt.NewRow : dr("ID") = 3 : dr("Naziv") = LR(161, -1) : dt.Rows.Add(dr)
        dr = dt.NewRow : dr("ID") = 4 : dr("Naziv") = "Sync" : dt.Rows.Add(dr)
        dr = dt.NewRow : dr("ID") = 5 : dr("Naziv") = "Refresh" : dt.Rows.Add(dr)
        With cboOpcije.Properties
            .DataSource = dt
            .DisplayMember = "Naziv"
            .ValueMember = "ID"
            Dim colValue As LookUpColumnInfo = New LookUpColumnInfo("Naziv", "Naziv", 60)
            .Columns.Add(colValue)
        End With
    End Sub
    Private Sub cboOpcije_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If (isLoading = True) Then Exit Sub
        Dim keuy As Object = cboOpcije.EditValue
        If (keuy Is Nothing) Then Exit Sub
        ' The Int16 EditValue is compared as text. Resetting it to Nothing at the end lets the
        ' same option be picked again; the change this reset raises stops at the Nothing check.
        Select Case keuy.ToString
            Case "0" : Call SaveUserSettings()
            Case "1" : Call DeleteUserSettings()
            ' The column chooser opens to the right of the grid.
            Case "2" : GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
            ' Clearing the filter shows inactive rows until the form closes.
            Case "3" : myFilter = "" : dvMain.RowFilter = myFilter : Call ButtonsEnabled()
            ' Sync (state 2) and Refresh (state 1) run classNaciniPlacanja.QueueNaciniPlacanja on
            ' a thread-pool thread, and the form does not wait for them.
            Case "4" : System.Threading.ThreadPool.QueueUserWorkItem(AddressOf classNaciniPlacanja.QueueNaciniPlacanja, 2)
            Case "5" : System.Threading.ThreadPool.QueueUserWorkItem(AddressOf classNaciniPlacanja.QueueNaciniPlacanja, 1)
        End Select
        cboOpcije.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' The layout comes from the XML file, and the geometry from user settings keyed
    ''' "UserID|FormName|Setting". Any failure while reading the settings, such as a missing key or
    ''' a bad number, is swallowed, and the designer values remain.
    ''' </summary>
    Private Sub LoadUserSettings()
        If File.Exists(putDoXML) Then
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try
                ' SaveUserSettings stores Manual here, so the saved Location is honoured.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub SaveUserSettings()
        ' Column filters are cleared first, so the saved layout holds no filter.
        GView.ClearColumnsFilter()
        GView.SaveLayoutToXml(putDoXML)
        Dim myus As classUserSettings
        ' Value1 and Value2 hold width and height here, and X and Y for Location below.
        myus = New classUserSettings(GetUser.UserID, Me.Name.ToString) : myus.SettingName = "Size" : myus.Value1 = CStr(Me.ClientSize.Width) : myus.Value2 = CStr(Me.ClientSize.Height) : GetUser.UserSettings.Save(myus, GetUser.UserID & "|" & Me.Name.ToString & "|Size")
        myus = New classUserSettings(GetUser.UserID, Me.Name.ToString) : myus.SettingName = "Location" : myus.Value1 = CStr(Me.Location.X) : myus.Value2 = CStr(Me.Location.Y) : GetUser.UserSettings.Save(myus, GetUser.UserID & "|" & Me.Name.ToString & "|Location")
        myus = New classUserSettings(GetUser.UserID, Me.Name.ToString) : myus.SettingName = "StartUp" : myus.Value1 = CStr(FormStartPosition.Manual) : myus.Value2 = CStr(0) : GetUser.UserSettings.Save(myus, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub
    ''' <summary>
    ''' The form closes only when a layout file existed. The user-setting entries remain, but they
    ''' are not read while the XML is missing, so the next opening uses the designer layout.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' An exact match on the cached account key fills the description. Otherwise a modal
    ''' KontniPlanForm searches by name when the text starts with "-" and by code in all other
    ''' cases. If the dialog does not return OK, both the code and the description are cleared.
    ''' </summary>
    Private Sub txtNP_KONTO_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNP_KONTO.LostFocus
        If (txtNP_KONTO.Text <> "") Then
            Dim myKonto As DataRow = classKonta.cacheKonta.Rows.Find(txtNP_KONTO.Text)
            Dim myTrans As KontniPlanForm
            If (myKonto IsNot Nothing) Then
                lbnNP_KONTO.Text = myKonto.Item("K_OPISKONTA")
            Else
                myTrans = New KontniPlanForm
                ' Set before the dialog opens, so that KontoCallback writes into this field pair.
                trenutniDelegatKonta = "KONTO"
                myTrans.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
                If (txtNP_KONTO.Text.StartsWith("-")) Then myTrans.VrstaPoziva = VrstaPozivaEnum.Naziv Else myTrans.VrstaPoziva = VrstaPozivaEnum.Sifra
                myTrans.PosiljalacVrijednost = txtNP_KONTO.Text
                If (myTrans.ShowDialog(Me) <> DialogResult.OK) Then
                    txtNP_KONTO.Text = ""
                    lbnNP_KONTO.Text = ""
                End If
                myTrans.Close()
                myTrans.Dispose()
            End If
        Else
            lbnNP_KONTO.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same lookup for the commission account, except that whitespace-only text counts as empty.
    ''' Izmjeni also calls it directly to fill the description.
    ''' </summary>
    Private Sub txtNP_PROVIZIJAKONTO_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNP_PROVIZIJAKONTO.LostFocus
        If (String.IsNullOrWhiteSpace(txtNP_PROVIZIJAKONTO.Text) = False) Then
            Dim myKonto As DataRow = classKonta.cacheKonta.Rows.Find(txtNP_PROVIZIJAKONTO.Text)
            Dim myTrans As KontniPlanForm
            If (myKonto IsNot Nothing) Then
                lbnNP_PROVIZIJAKONTO.Text = myKonto.Item("K_OPISKONTA")
            Else
                myTrans = New KontniPlanForm
                trenutniDelegatKonta = "PROVIZIJAKONTO"
                myTrans.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
                If (txtNP_PROVIZIJAKONTO.Text.StartsWith("-")) Then myTrans.VrstaPoziva = VrstaPozivaEnum.Naziv Else myTrans.VrstaPoziva = VrstaPozivaEnum.Sifra
                myTrans.PosiljalacVrijednost = txtNP_PROVIZIJAKONTO.Text
                If (myTrans.ShowDialog(Me) <> DialogResult.OK) Then
                    txtNP_PROVIZIJAKONTO.Text = String.Empty
                    lbnNP_PROVIZIJAKONTO.Text = String.Empty
                End If
                myTrans.Close()
                myTrans.Dispose()
            End If
        Else
            lbnNP_PROVIZIJAKONTO.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Fills the field pair named by trenutniDelegatKonta; any other value changes nothing.
    ''' </summary>
    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        Select Case trenutniDelegatKonta
            Case "KONTO" : txtNP_KONTO.Text = konto : lbnNP_KONTO.Text = naziv
            Case "PROVIZIJAKONTO" : txtNP_PROVIZIJAKONTO.Text = konto : lbnNP_PROVIZIJAKONTO.Text = naziv
        End Select
    End Sub
    ''' <summary>
    ''' Selects the whole text whenever one of the listed editors gains focus. The call on sender is
    ''' late-bound.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNP_KONTO.GotFocus, ceNP_PROVIZIJA.GotFocus, txtNP_PROVIZIJAKONTO.GotFocus, txtNP_NAZIV.GotFocus, cboNP_TIP.GotFocus, ceNP_MINIZNOS.GotFocus, ceNP_POPUSTPOS.GotFocus
        sender.SelectAll()
    End Sub
    Private Sub btnPostavkeZing_Click(sender As Object, e As EventArgs) Handles btnPostavkeZing.Click
        ' The settings form opens as a non-modal child of the same MDI parent.
        Dim frm As New NacinPlacanjaZingF With {.MdiParent = Me.MdiParent}
        frm.Show()
    End Sub
    ''' <summary>
    ''' This only ever shows the button; ClearFields is what hides it again.
    ''' </summary>
    Private Sub txtNP_NAZIV_LostFocus(sender As Object, e As EventArgs) Handles txtNP_NAZIV.LostFocus
        If (String.IsNullOrWhiteSpace(txtNP_NAZIV.Text) = False AndAlso txtNP_NAZIV.Text = "OPA") Then
            btnPostavkeZing.Visible = True
        End If
    End Sub

End Class
