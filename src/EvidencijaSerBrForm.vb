''' <summary>
''' Lets the user attach serial numbers, batch numbers, UCD entries with customs tariffs, or LOT
''' entries with expiry dates to each line of a stock document. Resursi decides from myTIP and myVD
''' whether the lines are incoming or outgoing. Load starts background loads whose callbacks fill
''' the line grid GVSta and two tables: dtSerBr1, the pool on the left, and dtSerBr2, the rows
''' assigned to the document on the right. Focusing a line filters both tables. Clicks, buttons,
''' keys and scans move quantities through DodajSerBr and VratiSerBr, which share dodajRowIndex,
''' vratiRowIndex, isNew and tmpSB_ID. Saving rebuilds every assigned row into one table for
''' classRMSta.SerijskiSnimi_DT_ZagID.
''' </summary>
Public Class EvidencijaSerBrForm
    ''' <summary>
    ''' Header ID of the source document. Assigning Nothing gives 0 for an Integer. It is used only
    ''' when a transfer with LOT entries is loaded and saved, and there the mirrored outgoing rows
    ''' are written under it.
    ''' </summary>
    Friend myPolaznoZagID As Integer = Nothing
    Friend myZagID As Integer
    ''' <summary>
    ''' ID of the document line to focus first. It also carries a meaning for work orders: -1 makes
    ''' Resursi treat the lines as incoming, and any other value makes them outgoing.
    ''' </summary>
    Friend myStaID As Integer
    Friend myPolaznoSklad As Short
    Friend myKonto As Short
    Friend myDok As String
    Friend myDatDok As Date
    ''' <summary>
    ''' The document kind. Together with myTIP it decides the direction in Resursi, the variant
    ''' requested from classRMAsync, and whether saving also writes the mirrored rows for a
    ''' transfer.
    ''' </summary>
    Friend myVD As VrsteDokumenata
    ''' <summary>
    ''' Selects the entry kind. Resursi relabels the form for each of 0 to 3: 2 uses the UCD and
    ''' customs-tariff columns, and 3 uses LOT with an expiry date instead of a guarantee.
    ''' </summary>
    Friend myTIP As Short
    ''' <summary>
    ''' Prefix for saved serial numbers. When it is not empty, btnSnimi_Click writes each serial as
    ''' this text, a slash, then the serial.
    ''' </summary>
    Friend myDodatnaEvidencija As String = String.Empty
    Friend myKupacDobavljac As String
    Friend myUgovorOdobrenjeID As Integer
    ''' <summary>
    ''' Set by the caller, but Load can force it back to False from a registry flag. When True, it
    ''' disables saving and moving and makes the grid click handlers do nothing.
    ''' </summary>
    Friend isReadOnly As Boolean = False
    ''' <summary>
    ''' True from Load until the line callback finishes. While it is True, GVSta_FocusedRowChanged
    ''' ignores focus changes caused by binding and selecting the first row.
    ''' </summary>
    Dim isLoading As Boolean
    Dim dtSta As DataTable
    Dim populateThread As Threading.Thread
    Dim clAsync As classRMAsync

    Dim serBrArtiklaThread As Threading.Thread

    ''' <summary>
    ''' Left pool for the focused article. For outgoing documents it holds the stock available per
    ''' serial; for incoming ones it holds the available entries. Rows are added, reduced or removed
    ''' in memory as quantities move.
    ''' </summary>
    Dim dtSerBr1 As DataTable
    Dim dvSerBr1 As DataView
    ''' <summary>
    ''' Rows assigned to the document, one per serial, tariff or expiry, keyed to a line by
    ''' SB_STAID. This is the only table btnSnimi_Click reads when it saves.
    ''' </summary>
    Dim dtSerBr2 As DataTable
    Dim dvSerBr2 As DataView
    ''' <summary>
    ''' Quantity of the focused line: its incoming or its outgoing amount, depending on isUlazi.
    ''' ImamoLiKolicine subtracts what is already assigned from it, and 0 blocks every move.
    ''' </summary>
    Dim decKolicina As Decimal = 0.0
    ''' <summary>
    ''' True for a new entry, which adds its quantity to a matching right-hand row. False when a
    ''' right-hand row was picked for editing, which replaces that row's quantity and leaves the row
    ''' out of the remaining-quantity sum.
    ''' </summary>
    Dim isNew As Boolean = True
    Dim isUlazi As Boolean
    ''' <summary>
    ''' SB_ID of the right-hand row being edited. 0 when none is picked, so ImamoLiKolicine then
    ''' counts every row.
    ''' </summary>
    Dim tmpSB_ID As Integer
    ''' <summary>
    ''' 1 only for incoming calculations with plain serial numbers. It turns on the supplier price
    ''' list load and the default guarantee and quantity of 1 for each focused line.
    ''' </summary>
    Dim vrstaUnosa As Short = 0
    Dim trenutnaGarancija As String = ""
    Dim fRows() As DataRow
    Dim findRow As DataRow
    ''' <summary>
    ''' Set by txtSerBrSerijski_Validating when a scanned multi-part code was recognised. It lets
    ''' the validated handlers of the serial and quantity fields continue the automatic add.
    ''' </summary>
    Dim parsiraoSkener As Boolean = False

    'row index za dodavanje i vracanje serijskog broja
    Dim dodajRowIndex As Integer
    ''' <summary>
    ''' vratiRowIndex and dodajRowIndex are grid row handles, -1 when nothing is picked. Every add,
    ''' return and delete resets both, so a stale pick is never reused.
    ''' </summary>
    Dim vratiRowIndex As Integer
    Dim iRowHandleStavke As Integer

    'dobavljacev cjenovnik
    Dim puniCjenovnikDobavljacaDT As DataTable
    ''' <summary>
    ''' Holds the supplier price list for myKupacDobavljac once its callback arrives.
    ''' GVSta_FocusedRowChanged searches it by CD_SIFRA for a default guarantee.
    ''' </summary>
    Dim dobavGridThred As Threading.Thread

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Every quantity column and the quantity editor get gK decimals through the numeric format
        ' string "n" followed by gK. For example, with gK = 3 the format is "n3", so 2.5 shows as
        ' 2.500 and the editor rounds input to three places.
        colRMS_IZLAZ.DisplayFormat.FormatString = "n" & gK
        colRMS_ULAZ.DisplayFormat.FormatString = "n" & gK
        colSB_STANJE.DisplayFormat.FormatString = "n" & gK
        colSB_STANJE2.DisplayFormat.FormatString = "n" & gK
        ceSerBrKol.Properties.DisplayFormat.FormatString = "n" & gK
        ceSerBrKol.Properties.EditFormat.FormatString = "n" & gK
        ceSerBrKol.Properties.Mask.EditMask = "n" & gK
        ceSerBrKol.Properties.Precision = gK

    End Sub

#End Region


    Private Sub EvidencijaSerBrForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters. Resursi must run before both loads, because it sets isUlazi and
        ' vrstaUnosa, which the serial request and the check right after read.
        SetHourGlass(True)
        isLoading = True
        Resursi()
        PopulateGridStavkiAsync()
        PopulateSerijskeBrojeveZaDokumentAsync()
        If vrstaUnosa = 1 Then
            ProgressStanja.Visible = True
            SetHourGlass(True)
            ' Only calculations with plain serials need the price list. The hourglass is turned
            ' off again in its callback.
            PopulateGridCjenovnikaDobavljaca(myKupacDobavljac)
        End If
        lblUCD.Text = myDodatnaEvidencija
        If String.IsNullOrEmpty(myDodatnaEvidencija) Then
            lblUCD.Visible = False
        Else
            lblUCD.Visible = True
        End If
        ' A registry value under the current user, read as text. A missing key or any failure
        ' counts as "0". The value "1" overrides the caller and keeps the form editable.
        Dim isAscomPOS As String = "0"
        Try
            isAscomPOS = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\lorneTra\LineWin", False).GetValue("Ascom", "0")
        Catch
            isAscomPOS = "0"
        End Try
        If isAscomPOS = "1" Then isReadOnly = False
        If isReadOnly Then
            btnSerBrPrenesi.Enabled = False
            btnSerBrVrati.Enabled = False
            btnSnimi.Enabled = False
        End If
    End Sub


    Private Sub Resursi()
        ' Relabels the form for the entry kind and then decides the direction from the document
        ' kind. All later logic branches on the myTIP value and the isUlazi flag that are set
        ' here.
        Select Case myTIP
            Case 0
                Text = LR(2376, -1) 'Detaljna Serijskih Brojeva
                colSB_SERBR.Caption = LR(1273, -1) 'Serijski broj
                colSB_SERBR2.Caption = LR(1273, -1)
                lblSerBrSerijski.Text = LR(1273, -1)
                lblSerBrGarancija.Text = LR(345, -1)
                colSB_GARANCIJAMJESECI.Caption = LR(345, -1)
                colSB_GARANCIJAMJESECI2.Caption = LR(345, -1)
            Case 1
                Text = LR(1053, -1) 'Detaljna brojeva šarži
                lblSerBrGarancija.Visible = False
                txtSerBrGarancija.Visible = False
                colSB_SERBR.Caption = LR(2237, -1) 'Broj šarže
                colSB_SERBR2.Caption = LR(2237, -1)
                lblSerBrSerijski.Text = LR(2237, -1)
                colSB_GARANCIJAMJESECI.Visible = False
                colSB_GARANCIJAMJESECI.VisibleIndex = -1
                colSB_GARANCIJAMJESECI2.VisibleIndex = 0
                colSB_GARANCIJAMJESECI2.VisibleIndex = -1
            Case 2
                Text = LR(1055, -1) 'Detaljna UCD-ova
                colSB_SERBR.Caption = "UCD"
                colSB_SERBR2.Caption = LR(1066, -1) 'UCD
                lblSerBrSerijski.Text = LR(1066, -1)
                lblSerBrGarancija.Text = LR(1649, -1) 'Carinska tarifa
                colSB_GARANCIJAMJESECI.Visible = False
                colSB_GARANCIJAMJESECI.VisibleIndex = -1
                colSB_GARANCIJAMJESECI2.VisibleIndex = 0
                colSB_GARANCIJAMJESECI2.VisibleIndex = -1
                colSB_CT2.Visible = True
                colSB_CT2.VisibleIndex = 1


            Case 3
                Text = LR(3052, -1) 'Detaljna serijskih brojeva
                txtSerBrGarancija.Visible = False
                ' For LOT entries, the date editor takes the place of the guarantee text box, and
                ' its label becomes the expiry caption.
                deRokTrajanja.Visible = True
                deRokTrajanja.Location = txtSerBrGarancija.Location
                lblSerBrGarancija.Text = LR(1663, -1) 'Rok trajanja
                colSB_GARANCIJAMJESECI.Visible = False
                colSB_GARANCIJAMJESECI.VisibleIndex = -1
                colSB_GARANCIJAMJESECI2.VisibleIndex = 0
                colSB_GARANCIJAMJESECI2.VisibleIndex = -1
                lblSerBrSerijski.Text = "LOT"

                colSB_ROK.Visible = True
                colSB_ROK.VisibleIndex = 0
                colSB_ROK2.VisibleIndex = -1
                colSB_ROK2.VisibleIndex = 0
                colSB_ROK.Caption = LR(1663, -1)
                colSB_ROK2.Caption = LR(1663, -1)

                colSB_SERBR.Caption = "LOT"
                colSB_SERBR2.Caption = "LOT"

                ' LOT codes may be up to 50 characters in the serial field.
                txtSerBrSerijski.Properties.MaxLength = 50

        End Select

        colRMS_SIFRA.Caption = LR(181, -1) 'šifra
        colART_KATBR.Caption = LR(340, -1) 'Kat. broj
        colART_NAZIV.Caption = LR(1118, -1) 'Naziv
        colART_JM.Caption = LR(338, -1) 'JM
        colART_GRUPA.Caption = LR(341, -1) & " #" 'Grupa
        colRMS_IZLAZ.Caption = LR(1310, -1) 'Izlaz
        colRMS_ULAZ.Caption = LR(1309, -1) 'Ulaz
        colVS.Caption = LR(2637, -1) 'Šifra iz dobavljačevog cjenovnika
        colAGP_NAZIV.Caption = LR(341, -1) 'grupa

        colART_CARINSKATARIFA.Caption = LR(1649, -1) 'carinska tarifa
        ' Hidden by default. Only other documents with UCD entries show it, further down.
        btnIspraviNaimenovanja.Visible = False

        ' Invoices and pro-forma documents are outgoing: the left grid is stock and the right grid
        ' is what leaves. Calculations, transfers and other documents are incoming, with the
        ' captions swapped.
        Select Case myVD
            Case VrsteDokumenata.VeleprodajneFakture, VrsteDokumenata.MaloprodajneFakture, VrsteDokumenata.ProizvodneFakture, _
                 VrsteDokumenata.VeleprodajniPredracuni, VrsteDokumenata.MaloprodajniPredracuni, VrsteDokumenata.ProizvodniPredracuni
                gvSerBr1.ViewCaption = LR(209, -1) 'stanje
                gvSerBr2.ViewCaption = LR(56, -1) 'iZlazi
                colSB_STANJE2.Caption = LR(56, -1)
                isUlazi = False
            Case VrsteDokumenata.VeleprodajneKalkulacije, VrsteDokumenata.MaloprodajneKalkulacije, VrsteDokumenata.ProizvodneKalkulacije
                gvSerBr1.ViewCaption = LR(1054, -1) 'ulaZi
                gvSerBr2.ViewCaption = LR(209, -1) 'stanje
                colSB_STANJE2.Caption = LR(209, -1)
                isUlazi = True
                ' For UCD and LOT entries on incoming calculations the left grid is hidden, so
                ' nothing can be picked from it. Plain serials set vrstaUnosa to 1 to enable the
                ' price list defaults.
                If myTIP = 2 OrElse myTIP = 3 Then
                    'ne mogu se unijeti UCD-ovi i rokovi prilikom unosa ulaza bez primitka
                    'znaci uvijek se unose iz ponude ili iz PO
                    GCSerBr1.Visible = False
                    btnSerBrVrati.Visible = False
                ElseIf myTIP = 0 Then
                    vrstaUnosa = 1
                End If
                ' The direct entry checkbox appears only for calculations, or when the FEFO
                ' setting at the end turns it on. When checked, leaving the serial field adds the
                ' entry straight away.
                ceDirektanUnos.Visible = True
            Case VrsteDokumenata.VeleprodajnePrijenosnice, VrsteDokumenata.MaloprodajnePrijenosnice, VrsteDokumenata.ProizvodnePrijenosnice
                gvSerBr1.ViewCaption = LR(1054, -1) 'ulaZi
                gvSerBr2.ViewCaption = LR(209, -1) 'stanje
                colSB_STANJE2.Caption = LR(209, -1)
                isUlazi = True
                If myTIP = 2 Or myTIP = 3 Then
                    'ne mogu se unijeti UCD-ovi i rokovi prilikom unosa prijenosnice
                    'znaci uvijek se unose iz prosledjene prijenosnice
                    GCSerBr1.Visible = False
                    btnSerBrVrati.Visible = False
                End If
            Case VrsteDokumenata.RadniNalog
                'ako prenosim iz prvog modula ulazi, ako iz rezerviranih iz skladišta, iz repromaterijala iz post
                If myStaID = -1 Then
                    isUlazi = True
                    gvSerBr1.ViewCaption = LR(1054, -1) 'ulaZi
                    gvSerBr2.ViewCaption = LR(209, -1) 'stanje
                    colSB_STANJE2.Caption = LR(209, -1)
                    If myTIP = 3 Then
                        'ne mogu se unijeti UCD-ovi i rokovi prilikom unosa prijenosnice
                        'znaci uvijek se unose iz prosledjene prijenosnice
                        GCSerBr1.Visible = False
                        btnSerBrVrati.Visible = False
                    End If
                Else
                    isUlazi = False
                    gvSerBr1.ViewCaption = LR(209, -1) 'stanje
                    gvSerBr2.ViewCaption = LR(56, -1) 'iZlazi
                    colSB_STANJE2.Caption = LR(56, -1)
                End If
            Case VrsteDokumenata.OstaliDokumentiVeleprodaje, VrsteDokumenata.OstaliDokumentiMaloprodaje, VrsteDokumenata.OstaliDokumentiProizvodnje
                'ovdje mogu i ulazi i izlazi, ako je ostali dokument - vrijednosna korekcija,
                'onda su iZlazi prazna
                If myTIP = 2 Then
                    'ide i dodjela nabavne cijene samo ovdje
                    isUlazi = False
                    btnIspraviNaimenovanja.Visible = True
                Else
                    isUlazi = True
                End If
                gvSerBr1.ViewCaption = LR(1054, -1) 'ulaZi
                gvSerBr2.ViewCaption = LR(209, -1) 'stanje
                colSB_STANJE2.Caption = LR(209, -1)
        End Select
        colSB_STANJE.Caption = LR(921, -1) 'postojece stanje
        colSB_CT.Caption = LR(1649, -1)
        colSB_CT2.Caption = LR(1649, -1)
        lblSerBrKol.Text = LR(929, -1) 'kolicina
        ceDirektanUnos.Text = LR(3206, -1) 'direktan unos

        btnIzlaz.Text = LR(56, 0) '"Izlaz"
        btnSnimi.Text = LR(162, 0) '"Snimi"

        ' In FEFO mode 4, incoming LOT entry starts in the serial field with direct entry on, so
        ' each scan can add a row without a button press.
        If isUlazi AndAlso myTIP = 3 AndAlso GetFirma().PracenjeFEFO = 4 Then
            txtSerBrSerijski.Focus()
            txtSerBrSerijski.SelectAll()
            ceDirektanUnos.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the line load on a background thread. iTIP picks the variant: 10 by default, plus 1
    ''' for transfers, plus 2 for LOT entries. So a transfer with LOT gives 13, and a calculation
    ''' with LOT gives 12. The result comes back through PopulateGridStaPrekoKlaseCallBack.
    ''' </summary>
    Private Sub PopulateGridStavkiAsync()
        clAsync = New classRMAsync(Me, Me.Name, "Sta")
        Dim iTIP As Integer = 10 'za prenosnice
        If myVD = VrsteDokumenata.MaloprodajnePrijenosnice Or myVD = VrsteDokumenata.ProizvodnePrijenosnice Or myVD = VrsteDokumenata.VeleprodajnePrijenosnice Then
            iTIP += 1 'za prenosnice lokacije
        End If
        If myTIP = 3 Then iTIP += 2 'za rokove, ako su u pitanju rokovi trajanja
        ' The lambda captures iTIP and the current header IDs. The callback must put its result on
        ' the UI thread, because it binds grids.
        populateThread = New Threading.Thread(New Threading.ThreadStart(Sub() clAsync.PopulateGridStavki(iTIP, myZagID, myPolaznoZagID)))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridSta"
        populateThread.Start()
    End Sub
    ''' <summary>
    ''' Binds the lines, focuses the caller's line or falls back to the first row, and reads
    ''' decKolicina directly. It does not wait for the focus event, because isLoading is still True
    ''' and that event is ignored. With no rows, decKolicina stays 0 and only the loading state is
    ''' cleared.
    ''' </summary>
    Friend Sub PopulateGridStaPrekoKlaseCallBack(myDT As DataTable, msg As String)
        dtSta = myDT
        GCSta.DataSource = dtSta
        GVSta.ClearSelection()
        If dtSta.Rows.Count > 0 Then
            If myStaID <> -1 Then
                ' LocateByValue returns Integer.MinValue when no row has that RMS_ID. In that case
                ' the first line is focused instead.
                Dim fRH As Integer = GVSta.LocateByValue(0, colRMS_ID, myStaID)
                If fRH <> Integer.MinValue Then
                    GVSta.SelectRow(fRH)
                    GVSta.FocusedRowHandle = fRH
                Else
                    GVSta.SelectRow(0)
                    GVSta.FocusedRowHandle = 0
                End If
            Else
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If
            If isUlazi Then
                decKolicina = GVSta.GetFocusedRowCellValue(colRMS_ULAZ)
            Else
                decKolicina = GVSta.GetFocusedRowCellValue(colRMS_IZLAZ)
            End If
            ' UCD entries are worked through in customs-tariff order, so lines with the same
            ' tariff sit next to each other.
            If myTIP = 2 Then
                'sort po carinskoj tarifi
                GVSta.SortInfo.ClearAndAddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colART_CARINSKATARIFA, DevExpress.Data.ColumnSortOrder.Ascending)})
            End If
        End If
        isLoading = False
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Rebinds both serial grids to fresh views of the focused line. The left grid is filtered by
    ''' article code and the right one by line ID. For example, a line with RMS_SIFRA A1 and RMS_ID
    ''' 57 gives RMS_SIFRA='A1' and SB_STAID=57. So two lines of the same article share one pool but
    ''' keep separate assigned rows. It does nothing until both tables exist and a line is focused.
    ''' </summary>
    Private Sub RepopulateSerBr()
        If GVSta.FocusedRowHandle >= 0 Then
            If dtSerBr1 IsNot Nothing AndAlso dtSerBr2 IsNot Nothing Then
                dvSerBr1 = New DataView(dtSerBr1)
                dvSerBr1.RowFilter = "RMS_SIFRA='" & GVSta.GetFocusedRowCellValue(colRMS_SIFRA) & "'"
                GCSerBr1.DataSource = dvSerBr1
                dvSerBr2 = New DataView(dtSerBr2)
                dvSerBr2.RowFilter = "SB_STAID=" & GVSta.GetFocusedRowCellValue(colRMS_ID)
                GCSerBr2.DataSource = dvSerBr2
            End If
        End If
    End Sub

    ''' <summary>
    ''' Requests the serial data only when online; offline, both grids stay empty. The status
    ''' carries myTIP + 1, so 1 to 4. The parent-ID flag is 0 for incoming and 1 for outgoing. UCD
    ''' entries pass myUgovorOdobrenjeID where other types pass myKonto.
    ''' </summary>
    Private Sub PopulateSerijskeBrojeveZaDokumentAsync()
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myRMSta As New classRMSta(Me, "SerijskiBrojevi", Me.Name)
            myRMSta.P02_RMZ_ID = myZagID
            myRMSta.P37_RMS_STATUS = myTIP + 1
            If isUlazi Then
                myRMSta.P38_RMS_OTACID = 0
            Else
                myRMSta.P38_RMS_OTACID = 1
            End If
            myRMSta.P40_RMS_DATUM_VRIJEME = Now
            If myTIP = 2 Then
                myRMSta.P34_RMS_POS_PRINTORDER = myUgovorOdobrenjeID
            Else
                myRMSta.P34_RMS_POS_PRINTORDER = myKonto
            End If
            serBrArtiklaThread = New Threading.Thread(New Threading.ThreadStart(AddressOf myRMSta.SerijskiBrojevi_LokacijePoDokumentuAsync))
            serBrArtiklaThread.IsBackground = True
            serBrArtiklaThread.Name = "SerBr"
            serBrArtiklaThread.Start()
        End If
    End Sub
    ''' <summary>
    ''' Takes the first table as the left pool and the second as the assigned rows. Any missing
    ''' table is replaced with an empty one that has the columns the grids and save code read. Any
    ''' message is shown, but loading still continues.
    ''' </summary>
    Friend Sub PopulateSerijskeBrojeveNaStavciCallBack(xDS As DataSet, msg As String)
        If Not String.IsNullOrEmpty(msg) Then
            WarningMessage(msg)
        End If
        ' Both grids are unbound before their tables are replaced, so neither keeps a view of the
        ' old tables.
        GCSerBr1.DataSource = Nothing
        GCSerBr2.DataSource = Nothing
        If xDS.Tables.Count > 0 Then
            dtSerBr1 = xDS.Tables(0)
        Else
            dtSerBr1 = New DataTable("UlaziSerBr")
            dtSerBr1.Columns.Add("RMS_SIFRA", GetType(String))
            dtSerBr1.Columns.Add("SB_SERBR", GetType(String))
            dtSerBr1.Columns.Add("SB_GARANCIJAMJESECI", GetType(String))
            dtSerBr1.Columns.Add("SB_CT", GetType(String))
            dtSerBr1.Columns.Add("SB_STANJE", GetType(Decimal))
            dtSerBr1.Columns.Add("SB_ROK", GetType(Date))
        End If
        If xDS.Tables.Count > 1 Then
            dtSerBr2 = xDS.Tables(1)
        Else
            dtSerBr2 = New DataTable("TekuciIzlazi")
            dtSerBr2.Columns.Add("SB_ID", GetType(Integer))
            dtSerBr2.Columns.Add("SB_SERBR", GetType(String))
            dtSerBr2.Columns.Add("SB_GARANCIJAMJESECI", GetType(String))
            dtSerBr2.Columns.Add("SB_CT", GetType(String))
            dtSerBr2.Columns.Add("SB_STANJE", GetType(Decimal))
            dtSerBr2.Columns.Add("SB_STAID", GetType(Integer))
            dtSerBr2.Columns.Add("SB_ROK", GetType(Date))
        End If
        If dtSerBr2 IsNot Nothing Then
            ' dtSerBr2 gets an extra SB_SIFRA column. The move methods fill it with the focused
            ' article, and btnSnimi_Click falls back to the line grid when it is still DBNull.
            dtSerBr2.Columns.Add("SB_SIFRA", GetType(String))
        End If
        ' The tables taken from the set stay referenced by the fields after the set is disposed.
        xDS.Dispose()
        RepopulateSerBr()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Close()
    End Sub


    ''' <summary>
    ''' Validates, builds one SerBr row per assigned row, adds a mirrored outgoing row for transfer
    ''' LOT entries, and saves them all against the header ID list in one call. The form closes only
    ''' when the save returns no error text; otherwise the message is shown and the form stays open.
    ''' </summary>
    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        If isReadOnly Then Exit Sub
        Dim SB_STAIDs As String = myZagID

        Dim sbMsg As New Text.StringBuilder
        Dim iArtGrid As Integer = 0
        Dim iArtRows As Integer = 0

        Dim dt As New DataTable("SerBr")
        dt.Columns.Add("SB_ID", GetType(Integer))
        dt.Columns.Add("SB_STAID", GetType(Integer))
        dt.Columns.Add("SB_SIFRA", GetType(String))
        dt.Columns.Add("SB_SERBR", GetType(String))
        dt.Columns.Add("SB_SKLAD", GetType(Short))
        dt.Columns.Add("SB_DOK", GetType(String))
        dt.Columns.Add("SB_DATDOK", GetType(Date))
        dt.Columns.Add("SB_ULAZ", GetType(Decimal))
        dt.Columns.Add("SB_IZLAZ", GetType(Decimal))
        dt.Columns.Add("SB_GARANCIJAMJESECI", GetType(Short))
        dt.Columns.Add("SB_VD", GetType(Short))
        dt.Columns.Add("SB_ZAGID", GetType(Integer))
        dt.Columns.Add("SB_TIP", GetType(Byte))
        dt.Columns.Add("SB_CT", GetType(String))
        dt.Columns.Add("SB_ROK", GetType(Date))

        Dim newDR As DataRow
        Dim serBr As String

        ' FEFO check for incoming LOT entries. Each line whose article tracks shelf life
        ' (DaniTrajanja > 0) must have assigned LOT quantities that add up exactly to its incoming
        ' quantity. For example, incoming 10 with LOT rows of 4 and 5 gives 9, so the save is
        ' refused with a listing of every mismatched line.
        If GetFirma.PracenjeFEFO = 4 AndAlso isUlazi AndAlso myTIP = 3 Then
            Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = GCSta.FocusedView

            Dim cnart As ArtikalStruktura
            Dim kol As Decimal = 0.0
            Dim kolRoka As Decimal = 0.0

            For iArtRows = 0 To gv.RowCount - 1
                kol = gv.GetRowCellValue(iArtRows, colRMS_ULAZ)
                kolRoka = 0.0
                cnart = classCjenovnik.GetArtikalNameEx(gv.GetRowCellValue(iArtRows, colRMS_SIFRA), 0, True)
                If cnart.DaniTrajanja > 0 Then
                    'rok trajanja se prati
                    'provjeravam da li je kolicina u dtserbr2 za taj artikal ista kao i za ulaze
                    If dtSerBr2 IsNot Nothing Then
                        If dtSerBr2.Rows.Count > 0 Then
                            ' This replaces the dvSerBr2 field with a new view. The right grid
                            ' stays bound to the view it already had.
                            dvSerBr2 = New DataView(dtSerBr2)
                            dvSerBr2.RowFilter = "SB_STAID=" & gv.GetRowCellValue(iArtRows, colRMS_ID)
                            For iArtGrid = 0 To dvSerBr2.Count - 1
                                kolRoka += dvSerBr2(iArtGrid).Item("SB_STANJE")
                            Next
                        End If
                    End If

                    If kol <> kolRoka Then
                        If sbMsg.Length = 0 Then
                            sbMsg.AppendLine("Postoje razlike u količinama na stavkama i rokovima!")
                        End If
                        sbMsg.AppendLine("Artikal " & cnart.Sifra & " količina na stavci: " & FMDec(kol, gZ) & ", a ukupna količina po rokovima: " & FMDec(kolRoka, gZ))
                    End If

                End If

            Next


            If sbMsg.Length > 0 Then
                sbMsg.AppendLine("Snimanje nije moguće dok ne unesete pravilne količine po rokovima za sve artikle kojima se rokovi prate.")
                MyNotePad(sbMsg.ToString)
                Exit Sub
            End If

        End If

        ' Values are taken from the current contents of the table. AcceptChanges is called after
        ' every move, so row states carry no pending changes and cannot be used to find edits.
        If dtSerBr2 IsNot Nothing Then
            If dtSerBr2.Rows.Count > 0 Then
                For i = 0 To dtSerBr2.Rows.Count - 1
                    newDR = dt.NewRow
                    newDR("SB_ID") = dtSerBr2.Rows(i).Item("SB_ID")
                    newDR("SB_STAID") = dtSerBr2.Rows(i).Item("SB_STAID")
                    If IsDBNull(dtSerBr2.Rows(i).Item("SB_SIFRA")) Then
                        ' Rows assigned before SB_SIFRA was filled take the article code from the
                        ' line with the same RMS_ID. If that line is not found, the code is left
                        ' as DBNull.
                        Dim ifRH As Integer = GVSta.LocateByValue(0, colRMS_ID, dtSerBr2.Rows(i).Item("SB_STAID"))
                        If ifRH <> Integer.MinValue Then
                            newDR("SB_SIFRA") = GVSta.GetRowCellValue(ifRH, colRMS_SIFRA)
                        End If
                    Else
                        newDR("SB_SIFRA") = dtSerBr2.Rows(i).Item("SB_SIFRA")
                    End If
                    ' With a prefix, the serial is trimmed and loses one leading slash before the
                    ' prefix and a slash are added. For example, prefix X12 and serial " /5 " give
                    ' "/5", then "5", then "X12/5". A serial that is only "/" keeps its slash.
                    If String.IsNullOrEmpty(lblUCD.Text) Then
                        serBr = dtSerBr2.Rows(i).Item("SB_SERBR")
                    Else
                        serBr = dtSerBr2.Rows(i).Item("SB_SERBR")
                        serBr = serBr.Trim
                        If serBr.StartsWith("/") AndAlso serBr.Length > 1 Then
                            serBr = serBr.Substring(1)
                        End If
                        serBr = lblUCD.Text & "/" & serBr
                    End If
                    newDR("SB_SERBR") = serBr
                    newDR("SB_SKLAD") = myKonto
                    newDR("SB_DOK") = myDok

                    newDR("SB_DATDOK") = myDatDok
                    ' The same SB_STANJE becomes the incoming or the outgoing quantity, depending
                    ' on direction. The other column is 0.
                    If isUlazi Then

                        newDR("SB_ULAZ") = dtSerBr2.Rows(i).Item("SB_STANJE")
                        newDR("SB_IZLAZ") = 0D
                    Else
                        newDR("SB_ULAZ") = 0D
                        newDR("SB_IZLAZ") = dtSerBr2.Rows(i).Item("SB_STANJE")
                    End If
                    If myTIP = 2 Then
                        'Ako su UCD-ovi garancije su 0!!!
                        newDR("SB_GARANCIJAMJESECI") = 0
                        newDR("SB_CT") = dtSerBr2.Rows(i).Item("SB_CT")
                    Else
                        newDR("SB_GARANCIJAMJESECI") = dtSerBr2.Rows(i).Item("SB_GARANCIJAMJESECI")
                        newDR("SB_CT") = String.Empty
                    End If
                    If myTIP = 3 Then
                        newDR("SB_ROK") = dtSerBr2.Rows(i).Item("SB_ROK")
                    Else
                        newDR("SB_ROK") = DBNull.Value
                    End If
                    newDR("SB_VD") = myVD
                    newDR("SB_ZAGID") = myZagID
                    newDR("SB_TIP") = myTIP

                    dt.Rows.Add(newDR)
                    ' Transfers with LOT entries also write an outgoing row for each incoming one:
                    ' a new SB_ID, the source line ID from colRMS_ID2, warehouse myPolaznoSklad
                    ' and header myPolaznoZagID. Stock under the same expiry thus leaves one
                    ' warehouse and enters the other.
                    If myVD = VrsteDokumenata.MaloprodajnePrijenosnice Or myVD = VrsteDokumenata.ProizvodnePrijenosnice Or myVD = VrsteDokumenata.VeleprodajnePrijenosnice Then
                        If myTIP = 3 Then 'samo za rokove snima ulaze. za druge serbr ostavio kao i prije
                            'ovo je samo za ulaze
                            newDR = dt.NewRow
                            newDR("SB_ID") = NewInt()
                            Dim ifRH As Integer = GVSta.LocateByValue(0, colRMS_ID, dtSerBr2.Rows(i).Item("SB_STAID"))
                            If ifRH <> Integer.MinValue Then
                                ' If the line is not found, the mirrored row keeps the destination
                                ' line ID.
                                newDR("SB_STAID") = GVSta.GetRowCellValue(ifRH, colRMS_ID2)
                            Else
                                newDR("SB_STAID") = dtSerBr2.Rows(i).Item("SB_STAID")
                            End If

                            If IsDBNull(dtSerBr2.Rows(i).Item("SB_SIFRA")) Then
                                If ifRH <> Integer.MinValue Then
                                    newDR("SB_SIFRA") = GVSta.GetRowCellValue(ifRH, colRMS_SIFRA)
                                End If
                            Else
                                newDR("SB_SIFRA") = dtSerBr2.Rows(i).Item("SB_SIFRA")
                            End If

                            If String.IsNullOrEmpty(lblUCD.Text) Then
                                serBr = dtSerBr2.Rows(i).Item("SB_SERBR")
                            Else
                                serBr = dtSerBr2.Rows(i).Item("SB_SERBR")
                                serBr = serBr.Trim
                                If serBr.StartsWith("/") AndAlso serBr.Length > 1 Then
                                    serBr = serBr.Substring(1)
                                End If
                                serBr = lblUCD.Text & "/" & serBr
                            End If
                            newDR("SB_SERBR") = serBr
                            newDR("SB_SKLAD") = myPolaznoSklad
                            newDR("SB_DOK") = myDok

                            newDR("SB_DATDOK") = myDatDok

                            newDR("SB_ULAZ") = 0D
                            newDR("SB_IZLAZ") = dtSerBr2.Rows(i).Item("SB_STANJE")

                            newDR("SB_GARANCIJAMJESECI") = dtSerBr2.Rows(i).Item("SB_GARANCIJAMJESECI")
                            newDR("SB_CT") = String.Empty
                            newDR("SB_ROK") = dtSerBr2.Rows(i).Item("SB_ROK")

                            newDR("SB_VD") = myVD
                            newDR("SB_ZAGID") = myPolaznoZagID
                            newDR("SB_TIP") = myTIP

                            dt.Rows.Add(newDR)
                        End If
                    End If
                Next
            End If
        End If

        Dim greska As String = ""
        ' The save covers both headers of a LOT transfer, passed as a comma-separated list. For
        ' example, 120 and 95 give "120,95". Every other document passes only myZagID.
        If (myVD = VrsteDokumenata.MaloprodajnePrijenosnice Or myVD = VrsteDokumenata.ProizvodnePrijenosnice Or myVD = VrsteDokumenata.VeleprodajnePrijenosnice) AndAlso myTIP = 3 Then
            SB_STAIDs = SB_STAIDs & "," & myPolaznoZagID
        End If
        greska = classRMSta.SerijskiSnimi_DT_ZagID(SB_STAIDs, dt, myTIP)

        If Not String.IsNullOrEmpty(greska) Then
            WarningMessage(greska)
        Else
            Close()
        End If
    End Sub


    ''' <summary>
    ''' Runs after loading, when the user or a scan moves to another line. It refreshes decKolicina
    ''' and refilters both grids. With no valid row focused, decKolicina is 0, so every later move
    ''' stops at the quantity check.
    ''' </summary>
    Private Sub GVSta_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVSta.FocusedRowChanged
        If isLoading Then Exit Sub
        If GVSta.FocusedRowHandle >= 0 Then
            If vrstaUnosa = 1 Then
                trenutnaGarancija = ""
                Dim searchStr As String = ""
                ' Single quotes in the article code are doubled so the Select filter parses. The
                ' guarantee comes from the last matching price list row. If no row matches, it
                ' comes from the cached article; if that is missing too, it stays empty.
                searchStr = "(CD_SIFRA='" & Convert.ToString(GVSta.GetFocusedRowCellValue(colRMS_SIFRA)).Replace("'", "''") & "')"
                fRows = puniCjenovnikDobavljacaDT.Select(searchStr)
                Dim rowPronadjen As Boolean = False
                For Each dr As DataRow In fRows
                    trenutnaGarancija = NullToPrazno(dr("CD_GARANCIJA"))
                    rowPronadjen = True
                Next
                'postavi garanciju od artikla ako nije ni{ta dobavljac.
                If Not rowPronadjen Then
                    findRow = classArtikal.cacheArtikli.Rows.Find(GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                    If findRow IsNot Nothing Then
                        trenutnaGarancija = NullToPrazno(findRow("ART_GARANCIJA"))
                    End If
                End If
                txtSerBrGarancija.Text = trenutnaGarancija

                ceSerBrKol.EditValue = FMDec(1.0, gK)
            End If
            If isUlazi Then

                decKolicina = GVSta.GetFocusedRowCellValue(colRMS_ULAZ)

                ' For incoming UCD entries, the second text box holds the customs tariff, so it is
                ' filled from the line's tariff column.
                If myTIP = 2 Then
                    txtSerBrGarancija.Text = NullToPrazno(GVSta.GetFocusedRowCellValue(colART_CARINSKATARIFA))
                End If
            Else
                decKolicina = GVSta.GetFocusedRowCellValue(colRMS_IZLAZ)
            End If
            RepopulateSerBr()
        Else
            decKolicina = 0.0
        End If
    End Sub

    ''' <summary>
    ''' Moves a whole left-hand row, or as much of it as the line still lacks, onto the right grid.
    ''' For LOT entries a matching right row is found by expiry date, for UCD entries by serial and
    ''' tariff, and otherwise by serial ignoring case. A match gets the quantity added to it; with
    ''' no match, a new row is made.
    ''' </summary>
    Private Sub DodajSerBr(ByVal drR As DataRow)

        ' Incoming UCD entries allow only one assigned row per line, so a second pick is refused.
        If isUlazi AndAlso myTIP = 2 Then
            If gvSerBr2.RowCount > 0 Then
                WarningMessage("Na ulazima može biti samo jedno naimenovanje po artiklu!")
                Exit Sub
            End If
        End If

        ' stanje is how much the focused line still lacks. At 0 nothing moves, but the input
        ' fields are still reset below.
        Dim stanje As Decimal = ImamoLiKolicine()
        If stanje > 0 Then
            Dim newStanje As Decimal
            Dim foundRow As Boolean = False
            Dim iGV2 As DevExpress.XtraGrid.Views.Grid.GridView = GCSerBr2.FocusedView
            ' A partial move: the left row holds more than the line lacks, so only the missing
            ' amount moves. For example, a line of 10 with 4 already assigned lacks 6. A left row
            ' of 15 drops to 9 on outgoing documents, and the matching right row grows by 6.
            If drR("SB_STANJE") > stanje Then
                newStanje = drR("SB_STANJE") - stanje
                If Not isUlazi Then
                    drR("SB_STANJE") = newStanje

                End If

                'racunanje ove postojece iz gSB2 ne radi onda kad se razdvoje trake
                For i = 0 To iGV2.RowCount - 1
                    If myTIP = 3 Then
                        If CDate(iGV2.GetRowCellValue(i, colSB_ROK2)) = CDate(drR("SB_ROK")) Then
                            stanje = stanje + iGV2.GetRowCellValue(i, colSB_STANJE2)
                            iGV2.SetRowCellValue(i, colSB_STANJE2, stanje)
                            iGV2.SetRowCellValue(i, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                            iGV2.GetDataRow(i).Item("SB_STANJE") = stanje
                            iGV2.GetDataRow(i).Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                            foundRow = True
                            Exit For
                        End If
                    Else
                        'provjera za SB_SERBR
                        If String.Compare(iGV2.GetRowCellValue(i, colSB_SERBR2), drR("SB_SERBR"), True) = 0 Then
                            'provjera za SB_CT
                            If myTIP = 2 Then
                                If String.Compare(iGV2.GetRowCellValue(i, colSB_CT2), drR("SB_CT"), True) <> 0 Then
                                    Continue For
                                End If
                                stanje = stanje + iGV2.GetRowCellValue(i, colSB_STANJE2)
                                iGV2.SetRowCellValue(i, colSB_STANJE2, stanje)
                                iGV2.SetRowCellValue(i, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                                iGV2.GetDataRow(i).Item("SB_STANJE") = stanje
                                iGV2.GetDataRow(i).Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                                foundRow = True
                                Exit For
                            End If
                            stanje = stanje + iGV2.GetRowCellValue(i, colSB_STANJE2)
                            iGV2.SetRowCellValue(i, colSB_STANJE2, stanje)
                            iGV2.SetRowCellValue(i, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                            iGV2.GetDataRow(i).Item("SB_STANJE") = stanje
                            iGV2.GetDataRow(i).Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                            foundRow = True
                            Exit For
                        End If
                    End If
                Next
                If Not foundRow Then
                    Dim workRow As DataRow
                    workRow = dtSerBr2.NewRow
                    'dodaje red u izlaze, oznaceno nulom
                    workRow("SB_ID") = NewInt()
                    workRow("SB_SERBR") = drR("SB_SERBR")
                    workRow("SB_STANJE") = stanje

                    If myTIP = 0 Then
                        workRow("SB_GARANCIJAMJESECI") = drR("SB_GARANCIJAMJESECI")
                    Else
                        workRow("SB_GARANCIJAMJESECI") = 0
                    End If
                    If myTIP = 2 Then
                        workRow("SB_CT") = drR("SB_CT")
                    Else
                        workRow("SB_CT") = String.Empty
                    End If
                    If myTIP = 3 Then
                        workRow("SB_ROK") = drR("SB_ROK")
                    Else
                        workRow("SB_ROK") = DBNull.Value
                    End If
                    workRow("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
                    workRow("SB_STAID") = GVSta.GetFocusedRowCellValue(colRMS_ID)
                    dtSerBr2.Rows.Add(workRow)
                End If
                ' Only outgoing documents consume the pool. On incoming ones the left row keeps
                ' its quantity.
                If Not isUlazi Then 'provjeriti ovo sa ulazim za prenosnice
                    gvSerBr1.GetDataRow(dodajRowIndex).Item("SB_STANJE") = newStanje
                End If
            Else
                'ova kolicina precizno odgovara stanju
                'zato mogu u petlji ici po svim redovima u drugoj gridu i unijeti sve ili nijedan, zato nekad ona sdd na kraju povecanje razlike

                'novo
                For i = 0 To iGV2.RowCount - 1
                    If myTIP = 3 Then
                        'ako se prenosi kolicina po roku, provjerava se za rok, ne betz
                        If CDate(iGV2.GetRowCellValue(i, colSB_ROK2)) = CDate(drR("SB_ROK")) Then
                            stanje = drR("SB_STANJE") + iGV2.GetRowCellValue(i, colSB_STANJE2)
                            iGV2.SetRowCellValue(i, colSB_STANJE2, stanje)
                            iGV2.SetRowCellValue(i, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                            iGV2.GetDataRow(i).Item("SB_STANJE") = stanje
                            iGV2.GetDataRow(i).Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                            foundRow = True
                            Exit For
                        End If
                    Else
                        'provjera za SB_SERBR
                        If String.Compare(iGV2.GetRowCellValue(i, colSB_SERBR2), drR("SB_SERBR"), True) = 0 Then
                            'provjera za SB_CT
                            If myTIP = 2 Then
                                If String.Compare(iGV2.GetRowCellValue(i, colSB_CT2), drR("SB_CT"), True) <> 0 Then
                                    Continue For
                                End If
                                stanje = drR("SB_STANJE") + iGV2.GetRowCellValue(i, colSB_STANJE2)
                                iGV2.SetRowCellValue(i, colSB_STANJE2, stanje)
                                iGV2.SetRowCellValue(i, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                                iGV2.GetDataRow(i).Item("SB_STANJE") = stanje
                                iGV2.GetDataRow(i).Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                                foundRow = True
                                Exit For
                            End If
                            stanje = drR("SB_STANJE") + iGV2.GetRowCellValue(i, colSB_STANJE2)
                            iGV2.SetRowCellValue(i, colSB_STANJE2, stanje)
                            iGV2.SetRowCellValue(i, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                            iGV2.GetDataRow(i).Item("SB_STANJE") = stanje
                            iGV2.GetDataRow(i).Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                            foundRow = True
                            Exit For
                        End If
                    End If
                Next
                If Not foundRow Then
                    Dim workRow As DataRow
                    workRow = dtSerBr2.NewRow
                    'dodaje red u izlaze, oznaceno nulom
                    workRow("SB_ID") = NewInt()
                    workRow("SB_SERBR") = drR("SB_SERBR")
                    workRow("SB_STANJE") = drR("SB_STANJE")
                    If myTIP = 0 Then
                        workRow("SB_GARANCIJAMJESECI") = drR("SB_GARANCIJAMJESECI")
                    Else
                        workRow("SB_GARANCIJAMJESECI") = 0
                    End If
                    If myTIP = 2 Then
                        workRow("SB_CT") = drR("SB_CT")
                    Else
                        workRow("SB_CT") = String.Empty
                    End If
                    If myTIP = 3 Then
                        workRow("SB_ROK") = drR("SB_ROK")
                    Else
                        workRow("SB_ROK") = DBNull.Value
                    End If
                    workRow("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
                    workRow("SB_STAID") = GVSta.GetFocusedRowCellValue(colRMS_ID)
                    dtSerBr2.Rows.Add(workRow)
                End If
                If Not isUlazi Then
                    dtSerBr1.Rows.Remove(drR)
                End If
            End If

        End If
        ' Committing after each move keeps the two tables free of pending states, and the filtered
        ' views show the new values at once.
        dtSerBr2.AcceptChanges()
        dtSerBr1.AcceptChanges()


        'resetujem polja
        txtSerBrSerijski.Text = ""
        ' In the price list mode, the form goes back to the line's default guarantee and a
        ' quantity of 1, ready for the next serial. Otherwise the fields are cleared.
        If vrstaUnosa = 1 Then
            txtSerBrGarancija.Text = trenutnaGarancija
            ceSerBrKol.EditValue = FMDec(1.0, gK)
        Else
            txtSerBrGarancija.Text = ""
            ceSerBrKol.EditValue = 0

        End If
        deRokTrajanja.EditValue = Nothing
        vratiRowIndex = -1
        dodajRowIndex = -1
        isNew = True
    End Sub

    ''' <summary>
    ''' Adds or edits a right-hand row from typed or scanned values. The quantity is capped by what
    ''' the line lacks and by the picked left row. A matching right row is updated, or else a new
    ''' row is created, and the pool is reduced on outgoing documents. When editing, ImamoLiKolicine
    ''' has already left the edited row out, so a row can be set up to the line quantity minus the
    ''' other rows.
    ''' </summary>
    Private Sub DodajSerBr(ByVal Serijski As String, ByVal Kolicina As Decimal, ByVal Garancija As String, ByVal rokTrajanja As Date)

        ' On outgoing documents a serial must be picked from the left pool, through a click or
        ' through IdemoNaDodavanjeDesno finding the typed text. The only exception is when
        ' ImaLicencuCipeleSlobodno allows free entry. The warning text depends on whether the
        ' entry is LOT.
        If Not isUlazi AndAlso Not ImaLicencuCipeleSlobodno() AndAlso dodajRowIndex = -1 Then
            If myTIP = 3 Then
                WarningMessage(LR(3375, -1))
            Else
                WarningMessage(LR(2381, -1))
            End If
            Exit Sub
        End If
        'za ispravu nabavnih cijena za artikle iz MP-a
        If (isUlazi AndAlso myTIP = 2) AndAlso Not gvSerBr2.RowCount = 0 Then
            WarningMessage(LR(1066, -1))
            Exit Sub
        End If

        ' At 0 remaining, the quantity field is cleared and nothing is added.
        Dim stanje As Decimal = ImamoLiKolicine()
        If stanje = 0 Then
            ceSerBrKol.EditValue = 0
            Exit Sub
        End If
        If Kolicina > stanje Then
            Kolicina = stanje
        End If
        ' An outgoing serial taken from a stock row takes no more than that row holds, unless
        ' ImaLicencuCipeleSlobodno lets serials go out beyond their stock.
        If Not isUlazi AndAlso dodajRowIndex <> -1 AndAlso Not ImaLicencuCipeleSlobodno() AndAlso Kolicina > gvSerBr1.GetRowCellValue(dodajRowIndex, colSB_STANJE) Then
            Kolicina = gvSerBr1.GetRowCellValue(dodajRowIndex, colSB_STANJE)
        End If
        Dim newStanje As Decimal
        Dim foundRow As Boolean = False

        Dim iGV2 As DevExpress.XtraGrid.Views.Grid.GridView = GCSerBr2.FocusedView
        'nema onog ifa za kolicinu manju od stanja ali druge razlike u odnosu na SerBr...

        'novo
        For i = 0 To iGV2.RowCount - 1
            If myTIP = 3 Then
                'ako se prenosi kolicina po roku, provjerava se za rok, ne betz
                If CDate(iGV2.GetRowCellValue(i, colSB_ROK2)) = rokTrajanja Then
                    ' A new entry adds its Kolicina to a matching row. When editing a clicked row, the matching
                    ' row's quantity is replaced by Kolicina instead.
                    If isNew Then
                        stanje = Kolicina + iGV2.GetRowCellValue(i, colSB_STANJE2)
                    Else
                        stanje = Kolicina
                    End If
                    iGV2.SetRowCellValue(i, colSB_STANJE2, stanje)
                    iGV2.SetRowCellValue(i, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                    ' For LOT entries the expiry date identifies the row, so the serial text is
                    ' overwritten with the typed LOT code.
                    iGV2.SetRowCellValue(i, colSB_SERBR2, txtSerBrSerijski.Text)
                    iGV2.GetDataRow(i).Item("SB_STANJE") = stanje
                    iGV2.GetDataRow(i).Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                    iGV2.GetDataRow(i).Item("SB_SERBR") = txtSerBrSerijski.Text
                    foundRow = True
                    Exit For
                End If
            Else
                'provjera za SB_SERBR
                If String.Compare(iGV2.GetRowCellValue(i, colSB_SERBR2), Serijski, True) = 0 Then
                    'provjera za SB_CT
                    If myTIP = 2 Then
                        If String.Compare(iGV2.GetRowCellValue(i, colSB_CT2), Garancija, True) <> 0 Then
                            Continue For
                        End If
                        If isNew Then
                            stanje = Kolicina + iGV2.GetRowCellValue(i, colSB_STANJE2)
                        Else
                            stanje = Kolicina
                        End If
                        iGV2.SetRowCellValue(i, colSB_STANJE2, stanje)
                        iGV2.SetRowCellValue(i, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                        iGV2.GetDataRow(i).Item("SB_STANJE") = stanje
                        iGV2.GetDataRow(i).Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                        foundRow = True
                        Exit For
                    End If
                    If isNew Then
                        stanje = Kolicina + iGV2.GetRowCellValue(i, colSB_STANJE2)
                    Else
                        stanje = Kolicina
                    End If
                    iGV2.SetRowCellValue(i, colSB_STANJE2, stanje)
                    iGV2.SetRowCellValue(i, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                    iGV2.GetDataRow(i).Item("SB_STANJE") = stanje
                    iGV2.GetDataRow(i).Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                    foundRow = True
                    Exit For
                End If
            End If
        Next

        If Not foundRow Then
            Dim workRow As DataRow
            workRow = dtSerBr2.NewRow
            workRow("SB_ID") = NewInt()
            workRow("SB_SERBR") = Serijski
            workRow("SB_STANJE") = Kolicina
            If myTIP = 0 Then
                ' The guarantee is stored as a number of months. Empty or non-numeric input
                ' becomes 0.
                If Garancija = "" OrElse Not IsNumeric(Garancija) Then
                    Garancija = "0"
                End If
                workRow("SB_GARANCIJAMJESECI") = Garancija
            Else
                workRow("SB_GARANCIJAMJESECI") = 0
            End If
            ' For UCD entries the Garancija argument carries the customs tariff, so it goes into
            ' SB_CT.
            If myTIP = 2 Then
                workRow("SB_CT") = Garancija
            Else
                workRow("SB_CT") = String.Empty
            End If
            If myTIP = 3 Then
                workRow("SB_ROK") = rokTrajanja
            Else
                workRow("SB_ROK") = DBNull.Value
            End If
            workRow("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
            workRow("SB_STAID") = GVSta.GetFocusedRowCellValue(colRMS_ID)
            dtSerBr2.Rows.Add(workRow)
        End If
        If Not isUlazi Then
            'ako je vracanje rezervacija
            'dodajRowIndex je index reda u drugoj tabeli za koji se želi početno stanje
            If dodajRowIndex <> -1 Then
                If Kolicina <> gvSerBr1.GetRowCellValue(dodajRowIndex, colSB_STANJE) Then
                    newStanje = gvSerBr1.GetRowCellValue(dodajRowIndex, colSB_STANJE) - Kolicina
                    gvSerBr1.SetRowCellValue(dodajRowIndex, colSB_STANJE, newStanje)
                Else
                    dtSerBr1.Rows.Remove(gvSerBr1.GetDataRow(dodajRowIndex))
                End If
            End If
        End If
        dtSerBr2.AcceptChanges()
        dtSerBr1.AcceptChanges()
        'resetujem polja
        If vrstaUnosa = 1 Then
            txtSerBrGarancija.Text = trenutnaGarancija
            ceSerBrKol.EditValue = FMDec(1.0, gK)
        Else
            txtSerBrGarancija.Text = ""
            ceSerBrKol.EditValue = 0
        End If

        txtSerBrSerijski.Text = ""
        deRokTrajanja.EditValue = Nothing
        vratiRowIndex = -1
        dodajRowIndex = -1
        isNew = True
    End Sub

    ''' <summary>
    ''' Returns a whole right-hand row. On outgoing documents its quantity goes back into the
    ''' matching left row, or into a new left row when none matches. On incoming documents the row
    ''' is simply dropped, because the pool is not reduced when adding.
    ''' </summary>
    Private Sub VratiSerBr(ByVal drR As DataRow)

        Dim iGV1 As DevExpress.XtraGrid.Views.Grid.GridView = GCSerBr1.FocusedView
        Dim newStanje As Decimal
        Dim foundRow As Boolean = False
        If Not isUlazi Then
            For i = 0 To iGV1.RowCount - 1
                If myTIP = 3 Then
                    If CDate(iGV1.GetRowCellValue(i, colSB_ROK)) = CDate(drR("SB_ROK")) Then
                        newStanje = drR("SB_STANJE") + iGV1.GetRowCellValue(i, colSB_STANJE)
                        iGV1.SetRowCellValue(i, colSB_STANJE, newStanje)
                        foundRow = True
                        Exit For
                    End If
                Else
                    If String.Compare(iGV1.GetRowCellValue(i, colSB_SERBR), drR("SB_SERBR"), True) = 0 Then
                        'provjera za SB_CT
                        If myTIP = 2 Then
                            If String.Compare(iGV1.GetRowCellValue(i, colSB_CT), drR("SB_CT"), True) <> 0 Then
                                Continue For
                            End If
                            newStanje = drR("SB_STANJE") + iGV1.GetRowCellValue(i, colSB_STANJE)
                            iGV1.SetRowCellValue(i, colSB_STANJE, newStanje)
                            foundRow = True
                            Exit For
                        End If
                        newStanje = drR("SB_STANJE") + iGV1.GetRowCellValue(i, colSB_STANJE)
                        iGV1.SetRowCellValue(i, colSB_STANJE, newStanje)
                        foundRow = True
                        Exit For
                    End If
                End If
            Next
            If Not foundRow Then
                ' The right row has no RMS_SIFRA, so the imported row takes the line's article,
                ' which the left grid is filtered by.
                dtSerBr1.ImportRow(drR)
                dtSerBr1.Rows(dtSerBr1.Rows.Count - 1)("RMS_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
            End If
        End If

        dtSerBr2.Rows.Remove(drR)
        dtSerBr2.AcceptChanges()
        dtSerBr1.AcceptChanges()

        txtSerBrSerijski.Text = ""
        txtSerBrGarancija.Text = ""
        ceSerBrKol.EditValue = 0
        deRokTrajanja.EditValue = Nothing

        vratiRowIndex = -1
        dodajRowIndex = -1
        isNew = True
    End Sub

    ''' <summary>
    ''' Returns part or all of the right-hand row picked by a click or Enter. Without a pick it does
    ''' nothing. For example, returning 3 from a row of 8 leaves 5, while returning 8 removes the
    ''' row. On outgoing documents the same amount goes back to the pool.
    ''' </summary>
    Private Sub VratiSerBr(ByVal Serijski As String, ByVal Kolicina As Decimal, ByVal Garancija As String, ByVal RokTrajanja As Date)
        If vratiRowIndex = -1 Then Exit Sub
        ' No more goes back than the chosen right row holds.
        If Kolicina > gvSerBr2.GetRowCellValue(vratiRowIndex, colSB_STANJE2) Then Kolicina = gvSerBr2.GetRowCellValue(vratiRowIndex, colSB_STANJE2)
        Dim iGV1 As DevExpress.XtraGrid.Views.Grid.GridView = GCSerBr1.FocusedView
        Dim newStanje As Decimal
        Dim foundRow As Boolean = False
        If Not isUlazi Then
            For i = 0 To iGV1.RowCount - 1
                If myTIP = 3 Then
                    If CDate(iGV1.GetRowCellValue(i, colSB_ROK)) = RokTrajanja Then
                        newStanje = Kolicina + iGV1.GetRowCellValue(i, colSB_STANJE)
                        iGV1.SetRowCellValue(i, colSB_STANJE, newStanje)
                        foundRow = True
                        Exit For
                    End If
                Else
                    If String.Compare(iGV1.GetRowCellValue(i, colSB_SERBR), Serijski, True) = 0 Then
                        'provjera za SB_CT
                        If myTIP = 2 Then
                            If String.Compare(iGV1.GetRowCellValue(i, colSB_CT), Garancija, True) <> 0 Then
                                Continue For
                            End If
                            newStanje = Kolicina + iGV1.GetRowCellValue(i, colSB_STANJE)
                            iGV1.SetRowCellValue(i, colSB_STANJE, newStanje)
                            foundRow = True
                            Exit For
                        End If
                        newStanje = Kolicina + iGV1.GetRowCellValue(i, colSB_STANJE)
                        iGV1.SetRowCellValue(i, colSB_STANJE, newStanje)
                        foundRow = True
                        Exit For
                    End If
                End If
            Next
            If Not foundRow Then
                Dim workRow As DataRow
                workRow = dtSerBr1.NewRow
                workRow("SB_SERBR") = Serijski
                workRow("SB_STANJE") = Kolicina
                If myTIP = 0 Then
                    workRow("SB_GARANCIJAMJESECI") = Garancija
                Else
                    workRow("SB_GARANCIJAMJESECI") = 0
                End If
                If myTIP = 2 Then
                    workRow("SB_CT") = Garancija
                Else
                    workRow("SB_CT") = String.Empty
                End If
                If myTIP = 3 Then
                    workRow("SB_ROK") = RokTrajanja
                Else
                    workRow("SB_ROK") = DBNull.Value
                End If
                ' The new left row takes the focused line's article, so the left grid's RMS_SIFRA
                ' filter keeps showing it.
                workRow("RMS_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
                dtSerBr1.Rows.Add(workRow)
            End If
        End If
        If Kolicina <> gvSerBr2.GetRowCellValue(vratiRowIndex, colSB_STANJE2) Then
            newStanje = gvSerBr2.GetRowCellValue(vratiRowIndex, colSB_STANJE2) - Kolicina
            gvSerBr2.SetRowCellValue(vratiRowIndex, colSB_STANJE2, newStanje)
        Else
            dtSerBr2.Rows.Remove(gvSerBr2.GetDataRow(vratiRowIndex))
        End If
        dtSerBr2.AcceptChanges()
        dtSerBr1.AcceptChanges()

        txtSerBrSerijski.Text = ""
        txtSerBrGarancija.Text = ""
        ceSerBrKol.EditValue = 0
        deRokTrajanja.EditValue = Nothing
        vratiRowIndex = -1
        dodajRowIndex = -1
        isNew = True
    End Sub

    Private Sub btnSerBrVrati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSerBrVrati.Click
        'Mo`e se
        'uvijek dodati u postojeci ako je kolicina manja od stanja
        'i nakon toga popava logicno kao provjera sa ImamoLiKolicinu
        If myTIP = 3 Then
            ' LOT entries are identified by expiry date and need one; other types need serial
            ' text. In both cases the quantity must not be zero.
            If ceSerBrKol.EditValue <> 0 AndAlso deRokTrajanja.EditValue <> Nothing Then
                VratiSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
            End If
        Else
            If ceSerBrKol.EditValue <> 0 AndAlso txtSerBrSerijski.Text <> "" Then
                VratiSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
            End If
        End If
    End Sub

    Private Sub btnSerBrPrenesi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSerBrPrenesi.Click
        'Provjera da li postoje razlike po kolicinama
        'ako moze imati vise redova po istom redu

        If ImamoLiKolicine() <= 0 Then Exit Sub
        If myTIP = 3 Then
            If ceSerBrKol.EditValue <> 0 AndAlso deRokTrajanja.EditValue <> Nothing Then
                DodajSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
                ' After a LOT add, focus goes to the quantity field. After other adds it goes to
                ' the serial field with its text selected, so the next scan replaces it.
                ceSerBrKol.Focus()
                ceSerBrKol.SelectAll()
            End If
        Else
            If ceSerBrKol.EditValue <> 0 AndAlso txtSerBrSerijski.Text <> "" Then
                DodajSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
                txtSerBrSerijski.Focus()
                txtSerBrSerijski.SelectAll()
            End If
        End If
    End Sub

    Private Function ImamoLiKolicine() As Decimal
        ImamoLiKolicine = 0
        Dim greskaKol As String = ""
        If decKolicina = 0 Then
            greskaKol = LR(176, -1) & vbCrLf 'Greška
            greskaKol = greskaKol & " - " & LR(929, -1) & vbCrLf 'Količina
        End If
        If Not String.IsNullOrWhiteSpace(greskaKol) Then
            WarningMessage(greskaKol & vbCrLf & LR(352, -1))
            ceSerBrKol.Focus()
            ImamoLiKolicine = 0
        End If

        Dim iRow As Integer
        Dim postojece As Decimal
        Dim iGV2 As DevExpress.XtraGrid.Views.Grid.GridView = GCSerBr2.FocusedView

        For iRow = 0 To iGV2.RowCount - 1
            ' Comparing by SB_ID rather than by row handle keeps the edited row excluded even if
            ' the grid order changes.
            If Not isNew AndAlso tmpSB_ID <> 0 Then
                If iGV2.GetRowCellValue(iRow, colSB_ID) <> tmpSB_ID Then
                    postojece = postojece + iGV2.GetRowCellValue(iRow, colSB_STANJE2)
                End If
            Else
                postojece = postojece + iGV2.GetRowCellValue(iRow, colSB_STANJE2)
            End If
        Next
        ImamoLiKolicine = decKolicina - postojece
        If ImamoLiKolicine < 0 Then ImamoLiKolicine = 0
    End Function

    ''' <summary>
    ''' A single click on a left row picks it as the source for the next add and fills the inputs.
    ''' Incoming documents propose the remaining quantity; outgoing ones propose the smaller of the
    ''' row and the line quantity. For example, a row of 15 on a line of 10 proposes 10.
    ''' </summary>
    Private Sub GCSerBr1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GCSerBr1.Click
        If isReadOnly Then Exit Sub
        Dim g As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvSerBr1.CalcHitInfo(TryCast(sender, Control).PointToClient(MousePosition))

        If g.RowHandle < 0 Then
            Exit Sub
        End If
        Dim drR As DataRow = gvSerBr1.GetDataRow(g.RowHandle)
        If drR Is Nothing Then
            Exit Sub
        End If
        ' Picking from the left always starts a new entry, so any edit selection from the right
        ' grid is dropped.
        isNew = True
        tmpSB_ID = 0
        dodajRowIndex = g.RowHandle
        vratiRowIndex = -1

        If decKolicina <> 0 Then
            If isUlazi Then
                ceSerBrKol.EditValue = ImamoLiKolicine()
            Else
                If drR("SB_STANJE") > decKolicina Then
                    ceSerBrKol.EditValue = decKolicina
                Else
                    ceSerBrKol.EditValue = drR("SB_STANJE")
                End If
            End If

            txtSerBrSerijski.Text = drR("SB_SERBR")
            If myTIP = 2 Then
                txtSerBrGarancija.Text = drR("SB_CT")
            Else
                txtSerBrGarancija.Text = drR("SB_GARANCIJAMJESECI")
            End If
            If myTIP = 3 Then
                deRokTrajanja.EditValue = drR("SB_ROK")
            Else
                deRokTrajanja.EditValue = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' A single click on a right row picks it for editing or returning. isNew becomes False, and
    ''' its SB_ID is kept so the quantity check can leave it out.
    ''' </summary>
    Private Sub GCSerBr2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GCSerBr2.Click
        If isReadOnly Then Exit Sub
        Dim g As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvSerBr2.CalcHitInfo(TryCast(sender, Control).PointToClient(MousePosition))

        If g.RowHandle < 0 Then
            Exit Sub
        End If
        Dim drR As DataRow = gvSerBr2.GetDataRow(g.RowHandle)
        If drR Is Nothing Then
            Exit Sub
        End If
        isNew = False
        dodajRowIndex = -1
        vratiRowIndex = g.RowHandle
        tmpSB_ID = drR("SB_ID")

        txtSerBrSerijski.Text = drR("SB_SERBR")
        ceSerBrKol.EditValue = drR("SB_STANJE")
        If myTIP = 2 Then
            txtSerBrGarancija.Text = drR("SB_CT")
        Else
            txtSerBrGarancija.Text = drR("SB_GARANCIJAMJESECI")
        End If
        If myTIP = 3 Then
            deRokTrajanja.EditValue = drR("SB_ROK")
        Else
            deRokTrajanja.EditValue = Nothing
        End If

    End Sub

    ''' <summary>
    ''' A double click on a right row returns all of it at once through VratiSerBr(DataRow).
    ''' </summary>
    Private Sub GCSerBr2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GCSerBr2.DoubleClick
        If isReadOnly Then Exit Sub
        Dim g As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvSerBr2.CalcHitInfo(TryCast(sender, Control).PointToClient(MousePosition))

        If g.RowHandle < 0 Then
            Exit Sub
        End If
        Dim drR As DataRow = gvSerBr2.GetDataRow(g.RowHandle)
        If drR Is Nothing Then
            Exit Sub
        End If
        VratiSerBr(drR)

    End Sub
    ''' <summary>
    ''' On incoming documents a double click only fills the inputs and moves focus to the transfer
    ''' button, so the quantity can still be changed. On outgoing documents it moves the row at
    ''' once.
    ''' </summary>
    Private Sub GCSerBr1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GCSerBr1.DoubleClick
        If isReadOnly Then Exit Sub
        Dim g As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvSerBr1.CalcHitInfo(TryCast(sender, Control).PointToClient(MousePosition))

        If g.RowHandle < 0 Then
            Exit Sub
        End If
        Dim drR As DataRow = gvSerBr1.GetDataRow(g.RowHandle)
        If drR Is Nothing Then
            Exit Sub
        End If
        If isUlazi Then
            isNew = True
            dodajRowIndex = g.RowHandle
            vratiRowIndex = -1

            If decKolicina <> 0 Then
                If isUlazi Then
                    ceSerBrKol.EditValue = ImamoLiKolicine()
                Else
                    If drR("SB_STANJE") > decKolicina Then
                        ceSerBrKol.EditValue = decKolicina
                    Else
                        ceSerBrKol.EditValue = drR("SB_STANJE")
                    End If
                End If

                txtSerBrSerijski.Text = drR("SB_SERBR")
                If myTIP = 2 Then
                    txtSerBrGarancija.Text = drR("SB_CT")
                Else
                    txtSerBrGarancija.Text = drR("SB_GARANCIJAMJESECI")
                End If
                If myTIP = 3 Then
                    deRokTrajanja.EditValue = drR("SB_ROK")
                Else
                    deRokTrajanja.EditValue = Nothing
                End If
                btnSerBrPrenesi.Focus()
                btnSerBrPrenesi.Select()
                Exit Sub
            End If
        Else
            DodajSerBr(drR)
        End If
    End Sub
    Private Sub txtSerBrSerijski_EditValueChanged(sender As Object, e As EventArgs) Handles txtSerBrSerijski.EditValueChanged
        'nista vise
    End Sub

    ''' <summary>
    ''' Parses a scanned multi-part code from the serial field. Segments opened with "(" are kept
    ''' when they begin with 01, 10 or 15, and at least three are needed. After sorting, the 01
    ''' segment is the article barcode, the 10 segment is the serial, and the 15 segment is a date.
    ''' Each value starts after the two-digit code and its closing bracket, which is why
    ''' Substring(3) is used.
    ''' </summary>
    Private Sub txtSerBrSerijski_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtSerBrSerijski.Validating
        Dim SerijskiBroj As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        parsiraoSkener = False
        If Not String.IsNullOrEmpty(SerijskiBroj.Text) Then
            Dim txt As String = SerijskiBroj.Text
            ' Scanners that send "=" where ")" belongs and ")" where "(" belongs are mapped back.
            ' For example, ")01=0123)10=L7" becomes "(01)0123(10)L7".
            If txt.Contains("=") Then
                txt = txt.Replace(")"c, "("c)
                txt = txt.Replace("="c, ")"c)
            End If
            Dim coll() As String = txt.Split(New Char() {"("c}, StringSplitOptions.RemoveEmptyEntries)
            Dim cola As New List(Of String)
            Dim s As String
            For i As Int16 = 0 To coll.Length - 1
                ' Segments shorter than two characters cannot carry a code and are skipped.
                If coll(i).Length < 2 Then Continue For
                s = coll(i).ToString.Substring(0, 2)
                If s = "01" OrElse s = "10" OrElse s = "15" Then
                    cola.Add(coll(i).ToString)
                End If
            Next
            If cola.Count > 2 Then
                parsiraoSkener = True
                ' An ordinal sort puts 01 before 10 before 15. With more than three matching
                ' segments, only the first three sorted ones are used.
                cola.Sort()
                Dim artBarKod As String = cola.Item(0).ToString.Substring(3)
                Dim serijski As String = cola.Item(1).ToString.Substring(3)
                ' The third segment must be exactly yyMMdd. Any other form, or a day that does not
                ' exist, leaves the expiry date as it is.
                Dim rok As Date
                If Date.TryParseExact(cola.Item(2).ToString.Substring(3), "yyMMdd", Nothing, Globalization.DateTimeStyles.None, rok) Then
                    deRokTrajanja.EditValue = FormatDateTime(rok, DateFormat.ShortDate)
                End If

                ' The field keeps only the serial part, so the add methods and the left-grid
                ' lookup see the serial and not the whole scan.
                SerijskiBroj.Text = serijski

                ' The article is looked up by its barcode. If it is found, the line with the same
                ' code is focused, which through the focus event refreshes decKolicina and both
                ' grids.
                Dim cnart As ArtikalStruktura = classCjenovnik.GetArtikalNameEx("*" & artBarKod, 0, True)

                If Not String.IsNullOrWhiteSpace(cnart.NazivZaLablu) Then
                    With CType(GCSta.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
                        .BeginUpdate()
                        Dim fRH As Integer = -1
                        Dim col As DevExpress.XtraGrid.Columns.GridColumn = .Columns("RMS_SIFRA")
                        Try
                            fRH = .LocateByValue(fRH, col, cnart.Sifra)
                            If fRH = Integer.MinValue Then fRH = -1
                        Catch
                        End Try
                        .EndUpdate()
                        If fRH <> -1 Then
                            .FocusedRowHandle = fRH
                            .SelectRow(fRH)
                            parsiraoSkener = True
                        End If
                    End With
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs after the serial field is left. IdemoNaDodavanjeDesno may add the entry at once. For
    ''' FEFO incoming LOT scans, the line's incoming quantity is then proposed, so leaving the
    ''' quantity field (ceSerBrKol_Validated) can add the scanned LOT.
    ''' </summary>
    Private Sub txtSerBrSerijski_Validated(sender As Object, e As EventArgs) Handles txtSerBrSerijski.Validated
        If Not String.IsNullOrEmpty(CType(sender, DevExpress.XtraEditors.TextEdit).Text) Then
            IdemoNaDodavanjeDesno()
            If myTIP = 3 AndAlso isUlazi AndAlso GetFirma().PracenjeFEFO = 4 AndAlso parsiraoSkener Then
                ceSerBrKol.EditValue = GVSta.GetFocusedRowCellValue(colRMS_ULAZ)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks for the typed serial in the left grid. A match becomes the picked source row, which
    ''' also lets outgoing documents pass the pool check in DodajSerBr. With direct entry on, it
    ''' then adds the entry under the same conditions as the transfer button.
    ''' </summary>
    Private Sub IdemoNaDodavanjeDesno()
        If String.IsNullOrEmpty(txtSerBrSerijski.Text) Then Exit Sub
        Dim fRH As Integer = gvSerBr1.LocateByValue(0, colSB_SERBR, txtSerBrSerijski.Text)
        If fRH <> Integer.MinValue Then
            dodajRowIndex = fRH
        Else
            dodajRowIndex = -1
        End If
        If ceDirektanUnos.Checked Then
            If ImamoLiKolicine() <= 0 Then Exit Sub
            If myTIP = 3 Then
                If ceSerBrKol.EditValue <> 0 AndAlso deRokTrajanja.EditValue <> Nothing Then
                    DodajSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
                    ceSerBrKol.Focus()
                    ceSerBrKol.SelectAll()
                End If
            Else
                If ceSerBrKol.EditValue <> 0 AndAlso txtSerBrSerijski.Text <> "" Then
                    DodajSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
                    txtSerBrSerijski.Focus()
                    txtSerBrSerijski.SelectAll()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keyboard counterpart of the right-grid click. Enter picks the focused row for editing and
    ''' moves focus to the return button. Delete drops the row without giving its quantity back to
    ''' the left pool, unlike VratiSerBr.
    ''' </summary>
    Private Sub gvSerBr2_KeyDown(sender As Object, e As KeyEventArgs) Handles gvSerBr2.KeyDown
        Dim drR As DataRow = gvSerBr2.GetDataRow(gvSerBr2.FocusedRowHandle)
        Select Case e.KeyCode
            Case Keys.Enter
                If drR Is Nothing Then Exit Sub
                isNew = False
                dodajRowIndex = -1

                vratiRowIndex = gvSerBr2.FocusedRowHandle
                tmpSB_ID = drR("SB_ID")
                txtSerBrSerijski.Text = drR("SB_SERBR")
                ceSerBrKol.EditValue = drR("SB_STANJE")
                If myTIP = 2 Then
                    txtSerBrGarancija.Text = drR("SB_CT")
                Else
                    txtSerBrGarancija.Text = drR("SB_GARANCIJAMJESECI")
                End If
                If myTIP = 3 Then
                    deRokTrajanja.EditValue = drR("SB_ROK")
                Else
                    deRokTrajanja.EditValue = Nothing
                End If
                btnSerBrVrati.Focus()
                btnSerBrVrati.Select()
            Case Keys.Delete
                If drR Is Nothing Then Exit Sub
                dtSerBr2.Rows.Remove(drR)
                dtSerBr2.AcceptChanges()
                txtSerBrSerijski.Text = ""
                txtSerBrGarancija.Text = ""
                deRokTrajanja.EditValue = Nothing
                ceSerBrKol.EditValue = 0
                vratiRowIndex = -1
                dodajRowIndex = -1
                isNew = True
        End Select
    End Sub


    ''' <summary>
    ''' Loads the supplier price list on a background thread. The result arrives through
    ''' PopulateGridCjenovnikaDobavljacaCallback, which also hides the progress bar.
    ''' </summary>
    Private Sub PopulateGridCjenovnikaDobavljaca(SamoZaDobavljaca As String)
        Dim cCj As classCjenovnik = New classCjenovnik(Me, "CjenovnikDobavljaca", Me.Name, 0)
        dobavGridThred = New Threading.Thread(Sub() cCj.PopulateGridCjenDobav(SamoZaDobavljaca))
        dobavGridThred.IsBackground = True
        dobavGridThred.Name = "CjenovnikDobavljaca"
        dobavGridThred.Start()
    End Sub
    Friend Sub PopulateGridCjenovnikaDobavljacaCallback(myDT As DataTable, sMsg As String)
        ' Only the first result is kept. The key on CD_ID allows finding rows by ID, while lookups
        ' here go by CD_SIFRA through Select.
        If puniCjenovnikDobavljacaDT Is Nothing Then
            puniCjenovnikDobavljacaDT = myDT
            puniCjenovnikDobavljacaDT.PrimaryKey = New DataColumn() {puniCjenovnikDobavljacaDT.Columns("CD_ID")}
        End If
        SetHourGlass(False)
        ProgressStanja.Visible = False
    End Sub

    ''' <summary>
    ''' Shown only for UCD entries on other documents. Every line is focused in turn, and each of
    ''' its assigned rows takes the line's outgoing quantity; for example, a line with 7 out sets
    ''' each of its UCD rows to 7. Clearing the column filter first makes the loop reach every line.
    ''' </summary>
    Private Sub btnIspraviNaimenovanja_Click(sender As Object, e As EventArgs) Handles btnIspraviNaimenovanja.Click

        GVSta.ClearColumnsFilter()
        Dim i As Integer
        Dim gV As DevExpress.XtraGrid.Views.Grid.GridView = GCSerBr2.FocusedView
        Dim UCD As Decimal = 0.0
        For i = 0 To GVSta.RowCount - 1
            GVSta.FocusedRowHandle = i
            GVSta.SelectRow(i)
            UCD = GVSta.GetFocusedRowCellValue(colRMS_IZLAZ)
            gV.SetRowCellValue(i, colSB_STANJE2, UCD)
            gV.SetRowCellValue(i, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
            If dtSerBr2.Rows.Count > 0 Then
                Dim drowD() As DataRow = dtSerBr2.Select("SB_STAID=" & GVSta.GetFocusedRowCellValue(colRMS_ID))
                For Each dr As DataRow In drowD
                    dr("SB_STANJE") = UCD
                Next
            End If
        Next
        dtSerBr2.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Second step of the scanner flow for LOT entries. Once the proposed quantity is confirmed by
    ''' leaving its field, the entry is added through IdemoNaDodavanjeDesno, and focus returns to
    ''' the serial field for the next scan.
    ''' </summary>
    Private Sub ceSerBrKol_Validated(sender As Object, e As EventArgs) Handles ceSerBrKol.Validated
        If myTIP = 3 AndAlso parsiraoSkener Then
            IdemoNaDodavanjeDesno()
            txtSerBrSerijski.Focus()
            txtSerBrSerijski.SelectAll()
        End If
    End Sub
End Class
