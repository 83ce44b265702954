' Maintains a list of records keyed by KR_ID. Each record pairs a creditor partner code with an
' employee partner code and adds a description, reference number, account number, opening amount,
' instalment amount and three flags. Load fills srcDT through classPlateKrediti and binds it to
' the grid through dvMain, filtered by myFilter. Novi and Izmjeni fill an edit panel and switch
' the form into edit mode with LockBasicWindow(True). Snimi then validates the panel, saves
' through classPlateKrediti.SnimiSifrarnik and merges the row back into srcDT, while
' isLockedWindow decides whether the print and exit buttons act as print/close or as save/cancel.
' Partner codes are resolved to names through classPartneri, and an options lookup handles grid
' layout, showing all rows and an Excel import sent to a web service.
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms

Public Class PlateKreditiForm
    ''' <summary>
    ''' True while the edit panel holds a record started by Novi; Snimi uses it to choose between
    ''' adding a new row and updating the found one, and LockBasicWindow uses it to choose where
    ''' focus returns.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' Key of the record in the edit panel: NewInt() for a new record, the focused row's KR_ID for
    ''' an edit, and after a successful save the value returned by SnimiSifrarnik.
    ''' </summary>
    Private myID As Integer
    ''' <summary>
    ''' True only while the edit panel is shown; btnPrintaj_Click and btnIzlaz_Click branch on it to
    ''' act as save and cancel instead of print and close.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Applied to dvMain by PopulateGrid whenever rows exist, hiding rows whose KR_AKTIVNO is zero;
    ''' option 3 empties it, so later reloads also show all rows.
    ''' </summary>
    Private myFilter As String = "KR_AKTIVNO <>0"
    ''' <summary>
    ''' Grid layout file in the user's Documents folder: written by option 0, read in the
    ''' constructor and deleted by option 1.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_KreditiForm_GV.xml"
    Private cPartner As classPartneri
    ''' <summary>
    ''' Set during Load so cboOpcije_EditValueChanged ignores changes made while the options lookup
    ''' is being filled.
    ''' </summary>
    Private isLoading As Boolean
    Private dvMain As DataView
    ''' <summary>
    ''' Backing table for the grid, replaced on each PopulateGrid; KR_ID is made its primary key
    ''' there so Rows.Find works in Brisi and Snimi.
    ''' </summary>
    Private srcDT As New DataTable("Krediti")
    ''' <summary>
    ''' Tells PartnerCallback which code and name controls to fill, "Kreditor" or "Zaposleni"; it is
    ''' set just before the partner dialog opens.
    ''' </summary>
    Private trenutnidelegatPartner As String = String.Empty

    Private Sub PlateKreditiForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(CStr(160303))
        ' Cancelling the event stops the form from entering its default help mode after the help
        ' call.
        e.Cancel = True
    End Sub
    Private Sub PlateKreditiForm_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' Everything is set up with isLoading True so filling the options lookup does not trigger
        ' any option.
        isLoading = True
        RESURSI()
        PopulateGrid()
        PopulateComboOpcije()
        isLoading = False
    End Sub
    Public Sub New()
        InitializeComponent()
        ' Layout and window settings are restored right after InitializeComponent, before Load
        ' fills the grid.
        LoadUserSettings()
    End Sub
    Private Sub PopulateGrid()
        SetHourGlass(True)
        ' PopulateGridSifrarnika returns a fresh table, so the primary key and the view are
        ' rebuilt on every reload.
        srcDT = classPlateKrediti.PopulateGridSifrarnika()
        srcDT.PrimaryKey = New DataColumn() {srcDT.Columns("KR_ID")}
        dvMain = New DataView(srcDT)

        ' myFilter is applied only when rows were loaded; an empty table gets an unfiltered view.
        If (Not srcDT Is Nothing) AndAlso (srcDT.Rows.Count <> 0) Then
            dvMain.RowFilter = myFilter
        Else
            dvMain.RowFilter = ""
        End If

        GCC.DataSource = dvMain
        SetHourGlass(False)
        ' Button states depend on the grid's row count, so they are recomputed after each reload.
        ButtonsEnabled()
    End Sub
    Private Sub RESURSI()
        ' The same LR pair used for the title is reused by Printaj and by the printed report
        ' header.
        Me.Text = String.Format("{0}-{1}", LR(91, -1), LR(1897, -1))
        lblTIP.Text = LR(27, -1)
        xTP1.Text = LR(281, -1)
        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        ' The code columns reuse their name column's caption with an "_ID" suffix, so each code
        ' and name pair shares one text source.
        colKR_KREDITORID.Caption = LR(1899, -1) & "_ID"
        colKREDITOR.Caption = LR(1899, -1)
        colKR_RADNIKID.Caption = LR(256, -1) & "_ID"
        colRADNIK.Caption = LR(256, -1)
        colKR_OPIS.Caption = LR(337, -1)
        colKR_POCETNOSTANJE.Caption = LR(617, -1)
        colKR_IZNOSRATE.Caption = LR(1900, -1)
        colKR_POZIVNABROJ.Caption = LR(699, -1)
        colKR_DODAJESENAPOCETNO.Caption = LR(2293, -1)
        colKR_KAOPOSTOTAK.Caption = LR(2292, -1)
        colKR_BROJRACUNA.Caption = LR(223, -1)
        colKR_AKTIVNO.Caption = LR(1920, -1)

        lblKreditor.Text = LR(1899, -1)
        lblZaposleni.Text = LR(256, -1)
        lblOpis.Text = LR(337, -1)
        lblPocetnoStanje.Text = LR(617, -1)
        lblIznosRate.Text = LR(1900, -1)
        lblPozivNaBroj.Text = LR(699, -1)
        lblBrojRacuna.Text = LR(223, -1)
        cbKaoPostotak.Text = LR(2292, -1)
        cbAkumuliraSe.Text = LR(2293, -1)
        cbAktivno.Text = LR(1920, -1)
    End Sub
    ''' <summary>
    ''' Edit, delete and print are enabled only when the view shows rows, counted after filtering.
    ''' Read-only rights then switch off new, edit and delete, while print keeps the state the row
    ''' count gave it.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If

        If GetUser.UserRights(gFirmaGUID).Pravo2 = PristupNivo.Pravo_Readonly Then
            btnNovi.Enabled = False
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Resets the panel for a new record with the active flag checked; cbKaoPostotak and
    ''' cbAkumuliraSe are not touched here, so they keep their last state.
    ''' </summary>
    Private Sub ClearFields()
        txtKreditor.Text = String.Empty
        lbnKreditor.Text = String.Empty

        txtZaposleni.Text = String.Empty
        lbnZaposleni.Text = String.Empty
        txtOpis.Text = String.Empty
        txtPozivNaBroj.Text = String.Empty
        txtBrojRacuna.Text = String.Empty
        cePocetnoStanje.EditValue = FMDec(0, 2)
        ceIznosRate.EditValue = FMDec(0, 2)

        cbAktivno.Checked = True
    End Sub
    ''' <summary>
    ''' Switches between list mode and edit mode by swapping the grid and the xTC tab control and
    ''' relabelling btnPrintaj and btnIzlaz; new, edit and delete are hidden in edit mode, leaving
    ''' only save and cancel.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            'na ovom dijelu pravimo osnovni dio forme neaktivnim
            isLockedWindow = True
            'Prebacujemo ekran u modu izmjena i novo
            xTC.Location = New Point(12, 86)
            GCC.Visible = False
            xTC.Visible = True

            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            ' Print is re-enabled because in edit mode it serves as the save button, even when the
            ' list was empty.
            btnPrintaj.Enabled = True

            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)

            txtKreditor.Focus()
            txtKreditor.Select()

        Else
            isLockedWindow = False

            GCC.Visible = True
            xTC.Visible = False

            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True

            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)

            ' isNew still holds the value from the last Novi or Izmjeni, so focus returns to the
            ' new button after creating a record and to the grid after an edit.
            If isNew Then
                btnNovi.Focus()
            Else
                GCC.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Both helpers check their own button's Enabled state, so the keyboard path obeys the same
    ''' row-count and rights rules as the buttons.
    ''' </summary>
    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
            Case Keys.Delete
                Brisi()
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' The row-click arguments are read as MouseEventArgs for the button and click count; only
        ' a left double click on a data row (handle 0 or above) opens the editor.
        If (CType(e, MouseEventArgs).Button = Windows.Forms.MouseButtons.Left) And (CType(e, MouseEventArgs).Clicks >= 2) Then
            If e.RowHandle >= 0 Then Izmjeni()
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
        ' The same button saves while the edit panel is open and prints the list otherwise.
        If isLockedWindow Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' In edit mode exit cancels: the panel closes without writing anything back, so srcDT
        ' keeps its last accepted values.
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Gated by btnNovi.Enabled so the keyboard and button paths share the rights check; the key
    ''' from NewInt() goes to Snimi with the new row.
    ''' </summary>
    Private Sub Novi()
        If btnNovi.Enabled Then
            isNew = True
            myID = NewInt()
            ClearFields()
            LockBasicWindow(True)
        End If
    End Sub
    ''' <summary>
    ''' Copies the focused row's cells into the panel, then looks up both partner names again
    ''' through classPartneri rather than taking the grid's name columns. A KR_ID of 0 leaves the
    ''' form unchanged.
    ''' </summary>
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled Then
            Dim rowHandle As Integer = GView.FocusedRowHandle
            If rowHandle >= 0 Then
                Dim rowid As Integer = CInt(GView.GetRowCellValue(rowHandle, colKR_ID))
                If rowid <> 0 Then
                    myID = rowid
                    txtKreditor.Text = CStr(GView.GetRowCellValue(rowHandle, colKR_KREDITORID))
                    txtZaposleni.Text = CStr(GView.GetRowCellValue(rowHandle, colKR_RADNIKID))
                    txtOpis.Text = CStr(GView.GetRowCellValue(rowHandle, colKR_OPIS))
                    txtPozivNaBroj.Text = CStr(GView.GetRowCellValue(rowHandle, colKR_POZIVNABROJ))
                    txtBrojRacuna.Text = NullToPrazno(GView.GetRowCellValue(rowHandle, colKR_BROJRACUNA))
                    cePocetnoStanje.EditValue = CDec(GView.GetRowCellValue(rowHandle, colKR_POCETNOSTANJE))
                    ceIznosRate.EditValue = CDec(GView.GetRowCellValue(rowHandle, colKR_IZNOSRATE))
                    cbAkumuliraSe.Checked = CBool(GView.GetRowCellValue(rowHandle, colKR_DODAJESENAPOCETNO))
                    cbKaoPostotak.Checked = CBool(GView.GetRowCellValue(rowHandle, colKR_KAOPOSTOTAK))
                    cbAktivno.Checked = CBool(GView.GetRowCellValue(rowHandle, colKR_AKTIVNO))

                    ' cPartner is reused for both lookups and disposed right after each name is
                    ' read.
                    cPartner = New classPartneri(txtKreditor.Text)
                    lbnKreditor.Text = cPartner.Naziv
                    cPartner.Dispose()

                    cPartner = New classPartneri(txtZaposleni.Text)
                    lbnZaposleni.Text = cPartner.Naziv
                    cPartner.Dispose()

                    LockBasicWindow(True)
                    isNew = False
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation showing the employee and creditor names and deletes through
    ''' classPlateKrediti.BrisiIzSifrarnika. Only when that returns True is the row removed from
    ''' srcDT and the change accepted, so the grid drops it.
    ''' </summary>
    Private Sub Brisi()
        If btnBrisi.Enabled Then
            Dim rowHandle As Integer = GView.FocusedRowHandle
            If rowHandle < 0 Then Exit Sub
            Dim rowid As Integer = CInt(GView.GetRowCellValue(rowHandle, colKR_ID))
            ' ShowYesNo reports the answer through the shared gYesNo value, so it has to be read
            ' right after the call.
            modPomocneFunkcije.ShowYesNo(LR(2362, -1) & " " & GView.GetRowCellValue(rowHandle, colRADNIK) & " - " & GView.GetRowCellValue(rowHandle, colKREDITOR), "", "lorneTra EDI", False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub

            If classPlateKrediti.BrisiIzSifrarnika(rowid) Then
                ' Find relies on the KR_ID primary key set in PopulateGrid; a row already gone
                ' from srcDT is skipped.
                Dim drBrisi As DataRow = srcDT.Rows.Find(rowid)
                If Not drBrisi Is Nothing Then
                    srcDT.Rows.Remove(drBrisi)
                    srcDT.AcceptChanges()

                    'here "unselect" the row and select another one in the grid
                    If rowHandle = GView.FocusedRowHandle Then
                        GView.SelectRow(rowHandle)
                    ElseIf rowHandle > GView.FocusedRowHandle Then
                        GView.SelectRow(GView.FocusedRowHandle)
                    Else
                        GView.SelectRow(rowHandle)
                        GView.FocusedRowHandle = rowHandle
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the panel, builds or updates a DataRow, sends it to
    ''' classPlateKrediti.SnimiSifrarnik and commits it into srcDT only after the save succeeds.
    ''' </summary>
    Private Sub Snimi()
        Dim errMSG As String = String.Empty
        Dim cE As Control = Nothing

        ' Each check adds the LR(176) header only while errMSG is still empty, so the header
        ' appears once, followed by every missing label. Example: empty creditor and description
        ' give header, creditor label, description label, with focus on txtKreditor.
        If String.IsNullOrWhiteSpace(txtKreditor.Text) Then
            errMSG = LR(176, -1) & vbNewLine & lblKreditor.Text & vbNewLine
            cE = txtKreditor
        End If
        If String.IsNullOrWhiteSpace(txtZaposleni.Text) Then
            If String.IsNullOrWhiteSpace(errMSG) Then
                errMSG = LR(176, -1) & vbNewLine
                cE = txtZaposleni
            End If
            errMSG &= lblZaposleni.Text & vbNewLine
        End If
        If String.IsNullOrWhiteSpace(txtOpis.Text) Then
            If String.IsNullOrWhiteSpace(errMSG) Then
                errMSG = LR(176, -1) & vbNewLine
                cE = txtOpis
            End If
            errMSG &= lblOpis.Text & vbNewLine
        End If
        If String.IsNullOrWhiteSpace(txtPozivNaBroj.Text) Then
            If String.IsNullOrWhiteSpace(errMSG) Then
                errMSG = LR(176, -1) & vbNewLine
                cE = txtPozivNaBroj
            End If
            errMSG &= lblPozivNaBroj.Text & vbNewLine
        End If

        If String.IsNullOrWhiteSpace(txtBrojRacuna.Text) Then
            If String.IsNullOrWhiteSpace(errMSG) Then
                errMSG = LR(176, -1) & vbNewLine
                cE = txtBrojRacuna
            End If
            errMSG &= lblBrojRacuna.Text & vbNewLine
        End If

        If String.IsNullOrWhiteSpace(cePocetnoStanje.Text) Then
            If String.IsNullOrWhiteSpace(errMSG) Then
                errMSG = LR(176, -1) & vbNewLine
                cE = cePocetnoStanje
            End If
            errMSG &= lblPocetnoStanje.Text & vbNewLine
        End If
        If String.IsNullOrWhiteSpace(ceIznosRate.Text) Then
            If String.IsNullOrWhiteSpace(errMSG) Then
                errMSG = LR(176, -1) & vbNewLine
                cE = ceIznosRate
            End If
            errMSG &= lblIznosRate.Text & vbNewLine
        End If

        'Dodatni tipovi gresaka
        If (Not String.IsNullOrWhiteSpace(txtKreditor.Text)) And String.IsNullOrWhiteSpace(lbnKreditor.Text) Then
            errMSG &= LR(177, -1) & lblKreditor.Text & vbNewLine
            cE = txtKreditor
        End If
        If (Not String.IsNullOrWhiteSpace(txtZaposleni.Text)) And String.IsNullOrWhiteSpace(lbnZaposleni.Text) Then
            errMSG &= LR(177, -1) & lblZaposleni.Text & vbNewLine
            cE = txtZaposleni
        End If

        If Not String.IsNullOrWhiteSpace(errMSG) Then
            ' Every branch that puts text into errMSG while it is empty also sets cE, so Focus
            ' always has a target here.
            WarningMessage(errMSG & vbNewLine & LR(352, -1))
            cE.Focus()
            Exit Sub
        End If

        Dim rowID As Integer = myID
        Dim newDataRowPosition As Integer
        Dim dr As DataRow

        ' For an edit, AcceptChanges on the found row first fixes its current values as the
        ' originals, so RejectChanges after a failed save restores exactly what the grid showed.
        If isNew Then
            dr = srcDT.NewRow()
        Else
            dr = srcDT.Rows.Find(myID)
            dr.AcceptChanges()
        End If

        dr("KR_ID") = myID
        dr("KR_KREDITORID") = txtKreditor.Text
        dr("KR_RADNIKID") = txtZaposleni.Text
        dr("KR_POZIVNABROJ") = txtPozivNaBroj.Text.Trim
        dr("KR_OPIS") = txtOpis.Text.Trim
        dr("KR_BROJRACUNA") = txtBrojRacuna.Text.Trim
        dr("KR_POCETNOSTANJE") = cePocetnoStanje.EditValue
        dr("KR_IZNOSRATE") = ceIznosRate.EditValue

        dr("KR_KAOPOSTOTAK") = cbKaoPostotak.Checked
        dr("KR_DODAJESENAPOCETNO") = cbAkumuliraSe.Checked
        dr("KR_AKTIVNO") = cbAktivno.Checked

        ' The name columns are filled from the labels so the grid shows names without a reload.
        dr("KREDITOR") = lbnKreditor.Text
        dr("RADNIK") = lbnZaposleni.Text

        ' The return value replaces myID on success. -1 means the save did not go through: the
        ' edit panel stays open, myID and the edited row are restored, and the table gets no
        ' AcceptChanges.
        myID = classPlateKrediti.SnimiSifrarnik(dr, isNew)

        If myID <> -1 Then
            ' A new row joins srcDT only after the service has given it a key; LocateByValue then
            ' finds it in the view so it can be selected and focused.
            If isNew Then
                dr("KR_ID") = myID
                srcDT.Rows.Add(dr)
                newDataRowPosition = GView.LocateByValue(0, colKR_ID, myID)
                GView.ClearSelection()
                GView.SelectRow(newDataRowPosition)
                GView.FocusedRowHandle = newDataRowPosition
            End If

            ' Commits both an added row and edited values, so a later RejectChanges cannot undo
            ' them.
            srcDT.AcceptChanges()

            Sviraj("STAVKA")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            myID = rowID
            If Not isNew Then dr.RejectChanges()
        End If
    End Sub
    Private Sub Printaj()
        'Set the report's footer and header text.
        Dim Footer As String = "Line.System - " & GetFirma.FirmaIme
        Dim Naslov As String = String.Format("{0}-{1}", LR(91, -1), LR(1897, -1))
        Dim Copyright As String = My.Application.Info.Copyright
        ' DevExpress printing replaces this placeholder with the current page number and the page
        ' count when the document is built.
        Dim numOfPages As String = "[Page # of Pages #]"
        ' Uses the first letter of the surname, or nothing when Prezime is empty.
        Dim DOK_STR_DATUM As String = GetUser.Ime + " " + Mid(GetUser.Prezime, 1, 1) + ". "

        ' When the company setting DatumNaDokumentima is on, the current date and time are
        ' appended to the user name as text.
        If GetFirma.DatumNaDokumentima Then
            DOK_STR_DATUM = GetUser.Ime + " " + Mid(GetUser.Prezime, 1, 1) + ". " + Now
        Else
            DOK_STR_DATUM = GetUser.Ime + " " + Mid(GetUser.Prezime, 1, 1) + ". "
        End If

        Dim pf As PageHeaderFooter = TryCast(PrintableComponent11.PageHeaderFooter, PageHeaderFooter)
        pf.Header.Content.Clear()
        pf.Footer.Content.Clear()
        ' The three footer strings fill the left, centre and right footer areas in that order.
        pf.Footer.Content.AddRange(New String() {Copyright, numOfPages, DOK_STR_DATUM})

        PrintableComponent11.CreateDocument()
        'Show the report.
        PrintableComponent11.ShowRibbonPreview(Me.LookAndFeel)
    End Sub
    ''' <summary>
    ''' Draws the title centred in a box half the page wide that starts a quarter of the page plus
    ''' 40 units in, and the company name at the top left in a 150 by 25 box. Example: with a client
    ''' width of 800, the title box spans 240 to 640.
    ''' </summary>
    Private Sub PrintableComponent11_CreateReportHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponent11.CreateReportHeaderArea
        Dim textBrick As TextBrick = e.Graph.DrawString(String.Format("{0}-{1}", LR(91, -1), LR(1897, -1)), Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), BorderSide.None)
        textBrick.Font = New Font("Tahoma", 14, FontStyle.Bold)
        textBrick.StringFormat = New BrickStringFormat(StringAlignment.Center)

        Dim br As TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)
        br.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        br.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub
    ''' <summary>
    ''' One handler selects the text of every listed box on focus, so typing replaces the old value;
    ''' sender is late-bound, so each listed control must provide SelectAll.
    ''' </summary>
    Private Sub txtovi_GotFocus(sender As Object, e As EventArgs) Handles txtOpis.GotFocus, txtPozivNaBroj.GotFocus, ceIznosRate.GotFocus, cePocetnoStanje.GotFocus, txtBrojRacuna.GotFocus, txtZaposleni.GotFocus, txtKreditor.GotFocus
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Resolves the typed creditor code to a name through classPartneri. With no name, PartneriForm
    ''' opens so a partner can be chosen or created; a leading "-" switches it to name search, and
    ''' PartnerCallback writes the chosen code and name back. Cancelling clears the code and label,
    ''' which Snimi then reports as missing.
    ''' </summary>
    Private Sub txtKreditor_LostFocus(sender As Object, e As EventArgs) Handles txtKreditor.LostFocus
        Dim txtFound As TextEdit = sender
        If Not String.IsNullOrWhiteSpace(txtFound.Text) Then
            cPartner = New classPartneri(txtFound.Text)
            If cPartner.Naziv <> "" Then
                lbnKreditor.Text = cPartner.Naziv
            Else
                'imati mogucnost "inserta novog partnera"
                Dim novPartner As New PartneriForm(1)
                If txtFound.Text.StartsWith("-") Then novPartner.VrstaPoziva = VrstaPozivaEnum.Naziv

                ' Set before the dialog opens so PartnerCallback fills the creditor fields.
                trenutnidelegatPartner = "Kreditor"
                novPartner.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallback)
                novPartner.PosiljalacVrijednost = txtFound.Text

                If novPartner.ShowDialog(Me) <> DialogResult.OK Then
                    txtFound.Text = String.Empty
                    lbnKreditor.Text = String.Empty
                End If
                novPartner.Dispose()
            End If
            cPartner.Dispose()
        Else
            lbnKreditor.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Same lookup as txtKreditor_LostFocus, with "Zaposleni" steering PartnerCallback to the
    ''' employee fields.
    ''' </summary>
    Private Sub txtZaposleni_LostFocus(sender As Object, e As EventArgs) Handles txtZaposleni.LostFocus
        Dim txtFound As TextEdit = sender
        If Not String.IsNullOrWhiteSpace(txtFound.Text) Then
            cPartner = New classPartneri(txtFound.Text)
            If cPartner.Naziv <> "" Then
                lbnZaposleni.Text = cPartner.Naziv
            Else
                'imati mogucnost "inserta novog partnera"
                Dim novPartner As New PartneriForm(1)
                If txtFound.Text.StartsWith("-") Then novPartner.VrstaPoziva = VrstaPozivaEnum.Naziv

                trenutnidelegatPartner = "Zaposleni"
                novPartner.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallback)
                novPartner.PosiljalacVrijednost = txtFound.Text

                If novPartner.ShowDialog(Me) <> DialogResult.OK Then
                    txtFound.Text = String.Empty
                    lbnZaposleni.Text = String.Empty
                End If
                novPartner.Dispose()
            End If
            cPartner.Dispose()
        Else
            lbnZaposleni.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Called by PartneriForm through SetPartnerDelegat; any other value of trenutnidelegatPartner
    ''' leaves the form unchanged.
    ''' </summary>
    Private Sub PartnerCallback(novaSifra As String, noviNaziv As String)
        Select Case trenutnidelegatPartner
            Case "Kreditor"
                txtKreditor.Text = novaSifra
                lbnKreditor.Text = noviNaziv
            Case "Zaposleni"
                txtZaposleni.Text = novaSifra
                lbnZaposleni.Text = noviNaziv
            Case Else
                'nista
        End Select
    End Sub
    ''' <summary>
    ''' Fills the options lookup with fixed IDs 0, 1, 2, 3 and 9. cboOpcije_EditValueChanged matches
    ''' these IDs as strings, so a change here must be mirrored there.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim src As New DataTable("Opcije")
        src.Columns.Add("ID", Type.GetType("System.Int16"))
        src.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim dr As DataRow

        dr = src.NewRow
        dr("ID") = 0
        dr("Naziv") = LR(61, -1)
        src.Rows.Add(dr)

        dr = src.NewRow
        dr("ID") = 1
        dr("Naziv") = LR(62, -1)
        src.Rows.Add(dr)

        dr = src.NewRow
        dr("ID") = 2
        dr("Naziv") = LR(138, -1)
        src.Rows.Add(dr)

        dr = src.NewRow
        dr("ID") = 3
        dr("Naziv") = LR(161, -1)
        src.Rows.Add(dr)

        dr = src.NewRow
        dr("ID") = 9
        dr("Naziv") = "Import Excel"
        src.Rows.Add(dr)

        CType(cboOpcije.Properties, RepositoryItemLookUpEditBase).DataSource = src
        CType(cboOpcije.Properties, RepositoryItemLookUpEditBase).DisplayMember = "Naziv"
        CType(cboOpcije.Properties, RepositoryItemLookUpEditBase).ValueMember = "ID"

        ' Only Naziv is shown in the drop-down; ID stays as the value.
        Dim lookUpColumnInfo As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(lookUpColumnInfo)
    End Sub
    ''' <summary>
    ''' Runs the chosen option, then clears the lookup so the same option can be picked again.
    ''' Resetting EditValue to Nothing fires this handler once more, and the Nothing check ends that
    ''' call.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim item As Object = cboOpcije.EditValue
        If item Is Nothing Then Exit Sub
        Select Case item.ToString
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                ' The customization window opens to the right of the grid, 300 units below its
                ' top, offset by the form's Left and Top.
                GView.ColumnsCustomization(New Point(GCC.Width + Left, Top + GCC.Top + 300))
            Case "3"
                myFilter = ""
                ' The filter is cleared on the current view directly; myFilter is emptied as well,
                ' so later PopulateGrid calls keep all rows.
                CType(GCC.DataSource, DataView).RowFilter = myFilter
                ButtonsEnabled()
            Case "9"
                Import_Excel_Novi()
            Case Else

        End Select
        cboOpcije.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' Opens the Excel import dialog with zeroed context values and "tblPlaKrediti" as sender;
    ''' results come back through Import_Excel_Novi_CallBack, and the Using block disposes the
    ''' dialog.
    ''' </summary>
    Private Sub Import_Excel_Novi()
        Using Forma As New RMUpitnaImportExcel
            Forma.mySkladiste = 0
            Forma.myVS = 0
            Forma.myZagID = 0
            Forma.CallBackExcel = New ExcelDelegat(AddressOf Import_Excel_Novi_CallBack)
            Forma.myKonvencija = ""
            Forma.myPosiljalac = "tblPlaKrediti"
            Forma.ShowDialog(Me)
        End Using
    End Sub
    ''' <summary>
    ''' Checks the imported table, sends it to the SolreRel service and reloads the grid. Nacin is
    ''' read as a number: 0 adds records and needs every data column, any other value needs KR_ID
    ''' and KR_AKTIVNO. Tables with no rows or only one column are ignored.
    ''' </summary>
    Private Sub Import_Excel_Novi_CallBack(ByVal DT As DataTable, ByVal Nacin As String)
        Dim i As Integer = 0
        SetHourGlass(True)
        If Not DT Is Nothing Then
            If DT.Rows.Count > 0 AndAlso DT.Columns.Count > 1 Then
                Try
                    If CDbl(Nacin) = 0 Then 'dodaj nove partnere
                        If Not DT.Columns.Contains("KR_KREDITORID") Then
                            MsgBox("Ne postoji kolona KR_KREDITORID", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                        If Not DT.Columns.Contains("KR_RADNIKID") Then
                            MsgBox("Ne postoji kolona KR_RADNIKID", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                        If Not DT.Columns.Contains("KR_OPIS") Then
                            MsgBox("Ne postoji kolona KR_OPIS", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                        If Not DT.Columns.Contains("KR_POZIVNABROJ") Then
                            MsgBox("Ne postoji kolona KR_POZIVNABROJ", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                        If Not DT.Columns.Contains("KR_BROJRACUNA") Then
                            MsgBox("Ne postoji kolona KR_BROJRACUNA", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                        If Not DT.Columns.Contains("KR_POCETNOSTANJE") Then
                            MsgBox("Ne postoji kolona KR_POCETNOSTANJE", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                        If Not DT.Columns.Contains("KR_IZNOSRATE") Then
                            MsgBox("Ne postoji kolona KR_IZNOSRATE", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                        If Not DT.Columns.Contains("KR_KAOPOSTOTAK") Then
                            MsgBox("Ne postoji kolona KR_KAOPOSTOTAK", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                        If Not DT.Columns.Contains("KR_DODAJESENAPOCETNO") Then
                            MsgBox("Ne postoji kolona KR_DODAJESENAPOCETNO", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                    Else
                        If Not DT.Columns.Contains("KR_ID") Then
                            MsgBox("Ne postoji kolona KR_ID", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If

                        If Not DT.Columns.Contains("KR_AKTIVNO") Then
                            MsgBox("Ne postoji kolona KR_AKTIVNO", vbExclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                    End If

                    ' In mode 0 a missing KR_AKTIVNO column is added and set to True on every row,
                    ' so imported records start active.
                    If CDbl(Nacin) = 0 Then 'dodaj nove partnere
                        If Not DT.Columns.Contains("KR_AKTIVNO") Then
                            DT.Columns.Add("KR_AKTIVNO", GetType(Boolean))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("KR_AKTIVNO") = True
                            Next
                            DT.AcceptChanges()
                        End If

                        ' Every creditor and employee code must resolve to a partner name; the
                        ' first unknown code stops the whole import before anything is sent.
                        For i = 0 To DT.Rows.Count - 1
                            'ovdje provjera da li sifra objekta, kontragent ima trebaju li sifra novih partnera I SL
                            cPartner = New classPartneri(CStr(DT.Rows(i).Item("KR_KREDITORID")))
                            If cPartner.Naziv = "" Then
                                cPartner.Dispose()
                                MsgBox("Partner ne postoji " & DT.Rows(i).Item("KR_KREDITORID"), vbExclamation, "UPOZORENJE")
                                Exit Sub
                            End If
                            cPartner.Dispose()

                            cPartner = New classPartneri(CStr(DT.Rows(i).Item("KR_RADNIKID")))
                            If cPartner.Naziv = "" Then
                                cPartner.Dispose()
                                MsgBox("Partner ne postoji " & DT.Rows(i).Item("KR_RADNIKID"), vbExclamation, "UPOZORENJE")
                                Exit Sub
                            End If
                            cPartner.Dispose()
                        Next
                    End If

                    ' The service takes a DataSet, so DT is wrapped in one named ImportSimple.
                    Dim dsx As New DataSet("ImportSimple")
                    dsx.Tables.Add(DT)
                    Dim Greska As String = ""

                    Dim FinSoap As New SolreRel.SolreRelClient

                    ' The client logs in with the stored auto-login values and gets its endpoint
                    ' address from Get_BL_Service_URI.
                    FinSoap.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    FinSoap.ClientCredentials.UserName.Password = gAutoLoginPassword
                    FinSoap.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

                    Try
                        ' A non-empty string from the service is an error message; the grid is
                        ' then not reloaded.
                        Greska = FinSoap.KreditiSifrarnik_ImportExcel_Novi(gFirmaGUID, dsx, CShort(Nacin))
                        If Greska <> "" Then
                            WarningMessage(Greska)
                            SetHourGlass(False)
                            Exit Sub
                        End If
                    Catch ex As Exception
                        SetHourGlass(False)
                        GlobalServiceMessage("ExcellCallBack_KreditiSifrarnik_ImportExcel_Novi", ex.ToString)
                        Exit Sub
                    Finally
                        ' A faulted WCF channel has to be aborted because Close would throw on it;
                        ' otherwise it is closed normally.
                        If FinSoap.State = System.ServiceModel.CommunicationState.Faulted Then
                            FinSoap.Abort()
                        Else
                            FinSoap.Close()
                        End If
                    End Try

                    ' Reloading replaces srcDT, so imported rows appear with myFilter applied.
                    PopulateGrid()
                Catch ex As Exception
                    SetHourGlass(False)
                    WarningMessage(ex.Message)
                    Exit Sub
                Finally
                    SetHourGlass(False)
                End Try

            End If
        End If
        SetHourGlass(False)

    End Sub
    ''' <summary>
    ''' Only when the layout file exists are the grid layout and the window start position, size and
    ''' location restored, each setting keyed as UserID|form name|setting. A missing setting ends
    ''' the Try silently, so the settings after it keep their designer values.
    ''' </summary>
    Private Sub LoadUserSettings()
        If File.Exists(putDoXML) Then
            ' ForceInitialize makes the grid create its view before the layout is applied, because
            ' this runs from the constructor before the form is shown.
            GCC.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            Try
                Me.StartPosition = CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2))
                Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2))
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Saves the layout file and three settings under the keys LoadUserSettings reads. StartUp is
    ''' saved as 0, which as FormStartPosition is Manual, so the saved Location is used on the next
    ''' open.
    ''' </summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)

        Dim UserSett As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSett.SettingName = "Size"
        UserSett.Value1 = CStr(Me.ClientSize.Width)
        UserSett.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(UserSett, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        UserSett = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSett.SettingName = "Location"
        UserSett.Value1 = CStr(Me.Location.X)
        UserSett.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(UserSett, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        UserSett = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSett.SettingName = "StartUp"
        UserSett.Value1 = CStr(0)
        UserSett.Value2 = CStr(0)
        GetUser.UserSettings.Save(UserSett, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")
    End Sub
    ''' <summary>
    ''' Removing the layout file also stops LoadUserSettings from applying the saved window
    ''' settings, so the next open uses the designer layout and position; without the file nothing
    ''' happens.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
End Class
