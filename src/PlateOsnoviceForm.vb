' Maintains the list of salary base records shown in a DevExpress grid, where each record can be
' added, edited, deleted and printed. The form switches between a browse mode (grid plus action
' buttons) and an edit mode (tab page of editors) through LockBasicWindow, and isLockedWindow
' tells the print and exit buttons which role they currently play. Novi and Izmjeni fill the
' editors and set isNew and myID. Snimi validates the editors, writes them into a DataRow, passes
' it to classPlateOsnovice.SnimiSifrarnik and then updates the bound DataTable in place. Records
' with IDs up to 7 are protected from deletion and are partly or fully locked for editing, and the
' Veza field can also be changed on its own through a service call.
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Public Class PlateOsnoviceForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Informacije"
    'Module: PlateOsnoviceForm.vb
    'Opis: Plate > Šifrarnici > Plate Osnovice
    'Tables: [dbo].[PLOSNOVICE]
    'Template Code - 26FEB2012

#End Region 'Informacije


#Region "Form - Dizajn"
    ''' <summary>
    ''' Set during Load and while PopulateCboTipovi refills the type list, so that list changes made
    ''' by code can be told apart from user changes.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Decides whether Snimi creates a new row or overwrites the focused one, and where focus goes
    ''' when the editor closes.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' True while the edit tab is shown; btnPrintaj and btnIzlaz branch on it to act as save and
    ''' cancel.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Each item's index is stored as PLOS_VRSTA, so this order must match the 0/other mapping in
    ''' GView_CustomDrawCell and the index 1 check in cboVrsta_SelectedIndexChanged.
    ''' </summary>
    Dim nizVrsta As String() = {LR(30, -1), LR(31, -1)}
    ''' <summary>
    ''' 0 for an unsaved record, the row's ID while editing, and replaced by the ID returned from a
    ''' successful save.
    ''' </summary>
    Private myID As Integer

#End Region 'Form - Dizajn

#Region "Form - Load"
#Region "HELP"
    Private Sub PlateOsnoviceForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Call modMain.HelpPoziv(160301)
        ' Cancelling stops the default help-cursor behaviour after the custom help topic is
        ' opened.
        e.Cancel = True
    End Sub
#End Region 'HELP

    Private Sub PlateOsnoviceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.isLoading = True

        RESURSI()
        PopulateCboVrste()

        ' The grid must be filled before ButtonsEnabled runs, because that method reads
        ' GView.RowCount.
        PopulateGrid()
        ButtonsEnabled()
        Me.isLoading = False

    End Sub

    Private Sub RESURSI()
        ' Captions come from localized resources; colPLOS_TIP, colTIP and lblTipObracuna share the
        ' same key.
        Me.Text = LR(91, -1) & "-" & LR(22, -1)
        Me.lblTIP.Text = LR(25, -1)
        Me.xTP1.Text = LR(281, -1)
        Me.btnNovi.Text = LR(157, 0)
        Me.btnIzmjeni.Text = LR(158, 0)
        Me.btnPrintaj.Text = LR(160, 0)
        Me.btnBrisi.Text = LR(159, 0)
        Me.btnIzlaz.Text = LR(56, 1)
        Me.colPLOS_NAZIV.Caption = LR(816, -1)
        Me.colPLOS_MINULI.Caption = LR(307, -1)
        Me.colPLOS_STIM.Caption = LR(771, -1)
        Me.colPLOS_VRSTA.Caption = LR(28, -1)
        Me.colPLOS_TIP.Caption = LR(2637, -1)
        Me.colTIP.Caption = LR(2637, -1)
        Me.colPLOS_STOPA.Caption = LR(828, -1)
        Me.colPLOS_VEZA.Caption = LR(2279, -1)
        Me.colPLOS_TO.Caption = LR(1614, -1)
        Me.lblTipObracuna.Text = LR(2637, -1)
        Me.lblNaziv.Text = LR(816, -1)
        Me.cbMinuli.Text = LR(396, -1)
        Me.cbStimulacija.Text = LR(397, -1)
        Me.lblNacinObracuna.Text = LR(28, -1)
        Me.lblStopa.Text = LR(828, -1)
        Me.lblVeza.Text = LR(2279, -1)
        Me.cbTO.Text = LR(3303, -1)
        Me.cm_Veza.Text = LR(2279, -1)
    End Sub

    ''' <summary>
    ''' The row-count check runs first and the rights check second, so missing rights override it.
    ''' For example, with 5 rows and Pravo2 = 0 only print stays enabled.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If Me.GView.RowCount = 0 Then
            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
            Me.btnPrintaj.Enabled = False
        Else
            Me.btnIzmjeni.Enabled = True
            Me.btnBrisi.Enabled = True
            Me.btnPrintaj.Enabled = True
        End If

        If GetUser.UserRights.Item(gFirmaGUID).Pravo2 = 0 Then
            Me.btnNovi.Enabled = False
            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
        End If
    End Sub

    Private Sub ClearFields()
        Me.txtNaziv.Text = String.Empty
        Me.cboVrsta.SelectedIndex = -1
        Me.cbMinuli.Checked = False
        Me.cbStimulacija.Checked = False
        Me.cboTipObracuna.SelectedIndex = -1
        ' Stopa starts at zero formatted to two decimals, matching the format Snimi writes.
        Me.ceStopa.EditValue = FMDec(0, 2)
        Me.txtVeza.Text = String.Empty
        Me.cbTO.Checked = False
    End Sub

    ''' <summary>
    ''' True puts the edit tab in the grid's place, hides the add/edit/delete buttons and relabels
    ''' print as save and exit as cancel; False reverses all of it.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            Me.isLockedWindow = True
            Me.xTC.Location = New Point(12, 86)
            Me.GCC.Visible = False
            Me.xTC.Visible = True

            Me.btnNovi.Visible = False
            Me.btnIzmjeni.Visible = False
            Me.btnBrisi.Visible = False
            ' Print is forced on because in edit mode it is the save action, even when the grid is
            ' empty.
            Me.btnPrintaj.Enabled = True

            Me.btnPrintaj.Text = LR(162, 0)
            Me.btnIzlaz.Text = LR(15, 0)

            Me.txtNaziv.Focus()
            Me.txtNaziv.Select()
        Else
            Me.isLockedWindow = False
            Me.GCC.Visible = True
            Me.xTC.Visible = False

            Me.btnNovi.Visible = True
            Me.btnIzmjeni.Visible = True
            Me.btnBrisi.Visible = True

            Me.btnPrintaj.Text = LR(160, 0)
            Me.btnIzlaz.Text = LR(56, 1)


            ' After an add, focus returns to the new button; after an edit it returns to the grid.
            If Me.isNew Then
                Me.btnNovi.Focus()
            Else
                Me.GCC.Focus()
            End If

        End If
    End Sub
    Private Sub PopulateGrid()
        ' Brisi and Snimi cast DataSource to DataTable, and Brisi uses Rows.Find, so the returned
        ' table needs a primary key on PLOS_ID.
        Me.GCC.DataSource = classPlateOsnovice.PopulateGridSifrarnika()
    End Sub
    ''' <summary>
    ''' Only the display text changes. Flag columns show LR(165) for "0" and LR(164) otherwise;
    ''' PLOS_VRSTA uses the same labels as nizVrsta, in the same order.
    ''' </summary>
    Private Sub GView_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GView.CustomDrawCell

        If e.Column.FieldName = "PLOS_MINULI" Or e.Column.FieldName = "PLOS_STIM" Or e.Column.FieldName = "PLOS_TO" Then

            If e.CellValue = "0" Then
                e.DisplayText = LR(165, -1)
            Else
                e.DisplayText = LR(164, -1)
            End If

        ElseIf e.Column.FieldName = "PLOS_VRSTA" Then
            If e.CellValue = "0" Then
                e.DisplayText = LR(30, -1)
            Else
                e.DisplayText = LR(31, -1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Both keys go through methods that check their button's Enabled state, so user rights still
    ''' apply from the keyboard.
    ''' </summary>
    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call Izmjeni()
            Case Keys.Delete
                Call Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            ' Handle 0 or higher limits the double-click to data rows.
            If e.RowHandle >= 0 Then
                Call Izmjeni()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called once from Load; the list is never cleared, so a second call would duplicate the
    ''' items.
    ''' </summary>
    Private Sub PopulateCboVrste()
        For Each s As String In Me.nizVrsta
            Me.cboVrsta.Properties.Items.Add(s)
        Next
    End Sub
    ''' <summary>
    ''' The short type list is used for most records and the full list only for record 3. Clearing
    ''' first lets the method be called repeatedly without items piling up.
    ''' </summary>
    Private Sub PopulateCboTipovi(ByVal jeKratki As Boolean)
        Me.isLoading = True
        Me.cboTipObracuna.Properties.Items.Clear()
        If jeKratki Then
            For Each s As String In nizTipovaZaPlateKratki
                Me.cboTipObracuna.Properties.Items.Add(s)
            Next
        Else
            For Each s As String In nizTipovaZaPlate
                Me.cboTipObracuna.Properties.Items.Add(s)
            Next
        End If


        Me.isLoading = False
    End Sub

#End Region 'Form - Load

#Region "DugmeBar - Events"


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
        If isLockedWindow Then
            Call Snimi()
            Call ButtonsEnabled()
        Else
            Call Printaj()
        End If

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        If Me.isLockedWindow Then
            Call Sviraj("OTKAZ")
            Call LockBasicWindow(False)
            Call ButtonsEnabled()
        Else
            Call Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    Private Sub Novi()

        ' Checking the button's state keeps the rights rules in force when this is reached through
        ' other paths.
        If Me.btnNovi.Enabled Then
            Me.isNew = True
            PopulateCboTipovi(True)
            ClearFields()
            Me.cboTipObracuna.Enabled = True
            Me.cboVrsta.Enabled = True
            Me.cbStimulacija.Enabled = True
            Me.cbMinuli.Enabled = True
            Me.txtNaziv.Enabled = True
            Me.cbTO.Enabled = True
            ' The placeholder ID 0 is how Snimi later finds the freshly added grid row.
            myID = 0
            LockBasicWindow(True)
        End If
    End Sub

    ''' <summary>
    ''' Loads the focused row into the editors. IDs 1 and 2 are refused, 3 to 7 open with some
    ''' editors locked, and any other ID is fully editable. For example, with pid 4 only Naziv,
    ''' Stopa and Veza stay editable.
    ''' </summary>
    Private Sub Izmjeni()
        If Me.btnIzmjeni.Enabled Then
            If Me.GView.FocusedRowHandle >= 0 Then
                Dim pid As Integer = CInt(GView.GetFocusedRowCellValue(colPLOS_ID))
                If pid <> 0 Then
                    ' Every editor is re-enabled first, because editing a protected record earlier
                    ' may have left some of them disabled.
                    PopulateCboTipovi(True)
                    Me.cboTipObracuna.Enabled = True
                    Me.cboVrsta.Enabled = True
                    Me.cbStimulacija.Enabled = True
                    Me.cbMinuli.Enabled = True
                    Me.txtNaziv.Enabled = True
                    Me.cbTO.Enabled = True
                    Select Case pid
                        Case 1, 2
                            ' Returning here skips LockBasicWindow, so the form stays in browse
                            ' mode.
                            WarningMessage(LR(571, -1))
                            Return
                        ' Record 3 switches to the full type list before the stored PLOS_TIP index
                        ' is selected, and only cbMinuli stays editable among the locked fields.
                        Case 3
                            'BRUTO
                            PopulateCboTipovi(False)
                            Me.cboTipObracuna.Enabled = False
                            Me.cboVrsta.Enabled = False
                            Me.cbStimulacija.Enabled = False
                            Me.txtNaziv.Enabled = False
                            Me.cbTO.Enabled = False
                        Case 4
                            Me.cboTipObracuna.Enabled = False
                            Me.cboVrsta.Enabled = False
                            Me.cbStimulacija.Enabled = False
                            Me.cbMinuli.Enabled = False
                            Me.cbTO.Enabled = False
                        Case 5
                            Me.cboTipObracuna.Enabled = False
                            Me.cboVrsta.Enabled = False
                        Case 6
                            Me.cboTipObracuna.Enabled = False
                            Me.cboVrsta.Enabled = False
                        Case 7
                            Me.cboTipObracuna.Enabled = False
                            Me.cboVrsta.Enabled = False
                        Case Else
                            Me.txtNaziv.Focus()
                            Me.txtNaziv.Select()
                    End Select
                    ' Values are copied after the Select so cboTipObracuna already holds the right
                    ' list when its SelectedIndex is set.
                    myID = pid
                    Me.txtNaziv.Text = CStr(GView.GetFocusedRowCellValue(colPLOS_NAZIV))
                    Me.cbMinuli.Checked = CBool(GView.GetFocusedRowCellValue(colPLOS_MINULI))
                    Me.cbStimulacija.Checked = CBool(GView.GetFocusedRowCellValue(colPLOS_STIM))

                    ' PLOS_VRSTA and PLOS_TIP hold list indexes, which Snimi writes back the same
                    ' way.
                    Me.cboVrsta.SelectedIndex = CInt(GView.GetFocusedRowCellValue(colPLOS_VRSTA))
                    Me.cboTipObracuna.SelectedIndex = CInt(GView.GetFocusedRowCellValue(colPLOS_TIP))
                    Me.ceStopa.EditValue = CDec(GView.GetFocusedRowCellValue(colPLOS_STOPA))
                    ' Veza may be null in the table, so it is turned into text before display.
                    Me.txtVeza.Text = NullToPrazno(GView.GetFocusedRowCellValue(colPLOS_VEZA))
                    Me.cbTO.Checked = CBool(GView.GetFocusedRowCellValue(colPLOS_TO))

                    LockBasicWindow(True)
                    isNew = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' IDs up to 7 are refused. Otherwise the user confirms through ShowYesNo, which reports the
    ''' answer in gYesNo. After the server delete succeeds, the row is removed from the bound table
    ''' locally instead of reloading the grid.
    ''' </summary>
    Private Sub Brisi()
        If Me.btnBrisi.Enabled Then
            Dim redniBroj As Integer = Me.GView.FocusedRowHandle
            Dim id As Integer = CInt(Me.GView.GetRowCellValue(redniBroj, colPLOS_ID))

            If id <= 7 Then
                WarningMessage(LR(571, -1))
                Return
            End If

            ShowYesNo(LR(2362, -1) & " " & Me.GView.GetRowCellValue(redniBroj, colPLOS_NAZIV), "", "lorneTra EDI", False)

            If gYesNo Then
                If classPlateOsnovice.BrisiIzSifrarnika(id) Then
                    Dim row As DataRow = CType(Me.GCC.DataSource, DataTable).Rows.Find(id)

                    If (Not (row Is Nothing)) Then
                        CType(Me.GCC.DataSource, DataTable).Rows.Remove(row)
                        ' Accepting the change keeps the removal from staying pending in the
                        ' table.
                        CType(Me.GCC.DataSource, DataTable).AcceptChanges()
                        ' Restores the selection after the removal. If focus stayed on the same
                        ' handle, the row that moved into that position is selected. If focus
                        ' moved up (for example after deleting the last row), the new focused row
                        ' is selected.
                        If redniBroj = Me.GView.FocusedRowHandle Then
                            Me.GView.SelectRow(redniBroj)
                        ElseIf redniBroj > Me.GView.FocusedRowHandle Then
                            Me.GView.SelectRow(Me.GView.FocusedRowHandle)
                        Else
                            Me.GView.SelectRow(redniBroj)
                            Me.GView.FocusedRowHandle = redniBroj
                        End If
                    End If
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Validation collects every missing field into one message. The heading is added once and
    ''' focus goes to the first missing control. For example, a blank Naziv plus no type gives the
    ''' heading, lblNaziv and lblTipObracuna, with focus on txtNaziv.
    ''' </summary>
    Private Sub Snimi()
        Dim poruka As String = String.Empty
        Dim konKontrola As Control = Nothing
        If String.IsNullOrWhiteSpace(Me.txtNaziv.Text) Then
            poruka = LR(176, -1) & vbNewLine
            poruka &= Me.lblNaziv.Text & vbNewLine
            konKontrola = Me.txtNaziv
        End If
        If Me.cboVrsta.SelectedIndex = -1 Then
            If String.IsNullOrWhiteSpace(poruka) Then
                poruka = LR(176, -1) & vbNewLine
                konKontrola = Me.cboVrsta
            End If
            poruka &= Me.lblNacinObracuna.Text & vbNewLine
        End If
        If Me.cboTipObracuna.SelectedIndex = -1 Then
            If String.IsNullOrWhiteSpace(poruka) Then
                poruka = LR(176, -1) & vbNewLine
                konKontrola = Me.cboTipObracuna
            End If
            poruka &= Me.lblTipObracuna.Text & vbNewLine
        End If

        If Not String.IsNullOrWhiteSpace(poruka) Then
            WarningMessage(poruka & vbNewLine & LR(352, -1))
            konKontrola.Focus()
            Return
        End If

        Dim ind As Integer
        Dim row As DataRow
        If isNew Then
            ' The new row is not added to the table until the server save succeeds.
            row = CType(Me.GCC.DataSource, DataTable).NewRow()
        Else
            row = Me.GView.GetDataRow(Me.GView.FocusedRowHandle)
            ' Accepting first sets a baseline, so RejectChanges after a failed save restores the
            ' values from before this edit.
            row.AcceptChanges()
        End If
        row.Item("PLOS_ID") = Me.myID
        row.Item("PLOS_NAZIV") = Me.txtNaziv.Text
        row.Item("PLOS_MINULI") = Me.cbMinuli.Checked
        row.Item("PLOS_STIM") = Me.cbStimulacija.Checked
        row.Item("PLOS_VRSTA") = Me.cboVrsta.SelectedIndex
        row.Item("PLOS_TIP") = Me.cboTipObracuna.SelectedIndex
        ' TIP holds the type's display text next to its index, for the grid.
        row.Item("TIP") = Me.cboTipObracuna.Text
        row.Item("PLOS_STOPA") = FMDec(Me.ceStopa.EditValue, 2)
        row.Item("PLOS_VEZA") = Me.txtVeza.Text
        row.Item("PLOS_TO") = Me.cbTO.Checked


        ' A return of -1 means the save failed; any other value is the stored record's ID.
        Dim snimljeniID As Integer = classPlateOsnovice.SnimiSifrarnik(row, isNew)
        If snimljeniID <> -1 Then
            Me.myID = snimljeniID
            If isNew Then
                CType(Me.GCC.DataSource, DataTable).Rows.Add(row)
                ' The new row still carries PLOS_ID 0, so it is found by that value, given the
                ' real ID, and then focused.
                ind = Me.GView.LocateByValue(0, colPLOS_ID, 0)
                Me.GView.SetRowCellValue(ind, colPLOS_ID, Me.myID)
                Me.GView.ClearSelection()
                Me.GView.SelectRow(ind)
                Me.GView.FocusedRowHandle = ind
            End If

            CType(Me.GCC.DataSource, DataTable).AcceptChanges()
            Sviraj("STAVKA")
            LockBasicWindow(False)

        ElseIf Not isNew Then
            row.RejectChanges()
        End If
    End Sub

    Private Sub Printaj()
        Dim firmaIme As String = "Line.System - " & GetFirma.FirmaIme
        Dim naslovIzvjestaja As String = LR(91, -1) & "-" & LR(22, -1)
        Dim copyRight As String = My.Application.Info.Copyright
        Dim brStrFix As String = "[Page # of Pages #]"
        ' The user label is the first name followed by the surname's initial and a period; the
        ' current time is added when the company setting DatumNaDokumentima is on.
        Dim userIme As String = GetUser.Ime & " " & Mid(GetUser.Prezime, 1, 1) + ". "
        If GetFirma.DatumNaDokumentima Then
            userIme = GetUser.Ime & " " & Mid(GetUser.Prezime, 1, 1) + ". " & Now()
        Else
            userIme = GetUser.Ime & " " & Mid(GetUser.Prezime, 1, 1) + ". "
        End If


        Dim phFooter As PageHeaderFooter = TryCast(Me.PrintableComponent11.PageHeaderFooter, PageHeaderFooter)
        ' Clearing first stops entries from piling up when the user prints more than once.
        phFooter.Header.Content.Clear()
        phFooter.Footer.Content.Clear()

        ' The three entries fill the footer's left, centre and right areas; the bracketed text is
        ' the page-number placeholder that the printing library fills in.
        phFooter.Footer.Content.AddRange(New String() {copyRight, brStrFix, userIme})


        ' Creating the document raises CreateReportHeaderArea, which draws the title before the
        ' preview opens.
        Me.PrintableComponent11.CreateDocument()
        Me.PrintableComponent11.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub PrintableComponent11_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponent11.CreateReportHeaderArea
        ' The title box is half the page width and starts at a quarter of the width plus 40. For
        ' example, a width of 800 gives x = 240 and a width of 400.
        Dim reportHeader As TextBrick = e.Graph.DrawString(LR(91, -1) & "-" & LR(22, -1), Color.Navy, New RectangleF(CLng(e.Graph.ClientPageSize.Width) \ 4 + 40, 0, CLng(e.Graph.ClientPageSize.Width) \ 2, 40), BorderSide.None)
        reportHeader.Font = New Font("Tahoma", 14, FontStyle.Bold)
        reportHeader.StringFormat = New BrickStringFormat(StringAlignment.Center)

        ' The company name is drawn at the top left of the same header area, in a 150 by 25 box.
        Dim reportFooter As TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)
        reportFooter.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        reportFooter.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub

#End Region 'DugmeBar - Events

#Region "Methods - Events"

    Private Sub txtNaziv_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNaziv.GotFocus, txtVeza.GotFocus
        ' Shared by both text boxes; sender is late-bound, so each box selects its own text.
        sender.SelectAll()
    End Sub
    Private Sub cboTipObracuna_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipObracuna.SelectedIndexChanged
        If Not Me.isLoading Then

        End If
    End Sub

    Private Sub cboVrsta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVrsta.SelectedIndexChanged
        ' While hidden, ceStopa still keeps its value, and Snimi saves it anyway.
        If Me.cboVrsta.SelectedIndex = 1 Then
            Me.lblStopa.Visible = False     'Ako je Vrsta osnove varijabla - onda Stopu ne mogu da samo unesem. Zato se ne pokazuje.
            Me.ceStopa.Visible = False
        Else
            Me.lblStopa.Visible = True     'Sva ostala stanja
            Me.ceStopa.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Changes only the focused row's Veza through the remote service, without opening the editor.
    ''' InputBox returns an empty string on cancel, so cancelling or entering nothing leaves the
    ''' value unchanged.
    ''' </summary>
    Private Sub cm_Veza_Click(sender As Object, e As EventArgs) Handles cm_Veza.Click
        If GetUser.UserRights.Item(gFirmaGUID).Pravo2 = 0 Then Return
        Dim veza As String = NullToPrazno(Me.GView.GetFocusedRowCellValue(colPLOS_VEZA))
        Dim plosID As Integer = Me.GView.GetFocusedRowCellValue(colPLOS_ID)
        Dim noviIznos As String = ""
        noviIznos = InputBox("Veza:", "Promjena veze", veza)

        If noviIznos <> "" Then
            Dim klijent As New SolreRel.SolreRelClient()
            ' The service is called with the globally stored login and an endpoint looked up by
            ' service name.
            klijent.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            klijent.ClientCredentials.UserName.Password = gAutoLoginPassword
            klijent.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
            Dim msg As String = ""
            Try
                msg = klijent.PlateUpdateOsnovicaVeza(gFirmaGUID, plosID, noviIznos)
                klijent.Close()
                ' A non-empty reply is a message from the server and is shown; an empty reply
                ' means success, and the grid cell is then updated locally.
                If Not String.IsNullOrWhiteSpace(msg) Then
                    WarningMessage(msg)
                Else
                    Me.GView.SetFocusedRowCellValue(colPLOS_VEZA, noviIznos)
                End If
            Catch ex As Exception
                ' Abort is used instead of Close because a channel that threw an exception may not
                ' close cleanly.
                klijent.Abort()
                GlobalServiceMessage("cm_Veza_Click", ex.ToString)
            End Try

        End If
    End Sub

#End Region 'Methods - Events

End Class
