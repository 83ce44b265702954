Imports System.ComponentModel
Imports System.Data.Common
Imports System.Data.SqlClient
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.DataTable
Imports System.Math
Imports System.Threading


Partial Public Class RMNarudzbeKupacaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' There is no entry numbered 4 in the status list.
    ''' </summary>
    Dim nizStatusa As String() = {"1." & LR(1724), "2." & LR(1725), "3." & LR(1726), "5." & LR(1728)}

    Dim putDoXMLFaz As String = ""
    Dim putDoXMLFas As String = ""

    Dim myPRIKAZ As Int16 = 0

    Dim dtZag As New DataTable
    Dim dtSta As New DataTable
    Dim isPrintano As Boolean = False

    Dim dtTLV As New DataTable

    Dim myOLDSifra As String = ""
    Dim _Konto As System.Int16 = 0

    Dim trenutnoPravo As Int16 = 2

    ''' <summary>
    ''' Rows with a status of zero or below are left out even when all statuses are selected.
    ''' </summary>
    Private myFilterStatusa As String = "RMZ_POS_STATUS>0" ' SVI Statusi

    Dim OLDSifra As String = "" ' ovo cu ga popunjavati kod brzog unosa stavki i koristiti ga kad mi treba stara sifra (evidentiranje primki po povrata i sl.)
    Dim MyJM As String = ""
    Dim xDTGodine As New DataTable("Godine")
    Dim bDodaoGodineKol As Boolean = False

    Dim _NC As Decimal = 0
    Dim _MarzaPos As Decimal = 0
    Dim _Marza As Decimal = 0
    ''' <summary>
    ''' The Excel connection string is built as ConnStr1 &amp; file path &amp; connStr2 &amp; header
    ''' flag, for example "YES';". The flag must close the single quote that connStr2 opens.
    ''' </summary>
    Dim ConnStr1 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source="
    Dim connStr2 As String = ";Extended Properties='Excel 12.0 Xml;HDR="
    Dim dtTenderi As New DataTable
    Dim trenutnidelegatPartner As String = ""
    Dim partnerKnjigaKIF As Short = 0
    Dim partnerKnjigaKUF As Short = 0
    Dim partnerPorukaUpozorenja As String = ""
    Dim partnerKonto As String = ""
    Dim partnerTipPartnera As String = ""

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        If Not classRMOffLine.cachoRM_Created Then classRMOffLine.CreateStructure()

        ' The default row color is captured straight after InitializeComponent, before user
        ' settings are loaded, so it can be restored later.
        Me._DefBGColor = GVZag.Appearance.Row.BackColor

        ' Both layout files go in the Windows user's Documents folder, so grid layouts are kept
        ' per Windows account.
        putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NarKupZag.xml"
        putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NarKupSta.xml" ' cuva setting Kartica grida

        Me.LoadUserSettings()

        ' Both panels sit at the origin and fill the client area. Only one is visible at a time,
        ' and the KeyDown handler checks pnlSta.Visible to tell which.
        pnlZag.Location = New Point(0, 0)
        pnlSta.Location = New Point(0, 0)
        pnlZag.Size = New Size(Me.ClientSize.Width, Me.ClientSize.Height)
        pnlSta.Size = New Size(Me.ClientSize.Width, Me.ClientSize.Height)

        ' Each format is "n" plus a digit count. With gK = 3, a quantity shows as 1,234.500. Cost
        ' price uses gNC, quantity uses gK, and wholesale price and margin use gZ.
        colRMS_NC.DisplayFormat.FormatString = "n" & gNC
        colRMS_ULAZ.DisplayFormat.FormatString = "n" & gK
        colRMS_VPC.DisplayFormat.FormatString = "n" & gZ
        colRMS_MARZA.DisplayFormat.FormatString = "n" & gZ

        ceKolicina.Properties.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.EditFormat.FormatString = "n" & gK
        ' Display format, edit format, mask and Precision all use the same digit count. This keeps
        ' the entered value from being rounded differently from what is shown.
        CType(ceKolicina.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gK
        ceKolicina.Properties.Precision = gK

        ceVPC.Properties.DisplayFormat.FormatString = "n" & gZ
        ceVPC.Properties.EditFormat.FormatString = "n" & gZ
        CType(ceVPC.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gZ
        ceVPC.Properties.Precision = gZ

        ceVPCPopust.Properties.DisplayFormat.FormatString = "n" & gZ
        ceVPCPopust.Properties.EditFormat.FormatString = "n" & gZ
        CType(ceVPCPopust.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gZ
        ceVPCPopust.Properties.Precision = gZ

        ' The starting entry mode comes from the user setting. F9 changes only the local copy.
        Me.bUnosPoKataloskom = GetUser.UnosPoKataloskom

    End Sub

#End Region

    Private Sub RMNarudzbeKupacaForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If pnlSta.Visible = True Then ' ide tastiranje od stavke
            If e.KeyCode = Keys.F5 Then
                ' Reloading item data with F5 needs a non-empty code on a line that already
                ' exists, so a new line is never refreshed. Retail warehouses recalculate from the
                ' retail price and all others from the wholesale price.
                If txtSifra.EditValue <> String.Empty AndAlso Not isNew Then
                    Me.PostaviStvariZaArtikal(txtSifra.EditValue, True)
                    If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                        Me.PreracunStavki(ceMPC)
                    Else
                        Me.PreracunStavki(ceVPC)
                    End If
                End If
            ElseIf e.KeyCode = Keys.F9 Then   '  prebaci unos link na kataloski
                ' The label shows the mode F9 will switch to, not the current one. The toggle
                ' lasts only while this form is open and does not change the user setting read in
                ' the constructor.
                If bUnosPoKataloskom Then
                    Me.lblPrebaciUnos.Text = "Prebaci unos po kataloškom broj (F9)"
                    bUnosPoKataloskom = False
                    Me.lblSifra.Text = LR(181)
                Else
                    Me.lblPrebaciUnos.Text = "Prebaci unos po šifri (F9)"
                    bUnosPoKataloskom = True
                    Me.lblSifra.Text = LR(340)
                End If
            End If
        End If
    End Sub

    Private Sub RMNarudzbeKupacaForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' isLoading is set before the lookups are filled. FormClosing sets it again.
        isLoading = True

        myPRIKAZ = 0

        PopulateCboGodina()

        PopulateTLV()

        Resursi()

        PodesiBrziUnosStavki() ' Podesio poseban Layout za Brzi Unos

        SetHourGlass(False)
    End Sub

    Private Sub RMNarudzbeKupacaForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        isLoading = True

        ' ovako ubijem total reffdss/download thread u slucaju da sam  do ove stranie dosao klikom na  Refresh u ListWin  dok je odrađivao Refresh Podataka i odech klikao IZLAZ... da ne bi visio....
        If Not threadImport Is Nothing Then threadImport.Abort()

        ' Oslobodi ubijedni dataTable u memoriji da se ne bi ukrštali podaci tj PARENTI od ove forme 
        ' jer potenicajlno imam problem jer moi dTse() imaju reff na te podatke pa pri sledecem OPEN prekrivaju iste i nateže fale podatke rezultat kao sto su OTKAZANE Stavke ostale u ostatku a vecpotvrdjene stavke zaboravljene tj prekrivene od OTKAZIVANJA
        If Me.dtTenderi IsNot Nothing Then
            Me.dtTenderi.Clear()
            Me.dtTenderi.Dispose()
        End If
    End Sub

    Private Sub RMNarudzbeKupacaForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case _vrstaDokumenta
            Case VrsteDokumenata.NarudzbeOdKupacaVel
                HelpPoziv(CStr(1209))    ' Narudžbenice kupaca / VELEPRODAJA -1209
            Case VrsteDokumenata.NarudzbeOdKupacaMal
                HelpPoziv(CStr(1311))    ' Narudžbenice kupaca -1311
        End Select
        ' Cancelling stops WinForms from switching to its own help cursor after the topic opens.
        ' Document types other than the two below open no help but are still cancelled.
        e.Cancel = True
    End Sub

End Class
