''' <summary>
''' Shows the posting schemes held in the shared classGKDnevni.cacheSchema table in a grid, and
''' switches to a tabbed edit panel to add or change one. LockBasicWindow toggles between grid mode
''' and edit mode. Novi and Izmjeni fill the panel. Snimi validates the fields, writes a DataRow
''' into the cache, passes it to classGKDnevni.SnimiShemuKnjizenja and returns to the grid. Brisi
''' deletes through classGKDnevni and then removes the grid row. The account, partner and unit text
''' boxes are checked on Validating against lookup classes, and a picker dialog opens when no name
''' is found; the picked value comes back through callbacks, with trenutniDelegatKonta and
''' isSifrarnikPozvan routing the account picker. An options combo saves or deletes the layout,
''' queues cache reloads, exports the grid to Excel and imports schemes from Excel through the
''' CloudSifrarnici2 service.
''' </summary>
Public Class GKSchemeKnjizenjaForm
    '2008.01.01 OK
    '----------------------------------------------------------------------------------------------------------------------
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Chooses in Snimi between creating and adding a new cache row or finding the existing one by
    ''' myID, and decides where focus lands when the panel is unlocked.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' Set for the whole of Load so the guarded Validating handlers and the options combo ignore
    ''' events raised while the form is being filled.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Grid row handle to reselect after a save or delete; for a new record it stays 0 until
    ''' LocateByValue finds the saved row.
    ''' </summary>
    Private myRowIndex As Integer
    ''' <summary>
    ''' View over the shared cache table that is bound to the grid; its Count alone decides whether
    ''' Izmjeni, Brisi and Printaj start out enabled.
    ''' </summary>
    Dim dvMain As DataView
    ''' <summary>
    ''' Caption for lblTIP in grid mode; myTip2 below is the same text plus one more resource and is
    ''' shown in edit mode.
    ''' </summary>
    Private myTip As String = LR(1197, -1)
    Private myTip2 As String = LR(1197, -1) & " " & LR(440, -1)
    ''' <summary>
    ''' SH_ID of the record in the panel: read from the focused row in Izmjeni, taken from NewInt in
    ''' Novi, written to SH_ID in Snimi and used there to find the row again.
    ''' </summary>
    Private myID As Integer
    '----------------------------------------------------------------------------------------------------------------------
    Friend isOdmahNew As Boolean = False
    ''' <summary>
    ''' Text placed in txtTemplate when opened in that mode, cut to its first 20 characters; a 25
    ''' character value keeps characters 0 to 19.
    ''' </summary>
    Friend isOdmahVendor As String = ""
    ''' <summary>
    ''' Invoked after a save when isOdmahNew is True; the form closes only when this is set.
    ''' </summary>
    Friend isOdmahCallBack As RefreshDelegat = Nothing
    ''' <summary>
    ''' Read once at the end of Load: 1 sets RG to 1S, and any other value sets it to 0S.
    ''' </summary>
    Friend isKUF As Short = 1
    '----------------------------------------------------------------------------------------------------------------------
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ShemeKnjizenja_GV.xml"
    ''' <summary>
    ''' Created afresh for each account lookup in the Validating handlers and disposed at the end of
    ''' that handler.
    ''' </summary>
    Private clKonto As classKonta
    ''' <summary>
    ''' Created for each partner lookup in txtPartner_Validating and disposed there.
    ''' </summary>
    Private clPartner As classPartneri
    Private clObrJed As classObrJed
    ''' <summary>
    ''' True while the account picker dialog is open; the four account Validating handlers exit at
    ''' once while it is set, so focus changes during the dialog start no second lookup.
    ''' KontoCallback or a cancelled dialog sets it back to False.
    ''' </summary>
    Private isSifrarnikPozvan As Boolean = False
    ''' <summary>
    ''' Tag naming the text box that KontoCallback fills: "Konto", "KontoPDV", "KontoTroska" or
    ''' "KontoTroska2", set by the matching Validating handler just before it opens the picker.
    ''' </summary>
    Private trenutniDelegatKonta As String = ""
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub GKSchemeKnjizenjaForm_HelpButtonClicked(ByVal sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        ' Setting e.Cancel stops the standard help-button handling after the help topic is opened.
        HelpPoziv(CStr(11010301))
        e.Cancel = True
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub GKSchemeKnjizenja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
' Loops on this label until classGKDnevni.cacheSchema_Constructed is True, so PopulateGrid never
' builds its view before the shared cache table exists.
TryAgain:
        If classGKDnevni.cacheSchema_Constructed = False Then GoTo TryAgain
        ' Raised before the grid is bound and the options combo is filled, so handlers guarded by
        ' isLoading skip the events those steps raise.
        isLoading = True
        Me.PopulateGrid()
        isLockedWindow = False
        Me.Resursi()
        ' The first row is focused and selected only when the grid has rows; an empty grid is left
        ' with no selection.
        If Me.GView.RowCount > 0 Then
            Me.GView.FocusedRowHandle = 0
            Me.GView.SelectRow(0)
        End If
        PopulateComboOpcije()
        isLoading = False
        SetHourGlass(False)


        ' Novi acts only when btnNovi is enabled, which ButtonsEnabled decided during PopulateGrid
        ' from the row count, the user's rights and the online state.
        If isOdmahNew = True Then
            Novi()
            If isOdmahVendor <> "" Then
                ' Keeps the template text to at most 20 characters before it is placed in
                ' txtTemplate.
                If isOdmahVendor.Length > 20 Then isOdmahVendor = isOdmahVendor.Substring(0, 20)
            End If
            txtTemplate.Text = isOdmahVendor
            ' Focus moves on to the description so the user types after the prefilled template.
            txtOpisKnjizenja.Focus()
            txtOpisKnjizenja.SelectAll()
            txtOpisKnjizenja.Focus()
        End If

        ' RG is set after Novi, whose ClearFields resets it to 1S, so the caller's isKUF wins; the
        ' change also raises RG.SelectedIndexChanged, which relabels the panel through
        ' DynamicResurces.
        If isKUF = 1 Then
            RG.EditValue = 1S
        Else
            RG.EditValue = 0S
        End If

    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub GKSchemeKnjizenja_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only the view is disposed; the cache table it wraps belongs to classGKDnevni and
        ' outlives the form.
        If dvMain IsNot Nothing Then dvMain.Dispose()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()

    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub ButtonsEnabled()
        ' Works in two passes. The row count sets Izmjeni, Brisi and Printaj, and then a GK right
        ' below 1 or offline mode switches Izmjeni, Brisi and Novi off again. With 5 rows and a
        ' right of 0, only Printaj stays enabled.
        If dvMain.Count = 0 Then
            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
            Me.btnPrintaj.Enabled = False
        Else
            Me.btnIzmjeni.Enabled = True
            Me.btnBrisi.Enabled = True
            Me.btnPrintaj.Enabled = True
        End If
        ' Or evaluates both sides, so the rights entry for gFirmaGUID is read even when the
        ' program is offline.
        If GetUser.UserRights.Item(gFirmaGUID).mnuGK < 1 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
            Me.btnNovi.Enabled = False
        End If

    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub Resursi()
        ' Sets the captions once at load; the description, partner and three account labels are
        ' set again by DynamicResurces whenever RG changes.
        Me.Text = LR(1184, -1)
        Me.lblTIP.Text = myTip
        Me.xTP1.Text = LR(281, -1)   'osnovno
        Me.xTP2.Text = "e-SLOG"
        Me.btnNovi.Text = LR(157, 0)
        Me.btnIzmjeni.Text = LR(158, 0)
        Me.btnPrintaj.Text = LR(160, 0)
        Me.btnBrisi.Text = LR(159, 0)
        Me.btnIzlaz.Text = LR(56, 1)
        Me.colSH_Template.Caption = LR(3079, -1) 'Template
        Me.colSH_Konto1.Caption = LR(145, -1) 'konto
        Me.colSH_Partner.Caption = LR(452, -1) 'partner
        Me.colSH_Konto2.Caption = LR(838, -1)
        Me.colSH_Konto3.Caption = LR(1983, -1)
        Me.colSH_SHEMA.Caption = LR(182, -1)
        Me.colSH_AKTIVNO.Caption = LR(1988, -1)
        Me.colSH_OBRJED.Caption = LR(932, -1)
        Me.colSH_ODBITNIPDV.Caption = "Odbitni PDV"
        Me.colSH_TROSAK2.Caption = LR(145, -1) & " " & LR(838, -1) & " 2"
        Me.lblTemplate.Text = LR(3079, -1)
        Me.lblOpisKnjizenja.Text = LR(182, -1)
        Me.lblPartner.Text = LR(452, -1) & " " & LR(497, -1)
        Me.lblOpisKonta.Text = LR(145, -1)
        Me.lblKonto.Text = LR(497, -1)
        Me.lblKontoPDV.Text = LR(1983, -1)
        Me.lblKontoTroska.Text = LR(838, -1)
        Me.lblObrJed.Text = LR(932, -1)
        Me.ceOdbitniPDV.Text = "Odbitni PDV"
        Me.lblTrosak2.Text = LR(145, -1) & " " & LR(838, -1) & " 2"
        Me.RG.Properties.Items(0).Description = LR(3078, -1)
        Me.RG.Properties.Items(1).Description = LR(3260, -1)
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub btnNovi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        Novi()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub btnIzmjeni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub btnBrisi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        ' In grid mode this button does nothing here; LockBasicWindow relabels it while editing,
        ' and only then does a click run Snimi.
        If Me.isLockedWindow = True Then Snimi()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' Izlaz also cancels an edit: in edit mode the panel is left without touching the cache
        ' and the buttons are re-evaluated, and only in grid mode does the form close.
        If Me.isLockedWindow = True Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub PopulateGrid()
        ' A new DataView over the shared cache is built on each call and bound to the grid, so
        ' rows that other code added to or removed from the cache show up after a rebuild.
        SetHourGlass(True)
        dvMain = New DataView(classGKDnevni.cacheSchema)

        If classGKDnevni.cacheSchema.Rows.Count > 0 Then
            dvMain.RowFilter = ""
        Else
            dvMain.RowFilter = ""
        End If
        Me.GControl.DataSource = dvMain
        ' The buttons are re-evaluated against the new view's row count.
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        ' Enter and Delete go through Izmjeni and Brisi, which repeat the enabled checks of their
        ' buttons, so the keys cannot bypass the rights test.
        Select Case e.KeyCode
            Case Is = Windows.Forms.Keys.Enter
                Izmjeni()
            Case Is = Windows.Forms.Keys.Delete
                Brisi()
        End Select
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' RowClickEventArgs derives from MouseEventArgs, so the cast gives the button and the
        ' click count; a left double click on a row with a non-negative handle opens the edit
        ' panel, and group rows, which have negative handles, are ignored.
        If CType(e, System.Windows.Forms.MouseEventArgs).Button = MouseButtons.Left And CType(e, System.Windows.Forms.MouseEventArgs).Clicks >= 2 Then
            If e.RowHandle >= 0 Then Izmjeni()
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub GRID_ShowCustomizationForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles GView.ShowCustomizationForm
        ' Retitles the grid's column chooser each time it is shown.
        Me.GView.CustomizationForm.Text = LR(138, -1)
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub GRID_ShowGridMenu(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles GView.PopupMenuShowing
        ' Relabels the grid's built-in popup menu in any language other than English; each branch
        ' assumes fixed item positions for its hit area: column header, group panel over a column,
        ' and empty group panel.
        If gLanguage.ToLower <> "english" Then
            If e.HitInfo.InColumn Then
                e.Menu.Items.Item(0).Caption = LR(612, -1)
                e.Menu.Items.Item(1).Caption = LR(616, -1)
                e.Menu.Items.Item(2).Caption = LR(621, -1)
                e.Menu.Items.Item(3).Caption = LR(641, -1)
                e.Menu.Items.Item(4).Caption = LR(642, -1)
                e.Menu.Items.Item(5).Caption = LR(643, -1)
                e.Menu.Items.Item(6).Caption = LR(138, -1)
                e.Menu.Items.Item(7).Caption = LR(646, -1)
                e.Menu.Items.Item(8).Caption = LR(650, -1)
            ElseIf e.HitInfo.InGroupColumn AndAlso e.HitInfo.InGroupPanel Then
                e.Menu.Items.Item(0).Caption = LR(683, -1)
                e.Menu.Items.Item(1).Caption = LR(684, -1)
                e.Menu.Items.Item(2).Caption = LR(612, -1)
                e.Menu.Items.Item(3).Caption = LR(616, -1)
                e.Menu.Items.Item(4).Caption = LR(621, -1)
                e.Menu.Items.Item(5).Caption = LR(654, -1)
                e.Menu.Items.Item(6).Caption = LR(712, -1)
                e.Menu.Items.Item(7).Caption = LR(642, -1)
                e.Menu.Items.Item(8).Caption = LR(643, -1)
                e.Menu.Items.Item(9).Caption = LR(138, -1)
                e.Menu.Items.Item(10).Caption = LR(650, -1)
            ElseIf Not e.HitInfo.InGroupColumn AndAlso e.HitInfo.InGroupPanel Then
                e.Menu.Items.Item(0).Caption = LR(683, -1)
                e.Menu.Items.Item(1).Caption = LR(684, -1)
                e.Menu.Items.Item(2).Caption = LR(712, -1)
                e.Menu.Items.Item(3).Caption = LR(642, -1)
            End If
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        ' Edit mode hides the grid and the New, Edit and Delete buttons, shows the tab control at
        ' a fixed location and relabels Printaj and Izlaz. Grid mode reverses this but does not
        ' call ButtonsEnabled, so callers do.
        If ulaz Then
            Me.isLockedWindow = True
            Me.lblTIP.Text = Me.myTip2
            Me.xTC.Location = New Point(12, 95)
            Me.GControl.Visible = False
            Me.xTC.Visible = True
            Me.btnNovi.Visible = False
            Me.btnIzmjeni.Visible = False
            Me.btnBrisi.Visible = False
            ' Printaj is enabled regardless of the row count, so a new record can be saved even
            ' when the grid was empty and ButtonsEnabled had disabled it.
            Me.btnPrintaj.Enabled = True
            Me.btnPrintaj.Text = LR(162, 0)
            Me.btnIzlaz.Text = LR(15, 0)

        Else
            Me.isLockedWindow = False
            Me.lblTIP.Text = Me.myTip
            Me.GControl.Visible = True
            Me.xTC.Visible = False
            Me.btnNovi.Visible = True
            Me.btnIzmjeni.Visible = True
            Me.btnBrisi.Visible = True
            Me.btnPrintaj.Text = LR(160, 0)
            Me.btnIzlaz.Text = LR(56, 1)
            ' After a new record focus returns to btnNovi for quick repeated entry; after an edit
            ' it returns to the grid.
            If isNew = True Then Me.btnNovi.Focus() Else Me.GControl.Focus()
        End If

    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub ClearFields()
        ' Restores the panel defaults: RG set to 1S, ceOdbitniPDV checked, every code and name
        ' label empty and the first tab selected.
        Me.txtTemplate.Text = String.Empty
        Me.txtPartner.Text = String.Empty
        Me.txtKonto.Text = String.Empty
        Me.txtKontoPDV.Text = String.Empty
        Me.txtKontoTroska.Text = String.Empty
        Me.lbnKonto.Text = String.Empty
        Me.lbnPartner.Text = String.Empty
        Me.lbnKontoPDV.Text = String.Empty
        Me.lbnKontoTroska.Text = String.Empty
        Me.txtOpisKnjizenja.Text = String.Empty
        Me.RG.EditValue = 1S
        Me.txtObrJed.Text = ""
        Me.lbnObrJed.Text = ""
        Me.ceOdbitniPDV.Checked = True
        Me.txtTrosak2.Text = ""
        Me.lbnTrosak2.Text = ""
        Me.xTC.SelectedTabPageIndex = 0
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub Novi()
        ' The order matters: the panel is shown and cleared first, its labels are set for the
        ' default RG value, and only then is the record marked new and given its id from NewInt.
        If Me.btnNovi.Enabled = True Then
            LockBasicWindow(True)
            ClearFields()
            DynamicResurces()
            Me.txtTemplate.Enabled = True
            Me.txtTemplate.Select()
            Me.txtTemplate.Focus()
            isNew = True
            myRowIndex = 0
            Me.myID = NewInt()
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub Izmjeni()
        ' Fields are cleared first so nothing from the previous record remains, and then each is
        ' loaded from the focused grid row.
        If Me.btnIzmjeni.Enabled = True Then
            ClearFields()
            LockBasicWindow(True)
            ' GetRowCellValue returns Object, and the assignments to Integer and to Text rely on
            ' VB's implicit conversion.
            myID = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.colSH_ID)
            Me.txtTemplate.Text = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.colSH_Template)
            Me.txtOpisKnjizenja.Text = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.colSH_SHEMA)
            myRowIndex = Me.GView.FocusedRowHandle
            Me.txtKonto.Text = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.colSH_Konto1)
            Me.txtKontoTroska.Text = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.colSH_Konto2)
            Me.txtKontoPDV.Text = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.colSH_Konto3)
            Me.txtPartner.Text = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.colSH_Partner)
            ' Only a stored 0 selects RG 0S; any other value, for example 2, shows as 1S and would
            ' be saved back as 1.
            If Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.colSH_AKTIVNO) = 0 Then
                Me.RG.EditValue = 0S
            Else
                Me.RG.EditValue = 1S
            End If

            ' These three columns go through NullToPrazno before use; the deduction checkbox is
            ' checked only when that text equals "1".
            txtObrJed.Text = NullToPrazno(GView.GetFocusedRowCellValue(colSH_OBRJED))
            If NullToPrazno(GView.GetFocusedRowCellValue(colSH_ODBITNIPDV)) = "1" Then ceOdbitniPDV.Checked = True Else ceOdbitniPDV.Checked = False
            txtTrosak2.Text = NullToPrazno(GView.GetFocusedRowCellValue(colSH_TROSAK2))

            ' The labels are refreshed after RG has its stored value, since DynamicResurces reads
            ' RG.
            DynamicResurces()
            Me.xTC.SelectedTabPageIndex = 0
            ' Focus is moved through every code box, first on tab 0 and then on tab 1, before
            ' returning to the template. Each move out of a box raises its Validating handler,
            ' which fills the name labels; Snimi later rejects an entered code whose name label is
            ' still empty.
            Me.txtKonto.Focus()
            Me.txtKontoTroska.Focus()
            Me.txtKontoPDV.Focus()
            Me.txtPartner.Focus()
            Me.txtOpisKnjizenja.Focus()


            Me.xTC.SelectedTabPageIndex = 1
            Me.txtObrJed.Focus()
            Me.txtTrosak2.Focus()

            Me.xTC.SelectedTabPageIndex = 0
            Me.txtTemplate.Select()
            Me.txtTemplate.Focus()
            ' Cleared last so Snimi treats the panel as an existing row to find by myID.
            isNew = False
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub Brisi()
        ' Uses a local myID, so deleting a row leaves the field that Snimi relies on unchanged.
        If Me.btnBrisi.Enabled = True Then
            Dim myID As Integer = 0
            myID = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.colSH_ID)
            myRowIndex = 0
            ' A row whose SH_ID is 0 is skipped without a prompt.
            If myID <> 0 Then
                ShowYesNo(LR(2362, -1) & " " & Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.colSH_Template), "", LR(21, -1), False)
                ' Any answer other than NO proceeds, and the grid row is removed only when
                ' classGKDnevni.BrisiShemuKnjizenja returns True.
                If gYesNo <> ENUM_YES_NO.NO Then
                    myRowIndex = Me.GView.FocusedRowHandle
                    If classGKDnevni.BrisiShemuKnjizenja(myID) Then
                        ' The grid row is removed and focus moved one row up, or kept on the first
                        ' row, when the view is not empty. Deleting through the
                        ' view marks the cache row as deleted.
                        If myRowIndex >= 0 And dvMain.Count > 0 Then
                            Me.GView.DeleteRow(myRowIndex)
                            Me.GView.SelectRow(Math.Max(myRowIndex - 1, 0))
                            Me.GView.FocusedRowHandle = Math.Max(myRowIndex - 1, 0)
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub Snimi()
        ' Validates in two groups. The required template, Konto and KontoPDV fields add one
        ' LR(176) heading followed by a line for each missing field. Codes entered without a
        ' resolved name add one LR(177) heading, tracked by fString, followed by their lines. fc
        ' keeps the first offending box. Example: empty template and Konto "x" with no name gives
        ' both headings, one line each, and focus on txtTemplate.
        Dim strPoruka As String = ""
        Dim fString As String = ""
        Dim fc As System.Windows.Forms.Control = Nothing
        If Me.txtTemplate.Text = "" Then strPoruka = LR(176, -1) & vbCrLf : strPoruka = strPoruka & " - " & Me.lblTemplate.Text & vbCrLf : fc = Me.txtTemplate
        If Me.txtKonto.Text = "" Then
            ' fc is set here only when no earlier field failed, so focus lands on the first
            ' problem.
            If strPoruka = "" Then strPoruka = LR(176, -1) & vbCrLf : fc = Me.txtKonto
            strPoruka = strPoruka & " - " & Me.lblOpisKonta.Text & " " & Me.lblKonto.Text & vbCrLf
        End If

        If Me.txtKontoPDV.Text = "" Then
            If strPoruka = "" Then strPoruka = LR(176, -1) & vbCrLf : fc = Me.txtKontoPDV
            strPoruka = strPoruka & " - " & Me.lblOpisKonta.Text & " " & Me.lblKontoPDV.Text & vbCrLf
        End If

        ' The whole line runs only when the account code is filled but lbnKonto is empty, that is,
        ' the Validating lookup found no name.
        If Me.lbnKonto.Text = "" And Me.txtKonto.Text <> "" Then fString = LR(177, -1) & vbCrLf : strPoruka = strPoruka & fString : strPoruka = strPoruka & " - " & Me.lblOpisKonta.Text & " " & Me.lblKonto.Text & vbCrLf : If fc Is Nothing Then fc = Me.txtKonto
        If Me.lbnKontoTroska.Text = "" And Me.txtKontoTroska.Text <> "" Then
            ' The LR(177) heading is added to the message only for the first unresolved code.
            If fString = "" Then fString = LR(177, -1) & vbCrLf : strPoruka = strPoruka & fString
            strPoruka = strPoruka & " - " & Me.lblOpisKonta.Text & " " & Me.lblKontoTroska.Text & vbCrLf
            If fc Is Nothing Then fc = Me.txtKontoTroska
        End If
        If Me.lbnKontoPDV.Text = "" And Me.txtKontoPDV.Text <> "" Then
            If fString = "" Then fString = LR(177, -1) & vbCrLf : strPoruka = strPoruka & fString
            strPoruka = strPoruka & " - " & Me.lblOpisKonta.Text & " " & Me.lblKontoPDV.Text & vbCrLf
            If fc Is Nothing Then fc = Me.txtKontoPDV
        End If
        If Me.lbnPartner.Text = "" And Me.txtPartner.Text <> "" Then
            If fString = "" Then fString = LR(177, -1) & vbCrLf : strPoruka = strPoruka & fString
            strPoruka = strPoruka & " - " & Me.lblPartner.Text & vbCrLf
            If fc Is Nothing Then fc = Me.txtPartner
        End If

        ' Any problem shows a warning, moves focus to the first offending box and leaves the panel
        ' locked with nothing written to the cache.
        If strPoruka <> "" Then
            WarningMessage(strPoruka & vbCrLf & LR(352, -1))
            fc.Focus()
            Exit Sub
        End If

        Dim myRed As DataRow
        ' A new row comes from NewRow and stays detached until it is added below; an existing row
        ' is found through the cache table's primary key using myID.
        If isNew = True Then
            myRed = classGKDnevni.cacheSchema.NewRow()
        Else
            myRed = classGKDnevni.cacheSchema.Rows.Find(myID)
            ' AcceptChanges sets the row to Unchanged before it is edited, so the assignments
            ' below leave it Modified with only this edit pending.
            myRed.AcceptChanges()
        End If
        ' SH_ID is written in both cases; for an existing row it is the same value that found it.
        myRed.Item("SH_ID") = Me.myID

        myRed.Item("SH_Template") = Me.txtTemplate.Text
        myRed.Item("SH_SHEMA") = Me.txtOpisKnjizenja.Text
        ' Codes are trimmed before storing, while the template and the description are stored as
        ' typed.
        myRed.Item("SH_Partner") = Me.txtPartner.Text.Trim
        myRed.Item("SH_Konto1") = Me.txtKonto.Text.Trim
        myRed.Item("SH_Konto2") = Me.txtKontoTroska.Text.Trim
        myRed.Item("SH_Konto3") = Me.txtKontoPDV.Text.Trim
        myRed.Item("SH_Konto3") = Me.txtKontoPDV.Text.Trim
        ' RG 0S stores 0, and any other value stores 1, matching how Izmjeni reads SH_AKTIVNO
        ' back.
        If Me.RG.EditValue = 0S Then
            myRed.Item("SH_AKTIVNO") = 0
        Else
            myRed.Item("SH_AKTIVNO") = 1
        End If
        myRed.Item("SH_OBRJED") = txtObrJed.Text.Trim

        If ceOdbitniPDV.Checked Then
            myRed.Item("SH_ODBITNIPDV") = 1
        Else
            myRed.Item("SH_ODBITNIPDV") = 0
        End If
        myRed.Item("SH_TROSAK2") = txtTrosak2.Text.Trim

        ' The new row joins the cache, and through dvMain the grid, before SnimiShemuKnjizenja is
        ' called.
        If isNew = True Then classGKDnevni.cacheSchema.Rows.Add(myRed)

        ' Only a result of -1 leads to reselection: a new row is found by its SH_ID with
        ' LocateByValue from row 0, and an edited row keeps the handle Izmjeni recorded.
        If classGKDnevni.SnimiShemuKnjizenja(isNew, myRed) = -1 Then
            If isNew = True Then myRowIndex = Me.GView.LocateByValue(0, Me.colSH_ID, myID)
            Me.GView.SelectRow(myRowIndex)
            Me.GView.FocusedRowHandle = myRowIndex
        End If

        ' In the immediate-entry mode the caller is notified and the form closes; otherwise the
        ' cache queue is triggered with 0 and the form returns to the grid.
        If isOdmahNew = True Then
            If isOdmahCallBack IsNot Nothing Then
                isOdmahCallBack.Invoke()
                Me.Close()
            End If
        Else
            Sviraj("STAVKA")
            ' Called on the UI thread with 0, while options 3 and 4 run QueueSchema on the thread
            ' pool with 2 and 1.
            classGKDnevni.QueueSchema(0)
            LockBasicWindow(False)
            ButtonsEnabled()
        End If

    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTemplate.GotFocus, txtKonto.GotFocus, txtPartner.GotFocus, txtKontoPDV.GotFocus, txtKontoTroska.GotFocus, txtOpisKnjizenja.GotFocus, txtObrJed.GotFocus, txtTrosak2.GotFocus
        ' sender is late bound, so SelectAll reaches the text editor at run time; the whole text
        ' is selected on entry so typing replaces it.
        sender.SelectAll()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub txtPartner_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPartner.Validating
        ' Unlike the account handlers, this one has no isLoading or isSifrarnikPozvan guard. A
        ' code with a known name fills lbnPartner; otherwise PartneriForm opens, searching by
        ' Naziv when the text starts with "-", and PartnerCallback is registered to write back the
        ' chosen code and name.
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            clPartner = New classPartneri(txt.Text)
            If clPartner.Naziv <> "" Then
                lbnPartner.Text = clPartner.Naziv
            Else
                Dim f As New PartneriForm(1)
                If txt.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                f.SetPartnerCallBack = AddressOf PartnerCallback
                f.PosiljalacVrijednost = txt.Text
                ' A dialog closed without OK clears the code and the name and cancels validation,
                ' so focus stays in the partner box.
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then txt.Text = "" : lbnPartner.Text = "" : e.Cancel = True
                f.Close()
                f.Dispose()
            End If
            ' Disposed on both the found and the picker path.
            clPartner.Dispose()
        Else
            lbnPartner.Text = ""
        End If

    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub PartnerCallback(ByVal novaSifra As String, ByVal noviNaziv As String)
        Me.txtPartner.Text = novaSifra
        Me.lbnPartner.Text = noviNaziv
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub txtKonto_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKonto.Validating
        ' Shared pattern of the four account handlers: skip during load or while a picker is open,
        ' accept a code whose classKonta lookup has a name, or else open KontniPlanForm. A leading
        ' "-" searches by Naziv and anything else by Sifra, so "-bank" opens a name search with
        ' "-bank" as the value.
        If isLoading = True Then Exit Sub
        If isSifrarnikPozvan = True Then Exit Sub
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            clKonto = New classKonta(txt.Text)
            If clKonto.NazivKonta <> "" Then
                lbnKonto.Text = clKonto.NazivKonta
                isSifrarnikPozvan = False
            Else
                isSifrarnikPozvan = True
                Dim f As New KontniPlanForm()
                f.SetKontaCallBack = AddressOf KontoCallback
                If txt.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                ' Tags the target before ShowDialog so KontoCallback writes the picked account
                ' into txtKonto.
                trenutniDelegatKonta = "Konto"
                f.PosiljalacVrijednost = txt.Text
                ' Cancelling clears the flag, the code, the name and the tooltip and keeps focus
                ' in the box; on OK the flag is cleared by KontoCallback instead.
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then isSifrarnikPozvan = False : txt.Text = "" : lbnKonto.Text = "" : txt.ToolTip = String.Empty : e.Cancel = True
                f.Close()
                f.Dispose()
            End If
            clKonto.Dispose()
        Else
            ' An empty code clears the name and tooltip and resets the background to white.
            lbnKonto.Text = ""
            txt.ToolTip = String.Empty
            txt.Properties.Appearance.BackColor = System.Drawing.Color.White
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub txtKontoPDV_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKontoPDV.Validating
        ' Same flow as txtKonto_Validating, for the VAT account box.
        If isLoading = True Then Exit Sub
        If isSifrarnikPozvan = True Then Exit Sub
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            clKonto = New classKonta(txt.Text)
            If clKonto.NazivKonta <> "" Then
                lbnKontoPDV.Text = clKonto.NazivKonta
                isSifrarnikPozvan = False
            Else
                isSifrarnikPozvan = True
                Dim f As New KontniPlanForm()
                f.SetKontaCallBack = AddressOf KontoCallback
                If txt.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                ' Routes the picker result to txtKontoPDV and lbnKontoPDV.
                trenutniDelegatKonta = "KontoPDV"
                f.PosiljalacVrijednost = txt.Text
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then isSifrarnikPozvan = False : txt.Text = "" : lbnKontoPDV.Text = "" : txt.ToolTip = String.Empty : e.Cancel = True
                f.Close()
                f.Dispose()
            End If
            clKonto.Dispose()
        Else
            lbnKontoPDV.Text = ""
            txt.ToolTip = String.Empty
            txt.Properties.Appearance.BackColor = System.Drawing.Color.White
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub txtKontoTroska_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKontoTroska.Validating
        ' Same flow as txtKonto_Validating, for the cost account box, which Snimi does not
        ' require.
        If isLoading = True Then Exit Sub
        If isSifrarnikPozvan = True Then Exit Sub
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            clKonto = New classKonta(txt.Text)
            If clKonto.NazivKonta <> "" Then
                lbnKontoTroska.Text = clKonto.NazivKonta
                isSifrarnikPozvan = False
            Else
                isSifrarnikPozvan = True
                Dim f As New KontniPlanForm()
                f.SetKontaCallBack = AddressOf KontoCallback
                If txt.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                ' Routes the picker result to txtKontoTroska and lbnKontoTroska.
                trenutniDelegatKonta = "KontoTroska"
                f.PosiljalacVrijednost = txt.Text
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then isSifrarnikPozvan = False : txt.Text = "" : lbnKontoTroska.Text = "" : txt.ToolTip = String.Empty : e.Cancel = True
                f.Close()
                f.Dispose()
            End If
            clKonto.Dispose()
        Else
            lbnKontoTroska.Text = ""
            txt.ToolTip = String.Empty
            txt.Properties.Appearance.BackColor = System.Drawing.Color.White
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub txtTrosak2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTrosak2.Validating
        ' Same flow for the second cost account on the second tab; Snimi does not check its name
        ' label.
        If isLoading = True Then Exit Sub
        If isSifrarnikPozvan = True Then Exit Sub
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            clKonto = New classKonta(txt.Text)
            If clKonto.NazivKonta <> "" Then
                lbnTrosak2.Text = clKonto.NazivKonta
                isSifrarnikPozvan = False
            Else
                isSifrarnikPozvan = True
                Dim f As New KontniPlanForm()
                f.SetKontaCallBack = AddressOf KontoCallback
                If txt.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                ' Routes the picker result to txtTrosak2 and lbnTrosak2.
                trenutniDelegatKonta = "KontoTroska2"
                f.PosiljalacVrijednost = txt.Text
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then isSifrarnikPozvan = False : txt.Text = "" : lbnTrosak2.Text = "" : txt.ToolTip = String.Empty : e.Cancel = True
                f.Close()
                f.Dispose()
            End If
            clKonto.Dispose()
        Else
            lbnTrosak2.Text = ""
            txt.ToolTip = String.Empty
            txt.Properties.Appearance.BackColor = System.Drawing.Color.White
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)

        ' Writes the picked code and the first name into the box tagged by the handler that opened
        ' the picker; naziv2 and tipKonta are not used, and an unknown tag changes no box.
        Select Case trenutniDelegatKonta
            Case Is = "Konto"
                Me.txtKonto.Text = konto : lbnKonto.Text = naziv
            Case Is = "KontoTroska"
                Me.txtKontoTroska.Text = konto : lbnKontoTroska.Text = naziv
            Case Is = "KontoPDV"
                Me.txtKontoPDV.Text = konto : lbnKontoPDV.Text = naziv
            Case Is = "KontoTroska2"
                Me.txtTrosak2.Text = konto : lbnTrosak2.Text = naziv
        End Select

        ' Cleared whatever the tag, so the account handlers work again once the picker has
        ' answered.
        isSifrarnikPozvan = False
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub txtObrJed_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        ' Has no isLoading guard. classObrJed.GetObrJed returns a row whose OJ_NAZIV decides the
        ' outcome: a non-empty name fills lbnObrJed, and an empty one opens ObrJedForm with the
        ' same "-" rule for Naziv or Sifra searches.
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text <> "" Then
            Dim R As DataRow = classObrJed.GetObrJed(txt.Text)
            If R("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = R("OJ_NAZIV")
            Else
                Dim f As New ObrJedForm()
                f.SetObrJedCallBack = AddressOf ObrJedCallback
                If txt.Text.StartsWith("-") = True Then
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                f.PosiljalacVrijednost = txt.Text
                ' Cancelling clears the unit and its name and keeps focus; on OK, ObrJedCallback
                ' has written them back.
                If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then txt.Text = "" : lbnObrJed.Text = "" : e.Cancel = True
                f.Close()
                f.Dispose()
            End If
        Else
            lbnObrJed.Text = ""
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub ObrJedCallback(ByVal novaSifra As String, ByVal noviNaziv As String)
        ' Writes back the code and name chosen in ObrJedForm.
        Me.txtObrJed.Text = novaSifra
        Me.lbnObrJed.Text = noviNaziv
    End Sub

    '----------------------------------------------------------------------------------------------------------------------
    Private Sub PopulateComboOpcije()
        ' Builds the options list in memory: Int16 IDs 0 to 6, each with a display name. The
        ' change handler matches EditValue.ToString against "0" to "6", so the Export Excel row
        ' with ID 5 runs Export_Excel.
        Dim Opcije As New DataTable("Opcije")
        Opcije.Columns.Add("ID", System.Type.GetType("System.Int16"))
        Opcije.Columns.Add("Naziv", System.Type.GetType("System.String"))
        Dim R As DataRow
        R = Opcije.NewRow
        R("ID") = 0 : R("Naziv") = LR(61, -1) : Opcije.Rows.Add(R)
        R = Opcije.NewRow : R("ID") = 1 : R("Naziv") = LR(62, -1) : Opcije.Rows.Add(R)
        R = Opcije.NewRow : R("ID") = 2 : R("Naziv") = LR(138, -1) : Opcije.Rows.Add(R)
        R = Opcije.NewRow : R("ID") = 3 : R("Naziv") = "Sync" : Opcije.Rows.Add(R)
        R = Opcije.NewRow : R("ID") = 4 : R("Naziv") = "Refresh" : Opcije.Rows.Add(R)
        R = Opcije.NewRow : R("ID") = 5 : R("Naziv") = "Export Excel" : Opcije.Rows.Add(R)
        R = Opcije.NewRow : R("ID") = 6 : R("Naziv") = "Import Excel" : Opcije.Rows.Add(R)

        Me.cboOpcije.Properties.DataSource = Opcije
        Me.cboOpcije.Properties.DisplayMember = "Naziv"
        Me.cboOpcije.Properties.ValueMember = "ID"

        ' Adds the single visible column of the drop-down, showing Naziv.
        Dim li As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(li)
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        ' Acts as a command menu. After running a choice, the handler sets EditValue to Nothing,
        ' which raises the event again, and the IsNot Nothing test skips that second pass.
        If isLoading = True Then Exit Sub
        Dim myE As Object = Me.cboOpcije.EditValue
        If myE IsNot Nothing Then
            Select Case myE.ToString
                Case Is = "0"
                    SaveUserSettings()
                Case Is = "1"
                    DeleteUserSettings()
                Case Is = "2"
                    '-----------------------------------------------------------------------------------------------------------------
                    'Customization
                    '-----------------------------------------------------------------------------------------------------------------
                    Me.GView.ColumnsCustomization(New Point((Me.GControl.Width + Me.Left), (Me.Top + Me.GControl.Top + 300)))
                Case Is = "3"
                    ' QueueSchema runs on a pool thread with state 2 for Sync and 1 for Refresh;
                    ' this handler does not rebind the grid.
                    System.Threading.ThreadPool.QueueUserWorkItem(AddressOf classGKDnevni.QueueSchema, 2)
                Case Is = "4"
                    System.Threading.ThreadPool.QueueUserWorkItem(AddressOf classGKDnevni.QueueSchema, 1)
                Case Is = "5"
                    Export_Excel()
                Case Is = "6"
                    Import_Excel()
            End Select
            Me.cboOpcije.EditValue = Nothing
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub Export_Excel()
        ' Copies the rows of the current view into a separate table so the export cannot change
        ' the cache.
        SetHourGlass(True)
        Me.Refresh()
        Dim DT As New System.Data.DataTable
        DT = CType(Me.GControl.DataSource, System.Data.DataView).ToTable.Copy
        ' The primary key is cleared first because a column that belongs to it cannot be removed,
        ' and SH_ID is removed next.
        DT.PrimaryKey = Nothing

        DT.Columns.Remove("SH_ID")
        DT.Columns.Remove("SH_DATUM_VRIJEME")
        DT.AcceptChanges()
        SetHourGlass(False)
        ' The Using block disposes the export dialog; the table copy is cleared and disposed after
        ' it closes.
        Using f As New ExportToExcelForm
            f.myFileName = "Export_Sheme_Knjizenja"
            f.inDT = DT
            f.myFormat = "xlsx"
            f.ShowDialog()
        End Using
        DT.Clear()
        DT.Dispose()
        DT = Nothing

    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub Import_Excel()
        ' Opens the Excel import dialog with zero context values and the sender tag "tblSheme";
        ' the table it reads reaches Import_Excel_Sheme_CallBack through CallBackExcel.
        Using f As New RMUpitnaImportExcel
            f.mySkladiste = 0
            f.myVS = 0
            f.myZagID = 0
            f.CallBackExcel = AddressOf Import_Excel_Sheme_CallBack
            f.myKonvencija = "Za definiciju kolona kliknite na ?"
            f.myPosiljalac = "tblSheme"
            f.ShowDialog(Me)
        End Using
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub Import_Excel_Sheme_CallBack(ByVal DT As DataTable, Nacin As String)
        ' Import flow: require rows and more than one column, demand six scheme columns, add any
        ' missing optional column with a default, send the table in a DataSet to the
        ' CloudSifrarnici2 service for the current firm, then reload the cache and rebuild the
        ' grid.
        Dim i As Integer = 0
        Dim fString As String = ""
        SetHourGlass(True)
        ' A table with no rows or only one column does nothing beyond turning the hourglass off at
        ' the end.
        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 AndAlso DT.Columns.Count > 1 Then
            Try
                ' Each missing required column adds one warning line, so a sheet lacking SH_KONTO2
                ' and SH_PARTNER produces two lines and stops the import.
                If DT.Columns.Contains("SH_TEMPLATE") = False Then fString &= "Ne postoji kolona " & vbCrLf
                If DT.Columns.Contains("SH_SHEMA") = False Then fString &= "Ne postoji kolona " & vbCrLf
                If DT.Columns.Contains("SH_KONTO1") = False Then fString &= "Ne postoji kolona " & vbCrLf
                If DT.Columns.Contains("SH_KONTO2") = False Then fString &= "Ne postoji kolona " & vbCrLf
                If DT.Columns.Contains("SH_KONTO3") = False Then fString &= "Ne postoji kolona " & vbCrLf
                If DT.Columns.Contains("SH_PARTNER") = False Then fString &= "Ne postoji kolona " & vbCrLf

                If fString <> "" Then SetHourGlass(False) : MsgBox(fString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE") : Exit Sub

                ' Missing optional columns are added with defaults: SH_AKTIVNO 1, SH_OBRJED from
                ' classObrJed.GetObrJedPrvuNasilno, SH_ODBITNIPDV 1, and SH_TROSAK2 to SH_TROSAK5
                ' empty. AcceptChanges after each fill leaves the rows Unchanged.
                If DT.Columns.Contains("SH_AKTIVNO") = False Then
                    DT.Columns.Add("SH_AKTIVNO", GetType(Int16))
                    For i = 0 To DT.Rows.Count - 1
                        DT.Rows(i)("SH_AKTIVNO") = 1
                    Next
                    DT.AcceptChanges()
                End If

                If DT.Columns.Contains("SH_OBRJED") = False Then
                    DT.Columns.Add("SH_OBRJED", GetType(String))
                    For i = 0 To DT.Rows.Count - 1
                        ' GetObrJedPrvuNasilno is called once per row, always with an empty
                        ' argument.
                        DT.Rows(i)("SH_OBRJED") = classObrJed.GetObrJedPrvuNasilno("")
                    Next
                    DT.AcceptChanges()
                End If

                If DT.Columns.Contains("SH_ODBITNIPDV") = False Then
                    DT.Columns.Add("SH_ODBITNIPDV", GetType(Int16))
                    For i = 0 To DT.Rows.Count - 1
                        DT.Rows(i)("SH_ODBITNIPDV") = 1
                    Next
                    DT.AcceptChanges()
                End If

                If DT.Columns.Contains("SH_TROSAK2") = False Then
                    DT.Columns.Add("SH_TROSAK2", GetType(String))
                    For i = 0 To DT.Rows.Count - 1
                        DT.Rows(i)("SH_TROSAK2") = ""
                    Next
                    DT.AcceptChanges()
                End If

                If DT.Columns.Contains("SH_TROSAK3") = False Then
                    DT.Columns.Add("SH_TROSAK3", GetType(String))
                    For i = 0 To DT.Rows.Count - 1
                        DT.Rows(i)("SH_TROSAK3") = ""
                    Next
                    DT.AcceptChanges()
                End If

                If DT.Columns.Contains("SH_TROSAK4") = False Then
                    DT.Columns.Add("SH_TROSAK4", GetType(String))
                    For i = 0 To DT.Rows.Count - 1
                        DT.Rows(i)("SH_TROSAK4") = ""
                    Next
                    DT.AcceptChanges()
                End If

                If DT.Columns.Contains("SH_TROSAK5") = False Then
                    DT.Columns.Add("SH_TROSAK5", GetType(String))
                    For i = 0 To DT.Rows.Count - 1
                        DT.Rows(i)("SH_TROSAK5") = ""
                    Next
                    DT.AcceptChanges()
                End If

                fString = ""
                For i = 0 To DT.Rows.Count - 1
                    If DT.Rows(i)("SH_KONTO1") <> "" Then
                        Dim clKonto As New classKonta(DT.Rows(i)("SH_KONTO1"))
                    End If
                Next

                If fString <> "" Then MsgBox(fString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE") : Exit Sub

                '-------------------------------------------------------------------------------------------------------
                Dim DS As DataSet = New DataSet("ExportSimple")
                ' The service receives the table inside a DataSet named "ExportSimple".
                DS.Tables.Add(DT)
                Dim GUIDID As String = ""
                ' The client uses the auto-login credentials and an endpoint address from
                ' Get_BL_Service_URI("CloudSifrarnici2").
                Dim s As New CloudSifrarnici2.CloudSifrarnici2Client
                s.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                s.ClientCredentials.UserName.Password = gAutoLoginPassword
                s.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))
                Try
                    ' A non-empty returned string is shown as a warning and ends the import
                    ' without reloading the cache or the grid.
                    GUIDID = s.ShemeKnjizenja_ImportExcel_Novi(gFirmaGUID, DS, 0)
                    If GUIDID <> "" Then
                        WarningMessage(GUIDID)
                        SetHourGlass(False)
                        Exit Sub
                    End If
                Catch ex As Exception
                    SetHourGlass(False)
                    ' A failed call is reported through GlobalServiceMessage with the exception
                    ' text and ends the import.
                    GlobalServiceMessage("StalnaSredstva_ImportExcel_Novi", ex.ToString)
                    Exit Sub
                Finally
                    ' A faulted WCF channel is aborted, because Close on a faulted channel throws;
                    ' a healthy one is closed normally.
                    If s.State = System.ServiceModel.CommunicationState.Faulted Then s.Abort() Else s.Close()
                End Try
                ' The cache queue is called with 1 on this thread, and PopulateGrid then binds a
                ' new view over the cache.
                classGKDnevni.QueueSchema(1)
                Me.PopulateGrid()
            Catch ex As Exception
                ' Any other failure during the checks or the default filling is shown by its
                ' message.
                SetHourGlass(False)
                WarningMessage(ex.Message())
                Exit Sub
            End Try
        End If

        SetHourGlass(False)
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub LoadUserSettings()
        ' Runs from the constructor and only when the layout file exists. ForceInitialize creates
        ' the grid's columns so the saved layout has something to apply to. The window settings
        ' use keys "UserID|FormName|StartUp", "Size" and "Location"; the empty Catch ignores a
        ' missing or bad entry, so if Size fails, Location is not applied either.
        If System.IO.File.Exists(putDoXML) Then
            Me.GControl.ForceInitialize()
            Me.GView.RestoreLayoutFromXml(putDoXML)
            Try
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub SaveUserSettings()
        ' Column filters are cleared before saving, so the saved layout holds none.
        Me.GView.ClearColumnsFilter()
        Me.GView.SaveLayoutToXml(putDoXML)
        ' Three settings are saved, under the same keys LoadUserSettings reads, each from a new
        ' classUserSettings object.
        Dim oUserSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        oUserSetting.SettingName = "Size" : oUserSetting.Value1 = Me.ClientSize.Width : oUserSetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(oUserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        oUserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        oUserSetting.SettingName = "Location" : oUserSetting.Value1 = Me.Location.X : oUserSetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(oUserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        oUserSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        ' StartUp is stored as Manual, so on the next load the Location restored after it takes
        ' effect.
        oUserSetting.SettingName = "StartUp" : oUserSetting.Value1 = FormStartPosition.Manual : oUserSetting.Value2 = FormStartPosition.Manual
        GetUser.UserSettings.Save(oUserSetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub DeleteUserSettings()
        ' Removing the layout file also stops LoadUserSettings from restoring size and location,
        ' because it checks only the file. The form closes so the defaults apply on the next open;
        ' without the file nothing happens and the form stays open.
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Each change of RG relabels the panel.
    ''' </summary>
    Private Sub RG_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RG.SelectedIndexChanged
        DynamicResurces()
    End Sub

    ''' <summary>
    ''' Swaps the partner and account label texts by RG: 1S uses one set of resources and any other
    ''' value uses another, while the description label is the same in both.
    ''' </summary>
    Private Sub DynamicResurces()
        If RG.EditValue = 1S Then
            Me.lblOpisKnjizenja.Text = LR(182, -1)
            Me.lblPartner.Text = LR(452, -1) & " " & LR(497, -1)
            Me.lblKonto.Text = LR(497, -1)
            Me.lblKontoPDV.Text = LR(1983, -1)
            Me.lblKontoTroska.Text = LR(838, -1)
        Else
            Me.lblOpisKnjizenja.Text = LR(182, -1)
            Me.lblPartner.Text = LR(452, -1) & " " & LR(495, -1)
            Me.lblKonto.Text = LR(495, -1)
            Me.lblKontoPDV.Text = LR(1970, -1)
            Me.lblKontoTroska.Text = LR(2236, -1)
        End If
    End Sub

End Class
