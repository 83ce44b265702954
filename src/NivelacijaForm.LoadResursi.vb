' Sets up the form for one document type and releases its data on close. The constructor picks the
' user-layout XML paths and hides either the retail or the wholesale price columns, then sizes the
' two overlay panels and sets numeric formats. Load checks the required tables, merges the offline
' "RM" cache when offline, applies localized captions through Resursi, puts the form in grid mode
' (myPRIKAZ = 0) and fills the year and TLV data. ButtonsEnabled first sets buttons from the mode
' and grid row counts, then applies limits from the user's Nivelacije rights level.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI
Imports ICSharpCode.SharpZipLib.Zip
Imports System.ComponentModel

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.DXErrorProvider

Partial Public Class NivelacijaForm
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub NivelacijeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' isLoading is raised at the start of loading, and nothing in this handler lowers it
        ' again.
        isLoading = True

        ' The required tables are passed as one comma-separated string of table names.
        Check_Available("tblObrJed,tblArtikli,tblSkladCijene,tblTarife")

        ' offLine
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            ' In offline mode a copy of the cached "RM" table is merged into the offline cache, so
            ' the cache entry itself is not changed by the merge. Any exception is swallowed, so
            ' loading continues with whatever the offline cache already holds.
            Try
                classRMOffLine.cachoRM.Merge(XML_Cache("RM").Copy)
            Catch ex As Exception

            End Try

        End If

        '------Resursi----
        Resursi()
        ' Mode 0 is the grid view, the only mode in which ButtonsEnabled enables header, item and
        ' posting buttons.
        myPRIKAZ = 0 'Popunjavam grid
        '------------------

        ' POPUNI GODINE
        PopulateCboGodina()

        ' Runs after the years are filled, as the last step of loading.
        PopulateTLV()

    End Sub


    Private Sub NivelacijaForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' FormClosing runs before FormClosed, so isLoading is already raised when the tables are
        ' cleared and disposed.
        isLoading = True
    End Sub
    Private Sub NivelacijaForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        ' Both handled document types open help topic 1307, and any other type opens nothing.
        Select Case _vrstaDokumenta
            Case VrsteDokumenata.VeleprodajneRevalorizacije
                HelpPoziv(1307)
            Case VrsteDokumenata.MaloprodajneNivelacije
                HelpPoziv(1307)
        End Select
        ' Cancelling the event for every type stops Windows Forms from entering its default
        ' context-help cursor mode.
        e.Cancel = True
    End Sub
    Public Sub New(VD As VrsteDokumenata)
        ' The document type is stored before InitializeComponent and is used by the branch below
        ' and later by the help handler.
        Me._vrstaDokumenta = VD

        InitializeComponent()
        ' Retail documents use the MP layout files and hide the wholesale price columns. Any other
        ' type falls to the Else branch, which uses the VP files and hides the retail columns.
        If VD = VrsteDokumenata.MaloprodajneNivelacije Then
            putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NivFazMP.xml"
            putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NivFasMP.xml"

            'Nivelacija u maloprodaji
            colRMS_VPC.Visible = False
            ' VisibleIndex -1 together with ShowInCustomizationForm = False also keeps the user
            ' from bringing the column back through the grid's customization form.
            colRMS_VPC.VisibleIndex = -1
            colRMS_VPC.OptionsColumn.ShowInCustomizationForm = False

            colRMS_ULAZVPV.Visible = False
            colRMS_ULAZVPV.VisibleIndex = -1
            colRMS_ULAZVPV.OptionsColumn.ShowInCustomizationForm = False

        Else
            putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NivFazVP.xml"
            putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NivFasVP.xml"

            'Nivelacija u veleprodaji
            colRMS_MPC.Visible = False
            colRMS_MPC.VisibleIndex = -1
            colRMS_MPC.OptionsColumn.ShowInCustomizationForm = False

            colRMS_ULAZMPV.Visible = False
            colRMS_ULAZMPV.VisibleIndex = -1
            colRMS_ULAZMPV.OptionsColumn.ShowInCustomizationForm = False
        End If

        ' Runs only after the layout paths and column visibility for this document type are set.
        LoadUserSettings()

        ' The header grid's default row colour is captured here, before anything else changes it.
        _DefBGColor = GVZag.Appearance.Row.BackColor
        TableLayout.Dock = DockStyle.Fill
        pnlZag.Location = New Point(0, 0)
        pnlSta.Location = New Point(0, 0)

        ' Both panels start at (0,0) and fill the client area, so they lie on top of each other.
        pnlZag.Size = New Size(ClientSize.Width, ClientSize.Height)
        pnlSta.Size = New Size(ClientSize.Width, ClientSize.Height)

        ' The decimal count comes from gZ; for example, gZ = 2 gives "n2".
        colRMS_VPC.DisplayFormat.FormatString = "n" & gZ
        txtNC.Properties.DisplayFormat.FormatString = "n" & gNC
        txtMarza.Properties.DisplayFormat.FormatString = "n" & gZ
        ' & binds more loosely than +, so this is "n" & (gZ + 1); for example, gZ = 2 gives "n3",
        ' one decimal more than the margin.
        txtMarzaPos.Properties.DisplayFormat.FormatString = "n" & gZ + 1
        txtVPC.Properties.DisplayFormat.FormatString = "n" & gZ

        ' Tax, tariff, book price, book balance and adjustment fields use a fixed two decimals.
        ' Only the book quantity below uses gK.
        txtPorez.Properties.DisplayFormat.FormatString = "n" & 2
        txtPorezPos.Properties.DisplayFormat.FormatString = "n" & 2

        txtTarifa.Properties.DisplayFormat.FormatString = "n" & 2
        txtKnjigCijena.Properties.DisplayFormat.FormatString = "n" & 2
        txtKnjigSaldo.Properties.DisplayFormat.FormatString = "n" & 2

        txtNivelacijaMarza.Properties.DisplayFormat.FormatString = "n" & 2
        txtNivelacijaPorez.Properties.DisplayFormat.FormatString = "n" & 2
        txtNivelacija.Properties.DisplayFormat.FormatString = "n" & 2
        txtKnjigStanje.Properties.DisplayFormat.FormatString = "n" & gK

    End Sub

    Private Sub NivelacijeForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Each table is cleared and disposed only when it is not Nothing.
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

        ' The global fNivelacija reference is cleared so that it no longer points at the closed
        ' form.
        fNivelacija = Nothing

    End Sub
    Private Sub NivelacijaForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+P prints with the argument True.
        If e.Control AndAlso e.KeyCode = Keys.P Then
            Printaj(True)
        End If

    End Sub

    Private Sub Resursi()

        ' The title, warehouse column caption and TKM/TKV label depend on _vrstaSkladista. The
        ' production warehouse reuses the wholesale caption LR(1040) and "TKV". For any other
        ' value, NaslovForme keeps its previous value.
        Select Case _vrstaSkladista
            Case VrsteSkladista.VeleprodajnoSkladiste
                NaslovForme = LR(1319) ' Veleprodajna nivelacija
                colRMZ_SKLADISTE.Caption = LR(1040) ' Veleprodajno skladište
                lblTKM.Text = "TKV" ' TKM = RMS_TVR
                colRMZ_TKM.Caption = "TKV"
            Case VrsteSkladista.MaloprodajnoSkladiste
                NaslovForme = LR(1320) ' Maloprodajna nivelacija
                colRMZ_SKLADISTE.Caption = LR(1041) ' Maloprodajno skladište
                lblTKM.Text = "TKM" ' TKM = RMS_TVR
                colRMZ_TKM.Caption = "TKM"
            Case VrsteSkladista.ProizvodnoSkladiste
                NaslovForme = LR(1321) ' Proizvodna nivelacija
                colRMZ_SKLADISTE.Caption = LR(1040) ' Veleprodajno skladište
                lblTKM.Text = "TKV" ' TKM = RMS_TVR
                colRMZ_TKM.Caption = "TKV"

        End Select

        ' The window title is set from NaslovForme after the Select, whichever branch ran.
        Me.Text = NaslovForme

        'Grid nivelacije - master
        colRMZ_DOK.Caption = LR(369) ' Broj dokumenta
        colRMZ_DATDOK.Caption = LR(261) ' Datum dokumenta
        colRMZ_VN.Caption = LR(171) ' Vanjski broj
        colRMZ_NALOG.Caption = LR(455) ' Nalog
        colRMZ_DATNALOG.Caption = LR(443) ' Datum naloga
        colOBRJEDNAZIV.Caption = LR(934) ' Obračunska jedinica
        ' The code column shares its caption text with the name column, and the appended "#" tells
        ' the two apart. The article group columns use the same pattern.
        colRMZ_OBRJED.Caption = LR(934) & "#" ' Obračunska jedinica

        'Grid nivelacije - detalj
        colRMS_SIFRA.Caption = LR(181) ' Šifra
        colART_KATBR.Caption = LR(340) ' Kataloški broj
        colART_NAZIV.Caption = LR(1118) 'Prodajni naziv artikla 
        colART_JM.Caption = LR(338) 'Jedinica mjere
        colART_GRUPA.Caption = LR(341) + " #" 'Grupa artikla
        colAGP_NAZIV.Caption = LR(341) 'Grupa artikla
        colRMS_TARIFA.Caption = LR(200) ' Tarifa
        colRMS_ULAZMPV.Caption = LR(1316) ' Ulazna MPV
        colRMS_FC.Caption = LR(1351) 'Knjig, cijena"
        colRMS_MPC.Caption = LR(1318) ' Nova MPC
        colRMS_UNESENIBARKOD.Caption = LR(3042) ' Uneseni barkod
        colSTARA_CIJENA.Caption = LR(1317)
        colRMS_VPC.Caption = LR(1318) ' Nova VPC
        colRMS_ULAZVPV.Caption = LR(1316) ' Ulazna VPV

        'Buttons
        btnNovoZaglavlje.Text = LR(2335, 5) ' &Novo zaglavlje..."
        btnIzmjeniZaglavlje.Text = LR(2353, 9) ' &Izmjeni zaglavlje..."
        btnNovaStavka.Text = LR(430, 5) ' &Nova stavka..."
        btnIzmjeniStavku.Text = LR(2377, 9) ' &Izmjeni stavku..."
        btnPrint.Text = LR(160, 0) ' &Ispis..."
        btnServisi.Text = LR(214, 0) ' &Servisi..."
        btnPrintLabele.Caption = LR(1459) '"&Štampaj Labele..."
        btnIzlaz.Text = LR(56, 0) ' &Izlaz"
        btnKnjizi.Text = LR(457, 0) ' K&njiženje nivelacije..."

        btnServisOsvjeziStanja.Caption = LR(2290) ' Osvježi, očisti prazne i nepotrebna stanja
        btnServisKopiranjeNivelacije.Caption = LR(2373) ' Kopiranje nivelacije
        ' This caption is fixed text and does not go through LR like the others.
        btnImportExcel.Caption = "Import Excel..."

        'Context meni
        cm_new.Text = LR(2333) '"&Dodaj..."
        cm_NewTemp.Text = LR(409) '"Dodaj &trenutni..."
        cm_view.Text = LR(1189) '"Prikaži stavku '
        cm_Brisi.Text = LR(159) '"Briši stavku '
        cm_TKM.Text = LR(2833)

        'Pozicije
        GroupControl2.Text = LR(462) ' Pozicije nivelacije

        '--- XTRA GRID LAYOUT
        btnSnimiIzgled.Caption = LR(61, 0) ' Snimi izgled
        btnDefaultIzgled.Caption = LR(62, 0) '& Default izgled"

        'FORMA Zaglavlja
        btnSnimiZag.Text = LR(162, 0) ' Snimi zaglavlje nivelacije
        btnOtkaziZag.Text = LR(15, 0) ' Otkaži
        lblBroj.Text = LR(444) ' Broj nivelacije:
        lblDatum.Text = LR(445) ' Datum:
        lblNapomena.Text = LR(290) ' Napomena:
        lblObrJed.Text = LR(932) ' Obr.jed:

        'FORMA Stavke
        btnSnimiSta.Text = LR(162, 0) ' Snimi
        btnOtkaziSta.Text = LR(15, 0) ' Otkaži
        lblSifra.Text = LR(346) ' Šifra:
        lblStaraCijena.Text = LR(1317) ' Stara MPC
        lblNovaCijena.Text = LR(1318) ' Nova MPC
        lblNC.Text = LR(1208) ' Nabavna cijena
        lblMarza.Text = LR(1035) ' Marža
        lblVPC.Text = LR(1995) ' VPC
        lblPorez.Text = LR(823) ' Porez
        lblKnjigCijena.Text = LR(1351) ' Knjig cijena:
        lblKnjigStanje.Text = LR(1021) ' Knjig stanje:
        lblKnjigSaldo.Text = LR(1352) ' Knjig saldo:
        lblNivelacijaMarza.Text = LR(1316) & " " & LR(1035) ' Nivelacija marža:
        lblNivelacijaPorez.Text = LR(1316) & " " & LR(823) ' Nivelacija porez:
        lblNivelacija.Text = LR(1332) ' Nivelacija:

        lblMinMarza.Text = LR(2775) ' minimalna marža posebna na sifre
    End Sub

    ''' <summary>
    ''' Runs in two passes: the first sets buttons from myPRIKAZ and the row counts of GVZag and
    ''' GVSta, and the second can only disable them by rights level. Print and posting are never
    ''' touched by the rights checks. Example: with level 2, mode 0 and rows in both grids, new
    ''' header, new item, copy, print and posting stay enabled, while both edit buttons and refresh
    ''' are disabled.
    ''' </summary>
    Private Sub ButtonsEnabled()

        If myPRIKAZ = 0 Then
            btnNovoZaglavlje.Enabled = True
            ' Header-dependent actions need at least one header row; item edit, print and posting
            ' need at least one item row.
            If GVZag.RowCount > 0 Then
                btnIzmjeniZaglavlje.Enabled = True
                btnServisOsvjeziStanja.Enabled = True
                btnServisKopiranjeNivelacije.Enabled = True
                btnNovaStavka.Enabled = True
            Else
                btnIzmjeniZaglavlje.Enabled = False
                btnServisOsvjeziStanja.Enabled = False
                btnServisKopiranjeNivelacije.Enabled = False
                btnNovaStavka.Enabled = False
            End If

            If GVSta.RowCount > 0 Then
                btnIzmjeniStavku.Enabled = True
                btnPrint.Enabled = True
                btnKnjizi.Enabled = True
            Else
                btnIzmjeniStavku.Enabled = False
                btnPrint.Enabled = False
                btnKnjizi.Enabled = False
            End If

            'ostatak prikaza
        Else
            ' In any non-grid mode, posting and every editing and service button is off. Print
            ' still follows the item row count.
            btnKnjizi.Enabled = False

            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnServisOsvjeziStanja.Enabled = False
            btnServisKopiranjeNivelacije.Enabled = False

            If GVSta.RowCount > 0 Then
                btnPrint.Enabled = True
            Else
                btnPrint.Enabled = False
            End If
        End If

        '-------------------------Navodim sve zabrane u zaglavlju (master tabela)
        'nema prava
        If GetUser.UserRights(gFirmaGUID).Nivelacije < 2 Then
            ' Levels below 2 disable all header, item and service buttons but leave print and
            ' posting as set above.
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnServisOsvjeziStanja.Enabled = False
            btnServisKopiranjeNivelacije.Enabled = False
            Exit Sub
        End If
        'može samo čitati
        If GetUser.UserRights(gFirmaGUID).Nivelacije = 2 Then
            ' Level 2 keeps new header, new item and copying, and disables only editing and the
            ' refresh service.
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnServisOsvjeziStanja.Enabled = False
            Exit Sub
        End If

        'sve može
        If GetUser.UserRights(gFirmaGUID).Nivelacije = 3 Then
            ' Level 3 keeps the first-pass state unchanged.
            Exit Sub
        End If

        'nema prava za promjenit
        If GetUser.UserRights(gFirmaGUID).Nivelacije = 4 Then
            ' Level 4 disables only the two edit buttons. Levels above 4 match no check and keep
            ' the first-pass state.
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False
            Exit Sub
        End If

    End Sub

#Region "Vars"


    ''' <summary>
    ''' The constructor sets these two paths according to the document type.
    ''' </summary>
    Dim putDoXMLFaz As String = ""
    Dim putDoXMLFas As String = ""

    ''' <summary>
    ''' dtZag and dtSta are disposed in FormClosed along with dtTLV.
    ''' </summary>
    Dim dtZag As New DataTable
    Dim dtSta As New DataTable

    ''' <summary>
    ''' 0 is the grid mode set on load; any other value makes ButtonsEnabled treat the form as
    ''' read-only.
    ''' </summary>
    Dim myPRIKAZ As Integer = 0
    Dim isPrintano As Boolean = False
    Dim trenutnoPravo As Integer = 2

    Dim dtTLV As New DataTable
    Dim dvTLV As New DataView

    Dim _Konto As Long = 0 'fin.var
    Dim OLDSifra As String = ""

    Dim xDTGodine As New DataTable("Godine")
    Dim bDodaoGodineKol As Boolean = False
#End Region

End Class
