' Maintains the list of groups held in classNomGrupe.cacheNomGrupe. A grid shows the rows through
' a DataView that hides inactive rows, and LockBasicWindow swaps the grid for an edit panel. While
' the form is in edit mode, isLockedWindow makes the Print and Exit buttons act as Save and
' Cancel. Novi or Izmjeni fill the editors, and Snimi validates them and passes a filled DataRow
' to classNomGrupe.Snimi. Each of the four account fields is checked against classKonta.cacheKonta
' when it loses focus; if the code is not found, KontniPlanForm opens and writes the choice back
' through KontoCallback. An options combo saves or deletes the layout, opens the column chooser,
' removes the filter, refreshes, and exports or imports the table as XML.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Spreadsheet
Imports System.IO
Imports System.Threading
Imports DevExpress.Utils

Public Class NomGrupeForm

    ''' <summary>
    ''' True while the edit panel is shown; btnPrintaj_Click and btnIzlaz_Click read it to act as
    ''' Save/Cancel instead of Print/Exit.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Set by Novi (True) and Izmjeni (False); Snimi uses it to choose between a new row with a
    ''' duplicate check and Find on the existing row.
    ''' </summary>
    Private isNew As Boolean
    Private isLoading As Boolean
    ''' <summary>
    ''' Grid row handle to focus again after a save or delete; stays 0 for a new record until Snimi
    ''' locates the saved row.
    ''' </summary>
    Private myRowIndex As Integer
    ''' <summary>
    ''' Grid layout file in the user's Documents folder; read in the constructor, written by option
    ''' 0 and deleted by option 1.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & _
                                "\Line_NomGrupeForm_GV.xml"
    Private dvMain As DataView
    ''' <summary>
    ''' Initial RowFilter shows only rows whose NG_Aktivno is nonzero; option 3 empties it for the
    ''' rest of this form instance.
    ''' </summary>
    Private myFilter As String = "NG_Aktivno <> 0"
    ''' <summary>
    ''' myTip and myTip2 are the lblTIP captions for grid mode and edit mode, swapped by
    ''' LockBasicWindow.
    ''' </summary>
    Private myTip As String = LR(753)
    Private myTip2 As String = LR(755)
    Private myTip3 As String = LR(754)
    ''' <summary>
    ''' When nonempty, Enter and double click on the grid no longer open the editor, and Load tints
    ''' the header.
    ''' </summary>
    Private _Posiljalac As String = String.Empty
    ''' <summary>
    ''' Tag set just before KontniPlanForm opens so that KontoCallback knows which of the four
    ''' account fields to fill.
    ''' </summary>
    Private trenutniPosiljalac As String

    Public Property Posiljalac() As String
        Get
            Return _Posiljalac
        End Get
        Set(ByVal value As String)
            _Posiljalac = value
        End Set
    End Property

    ''' <summary>
    ''' LoadUserSettings runs after InitializeComponent because it needs the grid, and before Load,
    ''' so the saved size and position apply before the form is shown.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        LoadUserSettings()
    End Sub

    Private Sub NomGrupeForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only the view built by PopulateGrid is disposed; the cached table it wraps is reached
        ' through classNomGrupe.
        If dvMain IsNot Nothing Then dvMain.Dispose()
    End Sub

    Private Sub NomGrupeForm_HelpButtonClicked(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1503)
        ' Cancelling stops WinForms from switching to context-help cursor mode after HelpPoziv has
        ' been called.
        e.Cancel = True
    End Sub

    Private Sub NomGrupeForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Both calls come before PopulateGrid and the account lookups, which read
        ' classNomGrupe.cacheNomGrupe and classKonta.cacheKonta.
        OnRequestSifrarnici("tblNomGrupe")

        Check_Available("tblKonta")

        ' Stays True until the end of Load so that binding the options combo does not run an
        ' option.
        isLoading = True

        PopulateGrid()

        isLockedWindow = False

        Resursi()

        If Not String.IsNullOrEmpty(_Posiljalac) Then
            lblTIP.BackColor = SystemColors.Info
            PictureEdit1.BackColor = SystemColors.Info
        End If

        PopulateComboOpcije()

        ButtonsEnabled()

        isLoading = False
    End Sub

    ''' <summary>
    ''' Works in two passes: the row count of dvMain sets Edit, Delete and Print, then the user
    ''' right or offline mode can turn off Edit, Delete and New. Example: with 5 visible rows and
    ''' Sifrarnici = 1, Print stays enabled while the other three are disabled. The Integer 0/1
    ''' values become False/True, and dvMain must already exist.
    ''' </summary>
    Private Sub ButtonsEnabled()


        If dvMain.Count = 0 Then
            btnIzmjeni.Enabled = 0
            btnBrisi.Enabled = 0
            btnPrintaj.Enabled = 0
        Else
            btnIzmjeni.Enabled = 1
            btnBrisi.Enabled = 1
            btnPrintaj.Enabled = 1
        End If

        If GetUser.UserRights(gFirmaGUID).Sifrarnici = 1 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If
    End Sub

    Private Sub Resursi()
        ' All captions come from LR; LockBasicWindow sets the Print and Exit captions again with
        ' the same keys when it returns to grid mode, so keep the two places in step.
        Me.Text = LR(148) & " - " & LR(100)

        lblTIP.Text = myTip

        'Panel1
        xTP1.Text = LR(281)
        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        'Grid
        colGRUPA.Caption = LR(746)

        colNAZIV.Caption = LR(186)
        colKONTO.Caption = LR(145)
        colKONTOAM.Caption = LR(747)
        colPOSTOTAK.Caption = LR(751)
        colKONTOISP.Caption = LR(748)
        colKONTORAS.Caption = LR(750)
        colNOM_Aktivno.Caption = LR(1920)

        'Edit
        lblGRUPA.Text = LR(746)
        lblNaziv.Text = LR(186)
        lblKONTO.Text = LR(145)
        lblKONTOAM.Text = LR(747)
        lblPOSTOTAK.Text = LR(751)
        lblKONTOISP.Text = LR(748)
        lblKONTORAS.Text = LR(750)
        ceNOM_Aktivno.Text = LR(1920)
    End Sub

    Private Sub btnNovi_Click(sender As System.Object, e As System.EventArgs) Handles btnNovi.Click
        Call Novi()
    End Sub

    Private Sub btnIzmjeni_Click(sender As System.Object, e As System.EventArgs) Handles btnIzmjeni.Click
        Call Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As System.Object, e As System.EventArgs) Handles btnBrisi.Click
        Call Brisi()
    End Sub

    Private Sub btnPrintaj_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintaj.Click
        ' One button for two modes: Save while editing, Print in grid mode.
        If isLockedWindow = True Then
            Call Snimi()
        Else
            Call Printaj()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click

        ' In edit mode this leaves the cached row untouched and only returns to the grid;
        ' otherwise it closes the form.
        If isLockedWindow = True Then
            Sviraj("OTKAZ")
            Call LockBasicWindow(False)
            Call ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh DataView over the cache on each call; the filter is applied only when the
    ''' cache has rows, otherwise the view gets an empty filter.
    ''' </summary>
    Private Sub PopulateGrid()

        SetHourGlass(True)

        dvMain = New DataView(classNomGrupe.cacheNomGrupe)

        If classNomGrupe.cacheNomGrupe IsNot Nothing AndAlso classNomGrupe.cacheNomGrupe.Rows.Count > 0 Then
            dvMain.RowFilter = myFilter
        Else
            dvMain.RowFilter = ""
        End If

        ' The grid binds to the view, so row changes made in the cached table appear without
        ' rebinding.
        Me.GControl.DataSource = dvMain

        Call ButtonsEnabled()

        SetHourGlass(False)
    End Sub

    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown

        Select Case e.KeyCode
            Case Is = Keys.Enter
                ' Enter edits only when no sender is set; Delete always calls Brisi, which checks
                ' btnBrisi.Enabled itself.
                If _Posiljalac = "" Then Call Izmjeni()

            Case Is = Keys.Delete
                Call Brisi()

        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Needs a left double click on a data row; negative handles (group rows and similar) are
        ' ignored.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                If _Posiljalac = "" Then Call Izmjeni()
            End If
        End If
    End Sub

    ''' <summary>
    ''' True hides the grid, shows xTC at a fixed position and turns the buttons into Save and
    ''' Cancel; False restores grid mode. It does not recompute button rights, so callers run
    ''' ButtonsEnabled after unlocking.
    ''' </summary>
    Private Sub LockBasicWindow(ulaz As Boolean)

        If ulaz = True Then
            isLockedWindow = True
            lblTIP.Text = myTip2

            xTC.Location = New Point(12, 95)

            GControl.Visible = False
            xTC.Visible = True

            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            ' Print becomes Save here and must be clickable even when ButtonsEnabled disabled it
            ' for an empty list.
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

        ' Callers that enter edit mode set focus afterwards themselves, so this choice matters
        ' mainly on return, where isNew still holds the value from the last Novi or Izmjeni.
        If isNew = True Then
            btnNovi.Focus()
        Else
            GControl.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Resets the editors to a blank record; the emptied lbn labels are what Snimi reads as an
    ''' account that has not been resolved.
    ''' </summary>
    Private Sub ClearFields()

        txtGRUPA.Text = ""
        txtNAZIV.Text = ""
        txtKONTO.Text = ""
        txtKONTOAM.Text = ""
        ' FormatNumber gives a two-decimal string such as 0.00; Snimi converts EditValue back with
        ' CType to Decimal.
        cePosto.EditValue = FormatNumber(0, 2)
        txtKONTOISP.Text = ""
        txtKONTORAS.Text = ""
        ceNOM_Aktivno.Checked = True

        lbnKONTO.Text = ""
        lbnKONTOAM.Text = ""
        lbnKONTOISP.Text = ""
        lbnKONTORAS.Text = ""

        lbnKONTO.TextVisible = False
        lbnKONTOAM.TextVisible = False
        lbnKONTOISP.TextVisible = False
        lbnKONTORAS.TextVisible = False

    End Sub

    Private Sub Novi()

        ' Checking the button state makes every entry point, including keyboard shortcuts, respect
        ' the rights set in ButtonsEnabled.
        If btnNovi.Enabled Then

            LockBasicWindow(True)

            ClearFields()

            ' The group code is editable only for new records because it is the key Snimi searches
            ' by.
            txtGRUPA.Enabled = True
            txtGRUPA.Select()
            txtGRUPA.Focus()

            isNew = True

            myRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Copies the focused grid row into the editors; does nothing without a focused data row or
    ''' when Edit is disabled.
    ''' </summary>
    Private Sub Izmjeni()

        Dim myTempName As String

        If btnIzmjeni.Enabled Then

            If GView.FocusedRowHandle >= 0 Then

                myTempName = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colGRUPA), String)

                Call ClearFields()

                LockBasicWindow(True)

                txtGRUPA.Text = myTempName
                txtNAZIV.Text = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colNAZIV), String)
                txtKONTO.Text = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colKONTO), String)
                txtKONTOAM.Text = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colKONTOAM), String)
                cePosto.EditValue = FormatNumber(CType(GView.GetRowCellValue(GView.FocusedRowHandle, colPOSTOTAK), Decimal), 2)
                txtKONTOISP.Text = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colKONTOISP), String)
                txtKONTORAS.Text = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colKONTORAS), String)
                ceNOM_Aktivno.Checked = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colNOM_Aktivno), Boolean)

                myRowIndex = GView.FocusedRowHandle

                ' The code is locked while editing because Snimi finds the row to update with
                ' Rows.Find on this text.
                txtGRUPA.Enabled = False
                ' Focusing each account box in turn fires the LostFocus of the one before, and the
                ' final txtNAZIV focus fires the last one. Each handler fills its description
                ' label from classKonta.cacheKonta. Without these steps the labels cleared by
                ' ClearFields would stay empty and Snimi would reject the accounts.
                txtKONTO.Focus()
                txtKONTOAM.Focus()
                txtKONTOISP.Focus()
                txtKONTORAS.Focus()

                txtNAZIV.Select()
                txtNAZIV.Focus()

                isNew = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation (gYesNo is set by ShowYesNo), deletes through classNomGrupe.Brisi,
    ''' then focuses the row above. Example: deleting handle 3 focuses handle 2; deleting handle 0
    ''' leaves myRowIndex 0, so nothing is reselected.
    ''' </summary>
    Private Sub Brisi()

        If btnBrisi.Enabled Then

            Dim myNomGrupa As String = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colGRUPA), String)
            myRowIndex = 0
            Dim isRemoved As Boolean = False

            ' An empty code means there is no focused row to act on, so both the confirmation and
            ' the deletion are skipped.
            If myNomGrupa <> "" Then
                ShowYesNo(LR(2362) & " " & myNomGrupa & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colNAZIV), "", LR(21), False)

                If gYesNo = False Then Exit Sub

                myRowIndex = GView.FocusedRowHandle

                isRemoved = classNomGrupe.Brisi(myNomGrupa)
            End If

            ' Reselection needs a successful delete, a row that was not the first, and at least
            ' one row left.
            If isRemoved = True And myRowIndex > 0 And GView.RowCount > 0 Then
                GView.SelectRow(myRowIndex - 1)
                GView.FocusedRowHandle = myRowIndex - 1
            End If
        End If
    End Sub

    Private Sub Printaj()

        Dim myCompanyTitle As String = "Line.System - " & GetFirma.FirmaIme
        Dim myCurrentReportTitle As String = Me.Text
        Dim myCopyright As String = My.Application.Info.Copyright
        ' DevExpress page-info placeholder; it is replaced by the page number and page count in
        ' the printed footer.
        Dim myPageAndCount As String = "[Page # of Pages #]"
        ' Only the first letter of the surname is used.
        Dim myPrintDateTime As String = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". "

        ' Both branches overwrite the value assigned in the declaration above.
        If GetFirma.DatumNaDokumentima Then
            myPrintDateTime = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            myPrintDateTime = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim phf As PageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, PageHeaderFooter)
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()

        phf.Footer.Content.AddRange(New String() {myCopyright, myPageAndCount, myPrintDateTime})

        ' The document must be rebuilt after the footer changes and before the preview; building
        ' it raises CreateReportHeaderArea.
        PrintableComponent1.CreateDocument()

        PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    Private Sub PrintableComponent1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
        ' The title box starts a quarter of the page width plus 40 in and is half the page wide.
        ' Example: for a width of 800 the box is at x = 240 with width 400. The \ operator is
        ' integer division.
        Dim textBrick As TextBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF((e.Graph.ClientPageSize.Width \ 4) + 40, 0, (e.Graph.ClientPageSize.Width \ 2), 40), BorderSide.None)
        textBrick.Font = New Font("Tahoma", 14, FontStyle.Bold)
        textBrick.StringFormat = New BrickStringFormat(StringAlignment.Center)

        ' The company name goes in a small 150 x 25 box at the top left, in a smaller font than
        ' the title.
        e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None).Font = New Font("Tahoma", 8.25, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Validates every field at once and then writes the editors into a DataRow for
    ''' classNomGrupe.Snimi. If the save succeeds, it focuses the saved row; in all cases that pass
    ''' validation and the duplicate check it returns to grid mode.
    ''' </summary>
    Private Sub Snimi()

        Dim myMsg As String
        Dim myControl As Control = Nothing

        ' A blank percentage becomes 0.00 so that the later conversion to Decimal has a value.
        If cePosto.Text = "" Then
            cePosto.EditValue = FormatNumber(0, 2)
        End If

        myMsg = ""

        ' The first failing check writes the LR(176) heading and becomes the focus target; later
        ' failures only append a line naming their label.
        If txtGRUPA.Text = "" Then
            myMsg = LR(176) & Chr(13) + Chr(10)
            myMsg = myMsg & " - " & lblGRUPA.Text & Chr(13) + Chr(10)
            myControl = txtGRUPA
        End If

        If txtNAZIV.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & Chr(13) + Chr(10)
                myControl = txtNAZIV
            End If
            myMsg = myMsg & " - " & lblNaziv.Text & Chr(13) + Chr(10)
        End If

        If txtKONTO.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & Chr(13) + Chr(10)
                myControl = txtKONTO
            End If
            myMsg = myMsg & " - " & lblKONTO.Text & Chr(13) + Chr(10)
        End If

        ' A code with an empty description label means the LostFocus lookup did not resolve it;
        ' this check and the empty check above cannot both fire.
        If txtKONTO.Text <> "" And lbnKONTO.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & Chr(13) + Chr(10)
                myControl = txtKONTO
            End If
            myMsg = myMsg & " - " & lblKONTO.Text & Chr(13) + Chr(10)
        End If

        If txtKONTOAM.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & Chr(13) + Chr(10)
                myControl = txtKONTOAM
            End If
            myMsg = myMsg & " - " & lblKONTOAM.Text & Chr(13) + Chr(10)
        End If

        If txtKONTOAM.Text <> "" And lbnKONTOAM.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & Chr(13) + Chr(10)
                myControl = txtKONTOAM
            End If
            myMsg = myMsg & " - " & lblKONTOAM.Text & Chr(13) + Chr(10)
        End If

        If txtKONTOISP.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & Chr(13) + Chr(10)
                myControl = txtKONTOISP
            End If
            myMsg = myMsg & " - " & lblKONTOISP.Text & Chr(13) + Chr(10)
        End If

        If txtKONTOISP.Text <> "" And lbnKONTOISP.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & Chr(13) + Chr(10)
                myControl = txtKONTOISP
            End If
            myMsg = myMsg & " - " & lblKONTOISP.Text & Chr(13) + Chr(10)
        End If

        If txtKONTORAS.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & Chr(13) + Chr(10)
                myControl = txtKONTORAS
            End If
            myMsg = myMsg & " - " & lblKONTORAS.Text & Chr(13) + Chr(10)
        End If

        If txtKONTORAS.Text <> "" And lbnKONTORAS.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & Chr(13) + Chr(10)
                myControl = txtKONTORAS
            End If
            myMsg = myMsg & " - " & lblKONTORAS.Text & Chr(13) + Chr(10)
        End If

        ' myControl is always set here, because every branch that first fills myMsg also assigns
        ' it.
        If myMsg <> "" Then
            WarningMessage(myMsg & Chr(13) + Chr(10) & LR(352))
            myControl.Focus()
            Exit Sub
        End If

        If isNew = True Then
            ' Rows.Find needs a primary key on the cached table. Only new records are checked; an
            ' edit cannot change the code because txtGRUPA is disabled.
            If classNomGrupe.cacheNomGrupe.Rows.Find(txtGRUPA.Text) IsNot Nothing Then
                WarningMessage(LR(173))
                Exit Sub
            End If
        End If

        Dim myRow As DataRow

        If isNew = True Then
            ' NewRow creates a detached row; it is handed to classNomGrupe.Snimi together with
            ' isNew, not added to the table here.
            myRow = classNomGrupe.cacheNomGrupe.NewRow
        Else
            myRow = classNomGrupe.cacheNomGrupe.Rows.Find(txtGRUPA.Text)
            ' AcceptChanges marks the row Unchanged, so the assignments below leave it Modified
            ' with its current values as the originals.
            myRow.AcceptChanges()
        End If

        myRow("NG_GRUPA") = txtGRUPA.Text

        myRow("NG_NAZIV") = txtNAZIV.Text
        myRow("NG_KONTO") = txtKONTO.Text
        myRow("NG_KONTOAM") = txtKONTOAM.Text
        ' EditValue may hold the formatted string from ClearFields or Izmjeni; CType parses it
        ' with the current culture.
        myRow("NG_POSTOTAK") = CType(cePosto.EditValue, Decimal)
        myRow("NG_KONTOISP") = txtKONTOISP.Text
        myRow("NG_KONTORAS") = txtKONTORAS.Text
        myRow("NG_Aktivno") = CType(ceNOM_Aktivno.Checked, Boolean)

        Dim Result As Boolean = classNomGrupe.Snimi(isNew, myRow)

        If Result Then
            ' For a new record, LocateByValue searches from handle 0 for the saved code; an edited
            ' record keeps the handle stored by Izmjeni.
            If isNew Then myRowIndex = GView.LocateByValue(0, colGRUPA, txtGRUPA.Text)

            GView.SelectRow(myRowIndex)
            GView.FocusedRowHandle = myRowIndex
        End If

        ' These steps run whatever classNomGrupe.Snimi returned.
        Sviraj("STAVKA")

        Call LockBasicWindow(False)

        Call ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Builds a small in-memory table for the options combo. IDs 0 to 6 are matched as strings in
    ''' cboOpcije_EditValueChanged, so both places must stay aligned.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim Opcije As New DataTable("Opcije")
        Opcije.Columns.Add("ID", Type.GetType("System.Int16"))
        Opcije.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim Row As DataRow = Opcije.NewRow
        Row("ID") = 0
        Row("Naziv") = LR(61)
        Opcije.Rows.Add(Row)
        Row = Opcije.NewRow
        Row("ID") = 1
        Row("Naziv") = LR(62)
        Opcije.Rows.Add(Row)
        Row = Opcije.NewRow
        Row("ID") = 2
        Row("Naziv") = LR(138)
        Opcije.Rows.Add(Row)
        Row = Opcije.NewRow
        Row("ID") = 3
        Row("Naziv") = LR(161)
        Opcije.Rows.Add(Row)
        Row = Opcije.NewRow
        Row("ID") = 4
        Row("Naziv") = "Refresh"
        Opcije.Rows.Add(Row)
        Row = Opcije.NewRow
        Row("ID") = 5
        Row("Naziv") = "Export"
        Opcije.Rows.Add(Row)
        Row = Opcije.NewRow
        Row("ID") = 6
        Row("Naziv") = "Import"
        Opcije.Rows.Add(Row)

        cboOpcije.Properties.DataSource = Opcije

        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col2 As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col2)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        ' Runs the chosen option, then sets EditValue back to Nothing so the same option can be
        ' picked again; that reset raises this handler once more, and the Nothing check ignores
        ' it.
        If Not isLoading Then
            Dim Val As Object = cboOpcije.EditValue

            If Not Val Is Nothing Then
                Select Case Val.ToString
                    Case "0"
                        Call SaveUserSettings()
                    Case "1"
                        Call DeleteUserSettings()
                    Case "2"
                        ' Places the column chooser relative to the form: X is the grid width plus
                        ' the form's Left, Y is the form's Top plus the grid's Top plus 300.
                        Call GView.ColumnsCustomization(New Point(GControl.Width + Left, Top + GControl.Top + 300))
                    Case "3"
                        'Filter
                        myFilter = ""
                        dvMain.RowFilter = myFilter
                        Call ButtonsEnabled()
                    Case "4"
                        'Refresh
                        ThreadPool.QueueUserWorkItem(AddressOf classNomGrupe.QueueNomGrupe, 1)
                    Case "5"
                        'Export
                        SaveFD.FileName = "Nomenklature.xml"
                        SaveFD.DefaultExt = "xml"
                        SaveFD.Filter = "XML Files (*.xml)|*.xml"

                        If SaveFD.ShowDialog = Windows.Forms.DialogResult.OK Then

                            Dim myFilename As String = SaveFD.FileName

                            ' The reload runs synchronously first so the copy below is taken from
                            ' current data.
                            Call classNomGrupe.QueueNomGrupe(0)

                            Dim tblNomGrupe As New DataTable("tblNomGrupe")
                            tblNomGrupe = classNomGrupe.cacheNomGrupe.Copy

                            ' WriteSchema keeps column types and the key, so the file can be read
                            ' back by the import path's ReadXml.
                            tblNomGrupe.WriteXml(myFilename, System.Data.XmlWriteMode.WriteSchema)
                        End If
                    Case "6"
                        ' Confirmation is asked only when the cache already has rows.
                        If classNomGrupe.cacheNomGrupe.Rows.Count > 0 Then

                            ShowYesNo(LR(955), "", "lorneTra EDI", False)
                            If gYesNo = False Then Exit Sub
                        End If

                        Dim Ds As DataSet
                        Dim myError As String = String.Empty
                        Dim OpenFileName As String

                        OpenFD.FilterIndex = 0
                        OpenFD.DefaultExt = "xml"
                        OpenFD.Filter = "XML Files (*.xml)|*.xml"
                        OpenFD.FileName = ""
                        If OpenFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                            OpenFileName = OpenFD.FileName
                            Ds = New DataSet("NomenklaturneGrupe")

                            Call SetHourGlass(True)

                            ' The service client takes the auto-login credentials and the endpoint
                            ' from Get_BL_Service_URI; Import_Sifrarnik returns an error text, and
                            ' an empty text means success.
                            Dim CloudClientManager As New CloudDocumentManager.CloudDocumentManagerClient
                            CloudClientManager.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                            CloudClientManager.ClientCredentials.UserName.Password = gAutoLoginPassword
                            CloudClientManager.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
                            Try
                                Ds.ReadXml(OpenFileName)
                                myError = CloudClientManager.Import_Sifrarnik(gFirmaGUID, 4, Ds, False)
                                CloudClientManager.Close()

                                If Not String.IsNullOrEmpty(myError) Then
                                    WarningMessage(myError)
                                Else
                                    ' On success the cache is reloaded synchronously after a 750
                                    ' ms pause.
                                    System.Threading.Thread.Sleep(750)

                                    Call classNomGrupe.QueueNomGrupe(1)
                                End If
                            Catch ex As Exception
                                myError = ex.Message
                                WarningMessage(myError)
                            Finally
                                ' Abort also closes the client on the path where an exception
                                ' skipped Close.
                                Ds.Dispose()
                                CloudClientManager.Abort()
                            End Try

                            Call SetHourGlass(False)

                            ' myError holds either the service text or the exception message, so
                            ' the success message appears only when both paths were clean.
                            If String.IsNullOrEmpty(myError) Then Call OKMessage(LR(956))
                        End If
                End Select

                cboOpcije.EditValue = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless the layout file exists. Otherwise it restores the grid layout, then
    ''' start position, size and location from GetUser.UserSettings keys of the form
    ''' UserID|FormName|Setting. Any failure in the settings block is swallowed, so the form keeps
    ''' its designer size and position.
    ''' </summary>
    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXML) Then
            ' Columns must exist before RestoreLayoutFromXml can apply the layout to them.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            '// Snimljena pozicija i velicina 
            Try
                ' SaveUserSettings stores 0 here, which is FormStartPosition.Manual, so the
                ' Location assigned below takes effect.
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Writes the grid layout file and three settings with the same key format that
    ''' LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)
        '// Start pozicija i velicina
        Dim us As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Size"
        us.Value1 = Me.ClientSize.Width
        us.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|Size")
        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Location"
        us.Value1 = Me.Location.X
        us.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|Location")
        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "StartUp"
        us.Value1 = 0
        us.Value2 = 0
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        ' Deleting the file also closes the form; on the next open LoadUserSettings skips both the
        ' layout and the stored size and position.
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

#Region "Početno Konto Upis"

    ''' <summary>
    ''' Looks up the code by primary key in classKonta.cacheKonta and shows its description. If the
    ''' code is not found, KontniPlanForm opens modally with the text as the search value: a leading
    ''' "-" searches by name, anything else by code. An empty field just hides the label. The next
    ''' three handlers do the same for their own fields and tags.
    ''' </summary>
    Private Sub txtKONTO_LostFocus(sender As Object, e As EventArgs) Handles txtKONTO.LostFocus
        If txtKONTO.Text <> "" Then
            Dim myRow As DataRow
            myRow = classKonta.cacheKonta.Rows.Find(txtKONTO.Text)

            If myRow IsNot Nothing Then
                'Prepoznat je broj konta
                lbnKONTO.Text = myRow("K_OPISKONTA")
                lbnKONTO.TextVisible = True
            Else
                Dim frmKontniPlan As New KontniPlanForm
                trenutniPosiljalac = "txtKonto"
                frmKontniPlan.SetKontaCallBack = New SetKontoDelegat(AddressOf Me.KontoCallback)

                If txtKONTO.Text.StartsWith("-") Then
                    frmKontniPlan.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    frmKontniPlan.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If

                frmKontniPlan.PosiljalacVrijednost = txtKONTO.Text

                ' The choice itself arrives through KontoCallback; any result other than OK clears
                ' the field, so Snimi reports it as missing.
                If frmKontniPlan.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txtKONTO.Text = ""
                    lbnKONTO.Text = ""
                    lbnKONTO.TextVisible = False
                End If
                frmKontniPlan.Close()
            End If
        Else
            lbnKONTO.Text = ""
            lbnKONTO.TextVisible = False
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as txtKONTO_LostFocus, using the txtKontoAM tag.
    ''' </summary>
    Private Sub txtKONTOAM_LostFocus(sender As Object, e As EventArgs) Handles txtKONTOAM.LostFocus
        If txtKONTOAM.Text <> "" Then

            Dim myRow As DataRow
            myRow = classKonta.cacheKonta.Rows.Find(txtKONTOAM.Text)

            If myRow IsNot Nothing Then
                'Prepoznat je broj konta
                lbnKONTOAM.Text = myRow("K_OPISKONTA")
                lbnKONTOAM.TextVisible = True
            Else
                Dim frmKontniPlan As New KontniPlanForm
                trenutniPosiljalac = "txtKontoAM"
                frmKontniPlan.SetKontaCallBack = New SetKontoDelegat(AddressOf Me.KontoCallback)
                If txtKONTOAM.Text.StartsWith("-") Then
                    frmKontniPlan.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    frmKontniPlan.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                frmKontniPlan.PosiljalacVrijednost = txtKONTOAM.Text

                If frmKontniPlan.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txtKONTOAM.Text = ""
                    lbnKONTOAM.Text = ""
                    lbnKONTOAM.TextVisible = False
                End If
                frmKontniPlan.Close()
            End If
        Else
            lbnKONTOAM.Text = ""
            lbnKONTOAM.TextVisible = False
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as txtKONTO_LostFocus, using the txtKontoISP tag.
    ''' </summary>
    Private Sub txtKONTOISP_LostFocus(sender As Object, e As EventArgs) Handles txtKONTOISP.LostFocus
        If txtKONTOISP.Text <> "" Then
            Dim myRow As DataRow
            myRow = classKonta.cacheKonta.Rows.Find(txtKONTOISP.Text)

            If myRow IsNot Nothing Then
                'Prepoznat je broj konta
                lbnKONTOISP.Text = myRow("K_OPISKONTA")
                lbnKONTOISP.TextVisible = True
            Else
                Dim frmKontniPlan As New KontniPlanForm
                trenutniPosiljalac = "txtKontoISP"
                frmKontniPlan.SetKontaCallBack = New SetKontoDelegat(AddressOf Me.KontoCallback)
                If txtKONTOISP.Text.StartsWith("-") Then
                    frmKontniPlan.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    frmKontniPlan.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                frmKontniPlan.PosiljalacVrijednost = txtKONTOISP.Text

                If frmKontniPlan.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txtKONTOISP.Text = ""
                    lbnKONTOISP.Text = ""
                    lbnKONTOISP.TextVisible = False
                End If
                frmKontniPlan.Close()
            End If
        Else
            lbnKONTOISP.Text = ""
            lbnKONTOISP.TextVisible = False
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as txtKONTO_LostFocus, using the txtKontoRAS tag.
    ''' </summary>
    Private Sub txtKONTORAS_LostFocus(sender As Object, e As EventArgs) Handles txtKONTORAS.LostFocus
        If txtKONTORAS.Text <> "" Then
            Dim myRow As DataRow
            myRow = classKonta.cacheKonta.Rows.Find(txtKONTORAS.Text)

            If myRow IsNot Nothing Then
                'Prepoznat je broj konta
                lbnKONTORAS.Text = myRow("K_OPISKONTA")
                lbnKONTORAS.TextVisible = True
            Else
                Dim frmKontniPlan As New KontniPlanForm
                trenutniPosiljalac = "txtKontoRAS"
                frmKontniPlan.SetKontaCallBack = New SetKontoDelegat(AddressOf Me.KontoCallback)
                If txtKONTORAS.Text.StartsWith("-") Then
                    frmKontniPlan.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    frmKontniPlan.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                frmKontniPlan.PosiljalacVrijednost = txtKONTORAS.Text

                If frmKontniPlan.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txtKONTORAS.Text = ""
                    lbnKONTORAS.Text = ""
                    lbnKONTORAS.TextVisible = False
                End If
                frmKontniPlan.Close()
            End If
        Else
            lbnKONTORAS.Text = ""
            lbnKONTORAS.TextVisible = False
        End If
    End Sub

    ''' <summary>
    ''' Routes the chosen account by trenutniPosiljalac, whose tags must match those set in the
    ''' LostFocus handlers; an unknown tag fills the first account field. Only konto and naziv are
    ''' used here.
    ''' </summary>
    Private Sub KontoCallback(konto As String, naziv As String, naziv2 As String, tipKonta As String)
        Select Case trenutniPosiljalac
            Case Is = "txtKonto"
                txtKONTO.Text = konto
                lbnKONTO.Text = naziv
                lbnKONTO.TextVisible = True

            Case Is = "txtKontoAM"
                txtKONTOAM.Text = konto
                lbnKONTOAM.Text = naziv
                lbnKONTOAM.TextVisible = True

            Case Is = "txtKontoISP"
                txtKONTOISP.Text = konto
                lbnKONTOISP.Text = naziv
                lbnKONTOISP.TextVisible = True

            Case Is = "txtKontoRAS"
                txtKONTORAS.Text = konto
                lbnKONTORAS.Text = naziv
                lbnKONTORAS.TextVisible = True

            Case Else

                txtKONTO.Text = konto
                lbnKONTO.Text = naziv
                lbnKONTO.TextVisible = True

        End Select
    End Sub

#End Region

    Private Sub ceNOM_Aktivno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ceNOM_Aktivno.KeyPress
        ' Asc of the Enter key char is 13, the same as Keys.Enter, so Enter is turned into Tab and
        ' moves to the next control.
        If Asc(e.KeyChar) = Keys.Enter Then
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtGRUPA.GotFocus, txtKONTO.GotFocus, txtKONTOAM.GotFocus, txtKONTOISP.GotFocus, txtKONTORAS.GotFocus, txtNAZIV.GotFocus
        ' Selects all text when any of the six editors gets focus; sender is typed Object, so this
        ' is a late-bound call.
        sender.SelectAll()
    End Sub
End Class
