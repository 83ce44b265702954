' Shows tender or contract headers in one grid and the items of the focused header in a second
' grid. On Load the header list is fetched on a background thread through classServisiRM, which
' hands the table back to PopulateGridZagPrekoKlaseCallBack. That callback binds the headers and
' clears isLoading, which lets GVZag_FocusedRowChanged reload items whenever header focus moves.
' PopulateGridStavke loads items synchronously and ends by refreshing the toolbar through
' ButtonsEnabled. myTip must be set before the form loads, because captions and the query both
' read it.
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class UgovoriTenderiForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Zero selects one caption set in Resursi and is passed to the header query; any other value
    ''' selects the alternative set.
    ''' </summary>
    Friend myTip As Integer = 0

    ''' <summary>
    ''' Starts True and is set True again in Load; only the header callback clears it, so focus
    ''' changes during the initial bind do not trigger item loads.
    ''' </summary>
    Dim isLoading As Boolean = True

    Private Sub UgovoriTenderiForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        Call HelpPoziv(1803)

        ' Cancelling the event stops WinForms from entering its question-mark help mode after the
        ' custom help call.
        e.Cancel = True
    End Sub

    Private Sub UgovoriTenderiForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        'check da li postoje svi potrebni DB objekti
        isLoading = True

        Check_Available("tblArtikli,tblSkladCijene,tblTarife")

        Resursi()

        PopulateCboGodine()

        ' Returns at once; the grid is filled later when the worker thread calls back, so the
        ' steps after this run before any header data exists.
        PopulateGridZagPrekoKlaseAsync()

        PopulateMRUNaslov()
    End Sub

    ''' <summary>
    ''' Paths are built from the user's Documents folder when the form instance is created, one per
    ''' grid.
    ''' </summary>
    Dim putDoXMLFaz As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_UgZag.xml"
    Dim putDoXMLFas As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_UgSta.xml"

    Public Sub New()
        InitializeComponent()
        ' Display formats are applied after InitializeComponent, because the columns and editors
        ' do not exist before it runs.
        LoadUserSettings()

        colUGS_TRAZENAKOLICINA.DisplayFormat.FormatString = "n" & gK
        colUGS_UGOVORENAVPC.DisplayFormat.FormatString = "n" & gZ

        ' The quantity column and the quantity editor share one precision, so typed values and
        ' grid values show the same decimals; the price and discount editors below share the other
        ' one.
        ceKolicina.Properties.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.EditFormat.FormatString = "n" & gK
        ceKolicina.Properties.Mask.EditMask = "n" & gK
        ceKolicina.Properties.Precision = gK
        ceVPC.Properties.DisplayFormat.FormatString = "n" & gZ
        ceVPC.Properties.EditFormat.FormatString = "n" & gZ
        ceVPC.Properties.Mask.EditMask = "n" & gZ
        ceVPC.Properties.Precision = gZ
        cePopustPos.Properties.DisplayFormat.FormatString = "n" & gZ
        cePopustPos.Properties.EditFormat.FormatString = "n" & gZ
        cePopustPos.Properties.Mask.EditMask = "n" & gZ
        cePopustPos.Properties.Precision = gZ
    End Sub

    Dim dtZag As New DataTable
    Dim dtSta As New DataTable

    Dim trenutnoPravo As Integer = 5

    Private Sub Resursi()

        ' Only zero takes the first branch, so any nonzero myTip gets the alternative window title
        ' and partner captions.
        If myTip = 0 Then
            Me.Text = LR(2336, -1) & " " & LR(152, -1)

            colUG_ZAKUPACID.Caption = LR(495, -1) & "#"
            colP_NAZIV.Caption = LR(495, -1)
            lblPartner.Text = LR(495, -1)
        Else
            Me.Text = LR(2336, -1) & " " & LR(153, -1)

            colUG_ZAKUPACID.Caption = LR(497, -1) & "#"
            colP_NAZIV.Caption = LR(497, -1)
            lblPartner.Text = LR(497, -1)
        End If

        colUG_BROJUGOVORA.Caption = LR(369, -1)
        colUG_DATUMUGOVORA.Caption = LR(261, -1)
        colUG_ZAVRSETKA.Caption = LR(528, -1)
        colUG_ANEXUGOVORA.Caption = LR(2340, -1)
        colUG_TOTALVRIJEDNOST.Caption = LR(1308, -1)
        colUG_NASLOV.Caption = LR(337, -1)
        colUG_STATUSUGOVORAID.Caption = LR(537, -1)
        colAktivnoNaziv.Caption = LR(537, -1)
        colUG_BUDZKONTO.Caption = LR(145, -1)
        colVPVZ.Caption = LR(2031, -1)
        colMPVZ.Caption = LR(2032, -1)

        colUGS_SIFRA.Caption = LR(181, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colUGS_TRAZENAKOLICINA.Caption = LR(2272, -1)
        colUGS_UGOVORENAVPC.Caption = LR(1215, -1)
        colUGS_UGOVORENAMPC.Caption = LR(1216, -1)
        colUGS_POPUSTPOS_IZNOS.Caption = LR(1077, -1)
        colUGS_TIPPOPUSTA.Caption = LR(2637, -1)
        colART_CARINSKATARIFA.Caption = LR(1649, -1)
        colUGS_NAPOMENA.Caption = LR(290, -1)
        colART_ORGBROJ.Caption = LR(478, -1)
        colVPV.Caption = LR(2031, -1)
        colMPV.Caption = LR(2032, -1)

        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)
        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)
        btnPrintMNU.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)
        btnIzlaz.Text = LR(56, 0)
        btnSnimiIzgled.Caption = LR(61, 0)
        btnVratiDefaultIzgled.Caption = LR(62, 0)

        btnSnimiZag.Text = LR(162, 0)
        btnOtkaziZag.Text = LR(15, 0)

        lblBroj.Text = LR(444, -1)
        lblDatum.Text = LR(445, -1)
        lblNaslov.Text = LR(337, -1)
        lblAnexUgovora.Text = LR(2340, -1)
        lblUkupnaVrijednost.Text = LR(1308, -1)
        lblNapomena.Text = LR(290, -1)
        lblVrijediDo.Text = LR(528, -1)
        ceAktivno.Text = LR(1920, -1)
        lblKonto.Text = LR(145, -1) & " " & LR(972, -1)
        lbnKonto.Text = ""

        cm_new.Text = LR(2333, -1)
        cm_NewTemp.Text = LR(409, -1)
        cm_view.Text = LR(1189, -1)
        cm_Brisi.Text = LR(159, -1)

        lblSifra.Text = LR(181, -1)
        lblKolicina.Text = LR(2272, -1)
        lblVPC.Text = LR(1215, -1)
        lblMPC.Text = LR(1216, -1)
        lblPopustPos.Text = LR(1077, -1)
        lblNapomenaSta.Text = LR(290, -1)
        rgVrstaPopusta.Properties.Items(0).Description = LR(1077, -1) & " %"
        rgVrstaPopusta.Properties.Items(1).Description = LR(709, -1)
        gcVrstaPopusta.Text = LR(1077, -1) & " " & LR(350, -1).ToLower
        btnSnimiSta.Text = LR(162, 0)
        btnOtkaziSta.Text = LR(15, 0)

        btnPrint_Ugovor_Standard.Caption = LR(2401, -1) & " (Standard)"
        btnPrint_Ugovor_Template.Caption = LR(523, -1) & " Template"

        ''kad god je bukvalno IQVIA promijeni se u LOT
        If ImaLicencuZENDELOR() = True Then
            colUGS_NAPOMENA.Caption = "LOT"
            lblNapomenaSta.Text = "LOT"
            btnExportIQVIA.Visibility = BarItemVisibility.Always
        Else
            btnExportIQVIA.Visibility = BarItemVisibility.Never
        End If
    End Sub

    Private Sub ButtonsEnabled()

        btnNovoZaglavlje.Enabled = True

        ' RowCount counts the rows the view shows, so a filter that hides every header also
        ' disables header editing, services and new items.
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
            btnPrintMNU.Enabled = True
        Else
            btnIzmjeniStavku.Enabled = False
            btnPrintMNU.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The year sent to the query is the combo index plus 2010; index 0 gives 2010, index 3 gives
    ''' 2013, and no selection (-1) gives 2009.
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlaseAsync()

        Call SetHourGlass(True)

        clAsync = New classServisiRM(Me, "Zag", Me.Name)

        populateThread = New Thread( _
            Sub()

                ' The combo index is read when the thread runs, not when it is created.
                clAsync.Tenderi_PopulateGridZag((Me.cboGodinaOd.SelectedIndex + 2010), myTip)

            End Sub)

        populateThread.IsBackground = True
        populateThread.Name = "TenderiPopulateGridZag"

        populateThread.Start()

    End Sub


    Dim isPrintano As Boolean = False

    Friend Sub PopulateGridZagPrekoKlaseCallBack(ByVal myDT As DataTable, ByVal msg As String)

        ' Cleared before binding so that focus moving to row 0 reaches GVZag_FocusedRowChanged and
        ' loads that header's items.
        Me.isLoading = False

        dtZag = myDT

        ' UG_ID becomes the key for lookups on dtZag; duplicate UG_ID values in the returned table
        ' would make this assignment throw.
        dtZag.PrimaryKey = New DataColumn() {dtZag.Columns("UG_ID")}

        GCZag.DataSource = dtZag

        GVZag.ClearSelection()

        If dtZag.Rows.Count > 0 Then
            Me.GVZag.FocusedRowHandle = 0
            Me.GVZag.SelectRow(0)
        End If

        ' When isComboBox is set, items for row 0 are loaded directly as well, since focus may
        ' already sit on row 0 and then raise no change event.
        If Me.isComboBox = True Then
            Dim i As Integer = Me.GVZag.FocusedRowHandle

            ' Only a focus on row 0 passes this test, so the load runs only when the first header
            ' is focused.
            If Me.GVZag.FocusedRowHandle = i AndAlso Me.GVZag.FocusedRowHandle = 0 AndAlso Me.GVZag.FocusedRowHandle <> Integer.MinValue AndAlso Me.GVZag.FocusedRowHandle <> Integer.MinValue + 2 Then
                PopulateGridStavke(GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, Me.colUG_ID))
            End If
        End If

        ' Reset after every callback, so the direct item load applies only to the reload that set
        ' the flag.
        Me.isComboBox = False

        Call SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' ZagID arrives as a cell value converted implicitly from Object to Integer.
    ''' </summary>
    Private Sub PopulateGridStavke(ByVal ZagID As Integer)

        If Me.GVZag.RowCount > 0 AndAlso Me.GVZag.FocusedRowHandle <> Integer.MinValue Then

            ' Only reached when the header view has rows and a valid focused handle; the first
            ' item is then selected and focused.
            dtSta = classServisiRM.Tenderi_PopulateGridSta(ZagID)

            dtSta.PrimaryKey = New DataColumn() {dtSta.Columns("UGS_ID")}

            GCSta.DataSource = dtSta

            GVSta.ClearSelection()

            If dtSta.Rows.Count > 0 Then
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If

        Else
            ' The else branch binds a table with the full column set and no rows, so the items
            ' grid keeps its columns while empty.
            dtSta = classServisiRM.Tenderi_PopulateGridSta(-35487)  'NAMJERNO ZA PRAZNO- napravi raw

            dtSta.PrimaryKey = New DataColumn() {dtSta.Columns("UGS_ID")}

            GCSta.DataSource = dtSta

        End If

        ' Runs on both branches, so the buttons always match the row counts of both grids after a
        ' reload.
        Call ButtonsEnabled()
    End Sub
    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        ' Only the Integer.MinValue row handle gets custom drawing; every other indicator keeps
        ' the default look.
        If e.RowHandle = Integer.MinValue Then
            e.Handled = True
            ' Handled stops the grid's own painting, so the default indicator is drawn first and
            ' the tint is laid over it.
            e.Painter.DrawObject(e.Info)

            Dim rect As Rectangle = e.Bounds

            Dim myGraphics As System.Drawing.Graphics = e.Graphics

            ' Alpha 100 keeps the red fill translucent, so the default indicator drawn underneath
            ' stays visible.
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                myGraphics.FillRectangle(br, rect)
            End Using

            ' DrawRectangle paints one pixel past the width and height, so shrinking by one keeps
            ' the outline inside the indicator bounds.
            rect.Height = rect.Height - 1
            rect.Width = rect.Width - 1

            myGraphics.DrawRectangle(System.Drawing.Pens.Red, rect)

        End If
    End Sub

    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged

        If Me.isLoading = False Then
            If Me.GVZag.FocusedRowHandle >= 0 Then
                ' Negative handles such as group rows unbind the items grid instead of loading
                ' items.
                PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, Me.colUG_ID))
            Else
                GCSta.DataSource = Nothing
            End If
        End If

    End Sub
    ''' <summary>
    ''' Enter edits the focused header and Delete removes it; other keys keep the grid's default
    ''' handling.
    ''' </summary>
    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZaglavlje()
            Case Keys.Delete
                BrisiZaglavlje()
        End Select
    End Sub
    Private Sub GVSta_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = Integer.MinValue Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)

            Dim rect As Rectangle = e.Bounds

            Dim myGraphics As System.Drawing.Graphics = e.Graphics

            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                myGraphics.FillRectangle(br, rect)
            End Using

            rect.Height = rect.Height - 1
            rect.Width = rect.Width - 1

            myGraphics.DrawRectangle(System.Drawing.Pens.Red, rect)

        End If
    End Sub

    ''' <summary>
    ''' Enter edits the focused item and Delete removes it, matching the header grid's keys.
    ''' </summary>
    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniStavku(True)
            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub

    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        ' The screen mouse position is converted to grid coordinates so the hit test finds the row
        ' under the cursor.
        Dim hi As GridHitInfo = GVSta.CalcHitInfo((TryCast(sender, Control)).PointToClient(Control.MousePosition))

        ' Clicks on headers, indicators or empty space give negative or invalid handles and are
        ' ignored.
        If hi.RowHandle >= 0 Then
            Dim row As DataRow = TryCast(GVSta.GetDataRow(hi.RowHandle), DataRow)

            If row IsNot Nothing Then
                IzmjeniStavku(True)
            End If
        End If
    End Sub

    Dim oldVrijednost As Decimal = 0


    ''' <summary>
    ''' When True, PopulateGridZagPrekoKlaseCallBack loads items for the first header itself; the
    ''' callback resets it.
    ''' </summary>
    Dim isComboBox As Boolean = False

End Class
