' Loads and shows service work orders on a form with a header grid and an item grid. Form Load
' sets captions, fills the year selector, and starts background work for the warehouse lookups and
' the header rows. Results come back through callbacks or Invoke and are bound on the UI thread.
' Moving focus in the header grid reloads the item grid for that header, but only after isLoading
' is cleared. ButtonsEnabled combines the row counts of both grids with the user's RadniServisi
' right to decide which command buttons are enabled.
Imports DevExpress.XtraEditors.Repository
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Win
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports System.Security.Permissions
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Services
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet


Partial Public Class RadniNalogServisaForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "MDI Form Cmands"

#Region "MDI Koncept"
    ''' <summary>
    ''' Paths to the two XML files under the user's Documents folder. The constructor builds them
    ''' from fixed file names.
    ''' </summary>
    Dim putDoXMLFaz As String = ""
    Dim putDoXMLFas As String = ""
#End Region

#End Region

#Region "Properties"
    ''' <summary>
    ''' Guards GVZag_FocusedRowChanged so that focus changes during load or close do not load item
    ''' rows. It starts True and is cleared by Form Load and by the header callback.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Replaced by each header load, whether synchronous or asynchronous, and bound to GCZag.
    ''' </summary>
    Dim dtZag As New DataTable
    Dim dtSta As New DataTable
    ''' <summary>
    ''' Starts at 2 and is overwritten with the current RadniServisi right on every ButtonsEnabled
    ''' call.
    ''' </summary>
    Dim trenutnoPravo As Integer = 2
    ''' <summary>
    ''' Year selector source with columns DD (value) and Naziv (text). It is seeded with one
    ''' "Dnevnik" row, and more rows are merged in by DisplayDataGodine.
    ''' </summary>
    Dim xDTGodine As New DataTable("Godine")
    ''' <summary>
    ''' Stops the Naziv lookup column from being added a second time if PopulateCboGodina runs
    ''' again.
    ''' </summary>
    Dim bDodaoGodineKol As Boolean = False

#End Region

    Private Sub RadniNalogServisaForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Raising the flag before teardown stops focus changes on closing grids from loading item
        ' rows.
        isLoading = True
    End Sub

    Private Sub RadniNalogServisaForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1410)
        ' Cancelling marks the help request as handled here, so the form's default help behaviour
        ' does not follow the call.
        e.Cancel = True
    End Sub

    Private Sub RadniNalogServisaForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.F12 Then
            IzmjeniZaglavlje(True)
        End If
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_RNServisaZag.xml"
        ' Both panels are placed at the origin and sized to the client area, so they occupy the
        ' same space.
        putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_RNServisaSta.xml"
        LoadUserSettings()
        SCC.Dock = DockStyle.Fill
        pnlZag.Location = New Point(0, 0)
        pnlSta.Location = New Point(0, 0)
        pnlZag.Size = New Size(ClientSize.Width, ClientSize.Height)
        pnlSta.Size = New Size(ClientSize.Width, ClientSize.Height)

        ' The quantity grid column and the quantity editor all use "n" & gK. This keeps display,
        ' edit format, mask and precision in step.
        colRMS_IZLAZ.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.EditFormat.FormatString = "n" & gK
        ceKolicina.Properties.Mask.EditMask = "n" & gK
        ceKolicina.Properties.Precision = gK
    End Sub


    Private Sub RadniNalogServisaForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Set again here so that events raised while binding captions and data sources are ignored
        ' until loading finishes.
        isLoading = True

        Resursi()

        PopulateCboGodina()

        PopulateComboBoxova()

        ' Only starts a worker thread. The header rows are bound later by
        ' PopulateGridZagPrekoKlaseCallBack, which may run after the next line has already cleared
        ' isLoading.
        PopulateGridZagPrekoKlaseAsync()

        isLoading = False

    End Sub

    Private Sub Resursi()
        Text = LR(1402, -1)
        colRMZ_DOK.Caption = LR(369, -1)
        colRMZ_DATDOK.Caption = LR(261, -1)
        colRMZ_VN.Caption = LR(450, -1)
        colRMZ_NALOG.Caption = LR(489, -1)
        colRMZ_DATNALOG.Caption = LR(443, -1)
        colRMZ_DOKPRATECI.Caption = LR(1410, -1)
        colRMZ_DATDOKPRATECI.Caption = LR(1411, -1)
        colRMZ_SKLADISTE.Caption = LR(1040, -1)
        colOBRJEDNAZIV.Caption = LR(934, -1)
        ' Shares the caption text with the name column but adds "#", so the id and name columns
        ' can be told apart.
        colRMZ_OBRJED.Caption = LR(934, -1) & "#"
        colRMZ_PARTNER.Caption = LR(1190, -1) & "#"
        colPARTNERNAZIV.Caption = LR(1190, -1)
        colRMZ_PRIMALAC.Caption = LR(1409, -1)

        colOznaka.Caption = LR(526, -1)
        colRMS_SIFRA.Caption = LR(181, -1)
        colART_KATBR.Caption = LR(340, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_JM.Caption = LR(338, -1)
        colART_GRUPA.Caption = LR(341, -1) & " #"
        colRMS_IZLAZ.Caption = LR(929, -1)
        colRMS_POS_PRINTORDER.Caption = LR(922, -1) & " 0"
        colAGP_NAZIV.Caption = LR(341, -1)
        colRMS_STATUS.Caption = LR(1414, -1)
        colRMS_POS_DOKTOR.Caption = LR(1040, -1)
        colRMS_GARANACIJA.Caption = LR(345, -1)

        GroupControl2.Text = LR(462, -1)
        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)
        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)
        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)
        btnIzlaz.Text = LR(56, 0)
        btnSnimiIzgled.Caption = LR(61, 0)
        btnVratiDefaultIzgled.Caption = LR(62, 0)
        btnKnjizi.Text = LR(1413, 0)
        lblBroj.Text = LR(444, -1)
        lblDatum.Text = LR(445, -1)
        btnSnimiZag.Text = LR(162, 0)
        btnOtkaziZag.Text = LR(15, 0)
        lblNarucilac.Text = LR(346, -1)
        lblNarucilac.Text = LR(1190, -1)
        lblServiser.Text = LR(1409, -1)
        lblSkladiste.Text = LR(2642, -1)
        lblBrojIzdatnice.Text = LR(1410, -1)
        lblDatumIzdatnice.Text = LR(1411, -1)
        lblNapomena.Text = LR(290, -1)
        lblOznaka.Text = LR(526, -1)
        lblObrJed.Text = LR(932, -1)

        btnSnimiSta.Text = LR(162, 0)
        btnOtkaziSta.Text = LR(15, 0)
        lblSifra.Text = LR(181, -1)
        lblKolicina.Text = LR(929, -1)
        lblSerBr.Text = LR(1273, -1)
        lblOpis.Text = LR(337, -1)
        lblSaSkladista.Text = LR(1040, -1)
        ceUgradjeno.Text = LR(1414, -1)
        ceCijenaNula.Text = LR(922, -1) & " 0"
        lblGarancija.Text = LR(345, -1)

        ' These three print captions are fixed text. The other captions in this method come from
        ' LR calls.
        prt_zahjevZaOvjeru.Caption = "Zahtjev za ovjeravanje/verifikaciju"
        prt_zahtjevServisiranje.Caption = "Zahtjev za servisiranje"
        prt_zahtjevKalibracija.Caption = "Zahtjev za umjeravanje/kalibraciju"

        prt_pogaranciji.Caption = LR(3149, -1)

        prt_saOpisom.Caption = LR(160, -1) & " (" & LR(337, -1) & ")"
        prt_saTablicom.Caption = LR(160, -1) & " (" & LR(2934, -1) & ")"

        cm_kopiranje.Text = LR(1849, -1)
    End Sub

    Private Sub ButtonsEnabled()
        btnNovoZaglavlje.Enabled = True

        ' With no header rows there is nothing to edit, open services for, or add items to.
        If GVZag.RowCount > 0 Then
            btnIzmjeniZaglavlje.Enabled = True
            btnServisi.Enabled = True
            btnNovaStavka.Enabled = True
        Else
            btnIzmjeniZaglavlje.Enabled = False
            btnServisi.Enabled = False
            btnNovaStavka.Enabled = False
        End If

        ' Editing an item and printing both depend on the item grid having rows.
        If GVSta.RowCount > 0 Then
            btnIzmjeniStavku.Enabled = True
            btnPrint.Enabled = True
        Else
            btnIzmjeniStavku.Enabled = False
            btnPrint.Enabled = False
        End If

        ' The rights checks run after the row-count checks, so they can only disable buttons
        ' further. Below 2 disables all new and edit buttons. Values 2 and 4 disable only the two
        ' edit buttons. Value 3 leaves the row-count result as it is. For example, with right 2
        ' and header rows present, new header, new item and services are enabled, but both edit
        ' buttons are disabled.
        If GetUser.UserRights(gFirmaGUID).RadniServisi < 2 Then
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).RadniServisi = 2 Then
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).RadniServisi = 3 Then
        ElseIf GetUser.UserRights(gFirmaGUID).RadniServisi = 4 Then
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False
        End If
        trenutnoPravo = GetUser.UserRights(gFirmaGUID).RadniServisi
    End Sub


#Region "Ucitavanje dataSourcea"
    Private Sub PopulateCboGodina()
        ' Clearing columns and rows first lets the method run again without duplicating the DD and
        ' Naziv schema.
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()
        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))

        Dim NewDataRow As DataRow = xDTGodine.NewRow

        ' The "Dnevnik" row is always present and is selected at the end, even offline or before
        ' the year thread returns.
        NewDataRow("DD") = "Dnevnik"
        NewDataRow("Naziv") = LR(2098, -1)
        xDTGodine.Rows.Add(NewDataRow)



        ' Further year rows are loaded only when online, on a background thread. Its callback is
        ' DisplayDataGodine.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim clCboGodine As New classRMZag

            clCboGodine.ClientForm = Me
            clCboGodine.P09_RMZ_VD = VrsteDokumenata.RadniNalogServisa
            clCboGodine.CallClientCallback = AddressOf DisplayDataGodine

            GodineThread = New Thread(AddressOf clCboGodine.PopulateCBOGodina)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()
        End If

        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"
        'ne smije vrtiti zadnju godinu kada se otvori forma jer je vrlo spor 
        If bDodaoGodineKol = False Then
            Dim lcGodineDTkolona As New LookUpColumnInfo("Naziv", "Naziv", 70)
            cboGodina.Properties.Columns.Add(lcGodineDTkolona)
            bDodaoGodineKol = True
        End If
        cboGodina.EditValue = "Dnevnik"
    End Sub

    Friend Sub DisplayDataGodine(ByVal myDT As DataTable)
        ' Merge adds the fetched rows to the table the lookup is already bound to. The seeded
        ' "Dnevnik" row stays.
        xDTGodine.Merge(myDT)
    End Sub


    Private Sub PopulateComboBoxova()
        Dim del As New ComboDelegat(AddressOf PopulateInicijalnoSviCombo)
        ' BeginInvoke runs PopulateInicijalnoSviCombo on a thread-pool thread. The delegate itself
        ' is passed as the async state so the callback can call EndInvoke on it.
        Dim result As IAsyncResult = del.BeginInvoke(AddressOf HandleCallBackComboi, del)
    End Sub

    Private Sub PopulateInicijalnoSviCombo()
        PopulateLookupSkladistaNa()
    End Sub

    Private Sub HandleCallBackComboi(ByVal rezult As IAsyncResult)
        Try
            ' EndInvoke rethrows any exception raised during the background work. The Catch
            ' reports it on the UI thread, and only if the form still exists and has a handle.
            DirectCast(rezult.AsyncState, ComboDelegat).EndInvoke(rezult)
        Catch ex As Exception
            If Not IsDisposed AndAlso IsHandleCreated Then Me.BeginInvoke(New Action(Sub() GlobalServiceMessage("RadniNalogServisaForm-PopulateInicijalnoSviCombo", ex.ToString)))
        End Try
    End Sub

    Private Sub DisplayDataDelegatComboSkladista(ByVal myDT As DataTable)
        'barSkladisteNa combo
        LookUpSkladistaNa.Properties.DataSource = myDT
        LookUpSkladistaNa.Properties.ValueMember = "SKL_ID"
        LookUpSkladistaNa.Properties.DisplayMember = "SKL_NAZIV"
        Dim lcSkladistaNa As New LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        LookUpSkladistaNa.Properties.Columns.Add(lcSkladistaNa)

        ' Both warehouse lookups are bound to the same DataTable and use SKL_ID as value and
        ' SKL_NAZIV as text.
        LookUpSaSkladista.Properties.DataSource = myDT
        LookUpSaSkladista.Properties.ValueMember = "SKL_ID"
        LookUpSaSkladista.Properties.DisplayMember = "SKL_NAZIV"
        Dim lcSaSkladista As New LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        LookUpSaSkladista.Properties.Columns.Add(lcSaSkladista)

        myDT.Dispose()
    End Sub

    Private Sub PopulateLookupSkladistaNa()
        Dim myDT As DataTable
        ' Runs on the worker thread. Invoke then blocks until the UI thread has bound the table,
        ' so EndInvoke in the callback completes only after binding.
        myDT = classSklad.PopulateLookupSklad(0, -1)
        Dim del As New DataDelegat(AddressOf DisplayDataDelegatComboSkladista)
        Invoke(del, myDT)
    End Sub


    Private Sub PopulateGridZagPrekoKlaseAsync()
        Dim objRMZ As New mh
        objRMZ.cob = Me
        SetHourGlass(True)


        ' Converts the year selection into three filter values. "Dnevnik" gives 0, 0, 0. A numeric
        ' value such as 2021 gives 2, 0, 2021. Any other value must contain a hyphen: "5-2021"
        ' gives 1, 5, 2021, taking the parts before and after the first hyphen.
        If cboGodina.EditValue = "Dnevnik" Then
            objRMZ.p01 = 0
            objRMZ.p02 = 0
            objRMZ.p03 = 0
        Else
            If IsNumeric(cboGodina.EditValue) = False Then
                objRMZ.p01 = 1
                Dim Arr(1) As String
                Arr = cboGodina.EditValue.ToString.Split("-")
                objRMZ.p02 = Arr(0).ToString
                objRMZ.p03 = Arr(1).ToString
            Else
                objRMZ.p01 = 2
                objRMZ.p02 = 0
                objRMZ.p03 = CShort(cboGodina.EditValue)
            End If
        End If
        ' clAsync is created before the thread starts and is disposed in
        ' PopulateGridZagPrekoKlaseCallBack.
        clAsync = New classRMAsync(Me, Me.Name, "Zag")
        populateThread = New System.Threading.Thread(AddressOf objRMZ.PopulateGridZagRNServisa)
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()
    End Sub


    Friend Sub PopulateGridZagPrekoKlaseCallBack(ByVal myDT As DataTable, ByVal msg As String)
        ' Clearing the flag before focusing row 0 means the resulting FocusedRowChanged can pass
        ' its guard and load that header's items.
        isLoading = False
        dtZag = myDT
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ' The null check covers a callback that arrives when clAsync is Nothing.
        If clAsync IsNot Nothing Then clAsync.Dispose()
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub


    Private Sub PopulateGridZagSinhrono()
        SetHourGlass(True)


        Dim ii01 As Short
        Dim ii02 As Short
        Dim ii03 As Short

        ' Uses the same year-to-filter mapping as PopulateGridZagPrekoKlaseAsync, but the filter
        ' values are passed in the order ii01, ii03, ii02.
        If cboGodina.EditValue = "Dnevnik" Then
            ii01 = 0
            ii02 = 0
            ii03 = 0
        Else
            If IsNumeric(cboGodina.EditValue) = False Then
                ii01 = 1
                Dim Arr(1) As String
                Arr = cboGodina.EditValue.ToString.Split("-")
                ii02 = Arr(0).ToString
                ii03 = Arr(1).ToString
            Else
                ii01 = 2
                ii02 = 0
                ii03 = CShort(cboGodina.EditValue)
            End If
        End If
        dtZag = classRMZag.PopulateGridZagRNServisa(VrsteDokumenata.RadniNalogServisa, ii01, ii03, ii02)
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    Private Sub PopulateGridStavke(ByVal ZagID As Integer)
        ' -2147483648 is Integer.MinValue, the value DevExpress uses as its invalid row handle.
        ' With no valid header, the item grid is unbound instead of queried.
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> -2147483648 Then
            dtSta = classRMSta.PopulateGridStaRNServisa(ZagID)
            ' Setting RMS_ID as the primary key lets rows in dtSta be located and merged by that
            ' id.
            dtSta.PrimaryKey = New DataColumn() {dtSta.Columns("RMS_ID")}
            GCSta.DataSource = dtSta
            GVSta.ClearSelection()
            If dtSta.Rows.Count > 0 Then
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If
        Else
            GCSta.DataSource = Nothing
        End If

        ButtonsEnabled()

    End Sub

#End Region

#Region "CustomPaint"

    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        ' Only the indicator cell whose handle is InvalidRowHandle is custom drawn. The default
        ' painting runs first, then a translucent red fill with alpha 100 is drawn over it.
        If e.RowHandle = GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds

            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, r)
            End Using
            ' Shrinking the rectangle by one pixel keeps the right and bottom border lines inside
            ' the cell bounds.
            r.Height -= 1
            r.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
    End Sub

#End Region

    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If isLoading Then Exit Sub
        ' Negative handles, such as group rows or no focus, clear the item grid instead of reading
        ' colRMZ_ID.
        If GVZag.FocusedRowHandle >= 0 Then
            PopulateGridStavke(CInt(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_ID)))
        Else
            GCSta.DataSource = Nothing
        End If
    End Sub
End Class
