' Lets the user browse, add, edit, delete, print, export and import the rows returned by
' classArtikal.FUCjenovnik_PopulateGrid, and also works as a picker that hands chosen rows back to
' a calling form through delegates. Data flows from that call into dtMain, then through the
' filtered view dvMain into GView. LockBasicWindow swaps the grid for the edit tab xTC, Novi or
' Izmjeni fill the editors, and Snimi validates them, writes into both classArtikal.cacheArtikli
' and dtMain, and saves on a background thread that reports back through SnimiEnd. Item images
' load on a second thread and arrive through RefreshSlikaThreadEnd. VrstaPoziva is read when the
' form loads and decides whether Enter and double-click edit a row or transfer it.
Imports LineWin.CloudDocumentManager
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Imports System.Threading
Imports System.ServiceModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BrickExporters
Imports DevExpress.Utils


Public Class FUCjenovnikForm

    Private isLockedWindow As Boolean ' znak za plavljenje prozora
    ''' <summary>
    ''' Set to True by Novi and to False by Izmjeni. Snimi reads it to choose between a new row and
    ''' Rows.Find, and to run the duplicate-code check. LockBasicWindow reads it to choose where
    ''' focus returns.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' Suppresses comboOpcije_SelectedIndexChanged while the form loads and while that handler
    ''' resets the combo selection to -1 itself.
    ''' </summary>
    Private isLoading As Boolean
    Private myRowIndex As Integer ' index selektiranog reda
    ''' <summary>
    ''' Per-user grid layout file. LoadUserSettings restores it only if it exists, SaveUserSettings
    ''' writes it and DeleteUserSettings removes it.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_FUCjenovnik_GV.xml"
    ''' <summary>
    ''' PopulateGrid applies this filter only when the view has rows. Option 3 of comboOpcije clears
    ''' it so that inactive rows appear as well.
    ''' </summary>
    Private myFilter As String = "ART_AKTIVNO<>0"
    ''' <summary>
    ''' myTip and myTip2 both start from the same LR call. LockBasicWindow shows myTip2 while
    ''' editing and myTip while browsing.
    ''' </summary>
    Private myTip As String = LR(45, -1)
    Private myTip2 As String = LR(45, -1)
    ''' <summary>
    ''' View over dtMain that is bound to the grid. It is rebuilt by each PopulateGrid call and
    ''' disposed when the form closes.
    ''' </summary>
    Private dvMain As DataView
    ''' <summary>
    ''' Replaced by each PopulateGrid call. Its ART_SIFRA primary key is what lets Snimi and
    ''' SnimiEnd locate rows with Rows.Find.
    ''' </summary>
    Private dtMain As New DataTable("Usluge")
    Private MyTitle As String = LR(1539, -1)
    ''' <summary>
    ''' Set by imgArtikal_ImageChanged on any image assignment, including programmatic ones. Novi,
    ''' Izmjeni and RefreshSlikaThreadEnd reset it after they set the image themselves, so Snimi
    ''' re-encodes or deletes images only after a real user change.
    ''' </summary>
    Private bSlikaPromjenjena As Boolean = False
    Private cKonto As classKonta
    Private cArtikal As classArtikal
    ''' <summary>
    ''' Check-mark selection used in multi-row transfer mode. It is created once, when ceViseStavki
    ''' is first checked, and after that its column is only hidden or shown.
    ''' </summary>
    Private selektiranO As GridCheckMarkSelection
    Private bDodaoCheck As Boolean = False
    ''' <summary>
    ''' Passed to classArtikal.FUCjenovnik_PopulateGrid to choose which rows load. It is Friend so a
    ''' caller can change it before the form is shown.
    ''' </summary>
    Friend KojeStavke As Int16 = 2
    Private snimiThread As Thread
    ''' <summary>
    ''' VrstaPozivaEnum.Sifra means maintenance mode, where Enter and double-click open the editor.
    ''' Any other value is picker mode, where they call Prenesi, and Naziv additionally filters the
    ''' grid by name instead of by code.
    ''' </summary>
    Friend VrstaPoziva As VrstaPozivaEnum
    ''' <summary>
    ''' Seed text that picker mode writes, after OcistiPrenos, into the grid's auto-filter row.
    ''' </summary>
    Private _PosiljalacVrijednost As String = String.Empty
    Private _SetArtikalCallback As SetArtikalDelegat
    Private _SetArtikalPUNICallback As SetArtikalPuniDelegat
    Private _SetViseStavkiCallback As SetNapomeneDelegat
    ''' <summary>
    ''' Price value captured by TEXTKontrole_GotFocus. The LostFocus handlers of both price editors
    ''' compare against it so that the other price is recalculated only when the value was actually
    ''' changed.
    ''' </summary>
    Private _oldValue As Object
    ''' <summary>
    ''' Code of the item whose image was last requested. RefreshSlikaThreadEnd ignores results for
    ''' any other code, so a slow load cannot overwrite a later item's picture.
    ''' </summary>
    Private _retSifra As String = ""
    Private RefreshSlikaThread As Thread

#Region "Form Event Handling"

    Private Sub FUCjenovnikForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Check_Available("tblKonta,tblTarife")
        ' Kept True until the end of Load so that filling comboOpcije does not trigger its option
        ' handler.
        isLoading = True
        ' Loads the data before the captions and lookups are set. PopulateGrid's own
        ' SetHourGlass(False) is repeated at the end of this method because the lookups run after
        ' it.
        PopulateGrid()
        isLockedWindow = False
        Resursi()

        ' Picker mode: the grid is pre-filtered by the value the caller sent, and the multi-select
        ' check box becomes available.
        If VrstaPoziva <> VrstaPozivaEnum.Sifra Then
            lblTIP.BackColor = SystemColors.Info
            PictureEdit1.BackColor = SystemColors.Info
            If VrstaPoziva = VrstaPozivaEnum.Naziv Then
                ' In name mode the list is sorted by account description and filtered by name. In
                ' other picker modes it is filtered by code.
                GView.SortInfo.ClearAndAddRange(New GridColumnSortInfo() {New GridColumnSortInfo(colK_OPISKONTA, DevExpress.Data.ColumnSortOrder.Ascending)})
                GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colART_NAZIV, OcistiPrenos(PosiljalacVrijednost))
            Else
                GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colART_SIFRA, OcistiPrenos(PosiljalacVrijednost))
            End If
            ' Focuses the first match so that Enter or the transfer button works without a click.
            If GView.RowCount > 0 Then
                GView.FocusedRowHandle = 0
                GView.SelectRow(0)
            End If
            ceViseStavki.Visible = True
        End If
        ' Lookups are filled once here. Calling these methods again would add duplicate columns
        ' and combo items.
        PopulateLookUpTarife()
        PopulateCBOTKU()
        PopulateComboOpcije()
        isLoading = False
        SetHourGlass(False)
    End Sub
    Private Sub FUCjenovnikForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If dvMain IsNot Nothing Then dvMain.Dispose()
        If dtMain IsNot Nothing Then dtMain.Dispose()
    End Sub
    Private Sub FUCjenovnikForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(2403)
        ' Cancelling the event stops WinForms from entering its default help-cursor mode after the
        ' custom help has been shown.
        e.Cancel = True
    End Sub

#End Region

#Region "Form public"
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        ceBezPDV.Properties.DisplayFormat.FormatString = "n" & gZ
        ceBezPDV.Properties.EditFormat.FormatString = "n" & gZ
        ceBezPDV.Properties.Mask.EditMask = "n" & gZ
        ceBezPDV.Properties.Precision = gZ

        colCIJENABEZ.DisplayFormat.FormatString = "n" & gZ
        colCIJENABEZ.DisplayFormat.FormatType = FormatType.Numeric

        ' Runs in the constructor, before Load, so the saved layout, size and location are applied
        ' before the form is first shown.
        LoadUserSettings()
    End Sub
#End Region

#Region "Form Private"

    ''' <summary>
    ''' Runs in three stages. Each later stage only disables buttons, so the most restrictive rule
    ''' wins. An empty grid disables edit, delete and print; offline mode disables new, edit and
    ''' delete; and the Sifrarnici right level leaves nothing below 2, only new at 2, new and edit
    ''' at 3, new and delete at 4, and all buttons above 4. For example, level 3 while offline
    ''' leaves only print enabled. Print is affected only by the row count.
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
    ''' Applies translated captions to the form, the editors and the grid columns. colMarka gets the
    ''' literal caption "TKU".
    ''' </summary>
    Private Sub Resursi()

        Me.Text = MyTitle
        lblTIP.Text = myTip
        xTP1.Text = LR(281, -1)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)
        lblSifra.Text = LR(181, -1)
        lblNaziv.Text = LR(336, -1)
        lblNaziv2.Text = LR(337, -1)
        lblJM.Text = LR(1073, -1)
        lblKontoPrihoda.Text = LR(1508, -1) & "/" & LR(838, -1)
        lblBezPDV.Text = LR(1995, -1)
        lblSaPDV.Text = LR(1998, -1)
        lblHTMLOpis.Text = LR(2178, -1)
        lblTarifa.Text = LR(200, -1)
        ceAktivno.Text = LR(537, -1)
        lblImg.Text = LR(279, -1)
        ceUlaznefakture.Text = LR(2713, -1)

        colART_SIFRA.Caption = LR(181, -1)
        colART_NAZIV.Caption = LR(336, -1)
        colART_NAZIV2.Caption = LR(337, -1)
        colART_JM.Caption = LR(1073, -1)
        colART_AKTIVNO.Caption = LR(537, -1)
        colART_TARIFA.Caption = LR(200, -1)
        colART_USLUGEPRIHOD.Caption = LR(1508, -1)
        colCIJENABEZ.Caption = LR(1995, -1)
        colCIJENASA.Caption = LR(1998, -1)
        colMarka.Caption = "TKU"

        btnPrenos.Text = LR(780, -1)
        ceViseStavki.Text = LR(1448, -1)

        imgArtikal.Properties.NullText = LR(2073, -1)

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
    ''' <summary>
    ''' While the edit tab is shown, LockBasicWindow has relabelled this button, so the same click
    ''' saves through Snimi instead of printing.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' While editing, this button cancels: it discards the editor contents by returning to the
        ' grid. Otherwise it closes the form.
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

#Region "Me"

#Region "DataSource"

    ''' <summary>
    ''' Value and display member are both the VM column, so the editor shows the code. The added DM
    ''' column makes the description visible in the dropdown.
    ''' </summary>
    Private Sub PopulateLookUpTarife()
        LookupTarifa.Properties.DataSource = classTarife.PopulateLookUpTarife
        LookupTarifa.Properties.ValueMember = "VM"
        LookupTarifa.Properties.DisplayMember = "VM"

        Dim col As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)
        LookupTarifa.Properties.Columns.Add(col)
    End Sub

    ''' <summary>
    ''' Builds a two-entry list in which "Da" is stored as an empty string and "Ne" as "Ne".
    ''' ClearFields and NullToPrazno therefore make an unset value display as "Da".
    ''' </summary>
    Private Sub PopulateCBOTKU()
        Dim dt As New DataTable
        dt.Columns.Add("DM", GetType(String))
        dt.Columns.Add("VM", GetType(String))
        Dim r As DataRow
        '1
        r = dt.NewRow
        r("VM") = ""
        r("DM") = "Da"
        dt.Rows.Add(r)
        '2
        r = dt.NewRow
        r("VM") = "Ne"
        r("DM") = "Ne"
        dt.Rows.Add(r)

        cboTKU.Properties.DataSource = dt
        cboTKU.Properties.ValueMember = "VM"
        cboTKU.Properties.DisplayMember = "DM"

        Dim col As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)
        cboTKU.Properties.Columns.Add(col)
        dt.Dispose()
    End Sub

    ''' <summary>
    ''' Reloads all rows from classArtikal, so every call discards unsaved grid state and rebuilds
    ''' dvMain. It is called at load time and whenever ceViseStavki is toggled.
    ''' </summary>
    Private Sub PopulateGrid()
        SetHourGlass(True)
        dtMain = classArtikal.FUCjenovnik_PopulateGrid(KojeStavke)
        ' The primary key is set only when columns came back. Without it, the Rows.Find calls in
        ' Snimi and SnimiEnd would throw.
        If dtMain IsNot Nothing AndAlso dtMain.Columns.Count > 0 Then
            dtMain.PrimaryKey = New DataColumn() {dtMain.Columns("ART_SIFRA")}
        End If
        dvMain = New DataView(dtMain)
        ' An empty view gets no filter, which keeps the filter expression from being evaluated
        ' against a table that may lack its columns.
        If dvMain.Count > 0 Then
            dvMain.RowFilter = myFilter
        Else
            dvMain.RowFilter = ""
        End If
        GControl.DataSource = dvMain

        ' The check-mark column exists only in multi-select mode. It is created on first use and
        ' afterwards only toggled, so the selection object and its column are never duplicated.
        If ceViseStavki.Checked Then
            If Not bDodaoCheck Then
                selektiranO = New GridCheckMarkSelection(GView, False)
                selektiranO.CheckMarkColumn.VisibleIndex = 0
                bDodaoCheck = True
            Else
                selektiranO.CheckMarkColumn.Visible = True
            End If
        Else
            If selektiranO IsNot Nothing Then
                selektiranO.CheckMarkColumn.Visible = False
            End If
        End If

        ' Button states depend on the freshly loaded row count, so they are refreshed last.
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

#End Region

    Public Property PosiljalacVrijednost() As String
        Get
            Return _PosiljalacVrijednost
        End Get
        Set(value As String)
            _PosiljalacVrijednost = value
        End Set
    End Property
    Public WriteOnly Property SetArtikalCallback() As SetArtikalDelegat
        Set(value As SetArtikalDelegat)
            _SetArtikalCallback = value
        End Set
    End Property
    Public WriteOnly Property SetArtikalPUNICallback() As SetArtikalPuniDelegat
        Set(value As SetArtikalPuniDelegat)
            _SetArtikalPUNICallback = value
        End Set
    End Property
    Public WriteOnly Property SetViseStavkiCallback() As SetNapomeneDelegat
        Set(value As SetNapomeneDelegat)
            _SetViseStavkiCallback = value
        End Set
    End Property

    ''' <summary>
    ''' Enter follows the same maintenance-or-picker rule as double-click. Delete always goes to
    ''' Brisi, which checks the delete button's state itself.
    ''' </summary>
    Private Sub GView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If VrstaPoziva = VrstaPozivaEnum.Sifra Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
            Case Keys.Delete
                Brisi()
        End Select
    End Sub
    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Requires a left double-click on a data row. A row handle of 0 or more excludes the
        ' auto-filter row and group rows, whose handles are negative.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then

            If VrstaPoziva = VrstaPozivaEnum.Sifra Then
                Izmjeni()
            Else
                Prenesi()
            End If
        End If
    End Sub
    ''' <summary>
    ''' True hides the grid and the new, edit and delete buttons, shows the edit tab at a fixed
    ''' position, and turns print and exit into save and cancel. False reverses this and sends focus
    ''' to the new button after an add, or to the grid after an edit.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)

        If ulaz Then
            isLockedWindow = True
            lblTIP.Text = myTip2
            xTC.Location = New System.Drawing.Point(12, 95)
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
            comboOpcije.Visible = False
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
            comboOpcije.Visible = True
            If isNew Then
                btnNovi.Focus()
            Else
                GControl.Focus()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Resets every editor to its default for a new record. The default tariff is "E" when
    ''' GetFirma.USistemuPDV is true and "A" otherwise. Clearing the image raises ImageChanged, so
    ''' callers reset bSlikaPromjenjena afterwards.
    ''' </summary>
    Private Sub ClearFields()
        txtSifra.Text = String.Empty
        txtNaziv.Text = String.Empty
        txtNaziv2.Text = String.Empty
        If GetFirma.USistemuPDV Then
            LookupTarifa.EditValue = "E"
        Else
            LookupTarifa.EditValue = "A"
        End If
        txtJM.Text = String.Empty
        txtKontoPrihoda.Text = String.Empty
        lbnKontoPrihoda.Text = String.Empty
        ceBezPDV.EditValue = FMDec(0, gZ)
        ceSaPDV.EditValue = FMDec(0, 2)
        txtHTMLOPIS.EditValue = Nothing
        ceAktivno.Checked = True
        imgArtikal.Image = Nothing
        cboTKU.EditValue = ""
        ceUlaznefakture.Checked = False
    End Sub
    ''' <summary>
    ''' Hands the chosen rows back to the opener. In single mode every callback that is set fires
    ''' for the focused row, and the multi callback receives an empty string. In multi mode, only
    ''' the multi callback receives the checked codes.
    ''' </summary>
    Private Sub Prenesi()

        If GView.RowCount = 0 Then Exit Sub

        If Not ceViseStavki.Checked Then
            If GView.FocusedRowHandle >= 0 Then
                ' Both single-row callbacks can fire for the same row. Setting DialogResult closes
                ' a modally shown form.
                If _SetArtikalCallback IsNot Nothing Then
                    Dim ArtSifra As String
                    Dim ArtNaziv As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_NAZIV).ToString
                    Dim ArtVrsta As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_VRSTA).ToString
                    ArtSifra = GView.GetRowCellValue(GView.FocusedRowHandle, colART_SIFRA).ToString
                    _SetArtikalCallback.Invoke(ArtSifra, ArtNaziv, ArtVrsta)
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                End If
                If _SetArtikalPUNICallback IsNot Nothing Then
                    Dim ArtNaziv As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_NAZIV).ToString
                    Dim ArtJM As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_JM).ToString
                    Dim ArtVrsta As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_VRSTA).ToString
                    Dim ArtLink As String = ""
                    Dim AtrSifra As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_SIFRA).ToString
                    _SetArtikalPUNICallback.Invoke(AtrSifra, "", ArtNaziv, ArtJM, ArtVrsta, ArtLink, "")
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                End If
                If _SetViseStavkiCallback IsNot Nothing Then
                    _SetViseStavkiCallback.Invoke("")
                End If
            End If
        Else
            If _SetViseStavkiCallback IsNot Nothing Then
                ' In multi mode an empty selection only shows a warning, and the form stays open.
                Dim SelectedCount = selektiranO.SelectedCount
                If SelectedCount = 0 Then
                    WarningMessage(LR(175, -1))
                    Exit Sub
                End If
                Dim r As DataRow
                Dim ART_SIFRA As String = String.Empty
                ' Joins the checked codes with "|". For example, the codes A1, B2 and C3 produce
                ' "A1|B2|C3".
                For i As Integer = 0 To selektiranO.SelectedCount - 1
                    r = CType(selektiranO.GetSelectedRow(i), DataRowView).Row
                    If String.IsNullOrEmpty(ART_SIFRA) Then
                        ART_SIFRA = r("ART_SIFRA")
                    Else
                        ART_SIFRA = ART_SIFRA & "|" & r("ART_SIFRA")
                    End If
                Next i
                _SetViseStavkiCallback.Invoke(ART_SIFRA)
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            End If
        End If


    End Sub
    Private Sub Novi()
        ' Guarded by the button state, so the rights and offline rules from ButtonsEnabled also
        ' apply here.
        If btnNovi.Enabled Then

            LockBasicWindow(True)
            ClearFields()

            txtSifra.Enabled = True
            txtSifra.Select()
            txtSifra.Focus()
            ' Reset after ClearFields because clearing the image raised ImageChanged.
            bSlikaPromjenjena = False

            btnZamjenaSifre.Visible = False

            isNew = True
            ' A placeholder. Snimi replaces it with the new row's handle found by LocateByValue.
            myRowIndex = 0

        End If


    End Sub

    Private Sub Izmjeni()
        ' The same guard as in Novi. It also needs a focused data row, because filter and group
        ' rows have negative handles.
        If btnIzmjeni.Enabled Then
            If GView.RowCount = 0 Then Exit Sub
            If GView.FocusedRowHandle < 0 Then Exit Sub

            ClearFields()
            ' Reset after ClearFields because clearing the image set this flag.
            bSlikaPromjenjena = False

            Dim tmpSifra As String = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colART_SIFRA))

            ' Loads the full record by code. The grid row holds only a subset of the columns.
            cArtikal = New classArtikal(tmpSifra)

            With cArtikal
                txtSifra.Text = .Sifra
                txtNaziv.Text = .Naziv
                txtNaziv2.Text = .Naziv2
                txtJM.Text = .JM
                txtKontoPrihoda.Text = .UslugePrihod
                lbnKontoPrihoda.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colK_OPISKONTA)
                ceAktivno.Checked = .Aktivno
                LookupTarifa.EditValue = .Tarifa

                ' The two prices are kept in the MasaNeto and MasaBruto fields. Snimi writes them
                ' back to ART_MASA and ART_MASABRUTO.
                ceBezPDV.EditValue = FMDec(.MasaNeto, gZ)
                ceSaPDV.EditValue = FMDec(.MasaBruto, 2)
                txtHTMLOPIS.EditValue = .HTMLOpis
                cboTKU.EditValue = NullToPrazno(.Marka)
                myRowIndex = GView.FocusedRowHandle
                Dim bUlazneFakture As Boolean = False
                ' A non-zero DaniTrajanja checks the box. Snimi writes 1 or 0 back to the same
                ' field.
                If NullToNula(.DaniTrajanja) <> 0 Then bUlazneFakture = True
                ceUlaznefakture.Checked = bUlazneFakture
            End With

            cArtikal.Dispose()

            ' The picture loads on a background thread and arrives later through
            ' RefreshSlikaThreadEnd, so the editor opens without waiting for it.
            RefreshSlikaThreadStart(tmpSifra)

            LockBasicWindow(True)

            btnZamjenaSifre.Visible = True


            ' The code cannot be typed over when editing. Changing it goes through btnZamjenaSifre
            ' instead.
            txtSifra.Enabled = False
            txtNaziv.Select()
            txtNaziv.Focus()

            isNew = False

        End If


    End Sub

    Private Sub Printaj()

        Dim headerZaNaslov As String = "Line.System - " & GetFirma.FirmaIme
        Dim HeaderNazivIzvjestaja As String = LR(1539, -1)
        Dim naslovLibre As String = My.Application.Info.Copyright
        Dim paginacija As String = "[Page # of Pages #]"
        Dim korisnikDokumenta As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        If GetFirma.DatumNaDokumentima Then
            korisnikDokumenta = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            korisnikDokumenta = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        ' Header content is cleared, so the report header comes only from
        ' PrintableComponent11_CreateReportHeaderArea.
        With TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
            .Header.Content.Clear()
            .Footer.Content.Clear()
            .Footer.Content.AddRange(New String() {naslovLibre, paginacija, korisnikDokumenta})
        End With

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
    End Sub
    ''' <summary>
    ''' Draws the title in navy inside a box half the page wide, starting a quarter of the page plus
    ''' 40 in. For example, an 800-wide page gives a box from 240 to 640. The firm name goes in a
    ''' 150 by 25 box at the top-left.
    ''' </summary>
    Private Sub PrintableComponent11_CreateReportHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportHeaderArea

        ' Create a Text Brick
        Dim textBrick1 As DevExpress.XtraPrinting.TextBrick

        ' Draw a string
        textBrick1 = e.Graph.DrawString(LR(1539, -1), Color.Navy, New RectangleF((((e.Graph.ClientPageSize.Width \ 4)) + 40), 0, (e.Graph.ClientPageSize.Width \ 2), 40), BorderSide.None)

        ' Specify text brick's font
        textBrick1.Font = New Font("Tahoma", 14, FontStyle.Bold)

        ' Format the brick's text
        textBrick1.StringFormat = New BrickStringFormat(StringAlignment.Center)

        Dim brikazafirmu As TextBrick
        brikazafirmu = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)
        brikazafirmu.Font = New Font("Tahoma", 8.25, FontStyle.Regular)        'arial/tahoma
        brikazafirmu.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub
    ''' <summary>
    ''' Deletes the focused row's record after a yes/no confirmation. If deletion succeeds, focus
    ''' moves to the row above; for example, deleting handle 5 focuses handle 4. Deleting row 0
    ''' leaves focus where the grid puts it.
    ''' </summary>
    Private Sub Brisi()

        If Not btnBrisi.Enabled Then Exit Sub

        Dim OznakaArtikla As String
        OznakaArtikla = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colART_SIFRA))

        myRowIndex = 0
        Dim bObrisan As Boolean = False

        ' An empty code skips both the prompt and the deletion, and bObrisan stays False.
        If OznakaArtikla <> "" Then
            ShowYesNo(LR(2362, -1) & " " & OznakaArtikla & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colART_NAZIV), "", LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub

            myRowIndex = GView.FocusedRowHandle
            bObrisan = classArtikal.Brisi(OznakaArtikla)
        End If

        If bObrisan Then

            If myRowIndex > 0 And GView.RowCount > 0 Then
                GView.SelectRow(myRowIndex - 1)
                GView.FocusedRowHandle = myRowIndex - 1
            End If

        End If
    End Sub

    ''' <summary>
    ''' Each item's value, 0 to 8, matches its position, which comboOpcije_SelectedIndexChanged
    ''' switches on. The third argument is the image index.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim iciItem As DevExpress.XtraEditors.Controls.ImageComboBoxItem

        iciItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(61, -1), 0, 3)
        comboOpcije.Properties.Items.Add(iciItem)

        iciItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(62, -1), 1, 4)
        comboOpcije.Properties.Items.Add(iciItem)

        iciItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(138, -1), 2, 1)
        comboOpcije.Properties.Items.Add(iciItem)

        iciItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(161, -1), 3, 0)
        comboOpcije.Properties.Items.Add(iciItem)

        iciItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(480, -1), 4, 0)
        comboOpcije.Properties.Items.Add(iciItem)

        iciItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Sync", 5, 1)
        comboOpcije.Properties.Items.Add(iciItem)

        iciItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Refresh", 6, 0)
        comboOpcije.Properties.Items.Add(iciItem)

        iciItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Export", 7, 1)
        comboOpcije.Properties.Items.Add(iciItem)

        iciItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Import", 8, 0)
        comboOpcije.Properties.Items.Add(iciItem)

    End Sub
    ''' <summary>
    ''' The combo acts as a command menu: it runs the action for the chosen index and then clears
    ''' the selection, so the same command can be chosen again.
    ''' </summary>
    Private Sub comboOpcije_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboOpcije.SelectedIndexChanged
        If isLoading Then Exit Sub
        Select Case comboOpcije.SelectedIndex
            Case 0
                SaveUserSettings()
            Case 1
                ' Deletes the layout file and closes the form, so the next opening uses the
                ' designer layout.
                DeleteUserSettings()
            Case 2
                GView.ColumnsCustomization(New System.Drawing.Point(GControl.Width, Me.Top + GControl.Top + 300))       'FIX BUG 09102012
            Case 3
                myFilter = String.Empty
                dvMain.RowFilter = myFilter
                ButtonsEnabled()
            Case 4
                GView.OptionsView.ColumnAutoWidth = Not GView.OptionsView.ColumnAutoWidth
            Case 5
                ' Options 5 and 6 queue classArtikal.QueueArtikli on the thread pool with
                ' arguments 2 and 1, so the UI does not wait for them.
                ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf classArtikal.QueueArtikli), 2)
            Case 6
                ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf classArtikal.QueueArtikli), 1)
            Case 7
                ExportXML()
            Case 8
                ImportXML()
        End Select
        ' The reset to -1 raises SelectedIndexChanged again. isLoading makes that second call
        ' return at once.
        isLoading = True
        comboOpcije.SelectedIndex = -1
        isLoading = False
    End Sub
    ''' <summary>
    ''' Writes classArtikal.cacheArtikli, schema included, to the file chosen in the save dialog.
    ''' </summary>
    Private Sub ExportXML()
        If SaveFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim FajlZaSnimiti As String = SaveFD.FileName
            ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf classArtikal.QueueArtikli), 1)
            classArtikal.cacheArtikli.WriteXml(FajlZaSnimiti, XmlWriteMode.WriteSchema)
        End If
    End Sub
    ''' <summary>
    ''' Reads the chosen .sif file into a DataSet and sends it to the CloudDocumentManager service
    ''' with the firm GUID and the value 3. An empty returned string means success. The user must
    ''' confirm first.
    ''' </summary>
    Private Sub ImportXML()
        ShowYesNo(LR(955, -1), "", "lorneTra EDI", False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        Dim FromPath As String = String.Empty
        Dim errMessage As String = String.Empty
        'Stavi filter
        OpenFD.DefaultExt = "sif"
        OpenFD.FileName = "Usluge.sif"
        OpenFD.Filter = "SIF Files (*.sif)|*.sif"
        OpenFD.FilterIndex = 1
        If OpenFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            FromPath = OpenFD.FileName
            Dim ds As New DataSet("Artikli")
            SetHourGlass(True)

            ' The client uses the auto-login credentials and an endpoint address looked up for
            ' "CloudDocumentManager".
            Dim myService As New LineWin.CloudDocumentManager.CloudDocumentManagerClient
            myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            myService.ClientCredentials.UserName.Password = gAutoLoginPassword
            myService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
            Try
                ds.ReadXml(FromPath)
                errMessage = myService.Import_Sifrarnik(gFirmaGUID, 3, ds, False)
                myService.Close()
                If Not String.IsNullOrEmpty(errMessage) Then
                    WarningMessage(errMessage)
                Else
                    ' After a successful import, a short pause precedes the queued reload of the
                    ' local item cache.
                    Thread.Sleep(750)
                    ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf classArtikal.QueueArtikli), 1)
                    OKMessage("Novi šifrarnik uspješno importovan !")
                End If
            Catch ex As Exception
                ' On a failed call the WCF client is aborted rather than closed, because Close can
                ' itself throw on a faulted channel.
                myService.Abort()
                WarningMessage(ex.Message)
            Finally
                ds.Dispose()
            End Try
            SetHourGlass(False)
        End If
    End Sub

    ''' <summary>
    ''' Restores the grid layout and then the window start position, size and location, read from
    ''' GetUser.UserSettings under keys of the form "UserID|FormName|Size". Nothing is restored when
    ''' the layout file is missing, and any failure reading the settings leaves the designer values
    ''' in place.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub
        ' The grid must be initialized before RestoreLayoutFromXml, because this runs from the
        ' constructor before the form is shown.
        GControl.ForceInitialize()
        GView.RestoreLayoutFromXml(putDoXML)
        Try
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Saves the grid layout file plus three user settings, under the same keys that
    ''' LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()

        GView.SaveLayoutToXml(putDoXML)

        Dim UserSettingSize As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSettingSize.SettingName = "Size"
        UserSettingSize.Value1 = Me.ClientSize.Width
        UserSettingSize.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(UserSettingSize, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        Dim UserSettingLocation As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSettingLocation.SettingName = "Location"
        UserSettingLocation.Value1 = Me.Location.X
        UserSettingLocation.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(UserSettingLocation, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        Dim UserSettingsStartUp As New classUserSettings(GetUser.UserID, Me.Name.ToString())
        UserSettingsStartUp.SettingName = "StartUp"
        ' A start position of 0 is FormStartPosition.Manual, so the saved Location is honoured on
        ' the next opening.
        UserSettingsStartUp.Value1 = CStr(0)
        UserSettingsStartUp.Value2 = CStr(0)
        GetUser.UserSettings.Save(UserSettingsStartUp, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub
    Private Sub DeleteUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub

        File.Delete(putDoXML)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates the editors, encodes and saves images when they changed, copies the values into
    ''' the cache row and the grid row, and starts the background save. It then returns to the grid
    ''' without waiting; the result arrives in SnimiEnd.
    ''' </summary>
    Private Sub Snimi()

        Dim Buffer, Buffer_TS, Buffer_L As Byte()
        Dim ms As New MemoryStream
        Dim poruka As String = ""
        Dim ctrlFokus As Control = Nothing
        ' The code is trimmed and uppercased before every check, so "ab1 " and "AB1" count as the
        ' same code.
        txtSifra.Text = txtSifra.Text.Trim.ToUpper
        If txtSifra.Text = "" Then
            poruka = LR(176, -1) & vbNewLine
            poruka &= " - " & lblSifra.Text & vbNewLine
            ctrlFokus = txtSifra
        End If

        ' Each missing field adds a line to a single message. Only the first one sets the header
        ' text and the control that receives focus afterwards.
        If txtNaziv.Text = "" Then
            If poruka = "" Then
                poruka = LR(176, -1) & vbNewLine
                ctrlFokus = txtNaziv
            End If
            poruka &= " - " & lblNaziv.Text & vbNewLine
        End If

        If String.IsNullOrEmpty(txtKontoPrihoda.Text) Then
            If poruka = "" Then
                poruka = LR(176, -1) & vbNewLine
                ctrlFokus = txtKontoPrihoda
            End If
            poruka &= " - " & lblKontoPrihoda.Text & vbNewLine
        End If
        ' An account number whose name label is still empty means txtKontoPrihoda_LostFocus found
        ' no matching account, so it is reported like a missing field.
        If String.IsNullOrEmpty(lbnKontoPrihoda.Text) And Not String.IsNullOrWhiteSpace(txtKontoPrihoda.Text) Then
            If poruka = "" Then
                poruka = LR(176, -1) & vbNewLine
                ctrlFokus = txtKontoPrihoda
            End If
            poruka &= " - " & lblKontoPrihoda.Text & vbNewLine
        End If
        If LookupTarifa.EditValue Is Nothing Then
            If poruka = "" Then
                poruka = LR(176, -1) & vbNewLine
                ctrlFokus = LookupTarifa
            End If
            poruka &= " - " & lblTarifa.Text & vbNewLine
        End If

        If poruka <> "" Then
            WarningMessage(poruka & vbNewLine & LR(352, -1))
            ctrlFokus.Focus()
            Exit Sub
        Else
            poruka = ""
        End If

        ' Duplicate codes are checked against the global item cache, which requires that table to
        ' have a primary key on the code.
        If isNew Then
            If classArtikal.cacheArtikli.Rows.Contains(txtSifra.Text) Then
                WarningMessage(LR(173, -1))
                Exit Sub
            End If
        End If

        Buffer = Nothing
        ' Runs only when the user changed the picture. Removing it (a null image with the flag
        ' set) deletes the stored images instead.
        If imgArtikal.Image IsNot Nothing And bSlikaPromjenjena Then

            ' Images narrower than 100 are rejected because the base size below scales to width
            ' 100 and would otherwise enlarge them.
            If imgArtikal.Image.Width < 100 Then
                WarningMessage(LR(222, -1))
                Exit Sub
            End If

            'Parametri ZoomFactor=KOLIKO SE UMANJUJE SLIKA
            Dim ZoomFactor As Double
            Dim fullSize_Image As Bitmap ' This is the final Image that we will save
            Dim LargerImage As Image = Nothing

            ' Three copies are saved, each keeping the aspect ratio: "_Large" at most 300 wide,
            ' the base version 100 wide and "_TS" 50 wide. For example, a 1200x900 image gives
            ' 300x225, 100x75 and 50x38, where CInt rounds 37.5 up to the even 38. The format is
            ' JPEG when GetFirma.ImageExtenzija is ".jpg" and PNG otherwise.
            If imgArtikal.Image.Width > 300 Then
                ZoomFactor = imgArtikal.Image.Width / 300
                fullSize_Image = New Bitmap(CInt(imgArtikal.Image.Width / ZoomFactor), CInt(imgArtikal.Image.Height / ZoomFactor))
                Using g As Graphics = Graphics.FromImage(fullSize_Image)
                    g.DrawImage(imgArtikal.Image, 0, 0, fullSize_Image.Width, fullSize_Image.Height)
                End Using
                LargerImage = fullSize_Image
                If GetFirma.ImageExtenzija = ".jpg" Then
                    LargerImage.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                Else
                    LargerImage.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                End If
                Buffer_L = ms.ToArray
                fullSize_Image.Dispose()
                ms.Close()
                ms.Dispose()
            Else
                ZoomFactor = 1
                fullSize_Image = New Bitmap(CInt(imgArtikal.Image.Width / ZoomFactor), CInt(imgArtikal.Image.Height / ZoomFactor))
                Using g As Graphics = Graphics.FromImage(fullSize_Image)
                    g.DrawImage(imgArtikal.Image, 0, 0, fullSize_Image.Width, fullSize_Image.Height)
                End Using
                LargerImage = fullSize_Image
                If GetFirma.ImageExtenzija = ".jpg" Then
                    LargerImage.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                Else
                    LargerImage.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                End If
                Buffer_L = ms.ToArray
                fullSize_Image.Dispose()
                ms.Close()
                ms.Dispose()
            End If

            ' A fresh stream is needed because the previous one was closed after its bytes were
            ' copied out.
            ms = New MemoryStream
            ZoomFactor = imgArtikal.Image.Width / 100
            fullSize_Image = New Bitmap(CInt(imgArtikal.Image.Width / ZoomFactor), CInt(imgArtikal.Image.Height / ZoomFactor))
            Using g As Graphics = Graphics.FromImage(fullSize_Image)
                g.DrawImage(imgArtikal.Image, 0, 0, fullSize_Image.Width, fullSize_Image.Height)
            End Using
            LargerImage = fullSize_Image
            If GetFirma.ImageExtenzija = ".jpg" Then
                LargerImage.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
            Else
                LargerImage.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
            End If
            Buffer = ms.ToArray
            fullSize_Image.Dispose()
            ms.Close()
            ms.Dispose()


            ms = New MemoryStream
            ZoomFactor = imgArtikal.Image.Width / 50
            fullSize_Image = New Bitmap(CInt(imgArtikal.Image.Width / ZoomFactor), CInt(imgArtikal.Image.Height / ZoomFactor))
            Using g As Graphics = Graphics.FromImage(fullSize_Image)
                g.DrawImage(imgArtikal.Image, 0, 0, fullSize_Image.Width, fullSize_Image.Height)
            End Using
            LargerImage = fullSize_Image
            If GetFirma.ImageExtenzija = ".jpg" Then
                LargerImage.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
            Else
                LargerImage.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
            End If
            Buffer_TS = ms.ToArray
            fullSize_Image.Dispose()
            ms.Close()
            ms.Dispose()

            classArtikal.SaveImage(txtSifra.Text & "_Large", Buffer_L)
            classArtikal.SaveImage(txtSifra.Text, Buffer)
            classArtikal.SaveImage(txtSifra.Text & "_TS", Buffer_TS)
        ElseIf bSlikaPromjenjena Then
            classArtikal.DeleteImage(txtSifra.Text)
        End If


        txtSifra.Text = txtSifra.Text.Trim.ToUpper
        Dim r As DataRow
        If isNew Then
            ' A new row is created from cacheArtikli but is not added to the table here. It goes
            ' to SnimiAsync together with isNew.
            r = classArtikal.cacheArtikli.NewRow
        Else
            r = classArtikal.cacheArtikli.Rows.Find(txtSifra.Text)
            ' Accepting pending changes on the existing row first means that the edits below are
            ' the only changes recorded on it.
            r.AcceptChanges()
        End If
        r("ART_SIFRA") = txtSifra.Text.Trim.ToUpper
        r("ART_NAZIV") = txtNaziv.Text.Trim
        r("ART_NAZIV2") = txtNaziv2.Text
        r("ART_KATBR") = String.Empty
        r("ART_JM") = txtJM.Text
        ' The type code and its caption use the same number, 347, one as the stored value and one
        ' as the LR argument.
        r("ART_VRSTA") = "347"
        r("ART_VRSTANAZIV") = LR(347, -1)
        r("ART_GRUPA") = 1
        r("AGP_NAZIV") = "1"

        r("ART_TARIFA") = LookupTarifa.EditValue
        ' Prices go into the mass columns, formatted to gZ decimals for the net price and 2 for
        ' the gross price, mirroring how Izmjeni reads them back.
        r("ART_MASA") = FormatNumber(ceBezPDV.EditValue, gZ)
        r("ART_MASABRUTO") = FormatNumber(ceSaPDV.EditValue, 2)

        r("ART_ZAPREMINA") = 0D
        r("ART_KALOPOSTO") = 0D

        r("ART_GARANCIJA") = String.Empty
        r("ART_USLUGEPRIHOD") = txtKontoPrihoda.Text
        r("ART_PROIZVID") = String.Empty
        r("Proizvodjac") = String.Empty

        r("ART_UVOZNIK") = String.Empty
        r("Uvoznik") = String.Empty
        r("ART_ZEMLJAPORIJEKLA") = DBNull.Value
        r("DrzavaPorijekla") = String.Empty

        r("ART_TROSARINA") = 0D
        r("ART_PAKOVANJE") = 0D

        If Not ceUlaznefakture.Checked Then
            r("ART_DANITRAJANJA") = 0
        Else
            r("ART_DANITRAJANJA") = 1
        End If
        r("ART_DATUMPRIJAVE") = Now
        r("ART_POS_PLUKase") = 0
        r("ART_Aktivno") = ceAktivno.Checked
        r("ART_KAPACITETAMB") = 0
        r("ART_CIJENAAMB") = 0D
        r("ART_GRUPAUSLUGEREAL") = 0
        r("ART_VRSTAUSLUGEREAL") = 0
        r("ART_INSTRUKCIJE") = String.Empty
        r("ART_ZAMJENSKI") = String.Empty
        r("ART_MARKA") = cboTKU.EditValue
        r("ART_RANG") = String.Empty
        r("ART_BREND") = String.Empty
        r("ART_ORGBROJ") = String.Empty

        ' A parallel row for the grid's own table is filled with only the columns the grid shows,
        ' so the list updates without a reload.
        Dim rL As DataRow
        If isNew Then
            rL = dtMain.NewRow
        Else
            rL = dtMain.Rows.Find(txtSifra.Text)
            rL.AcceptChanges()
        End If
        rL("ART_USLUGEPRIHOD") = txtKontoPrihoda.Text
        rL("K_OPISKONTA") = lbnKontoPrihoda.Text
        rL("ART_SIFRA") = txtSifra.Text
        rL("ART_NAZIV") = txtNaziv.Text
        rL("ART_JM") = txtJM.Text
        rL("ART_TARIFA") = LookupTarifa.EditValue
        rL("ART_VRSTA") = "347"
        rL("CIJENABEZ") = FormatNumber(ceBezPDV.EditValue, gZ)
        rL("CIJENASA") = FormatNumber(ceSaPDV.EditValue, 2)
        rL("ART_AKTIVNO") = ceAktivno.Checked
        rL("ART_MARKA") = cboTKU.EditValue
        If Not ceUlaznefakture.Checked Then
            rL("ART_DANITRAJANJA") = 0
        Else
            rL("ART_DANITRAJANJA") = 1
        End If
        ' The save runs on a background thread so the form stays responsive. Being a background
        ' thread, it does not keep the process alive on exit.
        Dim cArtikalSnimi As New classArtikal(Me, Me.Name, True)
        snimiThread = New Thread(Sub() cArtikalSnimi.SnimiAsync(isNew, r))
        snimiThread.Name = "SnimiArtikal"
        snimiThread.IsBackground = True
        snimiThread.Start()
        ' A new grid row is added only after the save thread has started.
        If isNew Then
            dtMain.Rows.Add(rL)
            'Mora ovako jer se GView refreshuje sam nakon dodavanja stavke u Onaj threadu, pa je tako bolje. Ovo vazi i za Cijenovnik.
            myRowIndex = GView.LocateByValue(0, colART_SIFRA, txtSifra.Text)
        End If
        ' Re-selects the saved row: the new row's handle found just above, or the row that Izmjeni
        ' recorded.
        GView.SelectRow(myRowIndex)
        GView.FocusedRowHandle = myRowIndex
        Sviraj("STAVKA")
        LockBasicWindow(False)
        ButtonsEnabled()

    End Sub
    ''' <summary>
    ''' Receives the outcome of the background save. A non-empty numeric message is an LR number
    ''' (for example, "173" shows LR(173, -1)); any other non-empty message is shown as it is. After
    ''' an error, QueueArtikli is queued with argument 14.
    ''' </summary>
    Public Sub SnimiEnd(Sifra As String, newPLU As Integer, sMessage As String)
        Dim iLoc As Integer = 0
        iLoc = GView.LocateByValue(0, colART_SIFRA, Sifra)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage(sMessage)
            End If
            ThreadPool.QueueUserWorkItem(New WaitCallback(AddressOf classArtikal.QueueArtikli), 14)
        Else
            ' On success, a PLU number other than -1 is copied into the grid's row. The row must
            ' also be located in the grid, so a row hidden by the filter is not updated.
            If iLoc <> DevExpress.Data.DataController.InvalidRow AndAlso iLoc >= 0 Then
                If newPLU <> -1 Then
                    Dim rmain As DataRow = dtMain.Rows.Find(Sifra)
                    If rmain IsNot Nothing Then
                        rmain("ART_POS_PLUKASE") = newPLU
                        rmain.AcceptChanges()   'Zbog unutarnjeg DS tabele
                        dtMain.AcceptChanges()  'zbog lookup tabele u DS
                    End If
                End If
            End If
        End If

    End Sub

#End Region

#Region "Controls handling"

#Region "TextControls"

    ''' <summary>
    ''' Selects all text on entry. For the two price editors it also records the current value in
    ''' _oldValue, which their LostFocus handlers compare against.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNaziv.GotFocus, txtNaziv.GotFocus, LookupTarifa.GotFocus, txtJM.GotFocus, txtSifra.GotFocus, ceSaPDV.GotFocus, ceBezPDV.GotFocus, txtKontoPrihoda.GotFocus
        If sender.name = "ceBezPDV" Then
            _oldValue = ceBezPDV.EditValue
        ElseIf sender.name = "ceSaPDV" Then
            _oldValue = ceSaPDV.EditValue
        End If

        sender.SelectAll()

    End Sub
#End Region

    ''' <summary>
    ''' Opens the capture dialog modally. The chosen picture arrives through CaptureCallBack before
    ''' ShowDialog returns.
    ''' </summary>
    Private Sub lblImg_Click(sender As Object, e As EventArgs) Handles lblImg.Click
        Dim myCapFrm As New CaptureForm
        myCapFrm.SetCaptureCallBack = AddressOf CaptureCallBack
        Using frm As CaptureForm = myCapFrm
            frm.ShowDialog(Me)
            frm.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Pictures wider than 200 are scaled to width 200 with the same aspect ratio; for example,
    ''' 800x600 becomes 200x150. Assigning the image raises ImageChanged, so Snimi will re-encode
    ''' it.
    ''' </summary>
    Private Sub CaptureCallBack(ByVal Slika As Image)
        If Slika IsNot Nothing Then
            If Slika.Width > 200 Then
                Dim ZoomFactor As Double = Slika.Width / 200

                Dim fullSize_Image As Bitmap = New Bitmap(CInt(Slika.Width / ZoomFactor), CInt(Slika.Height / ZoomFactor))

                Using g As Graphics = Graphics.FromImage(fullSize_Image)
                    g.DrawImage(Slika, 0, 0, fullSize_Image.Width, fullSize_Image.Height)
                End Using

                Slika = fullSize_Image
            End If
            imgArtikal.Image = Slika
        End If
    End Sub

    ''' <summary>
    ''' Records the requested code in _retSifra and shows a loading text in the empty image box.
    ''' classLoadImage then loads the picture on a background thread and calls RefreshSlikaThreadEnd
    ''' when it finishes.
    ''' </summary>
    Public Sub RefreshSlikaThreadStart(ByVal Sifra As String)
        _retSifra = Sifra
        imgArtikal.Properties.NullText = "Slika se učitava...Molimo sačekajte..."
        Dim myLoadImage As New classLoadImage(Me, Sifra)
        RefreshSlikaThread = New Thread(AddressOf myLoadImage.RefreshSlika)
        RefreshSlikaThread.Name = "SlikaRefesh"
        RefreshSlikaThread.IsBackground = True
        RefreshSlikaThread.Start()
    End Sub
    ''' <summary>
    ''' Applies a loaded picture only if it belongs to the code requested last and the stream has
    ''' data. An empty message means success; any other message is shown as an error. The empty-box
    ''' text is restored in both cases.
    ''' </summary>
    Public Sub RefreshSlikaThreadEnd(ByVal MyMessage As String, ByVal RetSifra As String, ByVal ms As MemoryStream)

        If MyMessage = "" Then
            If RetSifra = _retSifra AndAlso ms IsNot Nothing AndAlso ms.Length > 0 Then
                lblImg.Text = LR(279, -1)
                imgArtikal.Image = Image.FromStream(ms)
            End If
        Else
            MsgBox("ERROR: Load Slika:" & MyMessage)
        End If
        imgArtikal.Properties.NullText = LR(2073, -1)

        ' Assigning the loaded image raised ImageChanged. Clearing the flag here keeps Snimi from
        ' treating a loaded picture as a user change.
        If RetSifra = _retSifra Then
            If RefreshSlikaThread.IsAlive Then RefreshSlikaThread.Abort()
            bSlikaPromjenjena = False
        End If
    End Sub

    Private Sub imgArtikal_ImageChanged(sender As Object, e As EventArgs) Handles imgArtikal.ImageChanged
        bSlikaPromjenjena = True
    End Sub
    ''' <summary>
    ''' Resolves the typed account number to its name. If no name is found, the account picker opens
    ''' with the typed text, searching by name when the text starts with "-" and by number
    ''' otherwise. Closing the picker without OK clears both fields. An empty box only clears the
    ''' name.
    ''' </summary>
    Private Sub txtKontoPrihoda_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtKontoPrihoda.LostFocus
        Dim txtControl As DevExpress.XtraEditors.TextEdit
        txtControl = CType(sender, DevExpress.XtraEditors.TextEdit)
        If Not String.IsNullOrWhiteSpace(txtControl.Text) Then
            cKonto = New classKonta(txtControl.Text)
            If Not String.IsNullOrWhiteSpace(cKonto.NazivKonta) Then
                lbnKontoPrihoda.Text = cKonto.NazivKonta
            Else
                Dim myForm As New KontniPlanForm
                myForm.SetKontaCallBack = AddressOf KontoCallback
                If txtControl.Text.StartsWith("-") Then
                    myForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    myForm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                myForm.PosiljalacVrijednost = txtControl.Text
                Dim result As System.Windows.Forms.DialogResult = myForm.ShowDialog(Me)
                If result <> DialogResult.OK Then
                    txtControl.Text = ""
                    lbnKontoPrihoda.Text = ""
                End If
                myForm.Close()
                myForm.Dispose()
            End If
            cKonto.Dispose()
        Else
            lbnKontoPrihoda.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Called by KontniPlanForm with the picked account. Only the number and the first name are
    ''' used.
    ''' </summary>
    Private Sub KontoCallback(konto As String, naziv As String, naziv2 As String, tipKonta As String)
        txtKontoPrihoda.Text = konto
        lbnKontoPrihoda.Text = naziv
    End Sub
    ''' <summary>
    ''' Recalculates the price with tax from the net price, and only when the value changed and is
    ''' not zero. Tariff "E" multiplies by 1.17; other tariffs use TAR_POSTO from the cached tariff
    ''' row, and an unknown tariff copies the value. For example, 100 becomes 117.00 under "E", or
    ''' 110.00 with a TAR_POSTO of 10. The result is rounded to 2 decimals.
    ''' </summary>
    Private Sub ceBezPDV_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles ceBezPDV.LostFocus

        If _oldValue IsNot Nothing Then
            If CDec(_oldValue) <> ceBezPDV.EditValue AndAlso ceBezPDV.EditValue <> 0D Then
                If LookupTarifa.EditValue = "E" Then
                    ceSaPDV.EditValue = ceBezPDV.EditValue * 1.17D
                Else
                    Dim row As DataRow = classTarife.cacheTarife.Rows.Find(LookupTarifa.EditValue)
                    If row IsNot Nothing Then
                        ceSaPDV.EditValue = ceBezPDV.EditValue * (1 + row("TAR_POSTO") / 100)
                    Else
                        ceSaPDV.EditValue = ceBezPDV.EditValue
                    End If
                End If
                ceSaPDV.EditValue = FMDec(ceSaPDV.EditValue, 2)
            End If
        End If

    End Sub
    ''' <summary>
    ''' The inverse of the net-to-gross calculation: it divides by the same factor, so 117 under "E"
    ''' gives 100. Unlike the forward direction, the result is not passed through FMDec here.
    ''' </summary>
    Private Sub ceSaPDV_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles ceSaPDV.LostFocus
        If _oldValue IsNot Nothing Then
            If CDec(_oldValue) <> ceSaPDV.EditValue AndAlso ceSaPDV.EditValue <> 0D Then
                If LookupTarifa.EditValue = "E" Then
                    ceBezPDV.EditValue = ceSaPDV.EditValue / 1.17D
                Else
                    Dim row As DataRow = classTarife.cacheTarife.Rows.Find(LookupTarifa.EditValue)
                    If row IsNot Nothing Then
                        ceBezPDV.EditValue = ceSaPDV.EditValue / (1 + row("TAR_POSTO") / 100)
                    Else
                        ceBezPDV.EditValue = ceSaPDV.EditValue
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the transfer button only in multi-select mode. It then reloads the grid so that
    ''' PopulateGrid adds or hides the check-mark column.
    ''' </summary>
    Private Sub ceViseStavki_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ceViseStavki.CheckedChanged
        If ceViseStavki.Checked Then
            btnPrenos.Visible = True
        Else
            btnPrenos.Visible = False
        End If
        PopulateGrid()
    End Sub
    Private Sub btnPrenos_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrenos.Click
        SetHourGlass(True)
        Prenesi()
        SetHourGlass(False)
    End Sub
    ''' <summary>
    ''' Opens the code-change dialog with the current code. When a change is confirmed, the dialog
    ''' reports the new code through ZamjenaSifreCallBack.
    ''' </summary>
    Private Sub btnZamjenaSifre_Click(sender As Object, e As EventArgs) Handles btnZamjenaSifre.Click
        Dim myPrijenosForm As New PrijenosGrupeForm
        myPrijenosForm.StaraSifra = txtSifra.Text
        myPrijenosForm.Posiljalac = PrijenosGrupeForm.Posiljaoc.Artikli
        myPrijenosForm.SetArtikalCallBack = AddressOf ZamjenaSifreCallBack
        Using frm As PrijenosGrupeForm = myPrijenosForm
            frm.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Writes the new code, trimmed and uppercased, into the grid's data row at myRowIndex, which
    ''' Izmjeni set. It then leaves the editor without calling Snimi.
    ''' </summary>
    Private Sub ZamjenaSifreCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Int16)
        Sifra = Sifra.Trim.ToUpper
        GView.GetDataRow(myRowIndex).Item("ART_SIFRA") = Sifra
        Sviraj("DODAJ")
        LockBasicWindow(False)
    End Sub

#End Region

End Class
