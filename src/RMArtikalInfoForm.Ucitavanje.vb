' Runs an article information window: the constructor applies grid number formats and decides
' whether to add column totals, and the Load handler fills the lookups, date range and periods
' before running a first search from values the caller passed in. Which search field receives the
' passed value depends on VrstaPoziva, and every such branch picks the second warehouse option
' before calling Osvjezi. Function keys reuse the focused grid row to start another search or open
' a monthly window. On closing, the three lookup tables are emptied and disposed.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraLayout.Utils

Partial Public Class RMArtikalInfoForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set by the caller before the form loads, because only the Load handler reads these three
    ''' values.
    ''' </summary>
    Friend prosljedjenaSifra As String = ""
    Friend ProsljedjeniPartner As String = ""
    Friend ProsljedjeniNizPLUizDokumenta As String = ""

    Private cNC As Integer = 11
    Private cVPC As Integer = 12
    Private cVPCNeto As Integer = 13
    Private cPopustPos As Integer = 14
    Private cMPC As Integer = 15
    Private cMPCNeto As Integer = 16

    ''' <summary>
    ''' Path to the saved grid layout in the user's Documents folder; the constructor only checks
    ''' whether this file exists.
    ''' </summary>
    Private ReadOnly putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ArtikalInfo_GV.xml"

    Private DTGrupe As New DataTable
    Private DTKupci As New DataTable
    Private DTProizvodjaci As New DataTable
    ''' <summary>
    ''' Stays True unless the current user's Racuni right for gFirmaGUID is 0, as checked in the
    ''' Load handler.
    ''' </summary>
    Private imasPravoKupceVidjeti As Boolean = True

    ''' <summary>
    ''' Period captions prefixed A. to I. and built from LR resource texts; the last one reuses
    ''' LR(471) and appends " do 31.12".
    ''' </summary>
    Private nizPerioda As String() = {("A. " & LR(473)), ("B. " & LR(471)), ("C. " & LR(2750)), ("D. " & LR(472)), ("E. " & LR(2753)), ("F. " & LR(2754)), ("G. " & LR(2752)), ("H. " & LR(2751)), ("I. " & LR(471) & " do 31.12")}

    Public WriteOnly Property SetArtikalPuniCallBack As SetArtikalPuniDelegat '626
        Set(value As SetArtikalPuniDelegat)
            _SetArtikalPuniCallBack = value
        End Set
    End Property

    Private Sub RMArtikalInfoForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' isLoading stays True for the whole load sequence and is reset to False at its end.
        isLoading = True

        Resursi()

        If modMain.GetUser.UserRights(gFirmaGUID).Racuni = 0 Then
            imasPravoKupceVidjeti = False
        End If

        PopulateComboOpcije()
        PopulateComboBoxove()

        PopulateCboPeriodi()

        DefaultDates()

        ' With a partner but no code, the refresh runs here. With a code present, the refresh
        ' comes from the Select below. With a partner, no code and a PLU list in BezOznake,
        ' Osvjezi runs here and again with True below.
        If ProsljedjeniPartner <> "" Then
            GridLookUpKupac.EditValue = ProsljedjeniPartner
            If prosljedjenaSifra = "" Then
                Osvjezi()
            End If
        End If

        ' BezOznake copies the code unchanged into txtSifra. The other cases pass it through
        ' OcistiPrenos into the field that matches the call type: Sifra, KatBr, Naziv or
        ' Zamjenski.
        Select Case VrstaPoziva
            Case VrstaPozivaEnum.BezOznake
                If Not String.IsNullOrEmpty(prosljedjenaSifra) Then
                    txtSifra.Text = prosljedjenaSifra
                    rgSkladista.SelectedIndex = 1
                    Osvjezi()
                ElseIf Not String.IsNullOrEmpty(ProsljedjeniNizPLUizDokumenta) Then
                    rgSkladista.SelectedIndex = 1
                    Osvjezi(True)
                End If

            Case VrstaPozivaEnum.Sifra
                If Not String.IsNullOrEmpty(prosljedjenaSifra) Then
                    txtSifra.Text = OcistiPrenos(prosljedjenaSifra)
                    rgSkladista.SelectedIndex = 1
                    Osvjezi()
                End If
            Case VrstaPozivaEnum.KatBr
                If Not String.IsNullOrEmpty(prosljedjenaSifra) Then
                    txtKataloski.Text = OcistiPrenos(prosljedjenaSifra)
                    rgSkladista.SelectedIndex = 1
                    Osvjezi()
                End If
            Case VrstaPozivaEnum.Naziv
                If Not String.IsNullOrEmpty(prosljedjenaSifra) Then
                    txtNaziv.Text = OcistiPrenos(prosljedjenaSifra)
                    rgSkladista.SelectedIndex = 1
                    Osvjezi()
                End If
            Case VrstaPozivaEnum.Zamjenski
                If Not String.IsNullOrEmpty(prosljedjenaSifra) Then
                    txtZamjenski.Text = OcistiPrenos(prosljedjenaSifra)
                    rgSkladista.SelectedIndex = 1
                    Osvjezi()
                End If
        End Select

        PopulateMRUBrend()

        isLoading = False

    End Sub

    Public Sub New()

        InitializeComponent()

        ' User settings are loaded before the formats below are applied.
        LoadUserSettings()

        ' Quantity columns use gK decimals. For example, gK = 3 gives the format "n3", which shows
        ' 1234.5 as 1,234.500 in an English culture.
        colRASPOLOZIVO.DisplayFormat.FormatString = "n" & gK
        colSTANJE.DisplayFormat.FormatString = "n" & gK
        colDNEVNIULAZ.DisplayFormat.FormatString = "n" & gK
        colDNEVNIIZLAZ.DisplayFormat.FormatString = "n" & gK
        colREZERVACIJA.DisplayFormat.FormatString = "n" & gK
        colIZLAZ.DisplayFormat.FormatString = "n" & gK
        colPRODAJA.DisplayFormat.FormatString = "n" & gK

        ' Price columns take their decimals from gNC for purchase values and from gZ for VPC
        ' values.
        colNC.DisplayFormat.FormatString = "n" & gNC
        colVPC.DisplayFormat.FormatString = "n" & gZ
        colVPCNeto.DisplayFormat.FormatString = "n" & gZ
        colRMS_NC.DisplayFormat.FormatString = "n" & gNC
        colRMS_FC.DisplayFormat.FormatString = "n" & gNC
        colRMS_ULAZ.DisplayFormat.FormatString = "n" & gK

        ' Sum footers are added in code only when no saved layout file exists; if the file exists,
        ' none are added here.
        If Not IO.File.Exists(putDoXML) Then

            colRMS_ULAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZ", "{0:n" & gK & "}", 0D)})
            colRASPOLOZIVO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RASPOLOZIVO", "{0:n" & gK & "}", 0D)})
            colSTANJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "STANJE", "{0:n" & gK & "}", 0D)})
            colPRODAJA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PRODAJA", "{0:n" & gK & "}", 0D)})
            colDNEVNIIZLAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DNEVNIIZLAZ", "{0:n" & gK & "}", 0D)})
            colDNEVNIULAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DNEVNIULAZ", "{0:n" & gK & "}", 0D)})
            colREZERVACIJA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "REZERVACIJA", "{0:n" & gK & "}", 0D)})

        End If


    End Sub

    Private Sub RMArtikalInfoForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked

        HelpPoziv("1211")
        ' Cancelling the event stops the standard help mode after HelpPoziv has opened topic 1211.
        e.Cancel = True

    End Sub

    Private Sub RMArtikalInfoForm_KeyDown(sender As [Object], e As KeyEventArgs) Handles Me.KeyDown

        Dim sifra As String = ""

        Select Case e.KeyCode

            Case Keys.Escape
                btnZatvori_Click(btnZatvori, New EventArgs)
                Return
            Case Keys.F2

                ' Skips the key when the grid is empty, when no row is focused (Integer.MinValue),
                ' or when the focus is on the auto-filter row, because none of these has a real
                ' article.
                If GView.RowCount = 0 OrElse (GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then Exit Sub

                ' The cell value is assigned straight to a String, and an empty or whitespace code
                ' stops here.
                sifra = GView.GetFocusedRowCellValue(colART_SIFRA)

                If String.IsNullOrWhiteSpace(sifra) Then Exit Sub

                ' The monthly sales and purchase window opens as a child of the same MDI parent
                ' and runs alongside this form.
                Dim RMAIPNF As New RMArtikalInfoProdajaNabavkaMjeseci
                RMAIPNF.zaSifru = sifra
                RMAIPNF.MdiParent = MdiParent
                RMAIPNF.Show()

                Return

            Case Keys.F7
                'F7  Trazi dalje po nazivu

                If GView.RowCount = 0 OrElse (GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then Exit Sub

                Dim naziv As String = GView.GetFocusedRowCellValue(colART_NAZIV)
                If String.IsNullOrEmpty(naziv) Then Exit Sub

                ' The other criteria are cleared so that the new search filters only on the
                ' focused row's name. F12 below does the same for the replacement code.
                txtSifra.Text = String.Empty
                txtNaziv.Text = naziv
                txtKataloski.Text = String.Empty
                txtZamjenski.Text = String.Empty

                Osvjezi()

                Return

            Case Keys.F12

                If GView.RowCount = 0 OrElse (GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then Exit Sub

                Dim zamjenski As String = GView.GetFocusedRowCellValue(colART_ZAMJENSKI)

                If String.IsNullOrEmpty(zamjenski) Then Exit Sub

                txtSifra.Text = String.Empty
                txtNaziv.Text = String.Empty
                txtKataloski.Text = String.Empty
                txtZamjenski.Text = zamjenski

                Osvjezi()

        End Select

    End Sub

    Private Sub RMArtikalInfoForm_FormClosing(sender As [Object], e As FormClosingEventArgs) Handles Me.FormClosing

        ' The three tables are filled by the populate routines during Load; clearing them before
        ' disposal releases their rows when the form closes.
        If DTGrupe IsNot Nothing Then
            DTGrupe.Clear()
            DTGrupe.Dispose()
        End If

        If DTKupci IsNot Nothing Then
            DTKupci.Clear()
            DTKupci.Dispose()
        End If

        If DTProizvodjaci IsNot Nothing Then
            DTProizvodjaci.Clear()
            DTProizvodjaci.Dispose()
        End If

    End Sub

End Class
