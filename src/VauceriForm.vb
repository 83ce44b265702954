' Shows a master grid (GVZag over dtZag) and a detail grid (GVSta over dtSta), both filled through
' classVauceri; focusing a GVZag row reloads GVSta with that row's VZ_ID. Editing happens in
' overlay panels (pnlZag, pnlSta) that LockBasicWindow shows over the hidden splitter, and the
' fields isNew, ZagID, StaID and the row indexes tie the editor to the chosen row. For that reason
' NovoZaglavlje, IzmjeniZaglavlje, NovaStavka or IzmjeniStavku must run before SnimiZaglavlje or
' SnimiStavku reads them. A save validates the input, changes the local DataTable at once and
' starts a background thread that calls classVauceri. SnimiZagEnd and SnimiStaEnd take the old ID,
' the new ID and a message, then either write the new ID into the row or delete the row and report
' the error. Grid layouts are kept in two XML files under MyDocuments, and window size, location
' and splitter position go to GetUser.UserSettings under keys of the form
' "UserID|FormName|Setting".
Imports System
Imports System.IO
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Base

Public Class VauceriForm
    ''' <summary>
    ''' Stays True until Load has filled the lists, and is briefly set True again in SnimiZaglavlje;
    ''' while it is True, GVZag_FocusedRowChanged does nothing, so GVSta is not reloaded.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Paths of the saved GVZag and GVSta layouts, built in New before LoadUserSettings reads them.
    ''' </summary>
    Private putDoXMLFaz As String = ""
    Private putDoXMLFas As String = ""
    ''' <summary>
    ''' cboTip is filled from this array in order, and the selected index is what gets stored as
    ''' VZ_TIP; index 1 is the one SnimiZaglavlje limits to 99.9, so reordering the array changes
    ''' the meaning of stored values.
    ''' </summary>
    Private nizNacina() As String = {LR(1308, -1), LR(202, -1)}
    ''' <summary>
    ''' Set True by NovoZaglavlje/NovaStavka and False by IzmjeniZaglavlje/IzmjeniStavku; the save
    ''' methods use it to choose between NewRow and Rows.Find, and the save button handlers read it
    ''' again after saving.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' ID of the record being edited; for a new record it comes from NewInt() and serves as the old
    ''' ID that the End callbacks later replace with newID.
    ''' </summary>
    Private ZagID As Integer
    Private StaID As Integer
    ''' <summary>
    ''' Row handles of the row being edited, used to restore focus after saves and deletes.
    ''' </summary>
    Private myFazRowIndex As Integer
    Private myFasRowIndex As Integer
    ''' <summary>
    ''' Replaced on every populate; each populate sets a primary key on it so that Rows.Find by ID
    ''' works in the save methods.
    ''' </summary>
    Private dtZag As New DataTable
    Private dtSta As New DataTable
    Private cPartner As classPartneri
    ''' <summary>
    ''' Holds the most recently started save or import thread and is overwritten by the next one.
    ''' </summary>
    Private SnimiThread As Thread
    Private dragHitInfo As GridHitInfo = Nothing
    ''' <summary>
    ''' Text of txtIzdavac when it got focus; txtIzdavac_Validating skips the partner lookup if the
    ''' text is unchanged.
    ''' </summary>
    Private oldKupac As String = ""

#Region "Konstruktor - destruktor"
    ''' <summary>
    ''' The order matters: cboTip must have its items before ClearZaglavlje sets SelectedIndex 0,
    ''' and isLoading is cleared before PopulateGridZaglavlja so the change of focus there can reach
    ''' PopulateGridStavke.
    ''' </summary>
    Private Sub VauceriForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Resursi()
        PopulateCboNacina()
        PopulateGridSkladista()
        isLoading = False
        PopulateGridZaglavlja()
    End Sub

    ''' <summary>
    ''' Clears and disposes both grid tables when the form closes.
    ''' </summary>
    Private Sub VauceriForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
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
    ''' The XML paths are built before LoadUserSettings reads them, and the panels are sized
    ''' afterwards so they match any restored ClientSize. The shared classVauceri structure is
    ''' created only once; btnSnimiSta_Click later clones its tblVauceriSta table.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_VaucerZag" & ".xml"
        putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_VaucerSta" & ".xml"
        LoadUserSettings()
        SCC.Dock = DockStyle.Fill
        pnlZag.Location = New Point(0, 0)
        pnlSta.Location = New Point(0, 0)
        pnlZag.Size = New Size(Me.ClientSize.Width, Me.ClientSize.Height)
        pnlSta.Size = New Size(Me.ClientSize.Width, Me.ClientSize.Height)
        If Not classVauceri.cachoVauceheri_Created Then
            classVauceri.CreateVauceriStructure()
        End If
    End Sub
#End Region

#Region "Resursi"
    ''' <summary>
    ''' Sets the form, column, label and button texts from LR by number; the import button is the
    ''' one caption given as fixed text.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(3176, -1)
        colVZ_NAZIV.Caption = LR(336, -1)
        colPartner.Caption = LR(2286, -1)
        colVZ_IZDAVACID.Caption = LR(2286, -1) & " ID"
        colVZ_VRIJEDIOD.Caption = LR(2410, -1)
        colVZ_VRIJEDIDO.Caption = LR(3177, -1)
        colVZ_VRIJEDNOST.Caption = LR(1308, -1)
        colVZ_TIP.Caption = LR(2637, -1)
        colVZ_SKLADISTA.Caption = LR(1040, -1)
        colVS_SERBR.Caption = LR(1273, -1)
        colVS_KOLICINA.Caption = LR(929, -1)
        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)
        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)
        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)
        btnIzlaz.Text = LR(56, 0)
        btnSnimiIzgled.Caption = LR(61, 0)
        btnDefaultIzgled.Caption = LR(62, 0)
        btnImportSerijskihBrojeva.Caption = "Import serijskih brojeva"
        btnSnimiZag.Text = LR(162, 0)
        btnOtkaziZag.Text = LR(15, 0)
        lblNaziv.Text = LR(336, -1)
        lblIzdavac.Text = LR(2286, -1)
        lblVrijediOd.Text = LR(2410, -1)
        lblVrijediDo.Text = LR(3177, -1)
        lblVrijednost.Text = LR(1308, -1)
        lblTip.Text = LR(2637, -1)
        lblSerBr.Text = LR(1273, -1)
        lblKolicina.Text = LR(929, -1)
        btnSnimiSta.Text = LR(162, 0)
        btnOtkaziSta.Text = LR(15, 0)
        colSKL_ID.Caption = LR(1040, -1)
        colSKL_NAZIV.Caption = LR(336, -1)
        GViewSklad.ViewCaption = LR(1040, -1) & "/" & LR(1041, -1)
    End Sub
#End Region

#Region "Manipulacija form elementima"
    ''' <summary>
    ''' The edit, new-item and import buttons need at least one GVZag row, and item editing and
    ''' printing need at least one GVSta row. NovoZaglavlje, IzmjeniZaglavlje and NovaStavka check
    ''' these Enabled flags, so this method also gates the keyboard and double-click paths.
    ''' </summary>
    Private Sub ButtonsEnabled()
        btnNovoZaglavlje.Enabled = True
        If GVZag.RowCount > 0 Then
            btnIzmjeniZaglavlje.Enabled = True
            btnServisi.Enabled = True
            btnNovaStavka.Enabled = True
            btnImportSerijskihBrojeva.Enabled = True
        Else
            btnIzmjeniZaglavlje.Enabled = False
            btnServisi.Enabled = False
            btnNovaStavka.Enabled = False
            btnImportSerijskihBrojeva.Enabled = False
        End If
        If GVSta.RowCount > 0 Then
            btnIzmjeniStavku.Enabled = True
            btnPrint.Enabled = True
        Else
            btnIzmjeniStavku.Enabled = False
            btnPrint.Enabled = False
        End If
    End Sub
#End Region

#Region "Popunjavanja"
    ''' <summary>
    ''' The warehouse table is wrapped in a DataView, and PostaviOdabranaSkladista casts
    ''' GCSklad.DataSource back to DataView, so that shape must be kept.
    ''' </summary>
    Private Sub PopulateGridSkladista()
        Dim ds As New Data.DataSet("Sklad")

        ds = classSklad.PopulateGridSkladZaArtikle(GetUser.UserID, False)
        If ds IsNot Nothing Then
            Dim view As New DataView(ds.Tables(0))
            GCSklad.DataSource = view
        Else
            GCSklad.DataSource = Nothing
        End If
    End Sub
#End Region

#Region "Grid Zaglavlja"
    ''' <summary>
    ''' Only the new-item row's indicator is custom drawn: the default painter runs first, then a
    ''' semi-transparent red fill (alpha 100) and a red border. The border is shrunk by one pixel
    ''' because DrawRectangle draws one pixel wider and taller than the rectangle.
    ''' </summary>
    Private Sub GVZag_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If e.RowHandle = GridControl.NewItemRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Graphics.FillRectangle(br, r)
            End Using
            r.Height -= 1
            r.Width -= 1
            e.Graphics.DrawRectangle(Pens.Red, r)
        End If
    End Sub
    ''' <summary>
    ''' Loads the items of the newly focused row; negative handles, such as group rows or the
    ''' new-item row, clear GVSta instead.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If isLoading Then Exit Sub
        If GVZag.FocusedRowHandle >= 0 Then
            PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, colVZ_ID))
        Else
            GCSta.DataSource = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Enter edits the focused row and Delete removes all selected rows after confirmation.
    ''' </summary>
    Private Sub GVZag_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : IzmjeniZaglavlje()
            Case Keys.Delete : BrisiZaglavlje()
        End Select
    End Sub
#End Region

#Region "GridView Stavke"
    ''' <summary>
    ''' Same indicator drawing as GVZag_CustomDrawRowIndicator.
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = GridControl.NewItemRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Graphics.FillRectangle(br, r)
            End Using
            r.Height -= 1
            r.Width -= 1
            e.Graphics.DrawRectangle(Pens.Red, r)
        End If
    End Sub
    ''' <summary>
    ''' Enter goes through the button path (True), so the editor panel opens and GCSta is moved into
    ''' it.
    ''' </summary>
    Private Sub GVSta_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : IzmjeniStavku(True)
            Case Keys.Delete : BrisiStavku()
        End Select
    End Sub
#End Region

#Region "Grid Events"
    ''' <summary>
    ''' Converts the screen mouse position into grid coordinates and opens the editor only for a
    ''' data row (handle &gt;= 0 with a DataRow), so clicks on headers, group rows or empty space
    ''' are ignored.
    ''' </summary>
    Private Sub GCSta_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GCSta.DoubleClick
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        hi = Me.GVSta.CalcHitInfo((TryCast(sender, System.Windows.Forms.Control)).PointToClient(System.Windows.Forms.Control.MousePosition))
        If hi.RowHandle >= 0 Then
            Dim row As System.Data.DataRow = Me.GVSta.GetDataRow(hi.RowHandle)
            If row Is Nothing Then
                Return
            End If
            IzmjeniStavku(True)
        End If
    End Sub
    Private Sub GCZag_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GCZag.DoubleClick
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        hi = Me.GVZag.CalcHitInfo((TryCast(sender, System.Windows.Forms.Control)).PointToClient(System.Windows.Forms.Control.MousePosition))
        If hi.RowHandle >= 0 Then
            Dim row As System.Data.DataRow = Me.GVZag.GetDataRow(hi.RowHandle)
            If row Is Nothing Then
                Return
            End If
            IzmjeniZaglavlje()
        End If
    End Sub
    ''' <summary>
    ''' A right click opens the custom menu only over a column filter button; a left click stores
    ''' the hit info.
    ''' </summary>
    Private Sub GVZag_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GVZag.MouseDown
        If e.Button = MouseButtons.Right Then
            gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New System.Drawing.Point(e.X, e.Y)))
        ElseIf e.Button = MouseButtons.Left Then
            dragHitInfo = GVZag.CalcHitInfo(New System.Drawing.Point(e.X, e.Y))
        End If
    End Sub
    Private Sub GVSta_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = MouseButtons.Right Then
            gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New System.Drawing.Point(e.X, e.Y)))
        End If
    End Sub
    ''' <summary>
    ''' Builds a GridViewGoreLijevoMenu for GVZag and shows it at the clicked point when the filter
    ''' button was hit.
    ''' </summary>
    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.ColumnFilterButton Then
            Dim m As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            m.Init(hi)
            m.Show(hi.HitPoint)
        End If
    End Sub
    ''' <summary>
    ''' Same as gvZagPokaziMenuGoreLijevo, for GVSta.
    ''' </summary>
    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.ColumnFilterButton Then
            Dim m As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            m.Init(hi)
            m.Show(hi.HitPoint)
        End If
    End Sub
#End Region

#Region "Popunjavanje Grid Zaglavlja"
    ''' <summary>
    ''' VZ_ID becomes the primary key so SnimiZaglavlje can use Rows.Find. When the list is empty no
    ''' row gets focus, so PopulateGridStavke(-1) is called directly to load the empty item list.
    ''' </summary>
    Private Sub PopulateGridZaglavlja()
        SetHourGlass(True)
        dtZag = classVauceri.PopulateGridZag()
        dtZag.PrimaryKey = New System.Data.DataColumn() {dtZag.Columns("VZ_ID")}
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.SelectRow(0)
            GVZag.FocusedRowHandle = 0
        Else
            PopulateGridStavke(-1)
        End If
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' The ZagID parameter hides the field of the same name, so the field is not changed. The
    ''' passed ID is used only when GVZag has rows and a valid focused row; otherwise -1 is
    ''' requested.
    ''' </summary>
    Private Sub PopulateGridStavke(ByVal ZagID As Integer)
        Dim mZagId As Integer
        If GVZag.RowCount > 0 Then
            If GVZag.FocusedRowHandle <> GridControl.InvalidRowHandle Then
                mZagId = ZagID
            Else
                mZagId = -1
            End If
        Else
            mZagId = -1
        End If
        dtSta = classVauceri.PopulateGridSta(mZagId)
        ' VS_ID as primary key lets SnimiStavku find the edited row with Rows.Find.
        dtSta.PrimaryKey = New System.Data.DataColumn() {dtSta.Columns("VS_ID")}
        GCSta.DataSource = dtSta
        GVSta.ClearSelection()
        If dtSta.Rows.Count > 0 Then
            GVSta.SelectRow(0)
            GVSta.FocusedRowHandle = 0
        End If
        ButtonsEnabled()
    End Sub
#End Region

#Region "Zaglavlja"
    Private Sub btnNovoZaglavlje_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZaglavlje()
    End Sub
    Private Sub btnIzmjeniZaglavlje_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click

    End Sub
    Private Sub btnServisi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnServisi.Click


    End Sub

    Private Sub btnSnimiIzgled_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub
    Private Sub btnDefaultIzgled_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub
    ''' <summary>
    ''' Runs only for a real focused GVZag row. The whole chosen text file is read into memory on
    ''' the UI thread, and classVauceri (mode 2) processes the bytes for the captured VZ_ID on a
    ''' background thread.
    ''' </summary>
    Private Sub btnImportSerijskihBrojeva_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportSerijskihBrojeva.ItemClick
        Dim vaucerID = -1
        If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.NewItemRowHandle) Then
            vaucerID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colVZ_ID)
            OpenFD.DefaultExt = "txt"
            OpenFD.Filter = "TXT Files (*.txt)|*.txt"
            OpenFD.Title = "Import File"
            OpenFD.AddExtension = True
            OpenFD.FileName = ""
            If OpenFD.ShowDialog() = DialogResult.OK Then
                Dim sadrzaj = File.ReadAllBytes(OpenFD.FileName)
                Dim cVauceri = New classVauceri(Me, 2, Me.Name)
                SnimiThread = New Thread(Sub() cVauceri.ImportSerijskihBrojeva(vaucerID, sadrzaj))
                SnimiThread.Name = "ImportV"
                SnimiThread.IsBackground = True
                SnimiThread.Start()
            End If
        End If
    End Sub
    ''' <summary>
    ''' An empty message reloads GVSta for the focused row. A message containing the exact Croatian
    ''' phrase shows a warning and still reloads GVSta. Any other message only shows the warning.
    ''' The match is literal text, so the wording must be identical wherever the message is
    ''' produced.
    ''' </summary>
    Friend Sub ImportCallback(ByVal poruka As String)
        If String.IsNullOrEmpty(poruka) Then
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colVZ_ID))
        Else
            If poruka.Contains("već postoji, import je prekinut!") Then
                WarningMessage(poruka)
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colVZ_ID))
            Else
                WarningMessage(poruka)
            End If
        End If
    End Sub
#End Region

#Region "Stavke"
    Private Sub btnNovaStavka_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub
    Private Sub btnIzmjeniStavku_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub
#End Region

#Region "Snimanja"
    ''' <summary>
    ''' SnimiZaglavlje returns True as soon as validation passes and the thread starts, so the panel
    ''' closes before the write result is known. For a new record, the item table is emptied and
    ''' focus moves to btnNovaStavka.
    ''' </summary>
    Private Sub btnSnimiZag_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSnimiZag.Click
        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            LockBasicWindow(0)
            If isNew Then
                ButtonsEnabled()
                If dtSta IsNot Nothing Then
                    dtSta.Rows.Clear()
                End If
                btnNovaStavka.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' For a new item, GCSta gets a data source if it has none (cloning the tblVauceriSta schema
    ''' when dtSta has no columns), and the editor stays open for the next blank item. For an edit,
    ''' it moves to the next row: if MoveNext did not change focus (last row), the editor closes;
    ''' otherwise that row is loaded. Example: saving row 1 of 3 opens row 2, and saving row 2
    ''' closes the editor.
    ''' </summary>
    Private Sub btnSnimiSta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSnimiSta.Click
        If SnimiStavku() Then
            Sviraj("STAVKA")
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classVauceri.cachoVauceri.Tables("tblVauceriSta").Clone
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                NovaStavka(False)
            Else
                Dim stariIzabraniRed = GVSta.FocusedRowHandle
                GVSta.MoveNext()
                If stariIzabraniRed = GVSta.FocusedRowHandle Then
                    SwitchControls(False)
                    LockBasicWindow(0)
                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    IzmjeniStavku(False)
                End If
            End If
        End If
    End Sub
#End Region

#Region "Otkazi i izlaz"
    ''' <summary>
    ''' Hides the panel without writing; the editor fields keep their values until the next Clear.
    ''' </summary>
    Private Sub btnOtkaziZag_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOtkaziZag.Click
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub
    ''' <summary>
    ''' Puts GCSta back into the splitter before the main view is shown again.
    ''' </summary>
    Private Sub btnOtkaziSta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOtkaziSta.Click
        ClearStavke()
        SwitchControls(False)
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub
#End Region

#Region "POMOCNE FUNKCIJE"
    Private Sub PopulateCboNacina()
        For Each s As String In nizNacina
            cboTip.Properties.Items.Add(s)
        Next
    End Sub
    ''' <summary>
    ''' Nothing is restored unless the GVZag layout file exists, and the GVSta layout is restored
    ''' only inside that branch. ForceInitialize runs before RestoreLayoutFromXml so the grids have
    ''' their columns. A missing or non-numeric setting throws and is swallowed, so the settings
    ''' read before it stay applied and the rest are skipped.
    ''' </summary>
    Private Sub LoadUserSettings()
        If File.Exists(putDoXMLFaz) Then
            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)
            Try
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1), _
                                         CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), _
                                        CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2))
                SCC.SplitterPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "SplitterPosition").Value1)
            Catch ex As System.Exception

            End Try
            If File.Exists(putDoXMLFas) Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Column filters are cleared before saving so the stored layouts carry no filter. StartUp is
    ''' stored as 0, which LoadUserSettings casts to FormStartPosition.Manual, so the saved Location
    ''' is used on the next start.
    ''' </summary>
    Private Sub SaveUserSettings()
        GVZag.ClearColumnsFilter()
        GVSta.ClearColumnsFilter()
        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)
        Dim user_set As New LineWin.classUserSettings(GetUser.UserID, Me.Name.ToString)
        user_set.SettingName = "Size"
        user_set.Value1 = Me.ClientSize.Width
        user_set.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(user_set, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        user_set = New LineWin.classUserSettings(GetUser.UserID, Me.Name.ToString)
        user_set.SettingName = "Location"
        user_set.Value1 = Me.Location.X
        user_set.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(user_set, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        user_set = New LineWin.classUserSettings(GetUser.UserID, Me.Name.ToString)
        user_set.SettingName = "StartUp"
        user_set.Value1 = 0
        user_set.Value2 = 0
        GetUser.UserSettings.Save(user_set, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

        user_set = New LineWin.classUserSettings(GetUser.UserID, Me.Name.ToString)
        user_set.SettingName = "SplitterPosition"
        user_set.Value1 = SCC.SplitterPosition
        user_set.Value2 = 0
        GetUser.UserSettings.Save(user_set, GetUser.UserID & "|" & Me.Name.ToString & "|" & "SplitterPosition")
    End Sub
    ''' <summary>
    ''' Deletes both layout files, ignoring any error, and closes the form; the next open finds no
    ''' GVZag file and keeps the designer layout. Entries in GetUser.UserSettings are not removed
    ''' here.
    ''' </summary>
    Private Sub DeleteUserSettings()
        Try
            If File.Exists(putDoXMLFaz) Then
                File.Delete(putDoXMLFaz)
            End If
            If File.Exists(putDoXMLFas) Then
                File.Delete(putDoXMLFas)
            End If
        Catch ex As Exception

        End Try
        Me.Close()
    End Sub
    ''' <summary>
    ''' Resets the Zag editor to defaults: no dates, first cboTip entry, and a value of FMDec(1, 2).
    ''' </summary>
    Private Sub ClearZaglavlje()
        txtNaziv.Text = String.Empty
        txtIzdavac.Text = String.Empty
        lbnIzdavac.Text = String.Empty
        deVrijediDo.EditValue = Nothing
        deVrijediOd.EditValue = Nothing
        cboTip.SelectedIndex = 0
        ceVrijednost.EditValue = FMDec(1, 2)
    End Sub
    Private Sub ClearStavke()
        txtSerBr.Text = String.Empty
        ceKolicina.EditValue = FMDec(1, 2)
    End Sub
    ''' <summary>
    ''' Mode 0 hides both panels and shows the splitter and main buttons; mode 1 shows pnlZag; mode
    ''' 2 shows pnlSta. CancelButton is switched so Escape triggers the matching cancel or exit. Any
    ''' non-zero mode hides the splitter and main buttons.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Short)
        Select Case (iNacin)
            Case 0
                pnlZag.Visible = False
                pnlSta.Visible = False
                Me.CancelButton = Me.btnIzlaz
            Case 1
                pnlZag.Visible = True
                pnlZag.BringToFront()
                Me.CancelButton = Me.btnOtkaziZag
            Case 2
                pnlSta.Visible = True
                pnlSta.BringToFront()
                Me.CancelButton = Me.btnOtkaziSta
        End Select
        If iNacin = 0 Then
            SCC.Visible = True
            btnNovoZaglavlje.Visible = True
            btnIzmjeniZaglavlje.Visible = True
            btnIzmjeniStavku.Visible = True
            btnNovaStavka.Visible = True
            btnServisi.Visible = True
            btnIzlaz.Visible = True
            btnPrint.Visible = True
            GCSta.TabStop = True
        Else
            SCC.Visible = False
            btnNovoZaglavlje.Visible = False
            btnIzmjeniZaglavlje.Visible = False
            btnIzmjeniStavku.Visible = False
            btnNovaStavka.Visible = False
            btnServisi.Visible = False
            btnIzlaz.Visible = False
            btnPrint.Visible = False
            GCSta.TabStop = False
        End If
    End Sub
    ''' <summary>
    ''' Uses a temporary ID from NewInt() until SnimiZagEnd supplies the real one. The column filter
    ''' is cleared so the row added on save is not hidden.
    ''' </summary>
    Private Sub NovoZaglavlje()
        If btnNovoZaglavlje.Enabled Then
            ClearZaglavlje()
            isNew = True
            ZagID = NewInt()
            myFazRowIndex = 0
            GVZag.ClearColumnsFilter()
            LockBasicWindow(1)
            txtNaziv.Focus()
            txtNaziv.Select()
            isLoading = False
        End If
    End Sub
    ''' <summary>
    ''' pritisnutoJeDugme = False is the repeat path from btnSnimiSta_Click: it skips the Enabled
    ''' check and leaves the panel and GCSta where they are, only resetting fields and taking a
    ''' fresh StaID. The button path also moves GCSta into pnlSta via SwitchControls(True).
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If Not pritisnutoJeDugme OrElse btnNovaStavka.Enabled Then
            If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.NewItemRowHandle Then
            Else
                ZagID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colVZ_ID)
                ClearStavke()
                If pritisnutoJeDugme Then
                    GVSta.ClearColumnsFilter()
                    SwitchControls(True)
                    LockBasicWindow(2)
                    myFasRowIndex = 0
                End If
                isNew = True
                StaID = NewInt()
                txtSerBr.Focus()
                txtSerBr.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Remembers the focused handle in myFazRowIndex, which LoadZaglavlje uses to find the record,
    ''' then opens pnlZag in edit mode.
    ''' </summary>
    Private Sub IzmjeniZaglavlje()
        If btnIzmjeniZaglavlje.Enabled Then
            If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.NewItemRowHandle Then
            Else
                myFazRowIndex = GVZag.FocusedRowHandle
                SetHourGlass(True)
                ClearZaglavlje()
                LoadZaglavlje()
                LockBasicWindow(1)
                isNew = False
                txtNaziv.Focus()
                txtNaziv.Select()
                SetHourGlass(False)
                isLoading = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Needs a valid GVZag row and a focused GVSta data row (handle &gt;= 0); otherwise nothing
    ''' happens. With pritisnutoJeDugme = False it only reloads fields, as used when
    ''' btnSnimiSta_Click steps to the next row.
    ''' </summary>
    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        If Not pritisnutoJeDugme OrElse btnNovaStavka.Enabled Then
            If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.NewItemRowHandle Then
            Else
                ZagID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colVZ_ID)
                If GVSta.FocusedRowHandle >= 0 Then
                    ClearStavke()
                    LoadStavku()
                    If pritisnutoJeDugme Then
                        GVSta.ClearColumnsFilter()
                        SwitchControls(True)
                        LockBasicWindow(2)
                        myFasRowIndex = GVSta.FocusedRowHandle
                    End If
                    isNew = False
                    txtSerBr.Focus()
                    txtSerBr.Select()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' For a group row, the first data row of that group supplies VZ_ID. The fields are reloaded
    ''' from classVauceri.LoadZaglavlje, not from the grid, and the local dtZag hides the field, so
    ''' the grid's table is untouched. VZ_TIP is used directly as cboTip's index.
    ''' </summary>
    Private Sub LoadZaglavlje()
        If GVZag.IsGroupRow(myFazRowIndex) Then
            ZagID = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colVZ_ID)
        Else
            ZagID = GVZag.GetFocusedRowCellValue(colVZ_ID)
        End If
        Dim dtZag As New DataTable
        dtZag = classVauceri.LoadZaglavlje(ZagID)
        If dtZag.Rows.Count > 0 Then
            txtNaziv.Text = dtZag.Rows(0)("VZ_NAZIV")
            txtIzdavac.Text = dtZag.Rows(0)("VZ_IZDAVACID")
            lbnIzdavac.Text = dtZag.Rows(0)("Partner")
            ceVrijednost.EditValue = FMDec(dtZag.Rows(0)("VZ_VRIJEDNOST"), 2)
            deVrijediOd.EditValue = FMDT(dtZag.Rows(0)("VZ_VRIJEDIOD"), DateFormat.ShortDate)
            deVrijediDo.EditValue = FMDT(dtZag.Rows(0)("VZ_VRIJEDIDO"), DateFormat.ShortDate)
            Dim tip As Short = CShort(dtZag.Rows(0)("VZ_TIP"))
            Dim skladista As String = CStr(dtZag.Rows(0)("VZ_SKLADISTA"))
            cboTip.SelectedIndex = tip
            PostaviOdabranaSkladista(skladista)
        End If
        dtZag.Dispose()
    End Sub
    ''' <summary>
    ''' Selects the GViewSklad rows whose SKL_ID appears in the comma list; for "3,7" the rows with
    ''' SKL_ID 3 and 7 are selected and all others deselected. The loop index j is used as a row
    ''' handle, so the check relies on grid order matching the DataView's table order.
    ''' </summary>
    Private Sub PostaviOdabranaSkladista(ByVal niz As String)
        GViewSklad.ClearSelection()
        Dim i, j As Integer
        Dim skladisteID As Short
        Dim skladista() As String = niz.Split(","c)
        For i = 0 To skladista.GetLength(0) - 1
            skladisteID = skladista(i).ToString
            For j = 0 To CType(GCSklad.DataSource, DataView).ToTable.Rows.Count - 1
                If GViewSklad.GetDataRow(j).Item("SKL_ID") = skladisteID Then
                    GViewSklad.SelectRow(j)
                End If
            Next j
        Next i
    End Sub
    ''' <summary>
    ''' Takes VS_ID from the focused row and locates it again by value to focus and select that row,
    ''' then loads the fields through classVauceri.LoadStavku; the local dtSta hides the field.
    ''' </summary>
    Private Sub LoadStavku()
        StaID = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colVS_ID)
        'select filteredRow
        Dim rowIndex As Integer = GVSta.LocateByValue(0, colVS_ID, StaID)
        If rowIndex <> GridControl.InvalidRowHandle Then
            GVSta.FocusedRowHandle = rowIndex
            GVSta.SelectRow(rowIndex)
        End If
        Dim dtSta As New DataTable
        dtSta = classVauceri.LoadStavku(StaID)
        If dtSta.Rows.Count > 0 Then
            txtSerBr.Text = dtSta.Rows(0)("VS_SERBR")
            ceKolicina.Text = FMDec(dtSta.Rows(0)("VS_KOLICINA"), 2)
        End If
        dtSta.Dispose()
    End Sub
    ''' <summary>
    ''' One selected row asks for confirmation using name and partner, several rows ask with a
    ''' generic text, and none exits. gYesNo holds the answer from ShowYesNo. Selected IDs are
    ''' joined for one call (for example, 4 and 9 give "4,9"), then the rows are removed from dtZag.
    ''' If the focused index equals the new row count, focus moves up one: deleting index 4 of 5
    ''' leaves 4 rows and focuses index 3.
    ''' </summary>
    Private Sub BrisiZaglavlje()
        If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.NewItemRowHandle Then
        Else
            Dim lngRowHandle As Integer = 0
            Dim idovi As String = ""
            Dim razlog As String
            Dim brojIzabranih As Integer = 0
            Dim rowHandles() As Integer = GVZag.GetSelectedRows()
            For Each lngRowHandle In rowHandles
                brojIzabranih = brojIzabranih + 1
            Next
            If brojIzabranih = 1 Then
                razlog = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colVZ_NAZIV) & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPartner)
                ShowYesNo(LR(2362, -1), razlog, LR(21, -1), False)
            ElseIf brojIzabranih > 1 Then
                razlog = LR(1469, -1)
                ShowYesNo(razlog, "", LR(21, -1), False)
            Else
                Exit Sub
            End If
            If gYesNo Then
                rowHandles = GVZag.GetSelectedRows()
                For Each lngRowHandle In rowHandles
                    If idovi = "" Then
                        idovi = (GVZag.GetRowCellValue(lngRowHandle, colVZ_ID)).ToString
                    Else
                        idovi &= "," & (GVZag.GetRowCellValue(lngRowHandle, colVZ_ID)).ToString
                    End If
                Next
                ZagID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colVZ_ID)
                myFazRowIndex = GVZag.FocusedRowHandle
                classVauceri.BrisiZaglavlje(idovi)
                rowHandles = GVZag.GetSelectedRows()
                For Each lngRowHandle In rowHandles
                    dtZag.Rows.Remove(GVZag.GetDataRow(lngRowHandle))
                Next
                GCZag.RefreshDataSource()
                If myFazRowIndex > 0 AndAlso myFazRowIndex = dtZag.Rows.Count Then
                    GVZag.FocusedRowHandle = myFazRowIndex - 1
                End If
                ButtonsEnabled()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works like BrisiZaglavlje on GVSta/dtSta; the single-row prompt shows the VS_SERBR value,
    ''' and both a valid GVZag row and a valid GVSta row are required.
    ''' </summary>
    Private Sub BrisiStavku()
        If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.NewItemRowHandle _
            OrElse GVSta.FocusedRowHandle = GridControl.InvalidRowHandle Or GVSta.FocusedRowHandle = GridControl.NewItemRowHandle Then
        Else
            Dim lngRowHandle As Integer = 0
            Dim idovi As String = ""
            Dim razlog As String
            Dim brojIzabranih As Integer = 0
            Dim rowHandles() As Integer = GVSta.GetSelectedRows()
            For Each lngRowHandle In rowHandles
                brojIzabranih = brojIzabranih + 1
            Next
            If brojIzabranih = 1 Then
                razlog = GVSta.GetFocusedRowCellValue(colVS_SERBR)
                ShowYesNo(LR(2362, -1), razlog, LR(21, -1), False)
            ElseIf brojIzabranih > 1 Then
                razlog = LR(1469, -1)
                ShowYesNo(razlog, "", LR(21, -1), False)
            Else
                Exit Sub
            End If
            If gYesNo Then
                rowHandles = GVSta.GetSelectedRows()
                For Each lngRowHandle In rowHandles
                    If idovi = "" Then
                        idovi = (GVSta.GetRowCellValue(lngRowHandle, colVS_ID)).ToString
                    Else
                        idovi &= "," & (GVSta.GetRowCellValue(lngRowHandle, colVS_ID)).ToString
                    End If
                Next
                StaID = GVSta.GetFocusedRowCellValue(colVS_ID)
                myFasRowIndex = GVSta.FocusedRowHandle
                classVauceri.BrisiStavku(idovi)
                rowHandles = GVSta.GetSelectedRows()
                For Each lngRowHandle In rowHandles
                    dtSta.Rows.Remove(GVSta.GetDataRow(lngRowHandle))
                Next
                GCSta.RefreshDataSource()
                If myFasRowIndex > 0 AndAlso myFasRowIndex = dtSta.Rows.Count Then
                    GVSta.FocusedRowHandle = myFasRowIndex - 1
                End If
                ButtonsEnabled()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Collects every failed check into one warning instead of stopping at the first. The LR(176)
    ''' heading is added only by the first empty-field failure, and focus goes to the first control
    ''' that failed. For cboTip index 1, values above 99.9 are rejected: 100 fails and 99.9 passes.
    ''' No selected warehouse also fails, and False keeps the editor open.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        Dim cVauceri As classVauceri
        Dim skladista As String
        Dim posaljiUdaljenoUpitIliProciru As Boolean = True
        Dim message As String = ""
        Dim controlCausedMessage As Control = Nothing
        If txtNaziv.Text = "" Then ' - Provjera NAZIV
            message = LR(176, -1) & vbCrLf
            message &= " - " & lblNaziv.Text & vbCrLf
            controlCausedMessage = txtNaziv
        End If
        If txtIzdavac.Text = "" Then
            If String.IsNullOrEmpty(message) Then
                message = LR(176, -1) & vbCrLf
                controlCausedMessage = txtIzdavac
            End If
            message &= " - " & lblIzdavac.Text & vbCrLf
        End If
        If ceVrijednost.EditValue = 0D Then
            If String.IsNullOrEmpty(message) Then
                message = LR(176, -1) & vbCrLf
                controlCausedMessage = ceVrijednost
            End If
            message &= " - " & lblVrijednost.Text & vbCrLf
        End If
        If deVrijediOd.Text = "" Then
            If String.IsNullOrEmpty(message) Then
                message = LR(176, -1) & vbCrLf
                controlCausedMessage = deVrijediOd
            End If
            message &= " - " & lblVrijediOd.Text & vbCrLf
        End If
        If deVrijediDo.Text = "" Then
            If String.IsNullOrEmpty(message) Then
                message = LR(176, -1) & vbCrLf
                controlCausedMessage = deVrijediDo
            End If
            message &= " - " & lblVrijediDo.Text & vbCrLf
        End If
        ' A partner code whose name label is still empty means no match was found, which adds an
        ' LR(177) line.
        If String.IsNullOrWhiteSpace(lbnIzdavac.Text) And Not String.IsNullOrWhiteSpace(txtIzdavac.Text) Then
            message = message & LR(177, -1) & vbCrLf
            message = message & " - " & lblIzdavac.Text & vbCrLf
            If controlCausedMessage Is Nothing Then
                controlCausedMessage = txtIzdavac
            End If
        End If
        If cboTip.SelectedIndex = 1 AndAlso ceVrijednost.EditValue > 99.9D Then
            If String.IsNullOrEmpty(message) Then
                message = LR(176, -1) & vbCrLf
                controlCausedMessage = cboTip
            End If
            message &= " - vrijednost vaučera u postotcima ne može biti veća od 99.9%" & vbCrLf
        End If
        Dim brojIzabranih = GViewSklad.SelectedRowsCount
        If brojIzabranih = 0 Then
            message = message & LR(175, -1) & " - Skladišta" & vbCrLf
        End If
        If message <> "" Then
            WarningMessage(message & vbCrLf & LR(352, -1))
            If controlCausedMessage IsNot Nothing Then
                controlCausedMessage.Focus()
            End If
            Return False
        End If
        Cursor.Current = Cursors.WaitCursor
        message = String.Empty
        skladista = ""
        Dim drZag As DataRow
        Dim drSkladiste As DataRow
        ' Joins the SKL_ID of each selected warehouse row with commas, e.g. "1,3"; this is stored
        ' as VZ_SKLADISTA and parsed back by PostaviOdabranaSkladista.
        For brojIzabranih = 0 To GViewSklad.SelectedRowsCount - 1
            drSkladiste = GViewSklad.GetDataRow(GViewSklad.GetSelectedRows()(brojIzabranih))
            If String.IsNullOrWhiteSpace(skladista) Then
                skladista = drSkladiste.Item("SKL_ID")
            Else
                skladista = skladista & "," & drSkladiste.Item("SKL_ID")
            End If
        Next
        ' A new row is only created here and added to dtZag after the thread starts; an edit finds
        ' the existing row by ZagID, which requires the VZ_ID primary key.
        If isNew Then
            drZag = dtZag.NewRow()
        Else
            drZag = dtZag.Rows.Find(ZagID)
            drZag.AcceptChanges()
        End If
        drZag.Item("VZ_ID") = ZagID
        drZag.Item("VZ_NAZIV") = txtNaziv.Text
        drZag.Item("VZ_IZDAVACID") = txtIzdavac.Text
        drZag.Item("VZ_VRIJEDIOD") = deVrijediOd.EditValue
        drZag.Item("VZ_VRIJEDIDO") = deVrijediDo.EditValue
        drZag.Item("VZ_VRIJEDNOST") = ceVrijednost.EditValue
        drZag.Item("VZ_TIP") = cboTip.SelectedIndex
        drZag.Item("VZ_SKLADISTA") = skladista
        drZag.Item("Partner") = lbnIzdavac.Text
        cVauceri = New classVauceri(Me, 0, Me.Name)
        ' The lambda body runs on the background thread, so isNew, ZagID and the editor values are
        ' copied into locals here, on the UI thread, before the thread is created.
        Dim myNovi As Boolean = isNew
        Dim myZagID As Integer = ZagID
        Dim myNaziv As String = txtNaziv.Text
        Dim myIzdavac As String = txtIzdavac.Text
        Dim myVrijediOd As Object = deVrijediOd.EditValue
        Dim myVrijediDo As Object = deVrijediDo.EditValue
        Dim myVrijednost As Object = ceVrijednost.EditValue
        Dim myTip As Integer = cboTip.SelectedIndex
        ' The save runs with the copied values and the skladista string captured before the thread
        ' starts; the outcome is reported through SnimiZagEnd, not through this return value.
        SnimiThread = New Thread(Sub() cVauceri.SnimiZaglavlje(myNovi, myZagID, myNaziv, myIzdavac, myVrijediOd, myVrijediDo, myVrijednost, myTip, skladista))
        SnimiThread.Name = "SnimiZag"
        SnimiThread.IsBackground = True
        SnimiThread.Start()
        Cursor.Current = Cursors.Default
        ' isLoading blocks GVZag_FocusedRowChanged while the row is added, so GVSta is not
        ' reloaded for a temporary ID. Focus then moves to the new row, found by its temporary ID.
        If isNew Then
            isLoading = True
            dtZag.Rows.Add(drZag)
            isLoading = False
            GCZag.RefreshDataSource()
            myFazRowIndex = GVZag.LocateByValue(0, colVZ_ID, ZagID)
            GVZag.FocusedRowHandle = myFazRowIndex
        End If
        Return posaljiUdaljenoUpitIliProciru
    End Function
    ''' <summary>
    ''' Finds the row by the ID it was saved under (the temporary one for new rows). On error, that
    ''' row is deleted and the message shown; a numeric message is treated as an LR number, and any
    ''' other text gets a "CallBack: " prefix. On success, the new ID is written into VZ_ID and new
    ''' items are allowed.
    ''' </summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim itemRowIndex As Integer = GVZag.LocateByValue(0, colVZ_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If itemRowIndex <> GridControl.InvalidRowHandle AndAlso itemRowIndex >= 0 Then
                GVZag.DeleteRow(itemRowIndex)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If itemRowIndex <> GridControl.InvalidRowHandle AndAlso itemRowIndex >= 0 Then
                GVZag.SetRowCellValue(itemRowIndex, colVZ_ID, newID)
                btnNovaStavka.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Both the serial number and quantity must be filled. controlCausedMessage is set by whichever
    ''' check fails first, so it is never Nothing when message is non-empty.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        Dim cVauceri As classVauceri
        Dim serijskiBroj As String
        Dim posaljiUdaljenoUpitIliProciru As Boolean = True
        Dim message As String = ""
        Dim controlCausedMessage As Control = Nothing

        If txtSerBr.Text = "" Then
            message = LR(176, -1) & vbCrLf
            message &= " - " & lblSerBr.Text & vbCrLf
            controlCausedMessage = txtSerBr
        End If
        If ceKolicina.Text = "" Then
            If message = "" Then
                message = LR(176, -1) & vbCrLf
                controlCausedMessage = ceKolicina
            End If
            message &= " - " & lblKolicina.Text & vbCrLf
        End If
        If message <> "" Then
            WarningMessage(message & vbCrLf & LR(352, -1))
            controlCausedMessage.Focus()
            Return False
        End If
        ' New rows come from dtSta.NewRow and are added after the thread starts; edits find the
        ' row by StaID, which requires the VS_ID primary key.
        Dim drSta As DataRow
        If isNew Then
            drSta = dtSta.NewRow()
        Else
            drSta = dtSta.Rows.Find(StaID)
            drSta.AcceptChanges()
        End If
        drSta.Item("VS_ID") = StaID
        drSta.Item("VZ_ID") = ZagID
        drSta.Item("VS_SERBR") = txtSerBr.Text
        drSta.Item("VS_KOLICINA") = ceKolicina.EditValue
        serijskiBroj = txtSerBr.Text
        cVauceri = New classVauceri(Me, 1, Me.Name)
        Dim myNovi As Boolean = isNew
        Dim myStaID As Integer = StaID
        Dim myZagID As Integer = ZagID
        Dim myKolicina As Object = ceKolicina.EditValue
        ' classVauceri in mode 1 saves the item with values copied on the UI thread; the result
        ' arrives in SnimiStaEnd.
        SnimiThread = New Thread(Sub() cVauceri.SnimiStavku(myNovi, myStaID, myZagID, serijskiBroj, myKolicina))
        SnimiThread.Name = "SnimiSta"
        SnimiThread.IsBackground = True
        SnimiThread.Start()
        If isNew Then
            dtSta.Rows.Add(drSta)
            GCSta.RefreshDataSource()
            myFasRowIndex = GVSta.LocateByValue(0, colVS_ID, StaID)
            GVSta.FocusedRowHandle = myFasRowIndex
        End If
        Return posaljiUdaljenoUpitIliProciru
    End Function
    ''' <summary>
    ''' Like SnimiZagEnd for GVSta. On success, the new ID goes into the dtSta row at the
    ''' data-source index and into the grid cell, so later Rows.Find(StaID) calls see the real ID.
    ''' </summary>
    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim itemRowIndex As Integer = GVSta.LocateByValue(0, colVS_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If itemRowIndex <> GridControl.InvalidRowHandle AndAlso itemRowIndex >= 0 Then
                GVSta.DeleteRow(itemRowIndex)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage), -1))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If itemRowIndex <> GridControl.InvalidRowHandle AndAlso itemRowIndex >= 0 Then
                Dim datasourceRowIndex = GVSta.GetDataSourceRowIndex(itemRowIndex)
                dtSta.Rows.Item(datasourceRowIndex).Item("VS_ID") = newID
                GVSta.SetRowCellValue(itemRowIndex, colVS_ID, newID)
            End If
        End If
    End Sub
#End Region
#Region "GotFocus"
    ''' <summary>
    ''' SelectAll on focus lets typing replace the whole value; sender is called late-bound.
    ''' </summary>
    Private Sub txtNaZaglavlju_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtNaziv.GotFocus, ceVrijednost.GotFocus, deVrijediOd.GotFocus, deVrijediDo.GotFocus
        sender.SelectAll()
    End Sub
    Private Sub txtIzdavac_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtIzdavac.GotFocus
        oldKupac = CType(sender, TextEdit).Text
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Empty text clears the partner name, and unchanged text skips the lookup. A failed lookup
    ''' cancels validation, so focus stays in txtIzdavac.
    ''' </summary>
    Private Sub txtIzdavac_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtIzdavac.Validating
        Dim ctl As TextEdit = CType(sender, TextEdit)
        If ctl.Text = "" Then
            lbnIzdavac.Text = ""
        ElseIf ctl.Text = oldKupac Then
        Else
            If Not ZaKupcaValidacija(ctl) Then
                e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Looks up the partner by the typed code. If no name is found, it opens PartneriForm as a
    ''' dialog with the typed text, searching by name when the text starts with "-". PartnerCallBack
    ''' fills in the code and name; any result other than OK clears both fields and returns False.
    ''' </summary>
    Private Function ZaKupcaValidacija(ByVal ctl As TextEdit) As Boolean
        Dim retVal As Boolean = True
        cPartner = New classPartneri(ctl.Text)
        If cPartner.Naziv <> "" Then
            lbnIzdavac.Text = cPartner.Naziv
        Else
            Dim pfm As New PartneriForm(1)
            If ctl.Text.StartsWith("-") Then
                pfm.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If
            pfm.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallBack)
            pfm.PosiljalacVrijednost = ctl.Text
            If pfm.ShowDialog(Me) <> DialogResult.OK Then ' nije pronadjen
                ctl.Text = ""
                lbnIzdavac.Text = ""
                retVal = False
            End If
            pfm.Close()
        End If
        cPartner.Dispose()
        Return retVal
    End Function
#Region "Partneri call back"
    ''' <summary>
    ''' Called by PartneriForm to put the chosen partner's code and name into the editor.
    ''' </summary>
    Private Sub PartnerCallBack(ByVal PartnerSifra As String, partnerNaziv As String)
        txtIzdavac.Text = PartnerSifra
        lbnIzdavac.Text = partnerNaziv
    End Sub
#End Region
#End Region
    ''' <summary>
    ''' Enter in the warehouse grid is turned into Tab so focus moves on to the next control.
    ''' </summary>
    Private Sub GControl_ProcessGridKey(ByVal sender As Object, ByVal e As KeyEventArgs) Handles _
        GCSklad.ProcessGridKey
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Moves GCSta between the splitter's Panel2 and pnlSta.Panel1, so the item list stays visible
    ''' beside the editor; pnlDole is removed and added back with it. The focused row is kept, and a
    ''' negative handle is treated as row 0.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        Dim izabraniRed As Integer = GVSta.FocusedRowHandle
        If izabraniRed < 0 Then
            izabraniRed = 0
        End If
        If Ulaz Then
            SCC.Panel2.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Remove(pnlDole)
            pnlSta.Panel1.Controls.Add(GCSta)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill
            GVSta.SelectRow(izabraniRed)
            GVSta.FocusedRowHandle = izabraniRed
        Else
            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)
            SCC.Panel2.Controls.Add(pnlDole)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill
            GVSta.SelectRow(izabraniRed)
            GVSta.FocusedRowHandle = izabraniRed
        End If
    End Sub

End Class
