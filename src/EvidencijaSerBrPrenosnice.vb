Public Class EvidencijaSerBrPrenosnice
#Region "Ugrađene varijable"
    'Atributi
    'Potrebni za snimanje
    Friend myPolaznoZagID As Integer = 0    'Mora postojati za prijenosnice za ostale jednako 0
    ''' <summary>
    ''' Like the other Friend fields, this must be set by the caller before the form loads, because
    ''' Load starts the requests that read it; it is also written as SB_ZAGID of the
    ''' destination-side rows on save.
    ''' </summary>
    Friend myZagID As Integer 'Zaglavlje dokumenta
    ''' <summary>
    ''' PopulateGridStaPrekoKlaseCallBack focuses the item row whose RMS_ID equals this value; -1,
    ''' or an id that is not in the grid, makes it focus the first row instead.
    ''' </summary>
    Friend myStaID As Integer 'STA_ID artikla kojem se vrti evidencija SerBr
    ''' <summary>
    ''' Sent with the serial-number request and written as SB_SKLAD of each source-side row when a
    ''' transfer is saved.
    ''' </summary>
    Friend myPolaznoSklad As Short   'Polazno skladište u slučaju prijenosnica
    ''' <summary>
    ''' Written as SB_SKLAD of each destination-side row on save.
    ''' </summary>
    Friend myKonto As Short 'Konto
    Friend myDok As String 'Broj dokumenta
    Friend myDatDok As Date 'Datum dokumenta
    ''' <summary>
    ''' The three transfer types switch on the transfer captions in Resursi, CallerModule 11 in
    ''' PopulateGridStavkiAsync and the paired source rows in btnSnimi_Click.
    ''' </summary>
    Friend myVD As VrsteDokumenata 'Vrsta dokumenta
    ''' <summary>
    ''' Also picks the key that DodajSerBr and VratiSerBr match on: the expiry date for 3, serial
    ''' plus SB_CT for 2, the serial alone otherwise; myTIP + 1 is sent with the serial request.
    ''' </summary>
    Friend myTIP As Short '0- evidencija garancija, 1- Distribuirani količine, 2- UCD, 3- Roba s rokom trajanja
    ''' <summary>
    ''' Shown in lblUCD; when not empty, btnSnimi_Click stores each serial as this text, a slash and
    ''' the serial.
    ''' </summary>
    Friend myDodatnaEvidencija As String = String.Empty

    ''' <summary>
    ''' True from Load until the item callback has bound and focused the grid, so
    ''' GVSta_FocusedRowChanged ignores the focus changes made during binding.
    ''' </summary>
    Private isLoading As Boolean

    ''' <summary>
    ''' Document items as delivered to the item callback and bound to GCSta.
    ''' </summary>
    Dim dtSta As DataTable
    Private populateThread As Threading.Thread
    Private clAsync As classRMAsync

    Private serBrArtiklaThread As Threading.Thread
    ''' <summary>
    ''' Serials or lots still available, one row each with the item code in RMS_SIFRA; shown in
    ''' GCSerBr1 through dvSerBr1 filtered to the focused item.
    ''' </summary>
    Private dtSerBr1 As DataTable
    Private dvSerBr1 As DataView
    ''' <summary>
    ''' Serials assigned to this document, each tied to an item row by SB_STAID; shown in GCSerBr2
    ''' through dvSerBr2 and read in full by btnSnimi_Click.
    ''' </summary>
    Private dtSerBr2 As DataTable
    Private dvSerBr2 As DataView

    ''' <summary>
    ''' RMS_ULAZ of the focused item row, set to zero when no data row is focused; ImamoLiKolicine
    ''' subtracts the assigned amounts from it.
    ''' </summary>
    Private decKolicina As Decimal = 0 'Pripadna količina RMS-a

    ''' <summary>
    ''' False only after a GCSerBr2 row is picked for change: ImamoLiKolicine then leaves that row
    ''' out and DodajSerBr overwrites a matching row's quantity instead of adding to it.
    ''' </summary>
    Private isNew As Boolean = True 'Da li radimo s novim ili editiramo postojeće
    ''' <summary>
    ''' When False, moves also change the stock in dtSerBr1; when True, dtSerBr1 is left alone and
    ''' myTIP 2 allows one assigned row per item. Resursi sets it to False for the transfer types,
    ''' and the serial request sends 0 or 1 from it.
    ''' </summary>
    Private isUlazi As Boolean 'Se prenosi s/na
    ''' <summary>
    ''' SB_ID of the GCSerBr2 row picked for change; GCSerBr1_Click sets it back to zero.
    ''' </summary>
    Private tmpSB_ID As Integer 'Temp sb_id u slucaju prijenosnica

    ''' <summary>
    ''' Set by txtSerBrSerijski_Validating only when a scanned barcode led to an item row; it turns
    ''' on the automatic quantity fill and add for dated lots.
    ''' </summary>
    Private parsiraoSkener As Boolean = False   'Da se vidi da li je zapis došao iz skenera

    ''' <summary>
    ''' Row handle in gvSerBr1 whose stock a manual add draws from and reduces; -1 when the entry
    ''' does not come from the available list.
    ''' </summary>
    Private dodajRowIndex As Integer
    ''' <summary>
    ''' Row handle in gvSerBr2 that VratiSerBr(String, ...) reduces; -1 means nothing is picked and
    ''' such a return is ignored.
    ''' </summary>
    Private vratiRowIndex As Integer

    Private iRowHandleStavke As Integer


#End Region
    ''' <summary>
    ''' Starts both background loads after the captions are set; the hourglass switched on here is
    ''' switched off by PopulateGridStaPrekoKlaseCallBack, not by this method.
    ''' </summary>
    Private Sub EvidencijaSerBrPrenosnice_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        modPomocneFunkcije.SetHourGlass(True)
        isLoading = True

        ' Must run before PopulateSerijskeBrojeveZaDokumentAsync, because it sets isUlazi, which
        ' that request sends.
        Resursi()
        PopulateGridStavkiAsync()
        PopulateSerijskeBrojeveZaDokumentAsync()

        ' The label both shows the extra code and supplies the prefix that btnSnimi_Click puts
        ' before each serial.
        lblUCD.Text = myDodatnaEvidencija

        If String.IsNullOrEmpty(myDodatnaEvidencija) Then
            lblUCD.Visible = False
        Else
            lblUCD.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Quantity columns and the quantity editor use gK decimals: with gK = 3 every format string
    ''' becomes "n3", and the editor's mask and precision follow the same setting so typed values
    ''' keep three decimals.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        colRMS_IZLAZ.DisplayFormat.FormatString = "n" & gK
        colRMS_ULAZ.DisplayFormat.FormatString = "n" & gK
        colSB_STANJE.DisplayFormat.FormatString = "n" & gK
        colSB_STANJE2.DisplayFormat.FormatString = "n" & gK
        ceSerBrKol.Properties.DisplayFormat.FormatString = "n" & gK
        ceSerBrKol.Properties.EditFormat.FormatString = "n" & gK
        ceSerBrKol.Properties.Mask.EditMask = "n" & gK
        ceSerBrKol.Properties.Precision = gK

    End Sub

    ''' <summary>
    ''' Sets the captions and visible editors for myTIP, then the captions common to all types, then
    ''' the transfer-specific ones. For types 1, 2 and 3 the warranty columns end up hidden in both
    ''' grids.
    ''' </summary>
    Private Sub Resursi()
        Select Case myTIP
            Case 0
                Text = LR(2376, -1)

                colSB_SERBR.Caption = LR(1273, -1)
                colSB_SERBR2.Caption = LR(1273, -1)
                lblSerBrSerijski.Text = LR(1273, -1)

                lblSerBrGarancija.Text = LR(345, -1)
                colSB_GARANCIJAMJESECI.Caption = LR(345, -1)
                colSB_GARANCIJAMJESECI2.Caption = LR(345, -1)
            Case 1
                Text = LR(1053, -1)

                ' Distributed quantities have no warranty input.
                lblSerBrGarancija.Visible = False
                txtSerBrGarancija.Visible = False

                colSB_SERBR.Caption = LR(2237, -1)
                colSB_SERBR2.Caption = LR(2237, -1)
                lblSerBrSerijski.Text = LR(2237, -1)

                colSB_GARANCIJAMJESECI.Visible = False
                colSB_GARANCIJAMJESECI.VisibleIndex = -1
                colSB_GARANCIJAMJESECI2.VisibleIndex = 0
                colSB_GARANCIJAMJESECI2.VisibleIndex = -1
            Case 2
                Text = LR(1055, -1)

                ' UCD type: the serial column holds the UCD code and the SB_CT column is shown in
                ' the assigned grid.
                colSB_SERBR.Caption = "UCD"
                colSB_SERBR2.Caption = LR(1066, -1)
                lblSerBrSerijski.Text = LR(1066, -1)

                lblSerBrGarancija.Text = LR(1649, -1)

                colSB_GARANCIJAMJESECI.Visible = False
                colSB_GARANCIJAMJESECI.VisibleIndex = -1
                colSB_GARANCIJAMJESECI2.VisibleIndex = 0
                colSB_GARANCIJAMJESECI2.VisibleIndex = -1

                colSB_CT2.Visible = True
                colSB_CT2.VisibleIndex = 1
            Case 3
                Text = LR(3052, -1)

                ' Dated lots: the date editor takes the place of the warranty box, and the serial
                ' box holds the LOT number, limited to 50 characters.
                txtSerBrGarancija.Visible = False
                deRokTrajanja.Visible = True
                deRokTrajanja.Location = txtSerBrGarancija.Location
                lblSerBrGarancija.Text = LR(1663, -1)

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

                txtSerBrSerijski.Properties.MaxLength = 50

        End Select

        colRMS_SIFRA.Caption = LR(181, -1)
        colART_KATBR.Caption = LR(340, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_JM.Caption = LR(338, -1)
        colART_GRUPA.Caption = LR(341, -1) & " #"
        colRMS_IZLAZ.Caption = LR(1310, -1)
        colRMS_ULAZ.Caption = LR(1309, -1)
        colVS.Caption = LR(2637, -1)
        colAGP_NAZIV.Caption = LR(341, -1)
        colART_CARINSKATARIFA.Caption = LR(1649, -1)

        Select Case myVD
            ' Transfers work on the outgoing side: isUlazi becomes False, so each move also takes
            ' stock out of dtSerBr1.
            Case VrsteDokumenata.MaloprodajnePrijenosnice, VrsteDokumenata.ProizvodnePrijenosnice, VrsteDokumenata.VeleprodajnePrijenosnice
                gvSerBr1.ViewCaption = "Dostupni rokovi"
                gvSerBr2.ViewCaption = "Prenos"

                colSB_STANJE2.Caption = LR(209, -1)

                isUlazi = False

                ' UCD transfers have no available list to pick from or return to, so that grid and
                ' the return button are hidden.
                If myTIP = 2 Then
                    GCSerBr1.Visible = False
                    btnSerBrVrati.Visible = False
                End If
        End Select

        colSB_STANJE.Caption = LR(921, -1)
        colSB_CT.Caption = LR(1649, -1)
        colSB_CT2.Caption = LR(1649, -1)

        lblSerBrKol.Text = LR(929, -1)

        btnIzlaz.Text = LR(56, 0)
        btnSnimi.Text = LR(162, 0)

    End Sub
#Region "Osnove"
#Region "Popunjavanje Grida"
    Private Sub PopulateGridStavkiAsync()

        clAsync = New classRMAsync(Me, MyBase.Name, "Sta")

        Dim CallerModule As Integer = 10
        ' CallerModule is 10, or 11 for the three transfer types.
        If myVD = VrsteDokumenata.MaloprodajnePrijenosnice Or myVD = VrsteDokumenata.ProizvodnePrijenosnice Or myVD = VrsteDokumenata.VeleprodajnePrijenosnice Then CallerModule += 1
        populateThread = New Threading.Thread( _
            Sub()
                ' The lambda reads myZagID and myPolaznoZagID when the thread runs, not when it is
                ' created.
                clAsync.PopulateGridStavki(CShort(CallerModule), myZagID, myPolaznoZagID)
            End Sub)
        ' A background thread lets the process end while the load is still running.
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridSta"
        populateThread.Start()

    End Sub

    ''' <summary>
    ''' Binds the delivered items and focuses the item named by myStaID, or the first row, then
    ''' loads its quantity and filters the serial grids. Only at the end does isLoading clear, so
    ''' later focus changes run GVSta_FocusedRowChanged.
    ''' </summary>
    Friend Sub PopulateGridStaPrekoKlaseCallBack(ByVal myDT As DataTable, ByVal msg As String)

        dtSta = myDT
        GCSta.DataSource = dtSta
        GVSta.ClearSelection()

        If dtSta.Rows.Count > 0 Then
            If myStaID <> -1 Then
                ' LocateByValue returns Integer.MinValue when no row has that RMS_ID.
                Dim RH As Integer = GVSta.LocateByValue(0, colRMS_ID, myStaID)
                If RH <> Integer.MinValue Then
                    GVSta.SelectRow(RH)
                    GVSta.FocusedRowHandle = RH
                Else
                    GVSta.SelectRow(0)
                    GVSta.FocusedRowHandle = 0
                End If
            Else
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If
            ' Read here because the focus set above happens while isLoading is still True, so the
            ' focus handler skipped it.
            decKolicina = GVSta.GetFocusedRowCellValue(colRMS_ULAZ)
            ' Does nothing yet if the serial tables have not arrived; their callback repeats the
            ' call, so either order of arrival works.
            RepopulateSerBr()
        End If

        ' An empty item table still clears the loading flag and the hourglass.
        isLoading = False
        SetHourGlass(False)

    End Sub

#End Region
#Region "Serijski brojevi"
    ''' <summary>
    ''' Rebuilds both views for the focused item: available rows by item code, assigned rows by item
    ''' row id. With code A1 and id 42 the filters are RMS_SIFRA='A1' and SB_STAID=42. Until both
    ''' serial tables exist, the grids keep what they showed.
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
    ''' Requests the serial data only when online; offline, dtSerBr1 and dtSerBr2 stay Nothing and
    ''' RepopulateSerBr leaves both serial grids unbound.
    ''' </summary>
    Private Sub PopulateSerijskeBrojeveZaDokumentAsync()
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim cg As New classRMSta(Me, "SerijskiBrojevi", MyBase.Name)
            cg.P02_RMZ_ID = myZagID
            ' Sends myTIP + 1, so dated lots (3) go as 4; the next lines send 0 when isUlazi is
            ' True and 1 otherwise.
            cg.P37_RMS_STATUS = myTIP + 1
            If isUlazi Then
                cg.P38_RMS_OTACID = 0
            Else
                cg.P38_RMS_OTACID = 1
            End If
            cg.P40_RMS_DATUM_VRIJEME = Now
            cg.P34_RMS_POS_PRINTORDER = myPolaznoSklad

            ' Runs the classRMSta request on its own background thread, so the form stays
            ' responsive.
            serBrArtiklaThread = New Threading.Thread(AddressOf cg.SerijskiBrojevi_ZbogPrijenosnicaASYNC)
            serBrArtiklaThread.IsBackground = True
            serBrArtiklaThread.Name = "SerBr"
            serBrArtiklaThread.Start()
        End If

    End Sub

    ''' <summary>
    ''' Takes table 0 as the available list and table 1 as the assigned list; a missing table is
    ''' replaced by an empty one with the columns that the grids and the move methods read. Both
    ''' grids are unbound first, so they never show a table that is being swapped.
    ''' </summary>
    Friend Sub PopulateSerijskeBrojeveNaStavciCallBack(ByVal xDS As DataSet, ByVal msg As String)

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

        ' dtSerBr2 is never Nothing here; the extra SB_SIFRA column holds the item code for rows
        ' added in this form, while rows from the server keep DBNull and get their code from the
        ' item grid on save.
        If dtSerBr2 IsNot Nothing Then
            dtSerBr2.Columns.Add("SB_SIFRA", GetType(String))
        End If

        ' Only the DataSet is released; the two tables stay referenced by the fields.
        xDS.Dispose()

        ' Covers the case where the items arrived before the serial data.
        RepopulateSerBr()

    End Sub
#End Region
#End Region
#Region "Gumbovi"
    ''' <summary>
    ''' Closes without saving; assignments are kept only through btnSnimi_Click.
    ''' </summary>
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Close()
    End Sub
    ''' <summary>
    ''' Builds one table of serial movements from dtSerBr2 and hands it to
    ''' SerijskiSnimi_SamoPrijenosnice_DT with both header ids. For dated lots under FEFO setting 4
    ''' it first refuses to save unless each dated item's lots add up to its quantity.
    ''' </summary>
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click


        Dim zagID As String = myZagID

        ' Column layout the save call receives; every row fills all columns, and SB_ROK holds a
        ' date only for myTIP 3.
        Dim dtSerBr As New DataTable("SerBr")
        dtSerBr.Columns.Add("SB_ID", GetType(Integer))
        dtSerBr.Columns.Add("SB_STAID", GetType(Integer))
        dtSerBr.Columns.Add("SB_SIFRA", GetType(String))
        dtSerBr.Columns.Add("SB_SERBR", GetType(String))
        dtSerBr.Columns.Add("SB_SKLAD", GetType(Short))
        dtSerBr.Columns.Add("SB_DOK", GetType(String))
        dtSerBr.Columns.Add("SB_DATDOK", GetType(Date))
        dtSerBr.Columns.Add("SB_ULAZ", GetType(Decimal))
        dtSerBr.Columns.Add("SB_IZLAZ", GetType(Decimal))
        dtSerBr.Columns.Add("SB_GARANCIJAMJESECI", GetType(Short))
        dtSerBr.Columns.Add("SB_VD", GetType(Short))
        dtSerBr.Columns.Add("SB_ZAGID", GetType(Integer))
        dtSerBr.Columns.Add("SB_TIP", GetType(Byte))
        dtSerBr.Columns.Add("SB_CT", GetType(String))
        dtSerBr.Columns.Add("SB_ROK", GetType(Date))

        '============ ROKOVI ============ ROKOVI ============
        '============ ROKOVI ============ ROKOVI ============
        If GetFirma.PracenjeFEFO = 4 AndAlso myTIP = 3 Then

            Dim gvStavke As DevExpress.XtraGrid.Views.Base.ColumnView = GCSta.FocusedView

            Dim myA As ArtikalStruktura

            Dim kol As Decimal = 0
            Dim serbr As Decimal = 0
            Dim msg As New System.Text.StringBuilder

            ' Walks every item row; items whose DaniTrajanja is zero or less are not checked.
            ' Example: quantity 10 with lots of 6 and 3 gives serbr 9, so the item is listed and
            ' the save stops.
            For I As Integer = 0 To gvStavke.RowCount - 1
                kol = gvStavke.GetRowCellValue(I, colRMS_ULAZ)
                serbr = 0
                myA = classCjenovnik.GetArtikalNameEx(gvStavke.GetRowCellValue(I, colRMS_SIFRA), 0, True)
                If myA.DaniTrajanja > 0 Then
                    ' Sums the whole dtSerBr2 for that item row, not only what the grid shows;
                    ' with no assigned rows the sum stays 0.
                    If dtSerBr2 IsNot Nothing AndAlso dtSerBr2.Rows.Count > 0 Then
                        dvSerBr2 = New DataView(dtSerBr2)
                        dvSerBr2.RowFilter = "SB_STAID=" & gvStavke.GetRowCellValue(I, colRMS_ID)
                        For J As Integer = 0 To dvSerBr2.Count - 1
                            serbr += dvSerBr2.Item(J)("SB_STANJE")
                        Next
                    End If
                    If kol <> serbr Then
                        ' The heading is written once, before the first listed item.
                        If msg.Length = 0 Then msg.AppendLine("Postoje razlike u količinama na stavkama i rokovima!")
                        msg.AppendLine("Artikal " & myA.Sifra & " količina na stavci: " & FMDec(kol, gZ) & ", a ukupna količina po rokovima: " & FMDec(serbr, gZ))
                    End If
                End If
            Next

            ' Shows every mismatch in one note and keeps the form open.
            If msg.Length > 0 Then
                msg.AppendLine("Snimanje nije moguće dok ne unesete pravilne količine po rokovima za sve artikle kojima se rokovi prate.")
                MyNotePad(msg.ToString)
                Exit Sub
            End If

        End If
        '============ ROKOVI ============ ROKOVI ============
        '============ ROKOVI ============ ROKOVI ============



        Dim val1 As String, val2 As String

        ' Each assigned row yields one entry row on myKonto under myZagID and, for transfers, a
        ' second exit row on myPolaznoSklad under myPolaznoZagID with the same quantity.
        If dtSerBr2 IsNot Nothing AndAlso dtSerBr2.Rows.Count > 0 Then
            Dim drS As DataRow
            For I As Integer = 0 To dtSerBr2.Rows.Count - 1
                drS = dtSerBr.NewRow
                ' The entry row keeps the SB_ID the assigned row already had; the exit row below
                ' gets a new one from NewInt.
                drS("SB_ID") = dtSerBr2.Rows(I)("SB_ID")
                drS("SB_STAID") = dtSerBr2.Rows(I)("SB_STAID")

                ' Rows loaded from the server have no SB_SIFRA, so the code is taken from the item
                ' row with the same RMS_ID; if none matches, SB_SIFRA stays DBNull.
                If IsDBNull(dtSerBr2.Rows(I)("SB_SIFRA")) Then
                    Dim rh = GVSta.LocateByValue(0, colRMS_ID, dtSerBr2.Rows(I)("SB_STAID"))
                    If rh <> Integer.MinValue Then
                        drS("SB_SIFRA") = GVSta.GetRowCellValue(rh, colRMS_SIFRA)
                    End If
                Else
                    drS("SB_SIFRA") = dtSerBr2.Rows(I)("SB_SIFRA")
                End If

                ' With a UCD prefix the serial is trimmed, one leading slash is dropped and the
                ' prefix plus a slash goes in front: prefix U9 and " /77 " give U9/77, while a
                ' lone "/" is kept and gives U9//.
                If String.IsNullOrEmpty(lblUCD.Text) Then
                    val1 = dtSerBr2.Rows(I)("SB_SERBR")
                Else
                    val1 = dtSerBr2.Rows(I)("SB_SERBR")
                    val1 = val1.Trim
                    If val1.StartsWith("/") AndAlso val1.Length > 1 Then
                        val1 = val1.Substring(1)
                    End If
                    val1 = lblUCD.Text & "/" & val1
                End If
                drS("SB_SERBR") = val1

                drS("SB_SKLAD") = myKonto
                drS("SB_DOK") = myDok
                drS("SB_DATDOK") = myDatDok
                ' Entry side: the assigned quantity goes into SB_ULAZ and SB_IZLAZ is zero.
                drS("SB_ULAZ") = dtSerBr2.Rows(I)("SB_STANJE")
                drS("SB_IZLAZ") = decNula
                drS("SB_GARANCIJAMJESECI") = dtSerBr2.Rows(I)("SB_GARANCIJAMJESECI")
                drS("SB_CT") = String.Empty
                If myTIP = 3 Then
                    drS("SB_ROK") = dtSerBr2.Rows(I)("SB_ROK")
                Else
                    drS("SB_ROK") = DBNull.Value
                End If
                drS("SB_VD") = myVD
                drS("SB_ZAGID") = myZagID
                drS("SB_TIP") = myTIP

                dtSerBr.Rows.Add(drS)

                ' Transfer types also need the matching exit from the source warehouse.
                If myVD = VrsteDokumenata.MaloprodajnePrijenosnice Or myVD = VrsteDokumenata.ProizvodnePrijenosnice Or myVD = VrsteDokumenata.VeleprodajnePrijenosnice Then
                    'Dok vrste prijenosnica, onda moramo odraditi i polazno skladište
                    drS = dtSerBr.NewRow
                    drS("SB_ID") = NewInt()

                    ' The exit row is tied to colRMS_ID2 of the matching item row; if no item row
                    ' matches, the destination SB_STAID is reused.
                    Dim rh = GVSta.LocateByValue(0, colRMS_ID, dtSerBr2.Rows(I)("SB_STAID"))
                    If rh <> Integer.MinValue Then
                        drS("SB_STAID") = GVSta.GetRowCellValue(rh, colRMS_ID2)
                    Else
                        drS("SB_STAID") = dtSerBr2.Rows(I)("SB_STAID")
                    End If

                    If IsDBNull(dtSerBr2.Rows(I)("SB_SIFRA")) Then
                        If rh <> Integer.MinValue Then
                            drS("SB_SIFRA") = GVSta.GetRowCellValue(rh, colRMS_SIFRA)
                        End If
                    Else
                        drS("SB_SIFRA") = dtSerBr2.Rows(I)("SB_SIFRA")
                    End If

                    If String.IsNullOrEmpty(lblUCD.Text) Then
                        val1 = dtSerBr2.Rows(I)("SB_SERBR")
                    Else
                        val1 = dtSerBr2.Rows(I)("SB_SERBR")
                        val1 = val1.Trim
                        If val1.StartsWith("/") AndAlso val1.Length > 1 Then
                            val1 = val1.Substring(1)
                        End If
                        val1 = lblUCD.Text & "/" & val1
                    End If
                    drS("SB_SERBR") = val1

                    ' Mirror of the entry row: same serial and quantity, but the source warehouse,
                    ' the quantity in SB_IZLAZ and the source header id.
                    drS("SB_SKLAD") = myPolaznoSklad
                    drS("SB_DOK") = myDok
                    drS("SB_DATDOK") = myDatDok
                    drS("SB_ULAZ") = decNula
                    drS("SB_IZLAZ") = dtSerBr2.Rows(I)("SB_STANJE")
                    drS("SB_GARANCIJAMJESECI") = dtSerBr2.Rows(I)("SB_GARANCIJAMJESECI")
                    drS("SB_CT") = String.Empty
                    If myTIP = 3 Then
                        drS("SB_ROK") = dtSerBr2.Rows(I)("SB_ROK")
                    Else
                        drS("SB_ROK") = DBNull.Value
                    End If
                    drS("SB_VD") = myVD
                    drS("SB_ZAGID") = myPolaznoZagID
                    drS("SB_TIP") = myTIP

                    dtSerBr.Rows.Add(drS)
                End If

            Next
        End If

        Dim Greska As String = ""
        ' The call returns an error text; an empty text means the rows were stored.
        Greska = classRMSta.SerijskiSnimi_SamoPrijenosnice_DT(myPolaznoZagID, myZagID, dtSerBr, CByte(myTIP))

        If Not String.IsNullOrEmpty(Greska) Then
            'Nećemo maknuti formu
            WarningMessage(Greska)
        Else
            Close()
        End If

    End Sub
#End Region
#Region "Serijski"
    ''' <summary>
    ''' Reloads decKolicina and the serial grids when the user moves to another item, except while
    ''' loading. A negative handle sets the quantity to zero, so ImamoLiKolicine then returns zero
    ''' and warns.
    ''' </summary>
    Private Sub GVSta_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVSta.FocusedRowChanged
        If isLoading Then Exit Sub
        If GVSta.FocusedRowHandle >= 0 Then
            decKolicina = GVSta.GetFocusedRowCellValue(colRMS_ULAZ)
            RepopulateSerBr()
        Else
            decKolicina = decNula
        End If
    End Sub

    ''' <summary>
    ''' Moves an available row into the assigned list in one step, as a double-click in GCSerBr1
    ''' does on the outgoing side. The amount is the smaller of the row's stock and the remaining
    ''' quantity: remaining 5 with stock 8 moves 5 and leaves 3 available; stock 3 moves all 3 and
    ''' removes the row. With nothing remaining, no row changes.
    ''' </summary>
    Private Sub DodajSerBr(ByVal drR As DataRow)

        ' On the incoming side a UCD item may hold only one assigned row.
        If isUlazi AndAlso myTIP = 2 AndAlso gvSerBr2.RowCount > 0 Then
            WarningMessage("Na ulazima može biti samo jedno naimenovanje po artiklu!")
            Exit Sub
        End If

        Dim minus As Decimal = ImamoLiKolicine()
        Dim I As Integer
        Dim Nasao As Boolean = False
        Dim Ostatak As Decimal
        ' gvStavke is the assigned grid, already filtered to the focused item, so matches are
        ' searched only among that item's rows.
        Dim gvStavke As DevExpress.XtraGrid.Views.Base.ColumnView = GCSerBr2.FocusedView

        If minus > 0 Then
            If drR("SB_STANJE") > minus Then
                'Ostatak
                Ostatak = drR("SB_STANJE") - minus
                ' Outgoing side: the available row keeps only what was not moved.
                If Not isUlazi Then drR("SB_STANJE") = Ostatak
                ' Dated lots match on the expiry date alone, UCD rows on serial and SB_CT, other
                ' types on the serial; text matches ignore case.
                For I = 0 To gvStavke.RowCount - 1

                    If myTIP = 3 Then
                        If CDate(gvStavke.GetRowCellValue(I, colSB_ROK2)) = CDate(drR("SB_ROK")) Then
                            ' minus becomes the merged total: moving 5 onto an assigned row
                            ' holding 2 writes 7.
                            minus += gvStavke.GetRowCellValue(I, colSB_STANJE2)
                            gvStavke.SetRowCellValue(I, colSB_STANJE2, minus)
                            gvStavke.SetRowCellValue(I, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))


                            ' The total and the item code are also written straight into the
                            ' underlying DataRow, found through the data-source index of the grid
                            ' row.
                            CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_STANJE") = minus
                            CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)


                            Nasao = True
                            Exit For
                        End If
                    Else
                        If String.Compare(gvStavke.GetRowCellValue(I, colSB_SERBR2), drR("SB_SERBR"), True) = 0 Then
                            If myTIP = 2 Then


                                If String.Compare(gvStavke.GetRowCellValue(I, colSB_CT2), drR("SB_CT"), True) = 0 Then
                                    minus += gvStavke.GetRowCellValue(I, colSB_STANJE2)
                                    gvStavke.SetRowCellValue(I, colSB_STANJE2, minus)
                                    gvStavke.SetRowCellValue(I, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                                    CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_STANJE") = minus
                                    CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                                    Nasao = True
                                    Exit For
                                End If

                            Else

                                minus += gvStavke.GetRowCellValue(I, colSB_STANJE2)
                                gvStavke.SetRowCellValue(I, colSB_STANJE2, minus)
                                gvStavke.SetRowCellValue(I, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                                CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_STANJE") = minus
                                CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)


                                Nasao = True
                                Exit For

                            End If

                        End If
                    End If

                Next
                ' No matching assigned row: a new one gets a NewInt id, the moved amount, the key
                ' fields used by myTIP and the focused item's code and row id.
                If Not Nasao Then
                    Dim drDS As DataRow
                    drDS = dtSerBr2.NewRow
                    drDS("SB_ID") = NewInt()
                    drDS("SB_SERBR") = drR("SB_SERBR")
                    drDS("SB_STANJE") = minus
                    ' Only warranty serials keep their months; the other types store 0.
                    If myTIP = 0 Then
                        drDS("SB_GARANCIJAMJESECI") = drR("SB_GARANCIJAMJESECI")

                    Else
                        drDS("SB_GARANCIJAMJESECI") = 0
                    End If
                    If myTIP = 2 Then
                        drDS("SB_CT") = drR("SB_CT")
                    Else
                        drDS("SB_CT") = String.Empty
                    End If
                    If myTIP = 3 Then
                        drDS("SB_ROK") = drR("SB_ROK")
                    Else
                        drDS("SB_ROK") = DBNull.Value
                    End If
                    drDS("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
                    drDS("SB_STAID") = GVSta.GetFocusedRowCellValue(colRMS_ID)
                    dtSerBr2.Rows.Add(drDS)
                End If
            Else
                'sve ide
                For I = 0 To gvStavke.RowCount - 1

                    If myTIP = 3 Then

                        If CDate(gvStavke.GetRowCellValue(I, colSB_ROK2)) = CDate(drR("SB_ROK")) Then
                            ' The whole stock moves, so the merged total is the row's full stock
                            ' plus what was already assigned.
                            minus = drR("SB_STANJE") + gvStavke.GetRowCellValue(I, colSB_STANJE2)
                            gvStavke.SetRowCellValue(I, colSB_STANJE2, minus)
                            gvStavke.SetRowCellValue(I, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))


                            CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_STANJE") = minus
                            CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)


                            Nasao = True
                            Exit For
                        End If
                    Else

                        If String.Compare(gvStavke.GetRowCellValue(I, colSB_SERBR2), drR("SB_SERBR"), True) = 0 Then
                            If myTIP = 2 Then




                                If String.Compare(gvStavke.GetRowCellValue(I, colSB_CT2), drR("SB_CT"), True) = 0 Then
                                    minus = drR("SB_STANJE") + gvStavke.GetRowCellValue(I, colSB_STANJE2)
                                    gvStavke.SetRowCellValue(I, colSB_STANJE2, minus)
                                    gvStavke.SetRowCellValue(I, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                                    CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_STANJE") = minus
                                    CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                                    Nasao = True
                                    Exit For
                                End If

                            Else

                                minus = drR("SB_STANJE") + gvStavke.GetRowCellValue(I, colSB_STANJE2)
                                gvStavke.SetRowCellValue(I, colSB_STANJE2, minus)
                                gvStavke.SetRowCellValue(I, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                                CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_STANJE") = minus
                                CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)


                                Nasao = True
                                Exit For

                            End If
                        End If
                    End If

                Next
                If Not Nasao Then
                    Dim drDS As DataRow
                    drDS = dtSerBr2.NewRow
                    drDS("SB_ID") = NewInt()
                    drDS("SB_SERBR") = drR("SB_SERBR")
                    drDS("SB_STANJE") = drR("SB_STANJE")
                    If myTIP = 0 Then
                        drDS("SB_GARANCIJAMJESECI") = drR("SB_GARANCIJAMJESECI")
                    Else
                        drDS("SB_GARANCIJAMJESECI") = 0
                    End If
                    If myTIP = 2 Then
                        drDS("SB_CT") = drR("SB_CT")
                    Else
                        drDS("SB_CT") = String.Empty
                    End If
                    If myTIP = 3 Then
                        drDS("SB_ROK") = drR("SB_ROK")
                    Else
                        drDS("SB_ROK") = DBNull.Value
                    End If
                    drDS("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
                    drDS("SB_STAID") = GVSta.GetFocusedRowCellValue(colRMS_ID)
                    dtSerBr2.Rows.Add(drDS)
                End If
                ' Outgoing side: the fully used available row is dropped.
                If Not isUlazi Then dtSerBr1.Rows.Remove(drR)
            End If
        End If
        ' Commits the edits to both tables; then the boxes are emptied for the next entry.
        dtSerBr2.AcceptChanges()
        dtSerBr1.AcceptChanges()
        txtSerBrSerijski.Text = ""
        txtSerBrGarancija.Text = ""
        deRokTrajanja.EditValue = Nothing
        ceSerBrKol.EditValue = 0

        ' Both picks are cleared and isNew restored, so the next add starts as a fresh entry.
        vratiRowIndex = -1
        dodajRowIndex = -1
        isNew = True
    End Sub


    ''' <summary>
    ''' Adds a typed, scanned or picked serial with a given quantity. Kolicina is capped by the
    ''' remaining quantity and then, if it came from an available row, by that row's stock; that row
    ''' is reduced or removed. Example: remaining 10, typed 12, picked lot holding 7 gives 7
    ''' assigned and the lot row removed.
    ''' </summary>
    Private Sub DodajSerBr(ByVal Serijski As String, ByVal Kolicina As Decimal, ByVal Garancija As String, ByVal rokTrajanja As Date)

        If Not isUlazi Then
            ' On the outgoing side, without the ImaLicencuCipeleSlobodno licence a serial can be
            ' added only when it was picked from, or typed to match, an available row; otherwise a
            ' message chosen by myTIP is shown.
            If Not modPomocneFunkcije.ImaLicencuCipeleSlobodno() AndAlso dodajRowIndex = -1 Then  '' 2012-04-25 ovdje nismo vadili cipelu kada nemamo licencu za praćenje serijskih brojeva
                If myTIP = 3 Then
                    WarningMessage(LR(3375, -1))
                Else
                    WarningMessage(LR(2381, -1))
                End If
                Exit Sub
            End If
        Else
            ' Incoming UCD items take a single assigned row.
            If myTIP = 2 AndAlso gvSerBr2.RowCount > 0 Then
                WarningMessage(LR(1066, -1))
                Exit Sub
            End If
        End If

        ' A zero remaining quantity only resets the quantity box and leaves everything else as it
        ' is.
        Dim minus As Decimal = ImamoLiKolicine()
        If minus = decNula Then
            ceSerBrKol.EditValue = 0

            Exit Sub
        End If

        If Kolicina > minus Then Kolicina = minus
        ' Never takes more from the picked available row than it holds.
        If Not isUlazi AndAlso dodajRowIndex <> -1 AndAlso Kolicina > gvSerBr1.GetRowCellValue(dodajRowIndex, colSB_STANJE) Then Kolicina = gvSerBr1.GetRowCellValue(dodajRowIndex, colSB_STANJE)

        Dim I As Integer
        Dim Nasao As Boolean = False
        Dim Ostatak As Decimal
        Dim gvStavke As DevExpress.XtraGrid.Views.Base.ColumnView = GCSerBr2.FocusedView

        ' When isNew is False the user is changing a row picked in GCSerBr2: ImamoLiKolicine left
        ' that row out, so a matching row is set to Kolicina rather than added to. Example:
        ' quantity 10 with 4 and 3 assigned, editing the 4 allows up to 7.
        For I = 0 To gvStavke.RowCount - 1

            If myTIP = 3 Then
                ' Dated lots are matched by expiry date only, whatever LOT text was typed.
                If CDate(gvStavke.GetRowCellValue(I, colSB_ROK2)) = rokTrajanja Then
                    If isNew Then
                        minus = Kolicina + gvStavke.GetRowCellValue(I, colSB_STANJE2)
                    Else
                        minus = Kolicina
                    End If
                    gvStavke.SetRowCellValue(I, colSB_STANJE2, minus)
                    gvStavke.SetRowCellValue(I, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))


                    CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_STANJE") = minus
                    CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)


                    Nasao = True
                    Exit For
                End If

            Else
                ' String.Compare with True ignores case, so an entry ab1 merges into an assigned
                ' AB1.
                If String.Compare(gvStavke.GetRowCellValue(I, colSB_SERBR2), Serijski, True) = 0 Then
                    If myTIP = 2 Then

                        If String.Compare(gvStavke.GetRowCellValue(I, colSB_CT2), Garancija, True) = 0 Then
                            If isNew Then
                                minus = Kolicina + gvStavke.GetRowCellValue(I, colSB_STANJE2)
                            Else
                                minus = Kolicina
                            End If
                            gvStavke.SetRowCellValue(I, colSB_STANJE2, minus)
                            gvStavke.SetRowCellValue(I, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                            CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_STANJE") = minus
                            CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                            Nasao = True
                            Exit For
                        End If

                    Else

                        If isNew Then
                            minus = Kolicina + gvStavke.GetRowCellValue(I, colSB_STANJE2)
                        Else
                            minus = Kolicina
                        End If
                        gvStavke.SetRowCellValue(I, colSB_STANJE2, minus)
                        gvStavke.SetRowCellValue(I, colSB_SIFRA2, GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                        CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_STANJE") = minus
                        CType(GCSerBr2.DataSource, DataView).Item(gvStavke.ViewRowHandleToDataSourceIndex(I)).Row.Item("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)

                        Nasao = True
                        Exit For

                    End If
                End If
            End If

        Next

        If Not Nasao Then
            Dim drDS As DataRow
            drDS = dtSerBr2.NewRow
            drDS("SB_ID") = NewInt()
            drDS("SB_SERBR") = Serijski
            drDS("SB_STANJE") = Kolicina
            If myTIP = 0 Then
                ' Empty or non-numeric warranty text is stored as 0 months.
                If Garancija = "" OrElse IsNumeric(Garancija) = False Then Garancija = 0
                drDS("SB_GARANCIJAMJESECI") = Garancija
            Else
                drDS("SB_GARANCIJAMJESECI") = 0
            End If
            If myTIP = 2 Then
                ' For UCD the second text box carries SB_CT.
                drDS("SB_CT") = Garancija
            Else
                drDS("SB_CT") = String.Empty
            End If
            If myTIP = 3 Then
                drDS("SB_ROK") = rokTrajanja
            Else
                drDS("SB_ROK") = DBNull.Value
            End If
            drDS("SB_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
            drDS("SB_STAID") = GVSta.GetFocusedRowCellValue(colRMS_ID)
            dtSerBr2.Rows.Add(drDS)
        End If
        ' Outgoing side with a picked available row: its stock drops by Kolicina, or the row goes
        ' when all of it was taken.
        If Not isUlazi AndAlso dodajRowIndex <> -1 Then

            '============ 
            If Kolicina <> gvSerBr1.GetRowCellValue(dodajRowIndex, colSB_STANJE) Then
                Ostatak = gvSerBr1.GetRowCellValue(dodajRowIndex, colSB_STANJE) - Kolicina
                gvSerBr1.SetRowCellValue(dodajRowIndex, colSB_STANJE, Ostatak)
            Else
                dtSerBr1.Rows.Remove(gvSerBr1.GetDataRow(dodajRowIndex))
            End If

            '============ 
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


    ''' <summary>
    ''' Returns a whole assigned row, as a double-click in GCSerBr2 does. On the outgoing side its
    ''' quantity is added to the available row with the same key, or the row is copied into dtSerBr1
    ''' when none matches; the assigned row is then removed either way.
    ''' </summary>
    Private Sub VratiSerBr(ByVal drR As DataRow)

        ' Matches are searched only among the available rows of the focused item, since gvSerBr1
        ' is filtered by item code.
        Dim gvStavke As DevExpress.XtraGrid.Views.Base.ColumnView = GCSerBr1.FocusedView

        Dim I As Integer
        Dim Nasao As Boolean = False
        Dim Ostatak As Decimal
        If Not isUlazi Then
            For I = 0 To gvStavke.RowCount - 1
                If myTIP = 3 Then
                    If CDate(gvStavke.GetRowCellValue(I, colSB_ROK)) = CDate(drR("SB_ROK")) Then

                        Ostatak = drR("SB_STANJE") + gvStavke.GetRowCellValue(I, colSB_STANJE)
                        gvStavke.SetRowCellValue(I, colSB_STANJE, Ostatak)
                        Nasao = True
                        Exit For

                    End If
                Else
                    If String.Compare(gvStavke.GetRowCellValue(I, colSB_SERBR), drR("SB_SERBR"), True) = 0 Then
                        If myTIP = 2 Then

                            If String.Compare(gvStavke.GetRowCellValue(I, colSB_CT), drR("SB_CT"), True) = 0 Then

                                Ostatak = drR("SB_STANJE") + gvStavke.GetRowCellValue(I, colSB_STANJE)
                                gvStavke.SetRowCellValue(I, colSB_STANJE, Ostatak)
                                Nasao = True
                                Exit For

                            End If

                        Else

                            Ostatak = drR("SB_STANJE") + gvStavke.GetRowCellValue(I, colSB_STANJE)
                            gvStavke.SetRowCellValue(I, colSB_STANJE, Ostatak)
                            Nasao = True
                            Exit For

                        End If
                    End If
                End If

            Next
            If Not Nasao Then
                ' The copied row gets the focused item's code in RMS_SIFRA, so it passes that
                ' item's filter in RepopulateSerBr.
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
    ''' Returns part of the assigned row picked in GCSerBr2 to the available list: Kolicina goes
    ''' onto the matching available row or a new one, and the picked row drops by Kolicina or is
    ''' removed when they are equal. Picked 5, returning 2 leaves 3 assigned and 2 more available.
    ''' </summary>
    Private Sub VratiSerBr(ByVal Serijski As String, _
                           ByVal Kolicina As Decimal, _
                           ByVal Garancija As String, _
                           ByVal RokTrajanja As Date)

        ' Nothing happens unless a row was picked in GCSerBr2 first.
        If vratiRowIndex = -1 Then
            Exit Sub
        End If
        Dim gvStavke As DevExpress.XtraGrid.Views.Base.ColumnView = GCSerBr1.FocusedView
        Dim I As Integer
        Dim Nasao As Boolean = False
        Dim Ostatak As Decimal
        Dim drN As DataRow
        If Not isUlazi Then

            For I = 0 To gvStavke.RowCount - 1
                If myTIP = 3 Then
                    If CDate(gvStavke.GetRowCellValue(I, colSB_ROK)) = RokTrajanja Then
                        Ostatak = Kolicina + gvStavke.GetRowCellValue(I, colSB_STANJE)
                        gvStavke.SetRowCellValue(I, colSB_STANJE, Ostatak)
                        Nasao = True
                        Exit For

                    End If
                Else

                    If String.Compare(gvStavke.GetRowCellValue(I, colSB_SERBR), Serijski, True) = 0 Then
                        If myTIP = 2 Then

                            If String.Compare(gvStavke.GetRowCellValue(I, colSB_CT), Garancija, True) = 0 Then
                                Ostatak = Kolicina + gvStavke.GetRowCellValue(I, colSB_STANJE)
                                gvStavke.SetRowCellValue(I, colSB_STANJE, Ostatak)
                                Nasao = True
                                Exit For
                            End If

                        Else

                            Ostatak = Kolicina + gvStavke.GetRowCellValue(I, colSB_STANJE)
                            gvStavke.SetRowCellValue(I, colSB_STANJE, Ostatak)
                            Nasao = True
                            Exit For

                        End If
                    End If
                End If


            Next
            ' New available row built from the typed values; it has no SB_ID and takes the focused
            ' item's code.
            If Not Nasao Then
                drN = dtSerBr1.NewRow
                drN("SB_SERBR") = Serijski
                drN("SB_STANJE") = Kolicina
                If myTIP = 0 Then
                    drN("SB_GARANCIJAMJESECI") = Garancija
                Else
                    drN("SB_GARANCIJAMJESECI") = 0
                End If
                If myTIP = 2 Then
                    drN("SB_CT") = Garancija
                Else
                    drN("SB_CT") = String.Empty
                End If
                If myTIP = 3 Then
                    drN("SB_ROK") = RokTrajanja
                Else
                    drN("SB_ROK") = DBNull.Value
                End If
                drN("RMS_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
                dtSerBr1.Rows.Add(drN)
            End If
        End If

        '============ 
        If Kolicina <> gvSerBr2.GetRowCellValue(vratiRowIndex, colSB_STANJE2) Then
            ' Same reduce-or-remove rule as in DodajSerBr, applied here to the picked assigned
            ' row.
            Ostatak = gvSerBr2.GetRowCellValue(vratiRowIndex, colSB_STANJE2) - Kolicina
            gvSerBr2.SetRowCellValue(vratiRowIndex, colSB_STANJE2, Ostatak)
        Else
            dtSerBr2.Rows.Remove(gvSerBr2.GetDataRow(vratiRowIndex))
        End If
        '============ 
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
    ''' A return needs a non-zero quantity plus a date for dated lots, or a serial text for other
    ''' types; VratiSerBr then also needs a picked row.
    ''' </summary>
    Private Sub btnSerBrVrati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSerBrVrati.Click

        If myTIP = 3 Then
            If ceSerBrKol.EditValue <> 0 AndAlso deRokTrajanja.EditValue <> Nothing Then
                Call VratiSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
            End If

        Else

            If ceSerBrKol.EditValue <> 0 AndAlso txtSerBrSerijski.Text <> "" Then

                Call VratiSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
            End If

        End If


    End Sub
    ''' <summary>
    ''' ImamoLiKolicine runs first, so an item with no quantity, or one already fully assigned, adds
    ''' nothing. After an add, focus goes to the quantity box for dated lots and to the serial box
    ''' otherwise, ready for the next entry.
    ''' </summary>
    Private Sub btnSerBrPrenesi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSerBrPrenesi.Click

        If ImamoLiKolicine() > 0 Then

            If myTIP = 3 Then

                If ceSerBrKol.EditValue <> 0 AndAlso deRokTrajanja.EditValue <> Nothing Then
                    Call DodajSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
                    ceSerBrKol.Focus()
                    ceSerBrKol.SelectAll()
                End If

            Else
                If ceSerBrKol.EditValue <> 0 AndAlso txtSerBrSerijski.Text <> "" Then

                    Call DodajSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
                    txtSerBrSerijski.Focus()
                    txtSerBrSerijski.SelectAll()
                End If

            End If

        End If

    End Sub
#End Region
    ''' <summary>
    ''' Returns how much of the focused item's quantity is still unassigned: decKolicina minus the
    ''' assigned quantities, not below zero. While a GCSerBr2 row is being changed, its SB_ID is
    ''' left out. Example: quantity 10 with 4 and 3 assigned gives 3; editing the 4 gives 7. A zero
    ''' item quantity also warns and focuses the quantity box.
    ''' </summary>
    Private Function ImamoLiKolicine() As Decimal
        ImamoLiKolicine = decNula
        Dim Greska As String = ""
        If decKolicina = decNula Then
            Greska = LR(176, -1) & vbCrLf
            Greska &= " - " & LR(929, -1) & vbCrLf
        End If
        If Not String.IsNullOrWhiteSpace(Greska) Then
            WarningMessage(Greska & vbCrLf & LR(352, -1))
            ceSerBrKol.Focus()
            ImamoLiKolicine = decNula
        End If

        ' Only the rows visible in the assigned grid count, which are those of the focused item.
        Dim gvStavke As DevExpress.XtraGrid.Views.Base.ColumnView = GCSerBr2.FocusedView
        Dim I As Integer
        Dim Zbrojeno As Decimal = decNula
        For I = 0 To gvStavke.RowCount - 1
            If Not isNew AndAlso tmpSB_ID <> 0 Then
                'Gledamo da se ne zbroji red serijskog kojeg vadimo u promjenu
                If gvStavke.GetRowCellValue(I, colSB_ID) <> tmpSB_ID Then Zbrojeno += gvStavke.GetRowCellValue(I, colSB_STANJE2)
            Else
                Zbrojeno += gvStavke.GetRowCellValue(I, colSB_STANJE2)
            End If
        Next

        ImamoLiKolicine = decKolicina - Zbrojeno
        ' Over-assignment, such as quantity 10 against 12 assigned, yields 0 rather than -2.
        If ImamoLiKolicine < 0 Then ImamoLiKolicine = decNula
    End Function

    ''' <summary>
    ''' Picks an available row as the source of the next add: sets dodajRowIndex, drops any GCSerBr2
    ''' pick and fills the boxes, but only while the item quantity is not zero.
    ''' </summary>
    Private Sub GCSerBr1_Click(sender As Object, e As EventArgs) Handles GCSerBr1.Click
        Dim ghi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvSerBr1.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))

        If ghi.RowHandle >= 0 Then
            Dim dr As DataRow = gvSerBr1.GetDataRow(ghi.RowHandle)

            If dr IsNot Nothing Then
                isNew = True
                tmpSB_ID = 0
                dodajRowIndex = ghi.RowHandle
                vratiRowIndex = -1
                If decKolicina <> decNula Then
                    ' The incoming side proposes the remaining quantity; the outgoing side
                    ' proposes the row's stock, capped at the item quantity rather than the
                    ' remaining one.
                    If isUlazi Then
                        ceSerBrKol.EditValue = ImamoLiKolicine()
                    Else
                        If dr("SB_STANJE") > decKolicina Then
                            ceSerBrKol.EditValue = decKolicina
                        Else
                            ceSerBrKol.EditValue = dr("SB_STANJE")
                        End If
                    End If
                    txtSerBrSerijski.Text = dr("SB_SERBR")

                    ' The second box shows SB_CT for UCD and the warranty months for the other
                    ' types.
                    If myTIP = 2 Then
                        txtSerBrGarancija.Text = dr("SB_CT")
                    Else
                        txtSerBrGarancija.Text = dr("SB_GARANCIJAMJESECI")
                    End If
                    If myTIP = 3 Then
                        deRokTrajanja.EditValue = dr("SB_ROK")
                    Else
                        deRokTrajanja.EditValue = Nothing
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks an assigned row for change or partial return: isNew False and tmpSB_ID make
    ''' ImamoLiKolicine ignore it, and vratiRowIndex is the row VratiSerBr(String, ...) reduces.
    ''' </summary>
    Private Sub GCSerBr2_Click(sender As Object, e As EventArgs) Handles GCSerBr2.Click
        Dim ghi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvSerBr2.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))

        If ghi.RowHandle >= 0 Then
            Dim dr As DataRow = gvSerBr2.GetDataRow(ghi.RowHandle)

            If dr IsNot Nothing Then
                isNew = False
                dodajRowIndex = -1
                vratiRowIndex = ghi.RowHandle
                tmpSB_ID = dr("SB_ID")
                txtSerBrSerijski.Text = dr("SB_SERBR")
                ceSerBrKol.EditValue = dr("SB_STANJE")
                If myTIP = 2 Then
                    txtSerBrGarancija.Text = dr("SB_CT")
                Else
                    txtSerBrGarancija.Text = dr("SB_GARANCIJAMJESECI")
                End If
                If myTIP = 3 Then
                    deRokTrajanja.EditValue = dr("SB_ROK")
                Else
                    deRokTrajanja.EditValue = Nothing
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' A double-click returns the whole row at once.
    ''' </summary>
    Private Sub GCSerBr2_DoubleClick(sender As Object, e As EventArgs) Handles GCSerBr2.DoubleClick
        Dim ghi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvSerBr2.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))

        If ghi.RowHandle >= 0 Then
            Dim dr As DataRow = gvSerBr2.GetDataRow(ghi.RowHandle)

            If dr IsNot Nothing Then
                VratiSerBr(dr)
            End If
        End If

    End Sub

    ''' <summary>
    ''' On the outgoing side a double-click moves the row at once through DodajSerBr(DataRow); on
    ''' the incoming side it only fills the boxes like a click and puts focus on the transfer
    ''' button.
    ''' </summary>
    Private Sub GCSerBr1_DoubleClick(sender As Object, e As EventArgs) Handles GCSerBr1.DoubleClick
        Dim ghi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvSerBr1.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))

        If ghi.RowHandle >= 0 Then
            Dim dr As DataRow = gvSerBr1.GetDataRow(ghi.RowHandle)

            If dr IsNot Nothing Then
                If isUlazi Then
                    isNew = True
                    dodajRowIndex = ghi.RowHandle
                    vratiRowIndex = -1

                    If decKolicina <> decNula Then
                        If isUlazi Then
                            ceSerBrKol.EditValue = ImamoLiKolicine()
                        Else
                            If dr("SB_STANJE") > decKolicina Then
                                ceSerBrKol.EditValue = decKolicina
                            Else
                                ceSerBrKol.EditValue = dr("SB_STANJE")
                            End If
                        End If
                        txtSerBrSerijski.Text = dr("SB_SERBR")

                        If myTIP = 2 Then
                            txtSerBrGarancija.Text = dr("SB_CT")
                        Else
                            txtSerBrGarancija.Text = dr("SB_GARANCIJAMJESECI")
                        End If
                        If myTIP = 3 Then
                            deRokTrajanja.EditValue = dr("SB_ROK")
                        Else
                            deRokTrajanja.EditValue = Nothing
                        End If

                        btnSerBrPrenesi.Focus()
                        btnSerBrPrenesi.Select()

                    End If
                Else
                    Call DodajSerBr(dr)
                End If
            End If
        End If
    End Sub

    Private Sub txtSerBrSerijski_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtSerBrSerijski.EditValueChanged

    End Sub

    ''' <summary>
    ''' Reads a GS1-style barcode with the application identifiers (01) article code, (10) batch or
    ''' lot and (15) a yyMMdd date. Input using "=" for ")" and ")" for "(" is mapped back first:
    ''' 01=123)10=L7)15=yymmdd becomes 01)123(10)L7(15)yymmdd, and splitting on "(" gives one part
    ''' per identifier.
    ''' </summary>
    Private Sub txtSerBrSerijski_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSerBrSerijski.Validating
        Dim txtS As DevExpress.XtraEditors.TextEdit = sender
        parsiraoSkener = False

        If Not String.IsNullOrEmpty(txtS.Text) Then

            Dim barCode As String = txtS.Text

            If barCode.Contains("=") Then
                barCode = barCode.Replace(")"c, "("c)
                barCode = barCode.Replace("="c, ")"c)
            End If

            ' RemoveEmptyEntries drops the empty part before a leading "(".
            Dim labels() As String = barCode.Split(New Char() {"("c}, StringSplitOptions.RemoveEmptyEntries)
            Dim strLbl As String
            Dim listaLabela As New List(Of String)
            For I As Short = 0 To labels.Length - 1
                ' The first two characters of each part decide whether it is kept; other
                ' identifiers are ignored.
                strLbl = labels(I).ToString.Substring(0, Math.Min(2, labels(I).Length))
                If strLbl = "01" OrElse strLbl = "10" OrElse strLbl = "15" Then
                    listaLabela.Add(labels(I).ToString)
                End If
            Next
            listaLabela.Sort()
            ' Exactly one part of each kind is required; after sorting they stand as 01, 10, 15,
            ' and each must have ")" after its code. Any other text is left as typed.
            If listaLabela.Count = 3 AndAlso listaLabela(0).StartsWith("01)") AndAlso listaLabela(1).StartsWith("10)") AndAlso listaLabela(2).StartsWith("15)") Then
                Dim artikal As String = listaLabela(0).ToString.Substring(3)
                Dim lotSerbr As String = listaLabela(1).ToString.Substring(3)
                Dim rok As Date
                ' A date that does not parse leaves the date box unchanged; a parsed one is put in
                ' as short-date text.
                If DateTime.TryParseExact(listaLabela(2).ToString.Substring(3), "yyMMdd", Nothing, Globalization.DateTimeStyles.None, rok) Then deRokTrajanja.EditValue = FormatDateTime(rok, DateFormat.ShortDate)
                ' The serial box is replaced by the lot alone.
                txtS.Text = lotSerbr
                ' The article is looked up with "*" before the code from (01); an item is focused
                ' only when the lookup gives a non-blank NazivZaLablu.
                Dim artStr As ArtikalStruktura = classCjenovnik.GetArtikalNameEx("*" & artikal, 0, True)
                If Not String.IsNullOrWhiteSpace(artStr.NazivZaLablu) Then
                    Dim gvRow As DevExpress.XtraGrid.Views.Base.ColumnView = GCSta.FocusedView

                    gvRow.BeginUpdate()
                    Dim intRowHandle As Integer = -1
                    Dim columnSaVrijednostima As DevExpress.XtraGrid.Columns.GridColumn = gvRow.Columns("RMS_SIFRA")
                    Try
                        ' LocateByValue gives Integer.MinValue when no row matches; an exception
                        ' is swallowed and also leaves -1.
                        intRowHandle = gvRow.LocateByValue(intRowHandle, columnSaVrijednostima, artStr.Sifra)
                        If intRowHandle = Integer.MinValue Then intRowHandle = -1

                    Catch

                    End Try
                    gvRow.EndUpdate()
                    If intRowHandle <> -1 Then
                        ' Moving focus to another row raises GVSta_FocusedRowChanged, which
                        ' reloads decKolicina and the serial grids for the scanned item.
                        gvRow.FocusedRowHandle = intRowHandle
                        gvRow.SelectRow(intRowHandle)
                        ' Only a scan that found its item row marks the entry as scanned.
                        parsiraoSkener = True

                    End If

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Links the typed or scanned serial to the available row with the same SB_SERBR, so the next
    ''' add draws from that row; no match clears the link. For scanned dated lots under FEFO setting
    ''' 4 the quantity box gets the whole item quantity.
    ''' </summary>
    Private Sub txtSerBrSerijski_Validated(sender As System.Object, e As System.EventArgs) Handles txtSerBrSerijski.Validated

        Dim txtS As DevExpress.XtraEditors.TextEdit = sender
        If Not String.IsNullOrEmpty(txtS.Text) Then
            ' Searches the filtered available grid from its first row.
            Dim rowHandle = gvSerBr1.LocateByValue(0, colSB_SERBR, txtS.Text)
            If rowHandle <> Integer.MinValue Then
                dodajRowIndex = rowHandle
                If myTIP = 3 AndAlso GetFirma.PracenjeFEFO = 4 AndAlso parsiraoSkener Then
                    ceSerBrKol.EditValue = GVSta.GetFocusedRowCellValue(colRMS_ULAZ)

                End If
            Else
                dodajRowIndex = -1
            End If
        End If

    End Sub

    Private Sub ceSerBrKol_EditValueChanged(sender As Object, e As EventArgs) Handles ceSerBrKol.EditValueChanged

    End Sub

    ''' <summary>
    ''' Completes the scanner flow for dated lots: leaving the quantity box adds the lot at once
    ''' when quantity remains, then focus returns to the serial box for the next scan.
    ''' parsiraoSkener stays set until the serial box is validated again.
    ''' </summary>
    Private Sub ceSerBrKol_Validated(sender As Object, e As EventArgs) Handles ceSerBrKol.Validated
        If myTIP = 3 AndAlso parsiraoSkener AndAlso GetFirma.PracenjeFEFO = 4 Then
            If ImamoLiKolicine() > 0 Then
                If ceSerBrKol.EditValue <> 0 AndAlso deRokTrajanja.EditValue <> Nothing Then
                    Call DodajSerBr(txtSerBrSerijski.Text, ceSerBrKol.EditValue, txtSerBrGarancija.Text, deRokTrajanja.EditValue)
                End If
            End If
            txtSerBrSerijski.Focus()
            txtSerBrSerijski.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Enter loads the focused assigned row into the boxes for change or return, as a click does,
    ''' and moves focus to the return button. Delete removes the row from dtSerBr2 only; unlike
    ''' VratiSerBr, it adds nothing back to dtSerBr1.
    ''' </summary>
    Private Sub gvSerBr2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles gvSerBr2.KeyDown
        ' GetDataRow gives Nothing for a negative handle, so neither key does anything without a
        ' data row.
        Dim dr As DataRow = gvSerBr2.GetDataRow(gvSerBr2.FocusedRowHandle)
        If e.KeyCode = Keys.Enter Then
            If dr IsNot Nothing Then
                isNew = False
                dodajRowIndex = -1
                vratiRowIndex = gvSerBr2.FocusedRowHandle
                tmpSB_ID = dr("SB_ID")
                txtSerBrSerijski.Text = dr("SB_SERBR")
                ceSerBrKol.EditValue = dr("SB_STANJE")
                If myTIP = 2 Then
                    txtSerBrGarancija.Text = dr("SB_CT")
                Else
                    txtSerBrGarancija.Text = dr("SB_GARANCIJAMJESECI")
                End If
                If myTIP = 3 Then
                    deRokTrajanja.EditValue = dr("SB_ROK")
                Else
                    deRokTrajanja.EditValue = Nothing
                End If

                btnSerBrVrati.Focus()
                btnSerBrVrati.Select()
            End If
        ElseIf e.KeyCode = Keys.Delete Then
            If dr IsNot Nothing Then
                dtSerBr2.Rows.Remove(dr)
                dtSerBr2.AcceptChanges()
                txtSerBrSerijski.Text = ""
                txtSerBrGarancija.Text = ""
                deRokTrajanja.EditValue = Nothing
                ceSerBrKol.EditValue = 0

                vratiRowIndex = -1
                dodajRowIndex = -1
                isNew = True
            End If
        End If
    End Sub

End Class
