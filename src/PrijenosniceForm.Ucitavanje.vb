' Loading and first set-up of the transfer-document form: the constructor fixes number formats and
' hides cost and margin fields for users without profit rights, and the Load handler fills the
' lookup lists, the year combo, the captions and finally the storage tree. The tree is bound later
' on the UI thread through BeginInvoke, and binding it picks the first storage below the root,
' applies that storage's access right and loads the header grid and combo boxes. The same steps
' run again each time the user focuses another storage node. The shared isLoading flag decides
' whether a focus change in the tree triggers a reload.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.Spreadsheet
Imports System.Threading

Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set in the constructor to a file in the user's Documents folder; the partner field below
    ''' points to a second file there.
    ''' </summary>
    Private putDoXMLFaz As String = ""
    Private putDoXMLFas As String = ""
    Private myPRIKAZ As Integer = 0
    Private dtZag As New DataTable
    Private dtSta As New DataTable
    Private isPrintano As Boolean = False
    Private dtTLV As New DataTable
    Private myOLDSifra As String = ""
    ''' <summary>
    ''' Storage ID taken from the focused tree node; it is -1 when the tree has at most one node.
    ''' </summary>
    Private _Konto As Short = 0
    ''' <summary>
    ''' Effective rights level for the focused storage, worked out by PostaviPravo; it drops to 0
    ''' when no storage can be focused.
    ''' </summary>
    Private trenutnoPravo As Short = 2
    Private OLDSifra As String = ""
    Private MyStanjeNaDan As Date = Date.MinValue
    Private MyJM As String = ""
    ''' <summary>
    ''' Rows for the year combo: a fixed "Dnevnik" row plus any rows merged in by the background
    ''' loader.
    ''' </summary>
    Private xDTGodine As New DataTable("Godine")
    ''' <summary>
    ''' Lets the lookup column be added to cboGodina only once, even if PopulateCboGodina runs
    ''' again.
    ''' </summary>
    Private bDodaoGodineKol As Boolean = False
    Private myUneseniBarKod As String = String.Empty

    Private Sub PrijenosniceForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' TLV_FocusedNodeChanged does nothing while isLoading is True, so focus moves made while
        ' the tree is built and bound do not start reloads.
        isLoading = True

        Call OnRequestSifrarnici("tblTroskovi")


        If gOnlineOffLine = OnlineOffLine.OffLine Then

            ' A failed merge of the offline cache is swallowed, so the form still opens with
            ' whatever the offline cache already holds.
            Try
                classRMOffLine.cachoRM.Merge(XML_Cache("RM").Copy)

            Catch ex As Exception

            End Try

        End If

        myPRIKAZ = 0


        Call PopulateCboGodina()

        Call Resursi()


        ' Retail storage cannot use the second entry mode of rgVrstaUnosa.
        If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then

            rgVrstaUnosa.Properties.Items(1).Enabled = False

        End If

        ' With FEFO tracking mode 3 the expiry date cannot be typed in by hand.
        If GetFirma.PracenjeFEFO = 3 Then

            deRokTrajanja.ReadOnly = True

        End If

        ' Only the user IDs listed here get the rebooking menu item.
        Select Case GetUser.UserID
            Case "9408fb05-5d8c-436e-8b5d-0899b8d36b87", "ed87b663-9491-47cf-b9e8-eac57d1870f6", "3cfa8d84-f242-42a3-8955-d170c3a54a3d", "2d45a8c3-9bed-4380-8e64-9a8eae47209a"

                cm_Reknjizenje.Visible = True

        End Select

        Me.btnServisImportExcel.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

        ' Runs last because binding the tree loads the header grid, which needs the combo lists
        ' and captions set up above.
        Call PopulateTLV()

    End Sub

    Private Sub PrijenosniceForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        If e.Control AndAlso e.KeyCode = Keys.P Then
            ' Ctrl+P prints directly, without going through the print menu.
            Call Printaj(True, 0, False)
        End If

    End Sub

    'Help pozivi
    Private Sub PrijenosniceForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked

        ' Each document type opens its own help topic; for any other type no help opens.
        Select Case _vrstaDokumenta

            Case VrsteDokumenata.MaloprodajnePrijenosnice
                HelpPoziv(1309)

            Case VrsteDokumenata.ProizvodnePrijenosnice
                HelpPoziv(1407)

            Case VrsteDokumenata.VeleprodajnePrijenosnice
                HelpPoziv(1207)

        End Select

        ' Cancelling stops WinForms from switching the form into its default context-help cursor
        ' mode.
        e.Cancel = True

    End Sub

    Public Sub New()

        InitializeComponent()

        ' The offline cache structure is shared, so it is built only the first time any instance
        ' needs it.
        If Not classRMOffLine.cachoRM_Created Then
            Call classRMOffLine.CreateStructure()
        End If

        ' Stores the grid's row colour before any custom colouring, so it can be restored later.
        _DefBGColor = GVZag.Appearance.Row.BackColor

        putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_PriZag.xml"
        putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_PriSta.xml"

        Call LoadUserSettings()

        ' Both panels are placed over the whole client area and overlap, so only one of them is
        ' shown at a time.
        pnlZag.Location = New Point(0, 0)
        pnlSta.Location = New Point(0, 0)
        pnlZag.Size = New Size(ClientSize.Width, ClientSize.Height)
        pnlSta.Size = New Size(ClientSize.Width, ClientSize.Height)

        ' Precision comes from global settings; for example gNC = 2 gives the format "n2", which
        ' shows 1234.5 as 1,234.50 in a culture that uses commas.
        colRMS_NC.DisplayFormat.FormatString = "n" & gNC
        colRMS_NC2.DisplayFormat.FormatString = "n" & gNC

        colRMS_IZLAZ.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.EditFormat.FormatString = "n" & gK
        ceKolicina.Properties.Mask.EditMask = "n" & gK
        ' The quantity editor uses the same precision for display, editing, mask and rounding, so
        ' what is shown matches what is stored.
        ceKolicina.Properties.Precision = gK

        txtZavisni2.Properties.DisplayFormat.FormatString = "n" & gNC
        txtZavisni2.Properties.EditFormat.FormatString = "n" & gNC
        txtZavisni2.Properties.Mask.EditMask = "n" & gNC

        ' With no profit right, cost, value and margin fields are hidden. The columns are also
        ' removed from the customization form, so the user cannot show them again from there.
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then

            lblFC.Visible = False
            lblZavisni.Visible = False
            lblNC.Visible = False
            lblMarza.Visible = False


            colRMS_NC.Visible = False
            colRMS_IZLAZNV.Visible = False
            colRMS_NC2.Visible = False
            colRMS_ULAZNV.Visible = False

            colRMS_NC.OptionsColumn.ShowInCustomizationForm = False
            colRMS_IZLAZNV.OptionsColumn.ShowInCustomizationForm = False
            colRMS_NC2.OptionsColumn.ShowInCustomizationForm = False
            colRMS_ULAZNV.OptionsColumn.ShowInCustomizationForm = False


            txtNC1.Visible = False
            txtNV1.Visible = False
            txtMarza1.Visible = False
            txtMV1.Visible = False

            txtFC2.Visible = False
            txtFV2.Visible = False
            txtZavisni2.Visible = False
            txtZavisniV2.Visible = False
            txtNC2.Visible = False
            txtNV2.Visible = False
            txtMarza2.Visible = False
            txtMV2.Visible = False

            btnPrintObrazacKCV_KCMA.Enabled = False

        End If

    End Sub

    Private Sub PrijenosniceForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Set again on closing so that focus changes in the tree while the form is torn down do
        ' not start a reload.
        isLoading = True
    End Sub

#Region "Resursi"

    Private Sub Resursi()

        cm_LokacijeStavke.Visible = False

        cm_FEFOUnion.Text = "FEFO " & LR(1400 + 263, -1)
        btnFEFOUnion2.Caption = LR(1400 + 263, -1) & " FEFO"

        cm_KnjigaRokova.Text = LR(3064, -1)
        cm_oznaka.Text = LR(526, -1)

        ' The form title depends on the storage type; for any other type NaslovForme keeps its
        ' earlier value.
        Select Case _vrstaSkladista

            Case VrsteSkladista.VeleprodajnoSkladiste
                NaslovForme = LR(1476, -1)

            Case VrsteSkladista.MaloprodajnoSkladiste
                NaslovForme = LR(1477, -1)

            Case VrsteSkladista.ProizvodnoSkladiste
                NaslovForme = LR(1478, -1)

        End Select

        Text = NaslovForme

        cm_RokoviFEFO.Visible = False
        cm_RokoviNedostajuci.Visible = False

        ' Item-level expiry dates are offered only with FEFO tracking mode 4.
        If GetFirma.PracenjeFEFO <> 4 Then

            cm_RokoviStavke.Visible = False

        End If

        ' Pressing Esc acts like the exit button.
        CancelButton = btnIzlaz

        chkKolicina.Text = String.Empty

        lblTKM.Text = "TKM/TKV"

        colRMZ_SKLADISTE.Caption = LR(895 + 1212, -1)
        colRMZ_SKLADISTE2.Caption = LR(661 + 379, -1) & " 2"
        colSkladisteNaziv2.Caption = LR(230 + 106, -1) & " 2"
        colRMZ_DOK.Caption = LR(381 - 12, -1)
        colRMZ_DATDOK.Caption = LR(117 + 144, -1)
        colRMZ_VN.Caption = LR(84 + 366, -1)
        colRMZ_NALOG.Caption = LR(414 + 75, -1)
        colPRZ_DATNALOG.Caption = LR(899 - 456, -1)
        colRMZ_PodVD.Caption = LR(565 + 373, -1)
        colOBRJEDNAZIV.Caption = LR(800 + 134, -1)
        colRMZ_OBRJED.Caption = LR(800 + 134, -1) & "#"
        colRMZ_TKM.Caption = "TKM/TKV"
        colRMZ_TKM2.Caption = "TKM/TKV 2"
        colRMZ_Napomena.Caption = LR(742 - 452, -1)
        colRMZ_POS_SIFRAOSIGURANJA.Caption = LR(513 + 13, -1)
        colRMZ_ISPORUKA_NACIN.Caption = "Cijene način"
        colRMZ_VOZAC.Caption = "Prijevoznik"
        colKZ_DATDOK.Caption = LR(117 + 144, -1)
        colKZ_DOBAVLJAC.Caption = LR(178 + 319, -1) & " #"
        colP_NAZIV.Caption = LR(178 + 319, -1)
        colKZ_DOK.Caption = LR(913 - 469, -1)
        colTRO_NAZIV.Caption = LR(967 - 129, -1)
        colKZ_OSNOVICA.Caption = LR(1274 - 458, -1)
        colKZ_PDV.Caption = LR(1254 + 716, -1)
        colKZ_PDVKNJIGA.Caption = LR(1254 + 717, -1)
        colKZ_IZNOS.Caption = LR(305 + 404, -1)
        colRMS_SIFRA.Caption = LR(454 - 273, -1)
        colART_NAZIV.Caption = LR(4 + 1114, -1)
        colART_KATBR.Caption = LR(101 + 239, -1)
        colART_JM.Caption = LR(456 - 118, -1)
        colRMS_IZLAZ.Caption = LR(438 + 491, -1)
        colRMS_NC.Caption = LR(364 + 717, -1) & " 1"
        colRMS_NC2.Caption = LR(364 + 717, -1) & " 2"
        colRMS_MPC.Caption = LR(1003 + 213, -1) & " 1"
        colRMS_MPC2.Caption = LR(1003 + 213, -1) & " 2"
        colRMS_IZLAZNV.Caption = LR(1192 - 451, -1) & " 1"
        colRMS_ULAZNV.Caption = LR(1192 - 451, -1) & " 2"
        colRMS_IZLAZMPV.Caption = LR(1095 + 944, -1) & " 1"
        colRMS_ULAZMPV.Caption = LR(1095 + 944, -1) & " 2"
        colRMS_TARIFA.Caption = LR(141 + 59, -1)
        colART_GRUPA.Caption = LR(128 + 213, -1) & " #"
        colAGP_NAZIV.Caption = LR(128 + 213, -1)
        colRMS_UNESENIBARKOD.Caption = LR(2097 + 945, -1)
        colRMS_ROK.Caption = LR(1400 + 263, -1)
        colRMS_POREZ.Caption = LR(950 - 127, -1)

        cm_new.Text = LR(1296 + 1037, -1)
        cm_NewTemp.Text = LR(306 + 103, -1)
        cm_view.Text = LR(1014 + 175, -1)
        cm_Brisi.Text = LR(120 + 39, -1)
        cm_LokacijeStavke.Text = LR(857 + 196, -1)
        cm_UCDStavke.Text = LR(902 + 153, -1)
        cm_TKMPolazno.Text = LR(1247 + 1586, -1) & " na polaznom skladištu"
        cm_TKM.Text = LR(1247 + 1586, -1) & " na dolaznom skladištu"
        cm_KontrolaCijena.Text = LR(1260 + 562, -1)
        cm_SerBrStavke.Text = LR(1318 + 1058, -1)
        cm_RokoviStavke.Text = LR(1806 + 1246, -1)
        cm_RokoviFEFO.Text = LR(2516 + 554, -1) & " (FEFO)"
        cm_RokoviNedostajuci.Text = LR(2516 + 554, -1) & " (Po Prodaji)"
        cm_osvjeziNC.Text = LR(843 + 1266, -1)
        cm_KreirajPomDok.Text = LR(1633 + 1665, -1)

        btnNovoZaglavlje.Text = LR(507 + 1828, 5)
        btnIzmjeniZaglavlje.Text = LR(899 + 1454, 9)
        btnNovaStavka.Text = LR(434 - 4, 5)
        btnIzmjeniStavku.Text = LR(1068 + 1309, 9)


        btnPrint.Text = LR(789 - 629, 0)
        btnServisi.Text = LR(551 - 337, 0)
        btnPopis.Caption = LR(2555, 1)
        btnIzlaz.Text = LR(298 - 242, 0)
        btnKnjizi.Text = LR(806 - 349, 0)

        btnPrintKalkulacijaPrijenosnica.Caption = LR(1328 - 115, -1) & "/" & LR(1307, -1)
        btnPrintOtpremnicaPrijenosnica.Caption = LR(237 + 1013, -1) & "/" & LR(1307, -1)
        btnPrintOtpremnicaPrijenosnicaCijene.Caption = LR(237 + 1013, -1) & "/" & LR(1307, -1) & " (" & LR(1641 - 359, -1) & ")"
        btnPrintLabele.Caption = LR(50 + 1409, -1)
        btnKontrolaCijena.Caption = LR(1260 + 562, -1)
        btnPrintOtpremnicaBarkodovi.Caption = LR(237 + 1013, -1) & "/" & LR(1307, -1) & " (" & LR(146 + 2061, -1) & ")"
        btnPrintOtpremnicaBarkodovi2.Caption = LR(237 + 1013, -1) & "/" & LR(1307, -1) & " (" & LR(146 + 2061, -1) & " II)"
        btnServisiMobilniCitaci.Caption = LR(1482 + 670, -1)

        btnPrintKalkulacijaPrijenosnicaBarKod.Caption = LR(1328 - 115, -1) & "/" & LR(1307, -1) & " (" & LR(739 - 400, -1) & ")"

        btnPrijenosniceBarKod.Caption = LR(1134 - 1053, -1) & " (" & LR(146 + 2061, -1) & ")"

        btnPrintObrazacKCV_KCMA.Caption = "Obrazac KCV/KCM"
        btnTovarniList.Caption = LR(3209 + 81, -1)
        btnAutoSizeForme.Caption = LR(2608 + 625, -1)

        btnServisNedostajucihKolicina.Caption = LR(1458 + 445, -1)
        btnServisPriOdKalk.Caption = LR(833 + 1230, -1)
        btnServisPraznjenjePolaznog.Caption = LR(374 + 2059, -1)
        btnServisPriOdManjkova.Caption = LR(994 + 1547, -1)
        btnServisRascjepPoPri.Caption = LR(989 + 1574, -1)
        btnServisiRascjepPoSpecTezini.Caption = LR(694 + 2390, -1)
        btnServisPoRadnimNalozima.Caption = LR(1307 + 1779, -1)

        btnSnimiIzgledForme.Caption = LR(20 + 41, -1)
        btnVratiIzgled.Caption = LR(44 + 18, -1)

        btnExportDeklaracija.Caption = LR(1378 + 531, -1) & " XML"
        btnExportKolicinskeDeklaracije.Caption = LR(1399 + 854, -1) & " XML"
        btnExportDeklaracijaCSV.Caption = LR(1378 + 531, -1) & " CSV"
        btnExportKolicinskeDeklaracijeCSV.Caption = LR(1399 + 854, -1) & " CSV"

        btnZavisniTroskovi0.Caption = LR(999 + 1733, -1) & " (" & LR(1019 + 44, -1) & ")"
        btnZavisniTroskovi1.Caption = LR(999 + 1733, -1) & " (" & LR(685 + 379, -1) & ")"

        btnPrijenosniceIzPomocnih.Caption = LR(295 + 2636, -1)

        btnServisOdIstorijeAutoSerivsa.Caption = LR(2919 + 288, -1)

        GroupControl2.Text = LR(462, -1)

        pnlZag.Text = LR(19 + 1837, -1)

        lblBroj.Text = LR(381 + 63, -1)
        lblDatum.Text = LR(863 - 418, -1)
        lblKonto1.Text = LR(1906 + 201, -1)
        lblKonto2.Text = LR(1908 + 200, -1)
        lblNapomena.Text = LR(742 - 452, -1)

        btnSnimiZag.Text = LR(233 - 71, 0)
        btnOtkaziZag.Text = LR(168 - 153, 0)

        GCCijene.Text = LR(427 + 2297, -1)

        rgVrstaCijena.Properties.Items(0).Description = LR(1877 + 848, -1)
        rgVrstaCijena.Properties.Items(1).Description = LR(1877 + 849, -1)

        GVZavTroskovi.NewItemRowText = LR(1018 + 222, -1)

        rgVrstaUnosa.Properties.Items(0).Description = LR(148 + 1054, -1)
        rgVrstaUnosa.Properties.Items(1).Description = LR(304 + 1701, -1)

        lblOznaka.Text = LR(526, -1)

        btnSnimiSta.Text = LR(233 - 71, 0)
        btnOtkaziSta.Text = LR(168 - 153, 0)

        lblSifra.Text = LR(533 - 187, -1)
        lblKolicina.Text = LR(438 + 491, -1)
        lblDodatniOpis.Text = LR(194 + 440, -1)

        lblSa.Text = LR(1906 + 201, -1)
        lblNa.Text = LR(1908 + 200, -1)

        lblPrevoznik.Text = "Prijevoznik"

        lblFC.Text = LR(561 + 645, -1)
        lblZavisni.Text = LR(582 + 639, -1)
        lblNC.Text = LR(1407 - 199, -1)
        lblMarza.Text = LR(336 + 699, -1)

        lblCijenaBez.Text = LR(1995, -1)
        lblPorez.Text = LR(950 - 127, -1)
        lblCijenaSa.Text = LR(1998, -1)
        lblTarifa.Text = LR(141 + 59, -1)
        lblSoba.Text = LR(241 - 44, -1)
        gcStanja.Text = LR(921, -1)
        lblKnjigStanje1.Text = LR(2274, -1)
        lblTekuceStanje1.Text = LR(2275, -1)
        lblKnjigStanje2.Text = LR(2274, -1)
        lblTekuceStanje2.Text = LR(2275, -1)

        lblRokTrajanja.Text = LR(1400 + 263, -1)

        ' The room field shows only when the hotel setting is above zero.
        If GL_HOTEL > 0 Then

            lblSoba.Visible = True
            txtSoba.Visible = True

        Else

            lblSoba.Visible = False
            txtSoba.Visible = False

        End If

    End Sub

#End Region

#Region "TLV Events"

    Private Sub PopulateTLV()

        'Resetiraj stabla
        dtTLV = classSklad.PopulateSkladistaTLV(_vrstaSkladista, True, -1)

        ' With no storages to show, a warning is shown and every document action is disabled. The
        ' method returns before binding, so the tree stays empty and _Konto keeps its starting
        ' value.
        If dtTLV Is Nothing OrElse dtTLV.Rows.Count = 0 Then

            Call WarningMessage(LR(808 + 587, -1))
            btnNovaStavka.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnPrint.Enabled = False
            btnServisi.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnKnjizi.Enabled = False

            Exit Sub

        End If

        dvTLV = dtTLV.DefaultView
        ' Sorting by ID fixes node order, so the node after the root is the same one on every
        ' load.
        dvTLV.Sort = "ID"

        ' BeginInvoke posts the binding to the UI thread's message queue, so it runs after the
        ' current handler (for example Load) has returned.
        Me.TLV.BeginInvoke(New Windows.Forms.MethodInvoker(AddressOf UpdateTLVThreadSafe))


    End Sub

    Private Sub UpdateTLVThreadSafe()

        TLV.DataSource = dvTLV
        TLV.ExpandAll()

        If TLV.AllNodesCount > 1 Then

            ' The first node is the root; moving to the next one focuses the first real storage.
            ' isLoading is still True here, so the focus-changed handler ignores this move and the
            ' loads below are called directly.
            TLV.MoveNext()

            Call PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))

            ' The display text of the ID cell is turned into a Short by implicit conversion.
            _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)

            Call PopulateGridZagPrekoKlaseAsync()
            Call PopulateComboBoxova()

        Else

            ' A tree with only a root offers no storage, so the form falls back to no storage and
            ' no rights.
            _Konto = -1
            trenutnoPravo = 0

        End If

    End Sub

    Private Sub TLV_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged

        ' Raising the flag first makes later focus changes wait until isLoading is cleared again,
        ' so one selection starts only one reload.
        If isLoading = False Then

            isLoading = True

            _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
            Call PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))

            Call PopulateComboBoxova()
            Call PopulateGridZagPrekoKlaseAsync()

        End If

    End Sub

    Private Sub TLV_GetSelectImage(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TLV.GetSelectImage

        ' Root nodes always use image 0; child nodes use image 2 when focused and 1 otherwise.
        If e.Node.ParentNode Is Nothing Then

            e.NodeImageIndex = 0

        Else

            If e.FocusedNode Then

                e.NodeImageIndex = 2

            Else

                e.NodeImageIndex = 1

            End If

        End If

    End Sub

#End Region

#Region "Godina"

    Private Sub PopulateCboGodina()

        ' Clearing both columns and rows lets the method rebuild the table from scratch on
        ' repeated calls.
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()

        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))

        ' The "Dnevnik" entry is added on every path, so offline mode shows only this entry.
        Dim xDD As DataRow = xDTGodine.NewRow

        xDD("DD") = "Dnevnik"
        xDD("Naziv") = LR(1333 + 765, -1)

        xDTGodine.Rows.Add(xDD)

        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim myData As New classRMZag

            myData.ClientForm = Me
            myData.P09_RMZ_VD = _vrstaDokumenta

            ' The background loader hands its result back through DisplayDataGodine, which merges
            ' it into the table the combo is already bound to.
            myData.CallClientCallback = AddressOf Me.DisplayDataGodine

            GodineThread = New System.Threading.Thread(AddressOf myData.PopulateCBOGodina)

            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()

        End If

        Dim GMap As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase

        GMap = cboGodina.Properties

        GMap.DataSource = xDTGodine
        GMap.ValueMember = "DD"
        GMap.DisplayMember = "Naziv"

        If bDodaoGodineKol = False Then

            Dim colGOD As New LookUpColumnInfo("Naziv", "Naziv", 70)

            cboGodina.Properties.Columns.Add(colGOD)

            bDodaoGodineKol = True

        End If

        ' Selects the "Dnevnik" row through the DD value member before any year rows arrive.
        cboGodina.EditValue = "Dnevnik"

    End Sub

    Friend Sub DisplayDataGodine(ByVal myDT As DataTable)
        ' xDTGodine has no primary key, so Merge appends the incoming rows after the existing
        ' ones.
        xDTGodine.Merge(myDT)
    End Sub

#End Region

#Region "Prava"
    ''' <summary>
    ''' Caps the user's transfer-document right by the access level of the chosen storage. For
    ''' example, user right 2 with storage level 1 gives 1, while a storage level of 2 or more keeps
    ''' the user's own right.
    ''' </summary>
    Private Sub PostaviPravo(Skladiste As Short)

        Dim myNode As DevExpress.XtraTreeList.Nodes.TreeListNode = TLV.FindNodeByFieldValue("SKL_ID", Skladiste)
        Dim vrstaPravaSkladista As Short = 0

        ' If the storage is not in the tree, its level stays 0, so any positive user right is cut
        ' down to 0.
        If myNode IsNot Nothing Then

            vrstaPravaSkladista = myNode.GetValue(tlvVrstaPrava)

        End If

        trenutnoPravo = GetUser.UserRights(gFirmaGUID).Prijenosnice
        If vrstaPravaSkladista < 2 Then
            If trenutnoPravo > vrstaPravaSkladista Then
                trenutnoPravo = vrstaPravaSkladista
            End If

        End If

    End Sub
#End Region

End Class
