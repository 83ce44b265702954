' Drives the screen for one kind of norm: header rows in one grid and the item rows of the focused
' header in a second grid. The constructor sets number formats and panel sizes. Load sets captions
' and then queues a background fetch of headers, whose callback binds them through a filtered view
' and then refreshes the items grid. Loading the items re-applies button states, first from the
' row counts of both grids and then from the user's rights. The table fields, the filter, the
' loading flag and the current right are shared by every step below.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Partial Public Class NormativiForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set by Load and FormClosing, and cleared only when the header data arrives in the callback.
    ''' </summary>
    Private isLoading As Boolean = True

    Private _NOZViewManager As classMySettings
    Private _NOSViewManager As classMySettings

    ''' <summary>
    ''' Both paths sit in the user's Documents folder and are filled in the constructor before
    ''' LoadUserSettings is called.
    ''' </summary>
    Private putDoXMLFaz As String = "" ' Put do XML datoteke gdje su spremljeni parametri pregleda nalogaZaglavlje
    Private putDoXMLFas As String = "" ' Put do XML datoteke gdje su spremljeni parametri pregleda nalog Stavke

    Private isZagNew As Boolean
    Private dtZag As New DataTable
    Private dtSta As New DataTable
    Private dvSta As DataView
    Private drZag As DataRow

    ''' <summary>
    ''' Applied only when the fetched header table has rows, so by default only active headers are
    ''' listed.
    ''' </summary>
    Private myFilter As String = "NOZ_AKTIVNO=1"
    ''' <summary>
    ''' Starts at 2 and is overwritten with the real right each time ButtonsEnabled runs.
    ''' </summary>
    Private trenutnoPravo As Integer = 2

    Private oldValue As Decimal = New Decimal()

    Private ucitanoKopiranje As Boolean
    ''' <summary>
    ''' Starts at zero.
    ''' </summary>
    Private stariZagIDZaKopiranje As Integer = 0


    ''' <summary>
    ''' Because the load is queued with BeginInvoke, PopulateMRURadnoMjesto runs first and the fetch
    ''' thread starts only after Load has returned.
    ''' </summary>
    Private Sub NormativiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Učitavanje form load događaja !!!!
        isLoading = True
        ' Captions are set before the background load starts, so they are in place before data
        ' arrives. The load starts once the screen's window is made (BeginInvoke): under Mono, Load runs while it is
        ' being made, and the load's Invoke then ran its answer on the loading thread, beside this one, on the same grid.
        Resursi()
        BeginInvoke(New MethodInvoker(AddressOf PopulateGridZagPrekoKlaseAsync))
        PopulateMRURadnoMjesto()
    End Sub

    Public Sub New(_nzVrsta As Short)
        ' Poziv klase InitializeComponent() podiže i inicijalizaciju svih komponenti !!!!
        InitializeComponent()
        ' Stored before any other step because the title, the help topic and the fetch all branch
        ' on it.
        nozVrsta = _nzVrsta
        ' Inicijalizacija standardnih stvari
        putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NormZag.xml" : putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NormSta.xml"
        LoadUserSettings()

        ' Both panels start at the origin and fill the client area as it is when the form is
        ' built.
        SCC.Dock = DockStyle.Fill
        pnlZag.Location = New Point(0, 0) : pnlSta.Location = New Point(0, 0)
        pnlZag.Size = New Size(ClientSize.Width, ClientSize.Height) : pnlSta.Size = New Size(ClientSize.Width, ClientSize.Height)

        ' Provjera da li je kreirana struktura normativa u Resources folderu 
        If Not classRMServOffline.cachoNormativi_Created Then classRMServOffline.CreateNormativiStructure()

        ' Formati prikaza količina ###############
        colNOZ_KOLICINA.DisplayFormat.FormatString = "n" & modConstants.gK
        colNOS_KOL.DisplayFormat.FormatString = "n" & modConstants.gK
        ' ceKolicina small in GridStavke
        ceKolicina.Properties.DisplayFormat.FormatString = "n" & modConstants.gK
        ceKolicina.Properties.EditFormat.FormatString = "n" & modConstants.gK
        ceKolicina.Properties.Mask.EditMask = "n" & modConstants.gK
        ' The mask and precision follow the same constant, so typing cannot carry more decimals
        ' than the display shows.
        ceKolicina.Properties.Precision = modConstants.gK
        ' ceKolicina2 in Popup Stavke
        ceKolicina2.Properties.DisplayFormat.FormatString = "n" & modConstants.gK
        ceKolicina2.Properties.EditFormat.FormatString = "n" & modConstants.gK
        ceKolicina2.Properties.Mask.EditMask = "n" & modConstants.gK
        ceKolicina2.Properties.Precision = modConstants.gK

        ' The percentage field keeps a fixed three decimals and does not follow gK.
        ceKolicinaPosto.Properties.DisplayFormat.FormatString = "n3"
        ceKolicinaPosto.Properties.EditFormat.FormatString = "n3"
        ceKolicinaPosto.Properties.Mask.EditMask = "n3"
        ceKolicinaPosto.Properties.Precision = 3

    End Sub

    Private Sub NormativiForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Both Clear and Dispose sit inside the single-line If, so neither runs when the table is
        ' Nothing.
        If dtZag IsNot Nothing Then dtZag.Clear() : dtZag.Dispose()
        If dtSta IsNot Nothing Then dtSta.Clear() : dtSta.Dispose()
    End Sub

    Private Sub NormativiForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Raises the loading flag again as the form starts to close.
        isLoading = True
    End Sub

    Private Sub NormativiForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        ' Only values 0 and 1 have a help topic, so any other value opens no help at all.
        If nozVrsta = 0 Then
            modMain.HelpPoziv(1410)
        ElseIf nozVrsta = 1 Then
            modMain.HelpPoziv(1818)
        End If
        ' Cancelling stops WinForms from switching to its default help cursor after the topic has
        ' been opened.
        e.Cancel = True
    End Sub

    Private Sub Resursi()
        ' Only values 0 and 1 set a title, so any other value keeps the designer's text.
        If nozVrsta = 0 Then
            Text = modPomocneFunkcije.LR(1917)
        ElseIf nozVrsta = 1 Then
            Text = modPomocneFunkcije.LR(2559) & " (" & modPomocneFunkcije.LR(1365) & ")"  '   "RADNI NALOG (Okvirni)"
        End If

        colNOZ_SIFRA.Caption = modPomocneFunkcije.LR(346)   ' Šifra proizvoda
        colART_NAZIV2.Caption = modPomocneFunkcije.LR(1118)      ' Naziv proizvoda
        colART_JM2.Caption = modPomocneFunkcije.LR(338)        ' Mjerna jedinica
        colNOZ_KOLICINA.Caption = modPomocneFunkcije.LR(929)  ' Količina
        colNOZ_VRSTA.Caption = modPomocneFunkcije.LR(2637)              ' Vrsta troška
        colNOZ_AKTIVNO.Caption = modPomocneFunkcije.LR(1920)              ' Aktivno
        colART_KATBR2.Caption = modPomocneFunkcije.LR(340)              ' Kat. broj
        colNOZ_TIP.Caption = modPomocneFunkcije.LR(2637)                ' Tip 
        colNOZ_SKLADISTE.Caption = modPomocneFunkcije.LR(462)
        colNOS_SIFRA.Caption = modPomocneFunkcije.LR(181)              ' Šifra 
        colART_KATBR.Caption = modPomocneFunkcije.LR(340)                ' Kat. broj
        colART_NAZIV.Caption = modPomocneFunkcije.LR(1118)                 ' Naziv proizvoda
        colART_JM.Caption = modPomocneFunkcije.LR(338)                 ' Mjerna jedinica
        ' The group caption carries a trailing " #" that sets it apart from the column at 121,
        ' which uses the same text.
        colART_GRUPA.Caption = modPomocneFunkcije.LR(341) & " #"                ' Grupa artikla
        colNOS_KOL.Caption = modPomocneFunkcije.LR(929)        ' Količina
        colNOS_VRSTASTAVKE.Caption = modPomocneFunkcije.LR(2637)
        colAGP_NAZIV.Caption = modPomocneFunkcije.LR(341)   ' Kategorija (grupa) artikla
        btnNovoZaglavlje.Text = modPomocneFunkcije.LR(2335, 5)
        btnIzmjeniZaglavlje.Text = modPomocneFunkcije.LR(2353, 9)
        btnNovaStavka.Text = modPomocneFunkcije.LR(430, 5)
        btnIzmjeniStavku.Text = modPomocneFunkcije.LR(2377, 9)
        btnPrint.Text = modPomocneFunkcije.LR(160, 0)
        btnServisi.Text = modPomocneFunkcije.LR(214, 0)
        btnIzlaz.Text = modPomocneFunkcije.LR(56, 0)
        btnSnimiIzgled.Caption = modPomocneFunkcije.LR(61, 0)              ' Snimi raspored
        btnDefaultIzgled.Caption = modPomocneFunkcije.LR(62, 0)                      ' Default izgled
        btnPrikaziNeaktivne.Caption = modPomocneFunkcije.LR(161, 0)                        ' Prikaži neaktivne
        btnKopiranjeDokumenta.Caption = modPomocneFunkcije.LR(1849)
        btnPrintKnjige.Caption = modPomocneFunkcije.LR(160) & " " & modPomocneFunkcije.LR(1917)
        ' Popup zaglavlje/stavke
        btnSnimiZag.Text = modPomocneFunkcije.LR(162, 0)
        btnOtkaziZag.Text = modPomocneFunkcije.LR(15, 0)
        lblSifra2.Text = modPomocneFunkcije.LR(346)           '      "Šifra proizvoda"
        lblKolicina2.Text = modPomocneFunkcije.LR(929)   ' Količina
        ceAktivno.Text = modPomocneFunkcije.LR(1920)   ' Aktivno
        lblTipNormativa.Text = modPomocneFunkcije.LR(2637)     ' Tip normativa
        ceZakljucaj.Text = modPomocneFunkcije.LR(462)
        btnSnimiSta.Text = modPomocneFunkcije.LR(162, 0)
        ' The doubled ampersand shows as one literal "&" instead of marking an access key.
        btnSnimiStaZatvori.Caption = modPomocneFunkcije.LR(162, 0) + " && " + modPomocneFunkcije.LR(244)
        btnOtkaziSta.Text = modPomocneFunkcije.LR(15, 0)
        lblSifra.Text = modPomocneFunkcije.LR(181)
        lblKolicina.Text = modPomocneFunkcije.LR(929)
        ' The radio group is assumed to have at least two items, or these indexes fail.
        rgVrstaTroska.Properties.Items(0).Description = modPomocneFunkcije.LR(1748)
        rgVrstaTroska.Properties.Items(1).Description = modPomocneFunkcije.LR(1749)
        gcVrstaTroska.Text = modPomocneFunkcije.LR(350)

        ' Kontekstni meni "Kreiranje pom. dokumenata" #########
        cm_KreirajPomDok.Text = modPomocneFunkcije.LR(3298)
        ' #####################################################

    End Sub

    ''' <summary>
    ''' Row counts set the first state, and then the right overrides it: below 2 turns off all four
    ''' create and change buttons, 2 and 4 turn off only the two change buttons, and 3 or anything
    ''' above 4 leaves the row-based state. For example, right 2 with rows in both grids keeps new
    ''' header and new item on but turns off both change buttons.
    ''' </summary>
    Private Sub ButtonsEnabled()
        btnNovoZaglavlje.Enabled = True
        If GVZag.RowCount > 0 Then
            btnIzmjeniZaglavlje.Enabled = True
            ' Services and print are set from row counts alone and no right changes them.
            btnServisi.Enabled = True
            btnNovaStavka.Enabled = True
        Else
            btnIzmjeniZaglavlje.Enabled = False
            btnServisi.Enabled = False
            btnNovaStavka.Enabled = False
        End If
        If GVSta.RowCount > 0 Then
            btnIzmjeniStavku.Enabled = True
            btnPrint.Enabled = True
        Else
            btnIzmjeniStavku.Enabled = False
            btnPrint.Enabled = False
        End If

        ' Enabled/Disabled buttons : OFFLINE  version
        If modMain.GetUser.UserRights(modConstants.gFirmaGUID).RadniNalozi < 2 Then
            btnNovoZaglavlje.Enabled = False : btnIzmjeniZaglavlje.Enabled = False : btnNovaStavka.Enabled = False : btnIzmjeniStavku.Enabled = False
        ElseIf modMain.GetUser.UserRights(modConstants.gFirmaGUID).RadniNalozi = 2 Then   ' Samo READ DATA
            btnIzmjeniZaglavlje.Enabled = False : btnIzmjeniStavku.Enabled = False
        ElseIf modMain.GetUser.UserRights(modConstants.gFirmaGUID).RadniNalozi = 3 Then   ' Samo KREIRANJE DOKUMENTA
        ElseIf modMain.GetUser.UserRights(modConstants.gFirmaGUID).RadniNalozi = 4 Then   ' View only
            btnIzmjeniZaglavlje.Enabled = False : btnIzmjeniStavku.Enabled = False
        End If
        trenutnoPravo = modMain.GetUser.UserRights(modConstants.gFirmaGUID).RadniNalozi
    End Sub

    ''' <summary>
    ''' The cursor set here is reset in the callback, which runs after the worker finishes.
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlaseAsync()
        ' Dohvata i popunjava datatable sa podacima iz baze
        ' Pokretanje populateThread-a - asynchronous - 17-04-2018
        modPomocneFunkcije.SetHourGlass(True) ' Mouse Cursor
        clAsync = New classRMAsync(Me, Me.Name, "Zag")
        populateThread = New Threading.Thread(Sub() clAsync.PopulateGridZagJednostavni(nozVrsta, 0))
        ' As a background thread it does not keep the process alive if the form is closed
        ' mid-fetch.
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()
    End Sub

    ''' <summary>
    ''' Runs after the worker has fetched the header rows and replaces the header table with the one
    ''' it received.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(myDT As DataTable, msg As String)
        ' Priprema binding podatke za prikaz na GCZag
        isLoading = False
        dtZag = myDT
        ' A key on NOZ_ID lets rows be found by id.
        dtZag.PrimaryKey = {dtZag.Columns("NOZ_ID")}
        dvZag = New DataView(dtZag)

        If dtZag.Rows.Count > 0 Then
            dvZag.RowFilter = myFilter
        Else
            ' An empty table gets no filter, so the view shows the same empty result either way.
            dvZag.RowFilter = ""
        End If

        GCZag.DataSource = dvZag
        GVZag.ClearSelection()
        If dvZag.Count > 0 Then
            ' Focus and selection go to the first visible row, and then to nothing else if no
            ' header is shown.
            GVZag.FocusedRowHandle = 0 : GVZag.SelectRow(0)
        Else
            ' With no visible headers the items grid is still reloaded with -1, and that also
            ' refreshes the buttons.
            PopulateGridStavke(-1)
        End If
        ' The async helper is released once its result is bound, and a new one is made for each
        ' load.
        If clAsync IsNot Nothing Then clAsync.Dispose()
        modPomocneFunkcije.SetHourGlass(False) ' Mouse Cursor
    End Sub

    Private Sub PopulateGridStavke(ZagID As Integer)
        Dim myID As Integer
        ' The given id is used only while the header grid has rows and a valid focused row;
        ' otherwise -1 is sent, so an empty header grid always loads the -1 set.
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> GridControl.InvalidRowHandle Then myID = ZagID Else myID = -1
        dtSta = classServisiRM.PopulateStaNormativi(myID)
        dtSta.PrimaryKey = {dtSta.Columns("NOS_ID")}
        ' Items are bound to the table directly, with no view or filter in between.
        GCSta.DataSource = dtSta

        GVSta.ClearSelection()
        ' Both the selection and the focus sit inside the single-line If, so an empty items table
        ' leaves the grid unfocused.
        If dtSta.Rows.Count > 0 Then GVSta.SelectRow(0) : GVSta.FocusedRowHandle = 0
        ' Called last so both grids' row counts are final when the button states are worked out.
        ButtonsEnabled() ' Disable buttons
    End Sub

End Class
