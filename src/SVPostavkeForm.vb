' Maintains per-service settings that assign three stock lookups (wholesale, retail and old-parts)
' to each vehicle-service record, shown in a grid with an edit panel. The form toggles between
' browse mode, where the grid and the new/edit/delete buttons are shown, and edit mode, where
' LockBasicWindow shows the settings panel and the print and exit buttons become save and cancel.
' The shared myID field carries the record being edited from Novi or LoadFields through to Snimi
' and cmdDefault_Click. Loading must fill the lookups and grid before LoadFields reads the focused
' row.
Imports LineWin
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.ComponentModel
Public Class SVPostavkeForm

    ''' <summary>
    ''' Holds -1 while entering a new setting; otherwise holds the service ID last loaded by
    ''' LoadFields. It is passed unchanged to the save and default calls.
    ''' </summary>
    Private myID As Integer = -1
    ''' <summary>
    ''' True while the edit panel is shown; the print and exit handlers branch on it.
    ''' </summary>
    Private isLockedWindow As Boolean = False

    Private Sub SVPostavkeForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The lookups must be bound before LoadFields assigns their EditValue, and the grid before
        ' LoadFields reads its focused row.
        Call Resursi()

        Call PopulateCBO()
        Call PopulateGRID()
        Call LoadFields()

    End Sub

    Private Sub SVPostavkeForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked

        HelpPoziv(2308)
        ' Cancelling stops WinForms from entering its context-help cursor mode after the custom
        ' help call.
        e.Cancel = True

    End Sub

    Private Sub Resursi()

        Me.Text = LR(2884)

        GCPostavke.Text = LR(145)

        lblKontoVeleprodaje.Text = LR(1372)
        lblKontoMaloprodaje.Text = LR(2906)
        lblKontoStariDjelovi.Text = LR(2907)

        colID.Caption = "Servis"

        colSKLADISTEVEL.Caption = LR(1372)
        colSKLADISTEMAL.Caption = LR(2906)
        colSKLADISTESTARIDIJELOVI.Caption = LR(2907)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrint.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        ' The label starts with the global default service ID and is updated by cmdDefault_Click.
        lblDefaults.Text = gServisiVozilaObjekatID

    End Sub

    ''' <summary>
    ''' Loads the grid's focused service into the editors. A focused ID of zero or an empty cell
    ''' does nothing, and an ID with no stored rows leaves myID at its previous value.
    ''' </summary>
    Private Sub LoadFields()

        Dim ServisID As Integer = 0
        ServisID = NullToNula(GView.GetFocusedRowCellValue(colID))

        If ServisID > 0 Then

            ' Only the first row is read, so one settings row per service is expected.
            Dim myDataTable As DataTable = classServisiVozila.Postavke_Load(ServisID)

            If myDataTable.Rows.Count > 0 Then

                myID = ServisID

                lblServis.Text = "Servis: " & ServisID

                cboKontoVeleprodaje.EditValue = myDataTable.Rows(0)("SKLADISTEVEL")
                cboKontoMaloprodaje.EditValue = myDataTable.Rows(0)("SKLADISTEMAL")
                cboKontoStariDjelovi.EditValue = myDataTable.Rows(0)("SKLADISTESTARIDIJELOVI")

            End If

            myDataTable.Dispose()

        End If

    End Sub

    Private Sub PopulateGRID()

        SetHourGlass(True)

        Dim dt = classServisiVozila.Postavke_PopulateGRID()
        GControl.DataSource = dt
        dt.Dispose()

        SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' Binds the three lookups with the same pattern: each stores SKL_ID as its value, displays
    ''' SKL_NAZIV, and shows a single 200-pixel name column. They differ only in the first argument
    ''' passed to PopulateLookupSklad.
    ''' </summary>
    Private Sub PopulateCBO()

        Dim dataTable As DataTable

        'VELEPRODAJA
        dataTable = classSklad.PopulateLookupSklad(1, -1)

        cboKontoVeleprodaje.Properties.DataSource = dataTable
        cboKontoVeleprodaje.Properties.ValueMember = "SKL_ID"
        cboKontoVeleprodaje.Properties.DisplayMember = "SKL_NAZIV"

        Dim col1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        cboKontoVeleprodaje.Properties.Columns.Add(col1)

        dataTable.Dispose()

        'MALOPRODAJA
        dataTable = classSklad.PopulateLookupSklad(2, -1)

        cboKontoMaloprodaje.Properties.DataSource = dataTable
        cboKontoMaloprodaje.Properties.ValueMember = "SKL_ID"
        cboKontoMaloprodaje.Properties.DisplayMember = "SKL_NAZIV"

        Dim col2 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        cboKontoMaloprodaje.Properties.Columns.Add(col2)

        dataTable.Dispose()

        'STARI DIJELOVI
        dataTable = classSklad.PopulateLookupSklad(0, -1)

        cboKontoStariDjelovi.Properties.DataSource = dataTable
        cboKontoStariDjelovi.Properties.ValueMember = "SKL_ID"
        cboKontoStariDjelovi.Properties.DisplayMember = "SKL_NAZIV"

        Dim col3 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        cboKontoStariDjelovi.Properties.Columns.Add(col3)

        dataTable.Dispose()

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

    ''' <summary>
    ''' This button does two jobs: it saves in edit mode and prints the grid in browse mode.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If isLockedWindow = True Then
            Call Snimi()
        Else
            Call Printaj()
        End If

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click

        ' In edit mode, exit acts as cancel and returns to the grid without saving. In browse mode
        ' it closes the form.
        If isLockedWindow = True Then
            Sviraj("OTKAZ")
            Call LockBasicWindow(False)
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If

    End Sub

    Private Sub Novi()

        If btnNovi.Enabled = True Then
            Call LockBasicWindow(True)
            Call ClearFields()
            ' The default button stays hidden for new entries because myID is -1 until the entry
            ' is saved.
            cmdDefault.Visible = False
            lblServis.Visible = False
            myID = -1
        End If

    End Sub

    Private Sub Izmjeni()

        ' A negative row handle means no data row is focused, for example an empty grid, so
        ' editing is refused.
        If btnIzmjeni.Enabled = True AndAlso GView.FocusedRowHandle >= 0 Then
            Call ClearFields()
            Call LockBasicWindow(True)
            cmdDefault.Visible = True
            lblServis.Visible = True
            Call LoadFields()
        End If

    End Sub

    Private Sub ClearFields()

        cboKontoMaloprodaje.EditValue = Nothing
        cboKontoVeleprodaje.EditValue = Nothing
        cboKontoStariDjelovi.EditValue = Nothing

    End Sub

    Private Sub LockBasicWindow(ByVal ulaz As Boolean)

        If ulaz Then

            ' Edit mode hides the grid and the browse buttons, so grid keys and double-clicks
            ' cannot fire another action meanwhile.
            isLockedWindow = True

            GCPostavke.Location = New Point(12, 12)
            GCPostavke.Visible = True
            GControl.Visible = False

            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrint.Enabled = True
            btnPrint.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)

            lblDefaults.Visible = False

        Else

            isLockedWindow = False

            GControl.Visible = True
            GCPostavke.Visible = False

            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrint.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)

            lblDefaults.Visible = True

            ' After a new entry or a cancelled new entry, focus returns to the new button; after
            ' editing an existing row, it returns to the grid.
            If myID = -1 Then
                btnNovi.Focus()
            Else
                GControl.Focus()
            End If

        End If

    End Sub

    Private Sub GView_KeyDown(sender As Object, e As Windows.Forms.KeyEventArgs) Handles GView.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                Call Izmjeni()

            Case Keys.Delete
                Call Brisi()
        End Select

    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick

        ' Only a left double-click opens the editor. The RowHandle check skips group and special
        ' rows, which DevExpress gives negative handles.
        If e.Button = Windows.Forms.MouseButtons.Left And _
            e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then Call Izmjeni()
        End If

    End Sub

    Private Sub Snimi()

        ' Any lookup left blank is saved as 0. A selected value is converted implicitly to Short,
        ' so an ID outside the Short range raises an overflow.
        Dim kontoVeleprodaje As Short = 0
        Dim kontoMaloprodaje As Short = 0
        Dim kontoStariDjelovi As Short = 0

        If cboKontoVeleprodaje.Text <> "" Then kontoVeleprodaje = cboKontoVeleprodaje.EditValue
        If cboKontoMaloprodaje.Text <> "" Then kontoMaloprodaje = cboKontoMaloprodaje.EditValue
        If cboKontoStariDjelovi.Text <> "" Then kontoStariDjelovi = cboKontoStariDjelovi.EditValue

        ' myID is -1 when the entry began in Novi and holds the edited service ID when it began in
        ' Izmjeni.
        classServisiVozila.Postavke_Snimi(kontoVeleprodaje, kontoMaloprodaje, kontoStariDjelovi, myID)

        ' The grid is rebuilt before leaving edit mode so the saved values are visible when it
        ' reappears.
        Call PopulateGRID()
        Call LockBasicWindow(False)

    End Sub

    Private Sub Printaj()

        'REPORT HEADER
        Dim sHeader1 As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim sHeader2 As String = LR(109)
        Dim sHeader3 As String = ""

        'FOOTER
        Dim sFooter1 As String = My.Application.Info.Copyright
        ' The printing library replaces the bracketed page placeholders with page numbers when it
        ' builds the document.
        Dim sFooter2 As String = "[Page # of Pages #]"
        Dim sFooter3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        ' The current date and time are appended to the user name only when the company setting
        ' enables dates on documents.
        If GetFirma.DatumNaDokumentima Then
            sFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            sFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        'REPORT CREATE
        Dim pcLink = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ' Headers and footers are cleared first so that repeated prints do not pile up earlier
        ' entries.
        pcLink.Header.Content.Clear()
        pcLink.Footer.Content.Clear()
        pcLink.Footer.Content.AddRange(New String() {sFooter1, sFooter2, sFooter3})
        pcLink.Header.Content.AddRange(New String() {sHeader1, sHeader2, sHeader3})
        PrintableComponentLink1.CreateDocument()

        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    Private Sub Brisi()

        Dim ServisID As Integer = 0
        Dim sMessage As String = ""

        ServisID = NullToNula(GView.GetFocusedRowCellValue(colID))

        If ServisID > 0 Then

            'Provjeri da li se moze obrisati postavka
            Call ShowYesNo(LR(2362) & " " & GView.GetFocusedRowCellValue(colID) & "?", "", LR(21))

            If gYesNo Then

                'Vrati poruku ukoliko brisanje nije dozvoljeno
                sMessage = classServisiVozila.Postavke_Brisi(ServisID)

                If sMessage <> "" Then
                    Call WarningMessage(sMessage)
                Else
                    'Rebind GControl
                    Call PopulateGRID()
                End If

            End If

        End If

    End Sub

    Private Sub cmdDefault_Click(sender As Object, e As EventArgs) Handles cmdDefault.Click

        ' Available only while editing an existing row, so myID is a real service ID here, and the
        ' label immediately shows the new default.
        Call SetServisiVozilaDefaults(myID)
        lblDefaults.Text = myID

    End Sub

End Class
