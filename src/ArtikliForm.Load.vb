' Sets up the articles form as it loads. The constructor builds the designer controls and then
' loads user settings. The Load handler sets localized texts and fills the main grid and the
' lookup lists. When the form is opened as a lookup, it also sorts the grid by the column that
' matches the call type and puts the passed value into the grid's new-item row. ButtonsEnabled
' works out which action buttons are available from the row count, the online state and the user's
' rights, and FormClosing disposes dvMain.
Imports System.Math
Imports System.IO.File
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraCharts

Imports System.Data.SqlClient

Imports LineWin.modConstants.gDOOkolina
Imports LineWin.modPomocneFunkcije
Imports LineWin.modMain

Partial Public Class ArtikliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' When True, Load calls Novi as its last data step, after every lookup and MRU list has been
    ''' filled and isLoading has been cleared.
    ''' </summary>
    Public PozvanIzCjenovnika As Boolean = False
    ''' <summary>
    ''' Load sets this to True at its start and clears it only after SetHourGlass(False), so it
    ''' stays True for the whole loading sequence.
    ''' </summary>
    Private isLoadingBoje As Boolean = True
    ''' <summary>
    ''' Built from the user's Documents folder and a fixed file name.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ArtikliForm_GV.xml"
    Private DTArt As New DataTable("Artikli")
    ''' <summary>
    ''' A row-filter expression that keeps only rows whose ART_AKTIVNO is non-zero.
    ''' </summary>
    Private myFilter As String = "ART_AKTIVNO <> 0"
    ''' <summary>
    ''' Resursi copies this text into lblTIP.
    ''' </summary>
    Private myTip As String = LR(351, -1)
    Private myTip2 As String = LR(351, -1)
    Private _OldAktivno As Boolean = True
    Private vrstaUslugeReal As String() = {LR(1339, -1), LR(1340, -1), LR(2704, -1)}
    Private grupaReal As String() = {LR(1325, -1), LR(541, -1), LR(1284, -1)}
    ''' <summary>
    ''' Resursi uses this as the form's title bar text.
    ''' </summary>
    Private myTitle As String = LR(148, -1) & " - " & LR(113, -1)
    ''' <summary>
    ''' A value handed in by the caller. When VrstaPoziva is not Nista, Load cleans it with
    ''' OcistiPrenos and writes it into the new-item row of the column that VrstaPoziva selects.
    ''' </summary>
    Public Property PosiljalacVrijednost As String = String.Empty
    Private trenutniDelegatPartner As String = ""
    Private _retSifra As String = ""

    ''' <summary>
    ''' Write-only: it stores the delegate, and setting it again replaces the earlier one.
    ''' </summary>
    Public WriteOnly Property SetArtikalCallBack() As SetArtikalDelegat
        Set(value As SetArtikalDelegat)
            _SetArtikalCallBack = value
        End Set
    End Property
    Friend WriteOnly Property SetCjenovnikCallBack() As SetArtikalPuniDelegat
        Set(value As SetArtikalPuniDelegat)
            _SetCjenovnikCallBack = value
        End Set
    End Property


    ''' <summary>
    ''' InitializeComponent has to run first so the controls exist before LoadUserSettings applies
    ''' the saved settings.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        LoadUserSettings()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Setting e.Cancel to True stops WinForms from switching into its built-in help-cursor mode,
    ''' so only the HelpPoziv chapter is shown.
    ''' </summary>
    Private Sub ArtikliForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(PoglavljeHelpa.Sifrarnici_ArtikliIUsluge)
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' The order matters. Texts are set first, then the main grid is filled, then the lookup value
    ''' is written and focused, and only then are the lookups, MRU lists and the warehouse grid
    ''' filled. isLoading stays True through all of these population calls.
    ''' </summary>
    Private Sub ArtikliForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.isLoadingBoje = True
        Me.bDiraoBarkodove = False
        isLoading = True
        ' When GL_REAL is 0, LayoutNekretnine is hidden and its two combos are never filled. Any
        ' other value fills them and leaves the item visible.
        If GL_REAL = 0 Then
            Me.LayoutControl2.HideItem(Me.LayoutNekretnine)
        Else
            PopulateComboGrupeReal()
            PopulateComboVrsteReal()
        End If
        Resursi()

        PopulateGrid()
        PopulateCboACE()

        isLockedWindow = False

        ' For a lookup call, lblTIP and PictureEdit1 are painted with the Info system colour. The
        ' sort is replaced with a single ascending sort on the column that matches the call type.
        If VrstaPoziva <> VrstaPozivaEnum.Nista Then
            lblTIP.BackColor = SystemColors.Info
            PictureEdit1.BackColor = SystemColors.Info
            If (VrstaPoziva = VrstaPozivaEnum.Naziv) Then
                'Primio sam naziv ... pa moram na sve nacine
                Me.GView.SortInfo.ClearAndAddRange(New GridColumnSortInfo() {
                    New GridColumnSortInfo(Me.colART_NAZIV, DevExpress.Data.ColumnSortOrder.Ascending)
                })

                ' BeginUpdate and EndUpdate wrap the write so the view redraws only once, after
                ' the value is in place.
                GView.BeginUpdate()
                GView.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, colART_NAZIV, OcistiPrenos(PosiljalacVrijednost))
                GView.EndUpdate()
            ElseIf (VrstaPoziva = VrstaPozivaEnum.KatBr) Then
                'Primio sam kataloski broj ... pa moram na sve nacine
                Me.GView.SortInfo.ClearAndAddRange(New GridColumnSortInfo() {
                    New GridColumnSortInfo(Me.colART_KATBR, DevExpress.Data.ColumnSortOrder.Ascending)
                })
                Me.GView.BeginUpdate()
                GView.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, colART_KATBR, OcistiPrenos(PosiljalacVrijednost))
                GView.EndUpdate()
            ElseIf (VrstaPoziva = VrstaPozivaEnum.Zamjenski) Then
                'Primio sam zamjenski... pa moram na sve nacine
                Me.GView.SortInfo.ClearAndAddRange(New GridColumnSortInfo() {
                    New GridColumnSortInfo(Me.colART_ZAMJENSKI, DevExpress.Data.ColumnSortOrder.Ascending)
                })
                Me.GView.BeginUpdate()
                GView.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, colART_ZAMJENSKI, OcistiPrenos(PosiljalacVrijednost))
                GView.EndUpdate()
            Else
                Me.GView.BeginUpdate()
                GView.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, colART_SIFRA, OcistiPrenos(PosiljalacVrijednost))
                GView.EndUpdate()
            End If

            ' The grid takes focus. If there are rows, row 0 becomes focused and selected. With
            ' zero rows, focus goes to the control but no row is chosen.
            GControl.Focus()
            GControl.Select()
            If GView.RowCount > 0 Then
                GView.FocusedRowHandle = 0
                GView.SelectRow(0)
            End If
        End If
        PopulateLookUpDrzave()
        PopulateLookUpGrupe()
        PopulateLookUpTarife()
        PopulateComboOpcije()
        PopulateGridSkladista()
        PopulateMRUMarka()
        PopulateMRURang()
        PopulateMRUBrend()
        PopulateMRUZamjenski()
        ' isLoading is cleared before Novi runs, so Novi runs with isLoading False.
        isLoading = False
        If PozvanIzCjenovnika Then
            Call Novi()
        End If
        SetHourGlass(False)
        isLoadingBoje = False
    End Sub

    ''' <summary>
    ''' dvMain is disposed only if it exists, so closing before it was created does not throw.
    ''' </summary>
    Private Sub ArtikliForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.dvMain IsNot Nothing Then
            Me.dvMain.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Only the first block turns buttons on. Every later block only turns them off, so any single
    ''' restriction wins. For example, with rows present, online, mnuSIF non-zero and Sifrarnici
    ''' equal to 3, Izmjeni and Printaj end up enabled and Brisi disabled. btnNovi is never enabled
    ''' here, and btnPrintaj depends only on the row count.
    ''' </summary>
    Private Sub ButtonsEnabled()
        'POSTAVLJANJE BUTTONS ENABLED PROPERTY
        If Me.dvMain.Count = 0 Then
            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
            Me.btnPrintaj.Enabled = False
        Else
            Me.btnIzmjeni.Enabled = True
            Me.btnBrisi.Enabled = True
            Me.btnPrintaj.Enabled = True
        End If
        ' In offline mode the buttons that change data are disabled whatever the user's rights
        ' are.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
            Me.btnNovi.Enabled = False
        End If

        If GetUser.UserRights(gFirmaGUID).mnuSIF = 0 Then
            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
            Me.btnNovi.Enabled = False
        End If

        ' Levels below 2 block new, edit and delete. Level 2 blocks edit and delete. Level 3
        ' blocks only delete, and level 4 blocks only edit. Levels above 4 leave the earlier
        ' results unchanged.
        If GetUser.UserRights(gFirmaGUID).Sifrarnici < 2 Then
            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
            Me.btnNovi.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 2 Then
            Me.btnIzmjeni.Enabled = False
            Me.btnBrisi.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 3 Then
            Me.btnBrisi.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Sifrarnici = 4 Then
            Me.btnIzmjeni.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Both layout controls are put into BeginInit and SuspendLayout before the many caption
    ''' changes, so their layout is recalculated once at EndInit and ResumeLayout rather than after
    ''' every change.
    ''' </summary>
    Private Sub Resursi()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        Me.Text = myTitle
        Me.lblTIP.Text = myTip

        Me.btnNovi.Text = LR(157, 0)
        Me.btnIzmjeni.Text = LR(158, 0)
        Me.btnPrintaj.Text = LR(160, 0)
        Me.btnBrisi.Text = LR(159, 0)
        Me.btnIzlaz.Text = LR(56, 1)


        ' Some column pairs deliberately share a caption, such as the code column and its name
        ' column for type, group, origin, producer and importer. The code columns add "#" to tell
        ' them apart.
        Me.colART_SIFRA.Caption = LR(181, -1)
        Me.colART_NAZIV.Caption = LR(336, -1)
        Me.colART_NAZIV2.Caption = LR(337, -1)
        Me.colART_VRSTA.Caption = LR(350, -1)
        Me.col_ARTVRSTANAZIV.Caption = LR(350, -1)
        Me.colART_JM.Caption = LR(338, -1)
        Me.colART_KATBR.Caption = LR(340, -1)
        Me.colART_GRUPA.Caption = LR(341, -1)
        Me.colAGP_NAZIV.Caption = LR(341, -1)
        Me.colART_TARIFA.Caption = LR(200, -1)
        Me.colART_MASA.Caption = LR(342, -1) & " " & LR(824, -1)
        Me.colART_MASABRUTO.Caption = LR(342, -1) & " " & LR(778, -1)
        Me.colART_ZAPREMINA.Caption = LR(1779, -1)
        Me.colART_KALOPOSTO.Caption = LR(343, -1)
        Me.colART_PROIZVID.Caption = LR(344, -1) & "#"
        Me.colProizvodjac.Caption = LR(344, -1)
        Me.colART_UVOZNIK.Caption = LR(1908, -1) & "#"
        Me.colUvoznik.Caption = LR(1908, -1)
        Me.colART_GARANCIJA.Caption = LR(345, -1)
        Me.colART_ZEMLJAPORIJEKLA.Caption = LR(218, -1)
        Me.colDrzavaPorijekla.Caption = LR(218, -1)
        Me.colART_USLUGEPRIHOD.Caption = LR(1508, -1)
        Me.colART_TROSARINA.Caption = LR(1932, -1)
        Me.colART_PAKOVANJE.Caption = LR(2037, -1)
        Me.colART_DANITRAJANJA.Caption = LR(1663, -1)
        Me.colART_DATUMPRIJAVE.Caption = LR(2257, -1)
        Me.colART_POS_PLUKASE.Caption = "PLU"
        Me.colART_AKTIVNO.Caption = LR(1920, -1)
        Me.colART_KAPACITETAMB.Caption = LR(1790, -1) & " " & LR(1792, -1)
        Me.colART_CIJENAAMB.Caption = LR(1790, -1) & " " & LR(922, -1)
        Me.colART_ZAMJENSKI.Caption = LR(2636, -1)
        Me.colART_INSTRUKCIJE.Caption = LR(425, -1)
        Me.colART_MARKA.Caption = LR(436, -1)
        Me.colART_RANG.Caption = LR(437, -1)
        Me.colAGP_KATEGORIJA.Caption = LR(1125, -1)
        Me.colART_BREND.Caption = LR(137, -1)
        Me.colART_ORGBROJ.Caption = LR(478, -1)
        Me.colART_CARINSKATARIFA.Caption = LR(1649, -1)
        Me.colBARKODOVI.Caption = LR(2207, -1)
        Me.colART_FZO.Caption = "FZO"
        Me.colART_TEKDOK.Caption = "TekDok"
        Me.lblSifra.Text = LR(181, -1)
        Me.GCVrsta.Text = LR(350, -1)
        ' This assumes RGVrsta already has at least three items from the designer. With fewer
        ' items, an index would be out of range.
        Me.RGVrsta.Properties.Items(0).Description = LR(346, -1) & "/" & LR(1342, -1)
        Me.RGVrsta.Properties.Items(1).Description = LR(347, -1)
        Me.RGVrsta.Properties.Items(2).Description = LR(348, -1)
        Me.lblNaziv.Text = LR(336, -1)
        Me.lblNaziv2.Text = LR(337, -1)
        Me.lblHTMLOPIS.Text = LR(2178, -1)
        Me.lblJM.Text = LR(338, -1)
        Me.lblKatBr.Text = LR(340, -1)
        Me.lblBarkodovi.Text = LR(2207, -1)
        Me.btnBarkodovi.Text = LR(2207, -1)
        Me.lblGrupa.Text = LR(341, -1)
        Me.lblTarifa.Text = LR(200, -1)
        Me.lblProizvodjac.Text = LR(344, -1)
        Me.lblUvoznik.Text = LR(1908, -1)
        Me.lblGarancija.Text = LR(345, -1)
        Me.lblZamjenski.Text = LR(2636, -1)
        Me.lblInstrukcije.Text = LR(425, -1)
        Me.lblPakovanje.Text = LR(2037, -1)
        Me.lblDrzavaPorijekla.Text = LR(218, -1)
        Me.lblMasaNeto.Text = LR(342, -1) & " " & LR(824, -1)
        Me.lblMasaBruto.Text = LR(342, -1) & " " & LR(778, -1)
        Me.lblZapremina.Text = LR(1779, -1)
        Me.lblKalo.Text = LR(343, -1)
        Me.lblTrosarina.Text = LR(1932, -1)
        Me.lblAmbalazaKapacitet.Text = LR(1790, -1) & " " & LR(1792, -1)
        Me.lblAmbalazaCijena.Text = LR(1790, -1) & " " & LR(922, -1)
        Me.lblMarka.Text = LR(436, -1) & "/TKU"
        Me.lblRang.Text = LR(437, -1)
        Me.lblBrend.Text = LR(137, -1)
        Me.lblOrigBroj.Text = LR(478, -1)
        Me.lblCarinskaTarifa.Text = LR(1649, -1)
        Me.ceAktivno.Text = LR(1920, -1)
        Me.lblKontoPrihoda.Text = LR(1508, -1) & "/" & LR(581, -1)
        Me.lblDaniTrajanja.Text = LR(1663, -1)
        Me.lblFZO.Text = "FZO (Double Click)"
        Me.lblTekDok.Text = "TekDok"
        Me.lblImgArtikal.Text = LR(279, -1)
        Me.colSKL_KONTO.Caption = LR(1040, -1)
        Me.colSKL_NAZIV.Caption = LR(336, -1)
        Me.colSKL_Aktivno.Caption = " "
        Me.imgArtikal.Properties.NullText = LR(2073, -1)
        Me.GViewSklad.ViewCaption = LR(1040, -1)
        'IZMJENA ZA REAL
        Me.lblGrupaRealUsluge.Text = LR(341, -1)
        'IZMJENA ZA REAL
        Me.lblVrstaUslugeReal.Text = LR(350, -1)
        ' Sets the captions of the tabbed layout groups, including LayoutNekretnine, which Load
        ' may already have hidden.
        Me.LayoutOsnovno.Text = LR(281, -1)
        Me.LayoutOstalo.Text = LR(283, -1)
        Me.LayoutNekretnine.Text = LR(121, -1)
        Me.LayoutDokumentacija.Text = LR(3269, -1)

        ' Sets the texts of the document-list commands and its name, date and size columns. The
        ' size caption states that the unit is kilobytes.
        Me.cmd_New.Text = LR(2333, -1)
        Me.cmd_View.Text = LR(1189, -1)
        Me.cmd_Delete.Text = LR(159, -1)
        Me.cpd_NAZIV.Caption = LR(410, -1)
        Me.cpd_DATUM.Caption = LR(261, -1)
        Me.cpd_VELICINA.Caption = LR(1734, -1) & " (KB)"

        ' The EndInit and ResumeLayout calls match the BeginInit and SuspendLayout calls above,
        ' one pair for each layout control. Leaving either one out would keep that layout frozen.
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)

        ' These three texts are set after layout has resumed, outside the suspended block.
        Me.lblOdabirDatoteke.Text = LR(2078, -1)
        Me.btnOtkazImport.Text = LR(15, 0)
        Me.btnPregled.Text = LR(1189, 0)
    End Sub

End Class
