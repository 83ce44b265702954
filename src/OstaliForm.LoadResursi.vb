' Prepares and loads a stock-document form whose behaviour depends on `_vrstaSkladista` and
' `_vrstaDokumenta`. The constructor runs before Load: it builds the offline cache structure, sets
' layout file paths, calls LoadUserSettings, fits both panels to the client area and sets numeric
' precision on grid columns and editors. Load then sets captions and enabled states through
' Resursi, merges the offline cache when offline, calls PopulateCboGodina and PopulateTLV, and may
' lock the expiry editor. The tree is bound later through BeginInvoke, and that step chooses
' `_Konto` and the user's rights before header loading starts. FormClosed clears and disposes the
' three data tables.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.TextEdit
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports System.Drawing
Imports ICSharpCode.SharpZipLib
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ViewInfo
Imports System.Data.SqlTypes
Imports DevExpress.XtraGrid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraWaitForm
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet.Menu
Imports DevExpress.Office.Utils
Imports DevExpress.Office.Menu
Imports DevExpress.Utils.Commands
Imports DevExpress.XtraSpreadsheet.Commands.Internal
Imports DevExpress.Office.History
Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Order matters here: Resursi sets captions and disables editors before PopulateTLV, which may
    ''' disable buttons and queues the tree binding that starts header loading. isLoading is set
    ''' True and is not reset anywhere in this file.
    ''' </summary>
    Private Sub OstaliForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        Resursi()
        ' A copy of the "RM" table is merged into classRMOffLine.cachoRM only in offline mode. Any
        ' exception from the lookup or the merge is swallowed, so the form still opens with
        ' whatever the cache already held.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            Try
                classRMOffLine.cachoRM.Merge(XML_Cache("RM").Copy())
            Catch ex As Exception
            End Try
        End If
        ' myPRIKAZ is reset to 0 before the tree is populated, because populating the tree can go
        ' on to load headers.
        myPRIKAZ = 0
        PopulateCboGodina()
        PopulateTLV()
        ' Only a PracenjeFEFO value of exactly 3 makes the expiry date editor read-only; any other
        ' value leaves it as the designer set it.
        If GetFirma().PracenjeFEFO = 3 Then
            deRokTrajanja.ReadOnly = True
        End If
    End Sub

    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The shared structure is created only while its flag is False, so opening the form a
        ' second time does not rebuild it.
        If classRMOffLine.cachoRM_Created = False Then
            classRMOffLine.CreateStructure()
        End If

        ' Both layout paths are fixed file names in the user's Documents folder, and they are
        ' assigned before LoadUserSettings runs.
        putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_OstZag.xml"
        putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_OstSta.xml"

        LoadUserSettings()

        ' The row back colour is captured right after designer initialisation, before any later
        ' code changes the grid appearance.
        _DefBGColor = GVZag.Appearance.Row.BackColor

        ' Both panels start at the origin and take the full client size, so they occupy the same
        ' area.
        pnlZag.Location = New Point(0, 0)
        pnlSta.Location = New Point(0, 0)
        pnlZag.Size = New System.Drawing.Size(ClientSize.Width, ClientSize.Height)
        pnlSta.Size = New System.Drawing.Size(ClientSize.Width, ClientSize.Height)

        ' Each format is "n" followed by a digit count. For example, with gK = 3 the quantity
        ' columns get "n3", so 1234.5 shows with three decimals using the current culture's
        ' separators. NC uses gNC, while margin and VPC use gZ.
        colRMS_ULAZ.DisplayFormat.FormatString = "n" & gK
        colRMS_IZLAZ.DisplayFormat.FormatString = "n" & gK
        colRMS_NC.DisplayFormat.FormatString = "n" & gNC
        colRMS_MARZA.DisplayFormat.FormatString = "n" & gZ
        colRMS_VPC.DisplayFormat.FormatString = "n" & gZ

        ' For each editor, the display format, edit format, mask and Precision all come from the
        ' same count, so typed and shown values agree. For example, gK = 2 gives ceUlaz the mask
        ' "n2" and a precision of 2.
        ceUlaz.Properties.DisplayFormat.FormatString = "n" & gK : ceUlaz.Properties.EditFormat.FormatString = "n" & gK : ceUlaz.Properties.Mask.EditMask = "n" & gK : ceUlaz.Properties.Precision = gK
        ceIzlaz.Properties.DisplayFormat.FormatString = "n" & gK : ceIzlaz.Properties.EditFormat.FormatString = "n" & gK : ceIzlaz.Properties.Mask.EditMask = "n" & gK : ceIzlaz.Properties.Precision = gK
        ceNC.Properties.DisplayFormat.FormatString = "n" & gNC : ceNC.Properties.EditFormat.FormatString = "n" & gNC : ceNC.Properties.Mask.EditMask = "n" & gNC : ceNC.Properties.Precision = gNC
        ceVPC.Properties.DisplayFormat.FormatString = "n" & gZ : ceVPC.Properties.EditFormat.FormatString = "n" & gZ : ceVPC.Properties.Mask.EditMask = "n" & gZ : ceVPC.Properties.Precision = gZ

    End Sub

    ''' <summary>
    ''' The help topic number is picked from `_vrstaDokumenta`; any other document kind calls
    ''' nothing. Setting e.Cancel = True suppresses the form's default help-button handling in every
    ''' case.
    ''' </summary>
    Private Sub OstaliForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case _vrstaDokumenta
            Case VrsteDokumenata.OstaliDokumentiVeleprodaje
                HelpPoziv(1208)
            Case VrsteDokumenata.OstaliDokumentiMaloprodaje
                HelpPoziv(1310)
            Case VrsteDokumenata.OstaliDokumentiProizvodnje
                HelpPoziv(1408)
        End Select
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Each table is cleared and disposed only if it exists. dtTLV can be Nothing when
    ''' PopulateSkladistaTLV returns nothing.
    ''' </summary>
    Private Sub OstaliForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If dtZag IsNot Nothing Then
            dtZag.Clear()
            dtZag.Dispose()
        End If
        If dtSta IsNot Nothing Then
            dtSta.Clear()
            dtSta.Dispose()
        End If
        If dtTLV IsNot Nothing Then
            dtTLV.Clear()
            dtTLV.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' isLoading is set back to True as closing begins, before FormClosed disposes the tables.
    ''' </summary>
    Private Sub OstaliForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        isLoading = True
    End Sub

    ''' <summary>
    ''' Ctrl+P calls Printaj with (True, False, False). The form receives keys pressed in child
    ''' controls only when its KeyPreview property is set.
    ''' </summary>
    Private Sub OstaliForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.P Then
            Printaj(True, False, False)
        End If
    End Sub

    ''' <summary>
    ''' The first block depends on the warehouse kind. Wholesale and production disable the MPV/MPC
    ''' editors and label the column "TKV", while retail disables ceVPC and uses "TKM". Any other
    ''' kind leaves NaslovForme as it was. Everything after the Select sets captions the same way
    ''' for every kind.
    ''' </summary>
    Private Sub Resursi()

        Select Case _vrstaSkladista
            Case VrsteSkladista.VeleprodajnoSkladiste

                NaslovForme = LR(1358, -1)
                ceUlazMPV.Enabled = False
                ceIzlazMPV.Enabled = False
                ceMPC.Enabled = False

                colRMZ_SKLADISTE.Caption = LR(1040, -1)
                lblTKM.Text = "TKV"
                colRMZ_TKM.Caption = "TKV"

            Case VrsteSkladista.MaloprodajnoSkladiste
                NaslovForme = LR(1359, -1) ''"Ostalo - Dokumenti - Maloprodajno skladište"
                colRMZ_SKLADISTE.Caption = LR(1041, -1)
                ceVPC.Enabled = False

                lblTKM.Text = "TKM"
                colRMZ_TKM.Caption = "TKM"
            Case VrsteSkladista.ProizvodnoSkladiste
                NaslovForme = LR(1360, -1) ''"Ostalo - Dokumenti - Proizvodno skladište"
                colRMZ_SKLADISTE.Caption = LR(1040, -1)
                ceUlazMPV.Enabled = False
                ceIzlazMPV.Enabled = False
                ceMPC.Enabled = False

                lblTKM.Text = "TKV"
                colRMZ_TKM.Caption = "TKV"

        End Select
        ' Setting CancelButton makes the Esc key click btnIzlaz.
        Text = NaslovForme
        CancelButton = btnIzlaz

        '' lista skladista - GRID ZAG
        colRMZ_DOK.Caption = LR(369, -1)
        colRMZ_DATDOK.Caption = LR(261, -1)
        colRMZ_VN.Caption = LR(450, -1)
        colRMZ_NALOG.Caption = LR(489, -1)
        colRMZ_DATNALOG.Caption = LR(443, -1)
        colRMZ_DOKPRATECI.Caption = LR(336, -1)
        colRMZ_PodVD.Caption = LR(938, -1)
        colOBRJEDNAZIV.Caption = LR(934, -1)
        ' The code column reuses the name column's caption with "#" appended, which tells the two
        ' apart.
        colRMZ_OBRJED.Caption = LR(934, -1) & "#"
        colRMZ_PARTNER.Caption = LR(497, -1) & "#"
        colPartnerNaziv.Caption = LR(497, -1)
        colULAZMPV.Caption = LR(209, -1) & " MPV"
        colIZLAZMPV.Caption = LR(56, -1) & " MPV"
        colULAZNV.Caption = LR(209, -1) & " NV"
        colIZLAZNV.Caption = LR(56, -1) & " NV"
        colRMZ_NAPOMENA.Caption = LR(290, -1)

        '' ARTIKLI - GRID STA
        colRMS_SIFRA.Caption = LR(181, -1)
        colART_KATBR.Caption = LR(340, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_GRUPA.Caption = LR(341, -1) & " #"
        colAGP_NAZIV.Caption = LR(341, -1)
        colART_JM.Caption = LR(338, -1)

        colRMS_ULAZ.Caption = LR(1309, -1)
        colRMS_ULAZNV.Caption = LR(741, -1) & " " & LR(209, -1)
        colRMS_ULAZMARZAV.Caption = LR(1035, -1) & " " & LR(209, -1)
        colRMS_ULAZVPV.Caption = LR(1209, -1) & " " & LR(209, -1)
        colRMS_ULAZPOREZV.Caption = LR(823, -1) & " " & LR(209, -1)
        colRMS_ULAZMPV.Caption = LR(1210, -1) & " " & LR(209, -1)

        colRMS_NC.Caption = LR(1081, -1)
        colRMS_MARZA.Caption = LR(1035, -1)
        colRMS_VPC.Caption = LR(1995, -1)
        colRMS_MPC.Caption = LR(1998, -1)
        colRMS_POREZ.Caption = LR(823, -1)
        colRMS_STATUS.Caption = LR(2637, -1)
        colRMS_TARIFA.Caption = LR(200, -1)
        colRMS_UNESENIBARKOD.Caption = LR(3042, -1)   'GTIN - Global Trade Item Number
        colRMS_ROK.Caption = LR(1663, -1)

        colRMS_IZLAZ.Caption = LR(1310, -1)
        colRMS_IZLAZNV.Caption = LR(741, -1) & " " & LR(56, -1)
        colRMS_IZLAZMPV.Caption = LR(1210, -1) & " " & LR(56, -1)

        colART_CARINSKATARIFA.Caption = LR(1649, -1)

        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)

        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)

        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)

        btnIzlaz.Text = LR(56, 0)

        btnKnjizi.Text = LR(457, 0) ''Knjizi

        btnPrintLabele.Caption = LR(1459, -1)

        btnKaoUlaz.Caption = LR(160, -1) & " " & LR(209, -1)
        btnKaoIzlaz.Caption = LR(160, -1) & " " & LR(56, -1)
        btnKaoIzlaz2.Caption = LR(160, -1) & " " & LR(56, -1) & " " & "II"
        ' A few captions in this method are literal text rather than results of LR calls.
        btnPrintSkartPoUCD.Caption = "Škart po UCD-u"

        btnRevalorizacija.Caption = LR(3046, -1)  '"Revalorizacija"

        btnPovratDobavljacu.Caption = LR(1929, -1)
        btnPovratDobavljacuBarkod.Caption = String.Format("{0} ({1})", LR(1929, -1), LR(2207, -1))
        btnServisKopiranjeDokumenta.Caption = LR(1849, -1)  '1849 - Kopiraj dokument
        '----
        btnSnimiIzgledForme.Caption = LR(61, -1)
        btnVratiIzgled.Caption = LR(62, -1)
        '----
        btnExportJedinicneDeklaracije.Caption = LR(1909, -1) & " XML"
        btnExportKolicinskeDeklaracije.Caption = LR(2253, -1) & " XML"
        '----
        btnServisRascjepaDefinicija.Caption = LR(2587, -1)
        btnServisTransformacija.Caption = LR(1824, -1)
        btnServisRascjepaProdaja.Caption = LR(1796, -1)
        btnKontrolaCijena.Caption = LR(1822, -1)
        btnIzPomocnih.Caption = LR(2931, -1)
        btnPrintajPopis.Caption = LR(2555, 1)
        btnUskladjenjeRokova.Caption = "Usklađenje Rokova"
        '----
        btnAutoSizeForme.Caption = LR(3233, -1)
        '----
        btnExportDeklaracijeCSV.Caption = "Export za Deklaracije CSV"
        btnZamjeniUlazIzlaz.Caption = LR(3314, -1)  'Izmjeni ulazne i izlazne jedinice (UJ<>IJ)

        '--PS od Lagera...
        btnOdLagera.Caption = "PS od Lagera..."

        GroupControl2.Text = LR(462, -1)

        cm_new.Text = LR(2333, -1)
        cm_NewTemp.Text = LR(409, -1)
        cm_view.Text = LR(1189, -1)
        cm_Brisi.Text = LR(159, -1)
        cm_Kopiranje.Text = LR(1849, -1)

        cm_SerBr.Text = LR(2376, -1)
        cm_Lokacije.Text = LR(1053, -1)
        cm_UCD.Text = LR(1055, -1)
        cm_TKM.Text = LR(2833, -1)
        cm_KontrolaCijena.Text = LR(1822, -1)
        cm_provjeraPomocneEvidencije.Text = LR(2043, -1)
        cm_Rokovi.Text = LR(3052, -1)

        cm_SerBrStavke.Text = LR(2376, -1)
        cm_LokacijeStavke.Text = LR(1053, -1)
        cm_UCDStavke.Text = LR(1055, -1)
        cm_RokoviStavke.Text = LR(3052, -1)

        '' ZAGLAVLJE
        pnlZag.Text = LR(1856, -1)
        lblBroj.Text = LR(444, -1)
        lblDatum.Text = LR(445, -1)
        lblTipDok.Text = LR(336, -1)
        lblObrJed.Text = LR(932, -1)

        lblNapomena.Text = LR(290, -1)

        lblPodVD.Text = LR(938, -1)
        lblDobavljac.Text = LR(497, -1)

        '' BUTTONI
        btnSnimiZag.Text = LR(162, 0)
        btnOtkaziZag.Text = LR(15, 0)

        btnSnimiSta.Text = LR(162, 0)

        ' The doubled ampersand puts a literal & into the caption instead of marking a mnemonic
        ' key.
        btnSnimiStaZatvori.Caption = LR(162, 0) & " && " & LR(244, -1)
        btnOtkaziSta.Text = LR(15, 0)

        '' STAVKE

        lblSifra.Text = LR(346, -1)
        lblUlaz.Text = LR(209, -1)
        lblIzlaz.Text = LR(56, -1)
        lblNC.Text = LR(1208, -1)
        lblMarza.Text = LR(1035, -1)
        lblCijenaBez.Text = LR(1995, -1)
        lblPorez.Text = LR(823, -1)
        lblCijenaSa.Text = LR(1998, -1)
        lblTarifa.Text = LR(200, -1)
        lblPorezPos.Text = LR(823, -1) + " % "
        lblRokTrajanja.Text = LR(1663, -1)
        lblKol.Text = LR(929, -1)

        lblNV.Text = LR(741, -1)
        lblMarzaV.Text = LR(1035, -1) + " " + LR(1308, -1)
        lblVPV.Text = LR(2440, -1)
        lblPorezV.Text = LR(823, -1) + " " + LR(1308, -1)
        lblMPV.Text = LR(2671, -1)

        ceSlobodanUnos.Text = LR(420, -1)

        gcStanja.Text = LR(921, -1)
        lblKnjigStanje1.Text = LR(2274, -1)
        lblTekuceStanje1.Text = LR(2275, -1)

    End Sub

    ''' <summary>
    ''' When no table or no rows come back, the method shows a warning, disables the entry, print,
    ''' service and posting buttons and the year combo, and returns before binding. In that case
    ''' `_Konto` and trenutnoPravo are not set here.
    ''' </summary>
    Private Sub PopulateTLV()

        dtTLV = classSklad.PopulateSkladistaTLV(_vrstaSkladista, True, -1)

        If dtTLV Is Nothing OrElse dtTLV.Rows.Count = 0 Then
            WarningMessage(LR(1395, -1)) '' "Nemate ni jedno skladiste koje bi koristilo ovu vrstu dokumenta!"
            btnNovaStavka.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnPrint.Enabled = False
            btnServisi.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnKnjizi.Enabled = False
            cboGodina.Enabled = False
            Exit Sub
        End If

        ' The view is sorted by ID before binding. BeginInvoke posts the binding to the tree's UI
        ' thread, so when called from Load it runs after Load returns.
        dvTLV = dtTLV.DefaultView
        dvTLV.Sort = "ID"

        TLV.BeginInvoke(New MethodInvoker(AddressOf UpdateTLVThreadSafe))
    End Sub

    ''' <summary>
    ''' The method binds and expands the tree. With more than one node, MoveNext moves focus off the
    ''' initially focused node. For example, one root with one warehouse child gives 2 nodes, and
    ''' focus lands on the child. The rights, `_Konto` and the asynchronous header load all come
    ''' from that focused node. With one node or none, `_Konto` becomes -1 and rights fall to
    ''' read-only.
    ''' </summary>
    Private Sub UpdateTLVThreadSafe()
        TLV.DataSource = dvTLV
        TLV.ExpandAll()
        If (TLV.AllNodesCount > 1) Then
            TLV.MoveNext()
            ' The rights use the raw ID value, while `_Konto` takes the ID column's display text,
            ' so both come from the same column of the focused node.
            PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))
            _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
            PopulateGridZagPrekoKlaseAsync()
            Exit Sub
        End If
        _Konto = -1
        trenutnoPravo = OsobaPravo.Pravo_READ_ONLY
    End Sub

End Class
