' Shows a master grid of document headers (GVZag) and a detail grid of items (GVSta) for the
' focused header, and drives the item entry panel. On load, captions are set, the year lookup is
' filled, and headers are fetched on a background thread. PopulateGridZagPrekoKlaseCallBack
' receives that table and posts UpdateGridZagThreadSafe to the UI thread to bind it. isLoading
' stays True until that callback runs, so focus changes during the first binding do not fetch
' items. After that, each change of the focused header reloads items through PopulateGridStavke,
' and ButtonsEnabled follows each load so buttons match the current row counts.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Threading
Imports DevExpress.XtraEditors.Controls

Partial Public Class PomocniDokumentiForm
    Inherits DevExpress.XtraEditors.XtraForm

    Property SviBarKodovi As colArtikalBarKodovi

#Region "Private Variables"
    ''' <summary>
    ''' Starts True and is set True again in Load; only PopulateGridZagPrekoKlaseCallBack clears it,
    ''' so GVZag_FocusedRowChanged ignores focus changes until the first asynchronous header load
    ''' has delivered its table.
    ''' </summary>
    Private isLoading As Boolean = True

    Private putDoXMLFaz As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_PomDokZag.xml"
    Private putDoXMLFas As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_PomDokSta.xml"

    ''' <summary>
    ''' Both tables are replaced, not refilled, by every load, and each new table gets its primary
    ''' key (PZ_ID or PS_ID) set right after it is loaded.
    ''' </summary>
    Private dtZag As New DataTable
    Private dtSta As New DataTable
    ''' <summary>
    ''' Backs the year lookup; PopulateCboGodina clears and rebuilds its columns and rows.
    ''' </summary>
    Private xDTGodine As DataTable = New DataTable("Godine")
    Private bDodaoGodineKol As Boolean = False
    Private unosBezProvjere As Boolean = False

    'BAR CODE SCANNER 
    Private _tmpBarKod As String = ""

#End Region


#Region "Private Subs & Functions"


    ''' <summary>
    ''' The Nothing checks guard the tables, because a load can replace either reference with
    ''' whatever table it returns.
    ''' </summary>
    Private Sub PomocniDokumentiForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If dtZag IsNot Nothing Then
            dtZag.Clear()
            dtZag.Dispose()
        End If
        If dtSta IsNot Nothing Then
            dtSta.Clear()
            dtSta.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' PopulateCboGodina must run before the header load, because PopulateGridZagPrekoKlaseAsync
    ''' reads cboGodina.EditValue to pick the year.
    ''' </summary>
    Private Sub PomocniDokumentiForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        Call Resursi()
        PopulateCboGodina()
        PopulateGridZagPrekoKlaseAsync()
    End Sub
    ''' <summary>
    ''' The help topic depends on the storage type, and any type other than the two listed falls to
    ''' the third topic.
    ''' </summary>
    Private Sub PomocniDokumentiForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case vrstaSkladista
            Case VrsteSkladista.VeleprodajnoSkladiste
                HelpPoziv(1217)
            Case VrsteSkladista.MaloprodajnoSkladiste
                HelpPoziv(1320)
            Case Else
                HelpPoziv(1418)
        End Select
        ' Cancelling the event stops the default help-button behaviour once the topic has been
        ' opened.
        e.Cancel = True
    End Sub


    Sub New()

        ' This call is required by the InitializeComponent method.
        InitializeComponent()

        LoadUserSettings()

        ' Add any initialization after the InitializeComponent() call.
        SCC.Dock = DockStyle.Fill
        ' Both panels sit at the origin and fill the whole client area, so they overlap
        ' completely.
        pnlZag.Location = New Point(0, 0)
        pnlSta.Location = New Point(0, 0)
        pnlZag.Size = New System.Drawing.Size(ClientSize.Width, ClientSize.Height)
        pnlSta.Size = New System.Drawing.Size(ClientSize.Width, ClientSize.Height)
        ' The offline cache structure is built only once; btnSnimiSta_Click later clones its
        ' tblPomSta table when the item grid has no table bound yet.
        If classRMServOffline.cachoPomDok_Created = False Then
            classRMServOffline.CreatePomDokStructure()
        End If

        ' gK sets the number of quantity decimals for display, editing and the mask; for example,
        ' gK = 3 gives "n3", so 1234.5 shows with three decimals as 1,234.500, with separators
        ' depending on the culture.
        colPS_KOLICINA.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.EditFormat.FormatString = "n" & gK
        ceKolicina.Properties.Mask.EditMask = "n" & gK
        ceKolicina.Properties.Precision = gK
    End Sub

    Private Sub Resursi()
        Me.Text = LR(2921, -1)
        colPZ_DOK.Caption = LR(369, -1)
        colPZ_DATDOK.Caption = LR(261, -1)
        colPZ_NASLOV.Caption = LR(336, -1)
        ' The "#" suffix keeps the partner number column apart from the partner name column, which
        ' uses the same resource text.
        colPZ_PARTNER.Caption = LR(452, -1) & "#"
        colPARTNERNAZIV.Caption = LR(452, -1)
        colPZ_STATUS.Caption = LR(462, -1)
        colPS_SIFRA.Caption = LR(181, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_JM.Caption = LR(338, -1)
        colART_GRUPA.Caption = LR(341, -1) & " #"
        colPS_KOLICINA.Caption = LR(929, -1)
        colPS_UNESENIBARKOD.Caption = LR(339, -1)
        colAGP_NAZIV.Caption = LR(341, -1)
        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)
        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)
        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)
        btnIzlaz.Text = LR(56, 0)
        btnSnimiIzgled.Caption = LR(61, -1)
        btnDefaultIzgled.Caption = LR(62, -1)
        btnProvjeraArtikala.Caption = LR(2924, -1)
        btnDodajPostojecemArtiklu.Caption = LR(3012, -1)
        btnLabelePrint.Caption = LR(1459, -1)
        btnUnosBezProvjereSifre.Caption = LR(3037, -1)
        btnServisRaspodjeleLagera.Caption = LR(3161, -1)
        btnDeklaracijeExportCSV.Caption = "Export za Deklaracije CSV"
        GroupControl2.Text = LR(462, -1)

        chkSamoNeRealizirani.Text = LR(2406, -1)
        btnSnimiZag.Text = LR(162, 0)
        btnOtkaziZag.Text = LR(15, 0)
        lblBroj.Text = LR(444, -1)
        lblDatum.Text = LR(445, -1)
        lblNapomena.Text = LR(290, -1)
        lblNaslov.Text = LR(336, -1)
        lblPartner.Text = LR(452, -1)
        ceStatus.Text = LR(462, -1)
        btnSnimiSta.Text = LR(162, 0)
        ' The doubled ampersand is shown as one literal "&" rather than being taken as a mnemonic
        ' marker.
        btnSnimiStaZatvori.Caption = LR(162, 0) & " && " & LR(244, -1)
        btnOtkaziSta.Text = LR(15, 0)
        lblSifra.Text = LR(181, -1)
        lblKolicina.Text = LR(929, -1)
        lblUneseniBarkod.Text = LR(339, -1)

        colSKLADISTE.Caption = LR(1040, -1)
        colStanje.Caption = LR(921, -1)
        colUlazi.Caption = LR(209, -1)
        colPREDRACUNI.Caption = LR(1499, -1)
        colIZLAZI.Caption = LR(56, -1)
        colRASPOLOZIVO.Caption = LR(1500, -1)
        colPREUZETO.Caption = LR(780, -1)
        cm_RaspolozivostArtikla.Text = LR(2255, -1)
        cm_RaspolozivostSvih.Text = LR(2255, -1)

        ' The Code128 label and field start hidden and are shown only when the licence check
        ' passes.
        If ImaLicencuCyteRen() Then
            lblCode128.Visible = True
            txtCode128.Visible = True
        End If
    End Sub


    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        ' Integer.MinValue is the grid's new-item row handle, so only that row's indicator gets a
        ' semi-transparent red fill (alpha 100) and a red outline.
        If e.RowHandle = Integer.MinValue Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            'Basic
            Dim r As Rectangle = e.Bounds
            Using b As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(b, r)
            End Using
            'Make some changes
            r.Height -= 1
            ' Shrinking the rectangle by one pixel keeps the outline's right and bottom edges
            ' inside the indicator bounds.
            r.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
    End Sub

    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If isLoading = False Then
            ' Negative handles, such as group rows or no focused row, empty the item grid instead
            ' of querying with a missing PZ_ID.
            If GVZag.FocusedRowHandle >= 0 Then
                PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, colPZ_ID))
            Else
                GCSta.DataSource = Nothing
            End If
        End If
    End Sub

    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode

            Case Keys.Enter
                Call IzmjeniZaglavlje()
            Case Keys.Delete
                Call BrisiZaglavlje()
        End Select
    End Sub

    Private Sub GVSta_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = Integer.MinValue Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            'Basic
            Dim r As Rectangle = e.Bounds
            Using b As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(b, r)
            End Using
            'Make some changes
            r.Height -= 1
            r.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
        ' Data rows are numbered from one, so row handle 0 shows "1".
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString()
        End If

    End Sub

    Private Sub GVSta_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GVSta.RowStyle
        Dim View As GridView = CType(sender, GridView)
        If e.RowHandle >= 0 Then
            ' Rows with an empty article code get a GhostWhite-to-LightSalmon gradient, which
            ' marks them for attention.
            If String.IsNullOrEmpty(View.GetRowCellValue(e.RowHandle, colPS_SIFRA)) = True Then
                e.Appearance.BackColor = Color.GhostWhite
                e.Appearance.BackColor2 = Color.LightSalmon
            End If
        End If

    End Sub

    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call IzmjeniStavku(True)
            Case Keys.Delete
                Call BrisiStavku()
        End Select

    End Sub

    ''' <summary>
    ''' The current mouse position is converted to grid coordinates and hit-tested, and only data
    ''' rows (handle of 0 or more) open editing, so double-clicks on headers, group rows or empty
    ''' space do nothing.
    ''' </summary>
    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        Dim downHitInfo As GridHitInfo = Nothing
        Dim downPt = (TryCast(sender, Control)).PointToClient(MousePosition)
        downHitInfo = GVSta.CalcHitInfo(downPt)

        If downHitInfo.RowHandle >= 0 Then
            Dim row = GVSta.GetDataRow(downHitInfo.RowHandle)
            If row IsNot Nothing Then
                IzmjeniStavku(True)
            End If
        End If
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        Dim downHitInfo As GridHitInfo = Nothing
        Dim downPt = (TryCast(sender, Control)).PointToClient(MousePosition)
        downHitInfo = GVZag.CalcHitInfo(downPt)

        If downHitInfo.RowHandle >= 0 Then
            Dim row = GVZag.GetDataRow(downHitInfo.RowHandle)
            If row IsNot Nothing Then
                IzmjeniZaglavlje()
            End If
        End If
    End Sub
    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown
        ' A right-click on a column header opens the custom column menu, and a left-click stores
        ' its hit information for later drag handling.
        If e.Button = MouseButtons.Right Then
            gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))
        ElseIf e.Button = MouseButtons.Left Then
            dragHitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = MouseButtons.Right Then
            gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub

    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        ' The menu is built and shown only when the hit lands on a column header; every other area
        ' keeps the default behaviour.
        If hi.HitTest = GridHitTest.Column Then
            Dim x2 As BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            x2.Init(hi)
            x2.Show(hi.HitPoint)
            Return
        End If
    End Sub

    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim x2 As BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            x2.Init(hi)
            x2.Show(hi.HitPoint)
            Return
        End If
    End Sub

    ''' <summary>
    ''' Loads headers on the UI thread. Unlike the asynchronous path, it also passes a realization
    ''' flag: 0 when "only unrealized" is checked and 1 otherwise.
    ''' </summary>
    Private Sub PopulateGridZagSync()

        SetHourGlass(True)


        Dim cmbRealizirani As Byte = 0
        If chkSamoNeRealizirani.Checked = False Then
            cmbRealizirani = 1
        End If
        ' Falls back to the current year when the lookup value is not numeric, for example before
        ' the year list has been filled.
        Dim cmGodina As Short = Date.Now.Year

        If IsNumeric(cboGodina.EditValue) Then
            cmGodina = cboGodina.EditValue
        End If

        dtZag = classRMZag.PopulateGridZagPomocniDokumenti(cmbRealizirani, cmGodina)
        dtZag.PrimaryKey = New DataColumn() {dtZag.Columns("PZ_ID")}
        Me.GCZag.DataSource = dtZag

        Call GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            ' Focusing row 0 raises FocusedRowChanged, which loads the first header's items once
            ' isLoading is False.
            Me.GVZag.FocusedRowHandle = 0
            Me.GVZag.SelectRow(0)
        End If

        Call ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    'MULTI THREADING
    Private Sub PopulateGridZagPrekoKlaseAsync()

        ' The hourglass is turned on here and stays on until UpdateGridZagThreadSafe turns it off
        ' on the UI thread.
        SetHourGlass(True)

        ' The year is read on the UI thread before the worker starts, so the lambda captures a
        ' plain value and never touches the lookup control.
        Dim cmGodina As Short = Date.Now.Year
        If IsNumeric(cboGodina.EditValue) Then
            cmGodina = cboGodina.EditValue
        End If
        clAsync = New classRMAsync(Me, Me.Name, "Zag")

        ' The worker is a background thread, so it does not keep the process alive when the
        ' application exits; its assignment to dtZag happens on that thread.
        populateThread = New Threading.Thread(Sub() dtZag = clAsync.PopulateGridZagPomocniDokumenti(cmGodina))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()
    End Sub
    ''' <summary>
    ''' Can be called from the worker thread. BeginInvoke posts the grid binding to the thread that
    ''' owns the control, because grid properties must not be set from another thread.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(myDT As DataTable, msg As String)
        ' isLoading is cleared before the binding is posted, so the focus change in
        ' UpdateGridZagThreadSafe loads the first header's items.
        isLoading = False
        'MULTI THREADING
        Me.dtZag = myDT
        dtZag.PrimaryKey = New DataColumn() {dtZag.Columns("PZ_ID")}

        GCZag.BeginInvoke(New MethodInvoker(AddressOf UpdateGridZagThreadSafe))
    End Sub
    ''' <summary>
    ''' Runs on the UI thread. It binds the headers, focuses and selects the first row when there is
    ''' one, disposes the async helper, and then updates the buttons and the hourglass.
    ''' </summary>
    Private Sub UpdateGridZagThreadSafe()
        Me.GCZag.DataSource = dtZag
        GVZag.ClearSelection()

        If dtZag.Rows.Count > 0 Then
            Me.GVZag.FocusedRowHandle = 0
            Me.GVZag.SelectRow(0)
        End If

        If clAsync IsNot Nothing Then
            clAsync.Dispose()
        End If
        Call ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' The guard checks the header grid's state rather than ZagID. If there are no header rows, or
    ''' the new-item row is focused, the item grid is emptied instead of loaded.
    ''' </summary>
    Private Sub PopulateGridStavke(ByVal ZagID As Integer)
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> Integer.MinValue Then
            dtSta = classServisiRM.PopulateStaPomocniDokumenti(ZagID)
            dtSta.PrimaryKey = New DataColumn() {dtSta.Columns("PS_ID")}
            Me.GCSta.DataSource = dtSta
            GVSta.ClearSelection()
            If dtSta.Rows.Count > 0 Then
                Me.GVSta.SelectRow(0)
                Me.GVSta.FocusedRowHandle = 0
            End If
        Else
            GCSta.DataSource = Nothing

        End If
        Call ButtonsEnabled()
    End Sub


    ''' <summary>
    ''' Seeds one row with gUserGodina as a fallback. If the service returns any years, the seed is
    ''' dropped and the returned rows are merged in, so the returned table needs DD and Naziv
    ''' columns to fill the lookup.
    ''' </summary>
    Private Sub PopulateCboGodina()
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()
        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))

        Dim xRow As DataRow

        xRow = xDTGodine.NewRow
        xRow("DD") = gUserGodina
        xRow("Naziv") = LR(1004, -1) & " " & gUserGodina
        xDTGodine.Rows.Add(xRow)

        Dim xDT As New DataTable
        xDT = classServisiRM.PomDok_PopulateCBOGodine()
        If xDT.Rows.Count > 0 Then
            xDTGodine.Rows.Clear()
            xDTGodine.Merge(xDT)
        End If

        xDT.Dispose()
        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"

        Dim lui As LookUpColumnInfo = New LookUpColumnInfo("Naziv", "Naziv", 70)
        ' Columns are added on every call, so this method is meant to run once per form, as it
        ' does from Load.
        cboGodina.Properties.Columns.Add(lui)
        ' The first row is selected, which is either the service's first year or the gUserGodina
        ' fallback.
        cboGodina.EditValue = xDTGodine.Rows(0).Item("DD")
    End Sub

    ''' <summary>
    ''' Creating a header is always allowed. Header actions need at least one header row, and item
    ''' actions (edit, print, article check) need at least one item row.
    ''' </summary>
    Private Sub ButtonsEnabled()

        btnNovoZaglavlje.Enabled = True
        If GVZag.RowCount > 0 Then
            btnIzmjeniZaglavlje.Enabled = True
            btnServisi.Enabled = True
            btnNovaStavka.Enabled = True
        Else
            btnIzmjeniZaglavlje.Enabled = False
            btnServisi.Enabled = False
            btnNovaStavka.Enabled = False
        End If

        If GVSta.RowCount > 0 Then
            btnIzmjeniStavku.Enabled = True
            btnPrint.Enabled = True
            btnProvjeraArtikala.Enabled = True
        Else
            btnIzmjeniStavku.Enabled = False
            btnPrint.Enabled = False
            btnProvjeraArtikala.Enabled = False
        End If

    End Sub


    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        Dim ret As Boolean = SnimiStavku()
        If ret Then
            Call Sviraj("STAVKA")

            ' After saving a new item, the item grid may still have no table, for example for the
            ' first item of a header. In that case an empty clone of the cached tblPomSta schema
            ' is bound before entry continues with another new item.
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMServOffline.cachoPomDok.Tables("tblPomSta").Clone
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                NovaStavka(False)
            Else
                ' When editing, a save moves to the next row. If the focused handle does not
                ' change, the row was the last one, so the panel closes; otherwise the next row
                ' opens for editing.
                Dim row As Integer = GVSta.FocusedRowHandle
                GVSta.MoveNext()
                If row = GVSta.FocusedRowHandle Then
                    SwitchControls(False)
                    LockBasicWindow(0)
                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    IzmjeniStavku(False)
                End If
            End If
            ButtonsEnabled()
        End If
    End Sub

    Private Sub btnSnimiStaZatvori_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick
        Dim ret As Boolean = SnimiStavku()
        If ret Then
            Call Sviraj("STAVKA")

            ' For a new item, the grid is refreshed and the saved row is found by staId in PS_ID
            ' so it can be selected. The panel always closes afterwards.
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMServOffline.cachoPomDok.Tables("tblPomSta").Clone
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If

                GCSta.RefreshDataSource()
                myFasRowIndex = GVSta.LocateByValue(0, colPS_ID, staId)
                GVSta.SelectRow(myFasRowIndex)
            End If
            ButtonsEnabled()
            SwitchControls(False)
            LockBasicWindow(0)
        End If
    End Sub

    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ' Clears the entry fields before leaving edit mode, so the next new or edited item starts
        ' with empty fields.
        Call ClearStavke()
        SwitchControls(False)
        LockBasicWindow(0)

        Call Sviraj("OTKAZ")
    End Sub

    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZaglavlje()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' The sound plays before closing; FormClosed then clears and disposes both tables.
        Call Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

#End Region

End Class
