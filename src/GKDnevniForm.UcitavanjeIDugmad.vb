' Partial form class that builds a list of ledger records and routes its buttons, menu items and
' shortcut keys to the form's other methods. The constructor lays out the controls and restores
' saved user settings. Load then fills an offline cache if needed, sets localized captions through
' Resursi and fills the year combo, tree, grid and option combo, with isLoading held True until
' all four are filled. Each click handler only forwards a numeric code to Printaj, Novi or
' Servisi, or calls Knjizi or Izmjeni, so the codes here must match the branches in those methods.
' The one handler with its own logic reads the focused grid row and opens a payment report preview
' from it.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraTreeList.Nodes

Partial Public Class GKDnevniForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The path is built once, when the form instance is created, by joining the user's Documents
    ''' folder with a fixed file name.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_GKDnevni_GV.xml"

    Dim dtStavke As New DataTable  ' iz GKDnevni_GSTavke.vb ' temp tabela stavki - samo kad se edit-uje...

    ''' <summary>
    ''' Reset to 0 again in Load, so each load starts from the same display mode whatever value was
    ''' left earlier.
    ''' </summary>
    Dim myPRIKAZ As Int16 = 0

    ''' <summary>
    ''' The year is taken when the form object is created, so in year 2024 this holds " AND
    ''' YEAR(GKM_DATNALOG) = 2024". A form instance kept open past the new year keeps the old year
    ''' until something else replaces the string.
    ''' </summary>
    Dim myPERIOD As String = " AND YEAR(GKM_DATNALOG) = " & Year(Now)   ' ovo treba u kriterij kad se sqlDSP setuje...


    ''' <summary>
    ''' Starts as True so the flag is already set during construction and Load. Load and FormClosing
    ''' each set it True at their start and False at their end.
    ''' </summary>
    Dim isLoading As Boolean = True
    Dim isPrintano As Boolean = False

    ''' <summary>
    ''' Filled in Load from the tree view's empty-area back color after Resursi has run. The value
    ''' is kept so it can be restored after custom coloring.
    ''' </summary>
    Dim DefColor As New Color
    Dim defForeColor As New Color


    ''' <summary>
    ''' Read once from the company settings when the form is constructed, so changes made while the
    ''' form is open are not seen.
    ''' </summary>
    Dim bZatvaranjeHronoloskiZaBojenje As Boolean = GetFirma.ZatvaranjeHronoloski

    ' ovo se tice prod i pot
    Dim xDTGodine As New DataTable("Godine")
    Dim bDodaoGodineKol As Boolean = False

    'Ova 2 niza sam postavio da bi se razdvojile knjige, Konto i UF, IF
    'Ovo ce se vjerovatno morati dinamicki generirati
    Dim nizKnjigaZaProvjeruKIF As String() = {"1976", "1977", "1978", "1979", "1992", "2008"}
    Dim nizKnjigaZaProvjeruKUF As String() = {"1972", "1973", "1974", "1975", "2012", "2009"}


    Dim DL As String = ";"

    ''' <summary>
    ''' InitializeComponent has to run first so the controls exist before LoadUserSettings reads
    ''' saved settings into them.
    ''' </summary>
    Sub New()

        ' Add any initialization after the InitializeComponent() call. 
        InitializeComponent()

        LoadUserSettings()

    End Sub


    Private Sub GKDnevniForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Only Ctrl combinations are handled. Ctrl+P calls Printaj with code 6, which no button in
        ' this file uses, and Ctrl+N calls the current-account payment order with True, where the
        ' menu item passes False.
        If e.Control = True Then
            If e.KeyCode = Keys.P Then
                Me.Printaj(6)
            ElseIf e.KeyCode = Keys.N Then
                Me.Printaj_nalog_blagajni_Tekuci(True)
            End If
        End If
    End Sub



    Private Sub GKDnevniForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        ' Opens help entry 1101. Setting Cancel afterwards stops WinForms from switching the form
        ' into its question-mark help cursor mode.
        HelpPoziv(1101)
        e.Cancel = True
    End Sub

    Private Sub GKDnevniForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        isLoading = True
        ' In offline mode the table structure is created first so the merged cached rows have
        ' columns to land in. If reading or merging the cache throws, the exception is swallowed
        ' and the form opens with the empty structure.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            classGKDnevni.cachoGKMaster_CreateStructure()
            Try

                classGKDnevni.cachoGKMaster.Merge(XML_Cache("tblGKMaster").Tables(0).Copy)

            Catch ex As Exception

            End Try
        End If


        ' Captions are set before the colors are read and before data is loaded, so the grids are
        ' filled with their final column captions.
        Resursi()

        ' Both default colors are captured before any population step runs, so they hold the
        ' designer values rather than colors applied while rows are drawn.
        DefColor = GViewTree.Appearance.Empty.BackColor
        defForeColor = GViewTree.Appearance.Row.ForeColor

        myPRIKAZ = 0

        PopulateCboGodina()
        PopulateTLV()
        PopulateGrid()

        PopulateComboOpcije()

        ' Cleared only after all four populate calls have finished, so anything that checks this
        ' flag treats the whole fill sequence as loading.
        isLoading = False

        SetHourGlass(False)

        ' Three color stops at 0, 0.5 and 1 give a gradient that is Orchid at both ends and fades
        ' to White in the middle.
        colorBlend = New Drawing2D.ColorBlend()
        colorBlend.Colors = {Color.Orchid, Color.White, Color.Orchid}
        colorBlend.Positions = {0.0F, 0.5F, 1.0F}

    End Sub

    Private Sub GKDnevniForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Any open single-record windows, normal or BL, are closed together with this form. The
        ' form is then hidden before the close completes.
        isLoading = True
        If Not fGKSingle Is Nothing Then fGKSingle.Close()
        If Not fGKSingleBL Is Nothing Then fGKSingleBL.Close()

        Me.Hide()


        isLoading = False

    End Sub

    ''' <summary>
    ''' Sets every visible text from LR resource lookups. The BeginInit and SuspendLayout calls
    ''' mirror the designer code so the caption changes are applied in one layout pass. The EndInit
    ''' and ResumeLayout calls below follow the same controls in the same order, so a control added
    ''' to one block must be added to the other.
    ''' </summary>
    Private Sub Resursi()

        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.SuspendLayout()

        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupNovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupObrasci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayout.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()


        Me.Text = LR(58, -1) & " - " & LR(59, -1)

        btnIzlaz.Text = LR(56, 1) '"Izlaz"

        btnNovi.Text = LR(157, 0) '"Novi"
        btnIzmjeni.Text = LR(158, 0) '"Izmijeni"
        btnPrint.Text = LR(160, 0) '"Ispis"
        btnServisi.Text = LR(214, 0) '"Servisi"
        btnObrasci.Text = LR(458, 0) '"Obras&ci"
        btnKnjizi.Text = LR(457, 0) '"Knjiži"

        Me.lblDuguje.Text = LR(453, -1)
        Me.lblPotrazuje.Text = LR(454, -1)
        Me.lblSaldo.Text = LR(485, -1)

        'kontekst menus
        Me.btnPreknjizavanje.Caption = LR(2249, 0)
        Me.btnZakljucnaKnjizenja.Caption = LR(2230, 1)
        Me.btnKreiranjeShemeKnjizenja.Caption = LR(1184, 0)
        Me.btnImportIzvoda.Caption = LR(507, 0)
        Me.btnNoviNalogBlagajne.Caption = LR(360, 11)
        Me.btnNoviUnosPoShemi.Caption = LR(364, 11)
        Me.btnNastavakKnjizenja.Caption = LR(1751, 0)
        Me.btnNovireal.Caption = LR(2868, 0)
        Me.btnNoviGalrania.Caption = LR(2986, -1)
        Me.btnNoviProsireni.Caption = LR(3193, -1)

        Me.btnDetaljiKnjizenja.Caption = LR(492, 0) '"Detalji knjiženja"
        ' Both cash report captions append the company's domestic currency from GetFirma.DomVal.
        ' The second report is told apart only by the " II" suffix.
        Me.btnBlagajnickiKM.Caption = LR(493, 0) & " " & GetFirma.DomVal '"Blagajnički izvještaj 1"
        Me.btnBlagajnickiII.Caption = LR(493, 0) & " " & GetFirma.DomVal & " II" '"Blagajnički izvještaj 2"
        Me.btnNalogUplate.Caption = LR(1688, 12) '"Nalog za uplatu/isplatu"
        ' These payment order variants share one resource text and differ only by the appended
        ' suffix. The " (Tekući)" suffix is a fixed string and is not looked up through LR.
        Me.btnNalogUplateII.Caption = LR(1688, 12) & " II"
        Me.btnNalogUplateIII.Caption = LR(1688, 12) & " III" '05.06.2018.
        Me.btnNalogUplateUI.Caption = LR(1688, 12) & " U/I" '05.06.2018.
        Me.btnNalogUplateUI2.Caption = LR(1688, 12) & " U/I II" '07.06.2018
        Me.btnUplataKredita.Caption = LR(3263, -1)  '03.02.2023
        Me.btnNalogUplateTek.Caption = LR(1688, 12) & " (Tekući)"

        Me.GroupControl2.Text = LR(462, -1) '"Glavna knjiga i stavke"

        Me.collGKM_VN.Caption = LR(450, -1)
        Me.collGKM_NALOG.Caption = LR(489, -1)
        Me.collGKM_DATNALOG.Caption = LR(443, -1)
        Me.colGKM_KONTO.Caption = LR(145, -1)
        Me.colGKM_PARTNER.Caption = LR(452, -1)
        Me.colGKM_DOK.Caption = LR(451, -1)
        Me.colGKM_DATDOK.Caption = LR(261, -1)
        Me.colGKM_DUGUJE.Caption = LR(453, -1)
        Me.colGKM_POTRAZUJE.Caption = LR(454, -1)
        Me.colGKM_PROTUKONTO.Caption = LR(459, -1)
        Me.colGKM_OPIS.Caption = LR(182, -1) 'opis knjizenja
        Me.colGKM_OBRJED.Caption = LR(932, -1)
        Me.colGKM_DPO.Caption = LR(933, -1)

        ' The three reminder columns reuse one resource text, numbered 1 to 3.
        Me.colGKM_OPOMENA1.Caption = LR(2385, -1) & " 1"
        Me.colGKM_OPOMENA2.Caption = LR(2385, -1) & " 2"
        Me.colGKM_OPOMENA3.Caption = LR(2385, -1) & " 3"

        Me.colGKM_PDVIznos.Caption = LR(1970, -1)
        Me.colGKM_PDVKnjiga.Caption = LR(1971, -1)
        ' Each base caption is joined with a second resource text by a hyphen, which keeps the
        ' input and output variants apart.
        Me.colGKM_PDVOsnovicaUlaz.Caption = LR(816, -1) & "-" & LR(209, -1)
        Me.colGKM_PDVOsnovicaIzlaz.Caption = LR(816, -1) & "-" & LR(56, -1)

        Me.colK_OPISKONTA.Caption = LR(146, -1)
        Me.colProtukonto.Caption = LR(336, -1) & " " & LR(459, -1)
        Me.colPARTNER.Caption = LR(251, -1)
        Me.colObrJedNaziv.Caption = LR(934, -1)

        cm_new.Text = LR(2333, -1)
        cm_new_temp.Text = LR(409, -1)
        cm_view.Text = LR(1189, -1)
        cm_brisi.Text = LR(159, -1)
        ' Built as "text (text)" from two resource entries.
        cm_RasporedTroskova.Text = LR(3293, -1) & " (" & LR(3292, -1) & ")"
        cm_suprotno.Text = LR(457, -1) & "<->"
        cm_Virmani.Text = LR(2978, -1)
        cm_update_opis.Text = LR(158, -1) & " " & LR(182, -1)


        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.ResumeLayout(False)

        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupNovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupObrasci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayout.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    ''' <summary>
    ''' This button and the Detalji knjiženja menu item both pass 1, so they open the same Printaj
    ''' branch.
    ''' </summary>
    Private Sub btnObrasci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObrasci.Click
        Printaj(1)
    End Sub

    ' 04.11.2008.
    Private Sub btnDetaljiKnjizenja_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDetaljiKnjizenja.ItemClick
        Printaj(1)
    End Sub

    Private Sub btnBlagajnickiKM_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBlagajnickiKM.ItemClick
        Printaj(2)
    End Sub

    Private Sub btnNalogUplate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNalogUplate.ItemClick
        Printaj(3)
    End Sub

#Region "Nalog uplate tekuci"

    Private Sub btnNalogUplateTek_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNalogUplateTek.ItemClick
        Printaj_nalog_blagajni_Tekuci(False)
    End Sub

#End Region

    Private Sub btnBlagajnickiII_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBlagajnickiII.ItemClick
        Printaj(4)
    End Sub

    Private Sub btnNalogUplateII_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNalogUplateII.ItemClick
        Printaj(5)
    End Sub

    Private Sub btnNalogUplateIII_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNalogUplateIII.ItemClick
        Printaj(7)
    End Sub

    Private Sub btnNalogUplateUI_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNalogUplateUI.ItemClick
        Printaj(8)
    End Sub

    Private Sub btnNalogUplateUI2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNalogUplateUI2.ItemClick
        Printaj(9)
    End Sub

    ' 03.02.2023.
    Private Sub btnUplataKredita_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUplataKredita.ItemClick
        ' DatDok, UplRaz and Firma are not read from the grid. They are passed to the report with
        ' the values set here.
        Dim Dok As String = ""
        Dim DatDok As DateTime
        Dim UplRaz As Decimal = 0D
        Dim Firma As String = ""
        Dim Partner As String = ""
        Dim OpcPrimatelja As String = ""
        Dim Iznos As Decimal = 0D
        Dim Napomena As String = ""
        Dim DatDokum As DateTime
        Dim IDVEZNI As Integer = 0

        ' If a cell read fails, the error is shown and the report is not opened.
        Try
            Dok = NullToPrazno(GView.GetFocusedRowCellValue(colGKM_DOK))
            Partner = NullToPrazno(GView.GetFocusedRowCellValue(colGKM_PARTNER))
            OpcPrimatelja = NullToPrazno(GView.GetFocusedRowCellValue(colPARTNER))
            ' A row normally has an amount on only one side, so the sum gives that amount, e.g. 0
            ' + 150.00 = 150.00. An empty (DBNull) cell counts as 0, an empty text as "".
            Iznos = NullToNula(GView.GetFocusedRowCellValue(colGKM_DUGUJE)) + NullToNula(GView.GetFocusedRowCellValue(colGKM_POTRAZUJE))
            Napomena = NullToPrazno(GView.GetFocusedRowCellValue(colGKM_OPIS))
            ' Unlike the other cells, this one is not passed through a null helper. A DBNull date
            ' raises a cast exception, which the Catch below shows as a warning before leaving.
            DatDokum = GView.GetFocusedRowCellValue(colGKM_DATDOK)
            IDVEZNI = NullToInt32(GView.GetFocusedRowCellValue(colGKM_VEZNIID))
        Catch ex As Exception
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        ' Each value read from the focused row goes positionally into the report constructor. The
        ' True, 0 and 0 at the end are fixed for this menu item.
        Dim RM As New RMPOSUplateReport(Dok, DatDok, UplRaz, Partner, OpcPrimatelja, Firma, Iznos, Napomena, DatDokum, IDVEZNI, True, 0, 0)

        Dim rpt As New ReportPrintTool(RM, False) 'OVO JE DEVX REPORTING

        ' The ribbon preview is shown without blocking this form. BringToFront keeps the preview
        ' window from opening behind the ledger form.
        rpt.ShowRibbonPreview()
        rpt.PreviewRibbonForm.BringToFront()

    End Sub


    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        ' The first argument chooses the kind of new entry, with codes 0 to 5 used in this file.
        ' The second argument is True only for the extended variant below, which otherwise uses
        ' the same code 0.
        Novi(0, False)
    End Sub

    Private Sub btnNoviProsireni_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNoviProsireni.ItemClick
        Novi(0, True)
    End Sub

    Private Sub btnKnjizi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Printaj(0)
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' Close raises FormClosing above, which also closes any open single-record windows.
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnServisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServisi.Click
        ' Code 0 is also sent by the Kreiranje sheme knjiženja menu item, so both run the same
        ' Servisi branch.
        Servisi(0)

    End Sub

    ' ovo su kontekst meniji
    Private Sub btnNoviNalogBlagajne_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNoviNalogBlagajne.ItemClick
        ' Context menu entries for new records map to Novi codes 1 through 5, all without the
        ' extended flag.
        Novi(1, False)
    End Sub

    Private Sub btnNoviUnosPoShemi_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNoviUnosPoShemi.ItemClick
        Novi(2, False)
    End Sub

    Private Sub btnNastavakKnjizenja_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNastavakKnjizenja.ItemClick
        Novi(3, False)
    End Sub

    Private Sub btnNovireal_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNovireal.ItemClick
        Novi(4, False)
    End Sub

    Private Sub btnNoviGalrania_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNoviGalrania.ItemClick
        Novi(5, False)
    End Sub

    Private Sub btnKreiranjeShemeKnjizenja_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKreiranjeShemeKnjizenja.ItemClick
        Servisi(0)
    End Sub

    Private Sub btnZakljucnaKnjizenja_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZakljucnaKnjizenja.ItemClick
        ' Servisi codes 1 to 3 come only from these context menu items. The toolbar button sends
        ' 0.
        Servisi(1)
    End Sub

    Private Sub btnPreknjizavanje_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPreknjizavanje.ItemClick
        Servisi(2)
    End Sub


    Private Sub btnImportIzvoda_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportIzvoda.ItemClick
        Servisi(3)
    End Sub

End Class
