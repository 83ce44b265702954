' Maintains a list of records, each with a name, two account codes and a link value, shown in a
' grid bound to a DataTable that classPlateDodaci loads and saves. One window switches between a
' browse mode (grid) and an edit mode (the xTC tab control) through LockBasicWindow, and
' isLockedWindow makes the print button save and the exit button cancel while editing. Novi or
' Izmjeni fills the fields, Snimi persists them through classPlateDodaci, and the local DataTable
' is then updated to match without reloading. Account fields are checked on leaving focus through
' classKonta, falling back to a KontniPlanForm picker whose callback writes into the field named
' by trenutniDelegatKonta.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid


Public Class PlateDodaciForm

    ''' <summary>
    ''' True after Novi, false after Izmjeni; Snimi uses it to choose between adding a new row and
    ''' updating the focused one, and LockBasicWindow uses it to decide where focus returns.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' Set only by LockBasicWindow; while True, btnPrintaj saves and btnIzlaz cancels the edit.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Stays 0 for a record that has not been saved yet; Snimi writes it into PLD_ID and then
    ''' replaces it with the id returned by the save.
    ''' </summary>
    Private myID As Integer
    ''' <summary>
    ''' Izmjeni and both LostFocus handlers each create and dispose their own instance here, so it
    ''' never holds a live object between calls.
    ''' </summary>
    Private cKonto As classKonta
    ''' <summary>
    ''' Holds "KontoO" or "KontoT", set just before the picker opens; KontoCallback routes the
    ''' chosen account by it, and any other value makes the callback do nothing.
    ''' </summary>
    Private trenutniDelegatKonta As String = ""

    Private Sub PlateDodaciForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked

        HelpPoziv(160302)
        ' Cancelling suppresses the default help handling after the help topic is shown.
        e.Cancel = True
    End Sub

    Private Sub PlateDodaciForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RESURSI()
        PopulateGrid()
        ' ButtonsEnabled must run after PopulateGrid because it reads the grid's row count.
        ButtonsEnabled()
    End Sub


#Region "Procedures"

    Private Sub RESURSI()
        Me.Text = $"{LR(91)}-{LR(23)}"

        lblTIP.Text = LR(26)
        xTP1.Text = LR(281)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        colPLD_ID.Caption = LR(145)
        colPLD_NAZIV.Caption = LR(726)
        colPLD_KONTOO.Caption = LR(145) + " " + LR(837)
        colPLD_KONTOT.Caption = LR(145) + " " + LR(838)
        colPLD_VEZA.Caption = LR(2279)

        ' Snimi builds its missing-field warnings from these label texts, so the labels and column
        ' captions must stay the same.
        lblNaziv.Text = LR(726)
        lblKontoO.Text = LR(145) + " " + LR(837)
        lblKontoT.Text = LR(145) + " " + LR(838)
        lblVeza.Text = LR(2279)
    End Sub

    Private Sub ClearFields()

        txtNaziv.Text = String.Empty
        txtKontoO.Text = String.Empty
        txtKontoT.Text = String.Empty
        ' The lbn labels only display the account name that matches each account code.
        lbnKontoO.Text = String.Empty
        lbnKontoT.Text = String.Empty
        txtVeza.Text = String.Empty
    End Sub

    Private Sub ButtonsEnabled()

        ' Row-based rules come first; the rights check below can only disable more, and it leaves
        ' btnPrintaj as the row rule set it.
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If

        If GetUser.UserRights(gFirmaGUID).Pravo2 = False Then
            btnNovi.Enabled = False
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        End If
    End Sub

    Private Sub LockBasicWindow(ulaz As Boolean)

        If ulaz = True Then

            isLockedWindow = True

            xTC.Location = New Point(12, 86)
            GCC.Visible = False
            xTC.Visible = True

            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            ' Print becomes the save button here, so it is forced on even when the grid is empty
            ' and a first record is being added.
            btnPrintaj.Enabled = True

            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)

            txtNaziv.Focus()
            txtNaziv.Select()
        Else
            isLockedWindow = False

            ' Enabled states are not restored here; callers run ButtonsEnabled afterwards.
            GCC.Visible = True
            xTC.Visible = False

            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True

            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)

            If isNew Then
                btnNovi.Focus()
            Else
                GCC.Focus()
            End If
        End If
    End Sub
#End Region


#Region "Populate data"

    Private Sub PopulateGrid()
        ' Brisi and Snimi cast the data source to DataTable, and Brisi's Rows.Find needs the table
        ' to have a primary key.
        GCC.DataSource = classPlateDodaci.PopulateGridSifrarnika()
    End Sub

#End Region


#Region "Event Handlers"

    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown

        ' Izmjeni and Brisi check their own button's Enabled state, so keyboard shortcuts obey the
        ' same user rights as the buttons.
        Select Case e.KeyCode

            Case Keys.Enter
                Call Izmjeni()

            Case Keys.Delete
                Call Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick

        If (e.Button = Windows.Forms.MouseButtons.Left) And e.Clicks >= 2 Then
            ' Negative row handles are not data rows, so double-clicking them does nothing.
            If e.RowHandle >= 0 Then
                Call Izmjeni()
            End If
        End If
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

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click

        If isLockedWindow Then
            '~~~~ Prepoznajemo da li smo u izmjeni ili unosu - Rutina snimanja
            Call Snimi()
        Else
            Call Printaj()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

        If isLockedWindow = True Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Close()
        End If
    End Sub

    Private Sub Novi()
        ' Disabled when the user lacks the rights checked in ButtonsEnabled.
        If btnNovi.Enabled = False Then Return

        Call ClearFields()

        isNew = True
        ' An id of 0 marks the pending row; Snimi later finds the newly added row by this value.
        myID = 0
        LockBasicWindow(True)
    End Sub

    Private Sub Izmjeni()
        ' Enter and double-click reach this directly, so the button state is checked here.
        If btnIzmjeni.Enabled = False Then Exit Sub
        Call ClearFields()

        Dim focusedRow As Integer = GView.FocusedRowHandle

        If focusedRow < 0 Then Exit Sub

        Dim mojID As Integer = GView.GetRowCellValue(focusedRow, colPLD_ID)

        ' A row whose id is 0 is not opened for editing.
        If mojID = 0 Then Exit Sub

        myID = mojID

        txtNaziv.Text = GView.GetRowCellValue(focusedRow, colPLD_NAZIV)

        ' NullToPrazno keeps database nulls from reaching the text boxes.
        txtKontoO.Text = NullToPrazno(GView.GetRowCellValue(focusedRow, colPLD_KONTOO))
        txtKontoT.Text = NullToPrazno(GView.GetRowCellValue(focusedRow, colPLD_KONTOT))

        txtVeza.Text = NullToPrazno(GView.GetRowCellValue(focusedRow, colPLD_VEZA))


        '~~~~~~ Kod ModKonto se dodaje i Naziv Konta
        If String.IsNullOrEmpty(txtKontoO.Text) = False Then
            ' Looks up each stored account code so its name label is filled when editing starts;
            ' the lookup is disposed at once.
            cKonto = New classKonta(txtKontoO.Text)
            lbnKontoO.Text = cKonto.NazivKonta
            cKonto.Dispose()
        End If

        If String.IsNullOrEmpty(txtKontoT.Text) = False Then
            cKonto = New classKonta(txtKontoT.Text)
            lbnKontoT.Text = cKonto.NazivKonta
            cKonto.Dispose()
        End If

        LockBasicWindow(True)
        isNew = False
    End Sub

    Private Sub Brisi()
        If btnBrisi.Enabled = False Then Exit Sub

        Dim focusedRow As Integer = GView.FocusedRowHandle

        If focusedRow < 0 Then Exit Sub

        Dim mojID As Integer = GView.GetRowCellValue(focusedRow, colPLD_ID)

        ' ShowYesNo reports the answer through the global gYesNo, which is read on the next line.
        ShowYesNo(LR(2362) + " " & GView.GetRowCellValue(focusedRow, colPLD_NAZIV), "", "lorneTra EDI", False)

        If gYesNo = False Then Exit Sub

        ' The local row is removed only after the stored record is deleted.
        If classPlateDodaci.BrisiIzSifrarnika(mojID) = False Then Exit Sub

        Dim dr As DataRow

        dr = CType(GCC.DataSource, DataTable).Rows.Find(mojID)

        If dr IsNot Nothing Then
            CType(GCC.DataSource, DataTable).Rows.Remove(dr)
            CType(GCC.DataSource, DataTable).AcceptChanges()

            ' After removal the grid moves focus itself. If focus stayed on the same handle (the
            ' next row moved up), that row is selected. If focus moved up (for example, deleting
            ' the last row at handle 5 leaves focus on 4), the new focused row is selected.
            ' Otherwise focus is put back on the old handle.
            If focusedRow = GView.FocusedRowHandle Then
                GView.SelectRow(focusedRow)
            ElseIf focusedRow > GView.FocusedRowHandle Then
                GView.SelectRow(GView.FocusedRowHandle)
            Else
                GView.SelectRow(focusedRow)
                GView.FocusedRowHandle = focusedRow
            End If
        End If
    End Sub

    Private Sub Snimi()

        ' Name and both account codes are required and checked in this order, stopping at the
        ' first empty one; txtVeza is optional.
        If String.IsNullOrWhiteSpace(txtNaziv.Text) Then
            WarningMessage(LR(176) + vbNewLine + " " + lblNaziv.Text + vbNewLine + LR(352))
            txtNaziv.Focus()
            Return
        End If

        If String.IsNullOrWhiteSpace(txtKontoO.Text) Then
            WarningMessage(LR(176) + vbNewLine + " " + lblKontoO.Text + vbNewLine + LR(352))
            txtKontoO.Focus()
            Return
        End If

        If String.IsNullOrWhiteSpace(txtKontoT.Text) Then
            WarningMessage(LR(176) + vbNewLine + " " + lblKontoT.Text + vbNewLine + LR(352))
            txtKontoT.Focus()
            Return
        End If

        Dim dr As DataRow

        If isNew Then
            ' A detached new row; it is added to the table only if the save succeeds.
            dr = CType(GCC.DataSource, DataTable).NewRow
        Else
            dr = GView.GetDataRow(GView.FocusedRowHandle)
            ' Commits the row's current state so that the assignments below are its only pending
            ' changes.
            dr.AcceptChanges()
        End If

        dr("PLD_ID") = myID
        dr("PLD_NAZIV") = txtNaziv.Text
        dr("PLD_KONTOO") = txtKontoO.Text
        dr("PLD_KONTOT") = txtKontoT.Text
        dr("PLD_VEZA") = txtVeza.Text

        ' -1 means the save failed; the form then stays in edit mode with the entered values.
        Dim noviID As Integer = classPlateDodaci.SnimiSifrarnik(dr, isNew)

        If noviID <> -1 Then
            myID = noviID
            Dim rowHandle As Integer

            If isNew Then
                CType(GCC.DataSource, DataTable).Rows.Add(dr)
                ' The added row still has PLD_ID 0, so it is found by that value and given the
                ' returned id; for example, a return of 57 changes the 0 to 57.
                rowHandle = GView.LocateByValue(0, colPLD_ID, 0)
                GView.SetRowCellValue(rowHandle, colPLD_ID, myID)

                GView.ClearSelection()
                GView.SelectRow(rowHandle)
                GView.FocusedRowHandle = rowHandle
            End If

            ' Commits both the added row and the edited row so the table has no pending changes.
            CType(GCC.DataSource, DataTable).AcceptChanges()
            Sviraj("STAVKA")

            LockBasicWindow(False)
            ButtonsEnabled()
        End If
    End Sub

    Private Sub Printaj()
        Dim firma As String = "EDI - " & GetFirma.FirmaIme
        Dim naslov As String = $"{LR(91)}-{LR(23)}"
        Dim CopyrightByeLine As String = My.Application.Info.Copyright
        ' The printing library replaces this placeholder text with the current page number and the
        ' page count.
        Dim pageByeLine As String = "[Page # of Pages #]"
        Dim dateByeLine As String = GetUser.Ime + " " + Microsoft.VisualBasic.Left(GetUser.Prezime, 1) + ". "

        If GetFirma.DatumNaDokumentima = True Then
            ' The footer shows the user's first name, the first letter of the surname and a
            ' period, plus the current date and time only when the company setting asks for it.
            dateByeLine = GetUser.Ime + " " + Microsoft.VisualBasic.Left(GetUser.Prezime, 1) + ". " + Now
        Else
            dateByeLine = GetUser.Ime + " " + Microsoft.VisualBasic.Left(GetUser.Prezime, 1) + ". "
        End If

        ' Get its page Header/Footer.
        Dim pageHF As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponent11.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)

        ' Clear the page header's and footer's content.
        pageHF.Header.Content.Clear()
        pageHF.Footer.Content.Clear()

        ' The three strings fill the footer's left, centre and right positions.
        pageHF.Footer.Content.AddRange(New String() {CopyrightByeLine, pageByeLine, dateByeLine})

        ' Create a report using the control as a data source.
        Me.PrintableComponent11.CreateDocument()

        Me.PrintableComponent11.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub PrintableComponent11_CreateReportHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponent11.CreateReportHeaderArea

        ' Place a text brick into the report header area.

        Dim Brick As DevExpress.XtraPrinting.TextBrick

        Dim mainTitle As String = $"{LR(91)}-{LR(23)}"
        ' The title box starts a quarter of the page width plus 40 and is half the page width
        ' wide; on an 800-unit page it spans 240 to 640.
        Brick = e.Graph.DrawString(mainTitle, Color.Navy, New RectangleF(CLng(e.Graph.ClientPageSize.Width) \ 4 + 40, 0, (CLng(e.Graph.ClientPageSize.Width) \ 2), 40), DevExpress.XtraPrinting.BorderSide.None)

        Brick.Font = New Font("Tahoma", 14, FontStyle.Bold)

        Brick.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)

        Dim secondTitle As String = GetFirma.FirmaIme

        ' The company name goes in a small box at the top-left corner.
        Brick = e.Graph.DrawString(secondTitle, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        Brick.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        Brick.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)
    End Sub
#End Region

    Private Sub txtNaziv_GotFocus(sender As Object, e As EventArgs) Handles txtVeza.GotFocus, txtNaziv.GotFocus, txtKontoT.GotFocus, txtKontoO.GotFocus
        ' One handler serves all four text boxes; SelectAll is called late-bound on sender.
        sender.SelectAll()
    End Sub

    Private Sub txtKontoO_LostFocus(sender As Object, e As EventArgs) Handles txtKontoO.LostFocus
        Dim txtEKO = CType(sender, TextEdit)

        ' An empty code clears the name label and skips the lookup and the picker.
        If String.IsNullOrWhiteSpace(txtEKO.Text) Then
            lbnKontoO.Text = ""
            Return
        End If

        cKonto = New classKonta(txtEKO.Text)

        If String.IsNullOrWhiteSpace(cKonto.NazivKonta) = False Then
            lbnKontoO.Text = cKonto.NazivKonta
        Else
            Dim frm As New KontniPlanForm

            trenutniDelegatKonta = "KontoO"
            frm.SetKontaCallBack = AddressOf KontoCallback
            ' A leading "-" makes the picker search by name; otherwise it searches by code.
            If txtEKO.Text.StartsWith("-") Then
                frm.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                frm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If


            frm.PosiljalacVrijednost = txtEKO.Text

            ' The picker fills the field through KontoCallback while it is open; cancelling clears
            ' both the code and its name.
            If frm.ShowDialog(Me) <> DialogResult.OK Then
                txtEKO.Text = ""
                lbnKontoO.Text = ""
            End If
            frm.Close()
            frm.Dispose()
        End If

        cKonto.Dispose()
    End Sub

    Private Sub txtKontoT_LostFocus(sender As Object, e As EventArgs) Handles txtKontoT.LostFocus
        Dim txtEKT = CType(sender, TextEdit)

        If String.IsNullOrWhiteSpace(txtEKT.Text) Then
            lbnKontoT.Text = ""
            Return
        End If

        ' Works the same way as the handler for the other account field, routed through "KontoT".
        cKonto = New classKonta(txtEKT.Text)

        If String.IsNullOrWhiteSpace(cKonto.NazivKonta) = False Then
            lbnKontoT.Text = cKonto.NazivKonta
        Else
            Dim frm As New KontniPlanForm

            trenutniDelegatKonta = "KontoT"
            frm.SetKontaCallBack = AddressOf KontoCallback
            If txtEKT.Text.StartsWith("-") Then
                frm.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                frm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If

            frm.PosiljalacVrijednost = txtEKT.Text

            If frm.ShowDialog(Me) <> DialogResult.OK Then
                txtEKT.Text = ""
                lbnKontoT.Text = ""
            End If
            frm.Close()
            frm.Dispose()
        End If

        cKonto.Dispose()
    End Sub

    Private Sub KontoCallback(konto As String, naziv As String, naziv2 As String, tipKonta As String)

        ' Writes the chosen code and its first name into the field pair that was active when the
        ' picker opened.
        Select Case trenutniDelegatKonta

            Case "KontoO"
                Me.txtKontoO.Text = konto
                Me.lbnKontoO.Text = naziv
                Exit Select

            Case "KontoT"
                Me.txtKontoT.Text = konto
                Me.lbnKontoT.Text = naziv
                Exit Select
        End Select
    End Sub
End Class
