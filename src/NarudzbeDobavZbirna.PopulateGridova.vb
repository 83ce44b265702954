' Runs the collective supplier order form: it sets captions, loads the article grid from the
' CloudRMServisi4 service, and fills the side grids for purchase history, supplier price lists and
' quantities already ordered per supplier. When an article gets focus, the cached price list is
' filtered on the UI thread. A delegate then runs on another thread: it starts a separate thread
' for the purchase history and marshals the ordered-so-far grid back through Invoke. The price
' list table is filled once by its own thread, and until then the price grid stays empty.
' Double-clicking a price or purchase row, or the forced-order button, opens the gcNarucivanje
' panel. Saving there writes through classServisiRM, then copies the change into dtStaX and the
' article's NAS_NARUCITI cell without reloading the grid.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports LineWin.CloudRMServisi4
Imports System.ServiceModel
Partial Public Class NarudzbeDobavZbirna
    Inherits XtraForm

    ''' <summary>
    ''' Fills captions from LR calls, with a few fixed texts. The " #" suffix keeps pairs that share
    ''' one LR key apart: colART_GRUPA from colAGP_NAZIV, and colCD_DOBAVLJAC2 from colDobavljac2.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = "Zbirna narudžba"
        Me.colNAS_SIFRA.Caption = LR(181, -1)
        Me.colART_KATBR.Caption = LR(340, -1)
        Me.colART_ORGBROJ.Caption = LR(478, -1)
        Me.colART_NAZIV.Caption = LR(1118, -1)
        Me.colART_JM.Caption = LR(338, -1)
        Me.colART_GRUPA.Caption = LR(341, -1) & " #"

        Me.colNAS_KOLICINA.Caption = LR(3127, -1)
        Me.colNAS_PRENOS.Caption = LR(3120, -1)
        Me.colNAS_NARUCITI.Caption = LR(3119, -1)
        Me.colNAS_ZAOSTATAK.Caption = LR(3063, -1)
        Me.colVS.Caption = LR(2637, -1)
        Me.colAGP_NAZIV.Caption = LR(341, -1)

        Me.colRMS_GARANCIJA.Caption = LR(345, -1)
        Me.colRMS_TARIFA.Caption = LR(200, -1)


        Me.colART_ZAMJENSKI.Caption = LR(2636, -1)
        Me.colART_PROIZVID.Caption = LR(344, -1)
        Me.colNAS_ODBIJENO.Caption = "Odbijeno"

        Me.lblNabavka.Text = LR(47, -1)
        Me.lblCjenovnici.Text = LR(1456, -1)

        Me.colRASPOLOZIVO.Caption = LR(2252, -1)
        Me.colRMZ_DOK.Caption = LR(451, -1)
        Me.colRMZ_DATDOK.Caption = LR(445, -1)
        Me.colRMZ_PARTNER.Caption = LR(497, -1)

        Me.colRMS_ULAZ.Caption = LR(929, -1)
        Me.colRMS_FC.Caption = LR(1206, -1)
        Me.colRMS_POPUSTPOS.Caption = LR(1077, -1) & " %"


        Me.colRMS_NC.Caption = LR(1081, -1)
        Me.colRMZ_DOKPRATECI.Caption = LR(1276, -1)

        Me.colCD_SIFRA2.Caption = LR(181, -1)
        Me.colCD_KATBR2.Caption = LR(340, -1)
        Me.colCD_NC2.Caption = LR(1081, -1)
        Me.colCD_CIJENABEZ2.Caption = LR(1995, -1)
        Me.colCD_CIJENASA2.Caption = LR(1998, -1)
        Me.colCD_DOBAVLJAC2.Caption = LR(497, -1) & " #"
        Me.colDobavljac2.Caption = LR(497, -1)
        Me.colCD_DATUM2.Caption = LR(261, -1)
        Me.colCD_MARZAPOS2.Caption = LR(1035, -1) & " %"
        Me.colCD_ORGBROJ2.Caption = LR(478, -1)
        Me.colCD_NCNETO2.Caption = "NC neto"

        Me.colCD_POPUSTPOS2.Caption = LR(1077, -1) & " %"
        Me.colCD_FIKSNANC2.Caption = LR(462, -1)
        Me.colCD_DOSTUPNOST2.Caption = "Dostupnost"
        Me.colCD_GARANCIJA2.Caption = LR(345, -1)
        Me.colCD_STARANC2.Caption = "Stara NC"
        Me.colCD_PROMJENANC2.Caption = "Promjena NC"

        Me.gcNarucivanje.Text = LR(3119, -1)
        Me.lblKolicina.Text = LR(929, -1)
        Me.lblNC.Text = LR(1208, -1)
        Me.lblUkupno.Text = LR(557, -1)
        Me.lblPotrebno.Text = "Obrađeno"
        Me.btnOtkazCjen.Text = LR(15, 0)
        Me.btnSnimiCjen.Text = LR(162, 0)

        Me.GLEPartneri.Properties.NullText = LR(1960, -1)
        Me.lblPrijedlogPartnera.Text = LR(452, -1)

        Me.colNASX_DOBAV.Caption = LR(497, -1)
        Me.colP_NAZIV.Caption = LR(497, -1)
        Me.colNASX_KOLICINA.Caption = LR(929, -1)
        Me.colNASX_NC.Caption = LR(1208, -1)


        Me.gcOdredivanjeSkladistaCijena.Text = "Centralno skladište"
        Me.lblSkladiste.Text = String.Format("{0}/{1}", LR(1040, -1), LR(1041, -1))

        Me.btnOtkazSkladista.Text = LR(15, 0)
        Me.btnSnimiSkladiste.Text = LR(162, 0)

        Me.cm2_PregledNarucenogPoProdavnici.Text = LR(3162, -1)

        Me.cm_UparivanjeSifre.Text = LR(3100, -1)
        Me.cm3_OdbijSveKolicine.Text = "Odbij kompletnu količinu"
    End Sub

    ''' <summary>
    ''' Loads the article rows of order myID for the central warehouse. The first returned table
    ''' binds to GCSta, and a table named StaX, if present, becomes dtStaX. If StaX is absent,
    ''' dtStaX keeps whatever it held before.
    ''' </summary>
    Private Sub PopulateGrid()
        ' This empty DataSet is replaced by the service result inside the Try.
        Dim CS As New DataSet("Narudzba")

        Dim ws As New CloudRMServisi4Client()
        ' Credentials and endpoint must be set before the first call, because the client channel
        ' opens on that call.
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))

        Try
            CS = ws.ZbirneNar_GridStavki(gFirmaGUID, myID, CentralnoSkladiste)

            ws.Close()
            If CS.Tables.Count > 0 Then
                Me.GCSta.DataSource = CS.Tables(0)
                If CS.Tables.Contains("StaX") Then
                    dtStaX = CS.Tables("StaX")
                End If
            Else
                Me.GCSta.DataSource = Nothing
            End If
        Catch ex As Exception
            ' Abort rather than Close, because a client faulted by the failed call cannot be
            ' closed normally. The error is reported, and the grids keep their previous data.
            ws.Abort()
            GlobalServiceMessage("NarudzbeDobavZbirne-PopulateGridStavki", ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Filters the cached price list for the focused article, then hands the history and ordered
    ''' grids to another thread. Single quotes are doubled so they stay literal inside the filter.
    ''' For example, OriginalBroj "AB'1" and ZaSifru "X1" give (CD_ORGBROJ='AB''1')OR
    ''' (CD_SIFRA='X1'). A blank original number leaves only the code condition.
    ''' </summary>
    Private Sub PopulateGridova_Nabavke_Cjenovnika_ASYNC(ByVal nasID As Integer, ByVal ZaSifru As String, ByVal OriginalBroj As String)
        Dim izraz As String
        izraz = ""
        If puniCjenovnikDobavljacaDT IsNot Nothing Then
            If Not String.IsNullOrWhiteSpace(OriginalBroj) Then
                izraz = "(CD_ORGBROJ='" & OriginalBroj.Replace("'", "''") & "')"
            End If
            If String.IsNullOrWhiteSpace(izraz) Then
                izraz = "(CD_SIFRA='" & ZaSifru.Replace("'", "''") & "')"
            Else : izraz = izraz & "OR (CD_SIFRA='" & ZaSifru.Replace("'", "''") & "')"
            End If
            ' The rows are sorted by the Dobavljac column. puniCjenovnikDobavljacaDT is Nothing
            ' until PopulateGridCjenovnikaDobavljacaCallback stores it, and until then the Else
            ' branch clears the grid.
            dvCjeneKodDobavljaca = New DataView(puniCjenovnikDobavljacaDT, izraz, "Dobavljac", DataViewRowState.CurrentRows)
            Me.GCCjenDobav.DataSource = dvCjeneKodDobavljaca
        Else
            Me.GCCjenDobav.DataSource = Nothing
        End If
        'async
        Dim ZaDelegata As New ExecuteDelegat(AddressOf PopulateGridova_Nabavke_Cjenovnik_DrugiThread)
        ' BeginInvoke runs PopulateGridova_Nabavke_Cjenovnik_DrugiThread off the UI thread. The
        ' callback registered here has an empty body.
        ZaDelegata.BeginInvoke(nasID, ZaSifru, OriginalBroj, AddressOf PrikaziStvariZaArtikalCallBack, ZaDelegata)
        'async kraj
    End Sub
    Private Sub PrikaziStvariZaArtikalCallBack(ByVal rezultat As IAsyncResult)
    End Sub
    ''' <summary>
    ''' Runs on the delegate's thread. The purchase history gets its own thread, while the
    ''' ordered-so-far grid is marshalled back to the UI thread by the called method itself.
    ''' </summary>
    Private Sub PopulateGridova_Nabavke_Cjenovnik_DrugiThread(ByVal nasID As Integer, ByVal ZaSifru As String, ByVal OriginalBroj As String)
        PopulateGridNabavke_DrugiThread(ZaSifru, OriginalBroj)
        'ispuni grid x (Naručeno do sada)
        PopulateGrid_NarucenoDoSad_DrugiThread(nasID)
    End Sub
    ''' <summary>
    ''' Because GCNaruceno is a control, its DataSource may only be set on the UI thread. When
    ''' called from another thread, the method re-invokes itself through Invoke with nasID packed as
    ''' the single argument. It then shows only the dtStaX rows of this article, sorted by supplier.
    ''' </summary>
    Private Sub PopulateGrid_NarucenoDoSad_DrugiThread(ByVal nasID As Integer)
        If GCNaruceno.InvokeRequired Then
            Dim objekat As New PovratniDelegatGrida(AddressOf PopulateGrid_NarucenoDoSad_DrugiThread)
            Dim o(0) As Object
            o(0) = nasID
            GCNaruceno.Invoke(objekat, o)
        Else
            If dtStaX IsNot Nothing Then
                If dtStaX.Rows.Count > 0 Then
                    Dim DVX As New DataView(dtStaX, "NAS_ID=" & nasID, "NASX_DOBAV", DataViewRowState.CurrentRows)
                    Me.GCNaruceno.DataSource = DVX
                Else
                    Me.GCNaruceno.DataSource = Nothing
                End If
            Else
                Me.GCNaruceno.DataSource = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' A new li instance receives the code, the original number and a classServisiRM bound to this
    ''' form. Its PopulateGridova_Nabavke_Cjenovnik runs on a background thread, so the thread does
    ''' not keep the process alive. The reference is kept in populateThread.
    ''' </summary>
    Private Sub PopulateGridNabavke_DrugiThread(ByVal ZaSifru As String, ByVal OriginalBroj As String)
        Dim myLi As New li
        With myLi
            .Sifra = ZaSifru
            .OriginalBroj = OriginalBroj
            .ServisRM = New classServisiRM(Me, "NabavkaCjenovnici", Me.Name)
            populateThread = New Threading.Thread(AddressOf .PopulateGridova_Nabavke_Cjenovnik)
            populateThread.IsBackground = True
            populateThread.Name = "NabavkaCjenovniciThread"
            populateThread.Start()
        End With
    End Sub
    ''' <summary>
    ''' A missing dataset or a missing Nabavka table clears the grid instead of keeping another
    ''' article's history. Public: classServisiRM calls it late-bound (a Friend member is not found so).
    ''' </summary>
    Public Sub PopulateGridova_Nabavke_Cjenovnik_Callback(ByVal xDS As DataSet, ByVal sMsg As String)
        If xDS IsNot Nothing Then
            If xDS.Tables.Contains("Nabavka") Then
                GCNabavka.DataSource = xDS.Tables("Nabavka")
            Else
                GCNabavka.DataSource = Nothing
            End If
        Else
            GCNabavka.DataSource = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Starts the one-time load of the supplier price list on a background thread. The progress
    ''' indicator and hourglass stay on until PopulateGridCjenovnikaDobavljacaCallback turns them
    ''' off.
    ''' </summary>
    Private Sub PopulateCjenovnikDobavljacaASYNC()
        Dim myLj As New lj
        ProgresStanja.Visible = True
        SetHourGlass(True)
        'async
        With myLj
            .CjenovnikKlasa = New classCjenovnik(Me, "CjenovnikDobavljaca", Me.Name, 0)
            dobavGridThred = New Threading.Thread(AddressOf .PopulateGridCjenovnikaDobavljaca)
            dobavGridThred.IsBackground = True
            dobavGridThred.Name = "CjenovnikDobavljaca"
            dobavGridThred.Start()
        End With

    End Sub
    ''' <summary>
    ''' Stores the table only on the first successful delivery, meaning sMsg is "%" and no table is
    ''' cached yet. Later deliveries are ignored. CD_ID becomes the primary key. The progress
    ''' indicator and hourglass are reset whatever the outcome, so a failed load does not leave the
    ''' form busy.
    ''' </summary>
    Friend Sub PopulateGridCjenovnikaDobavljacaCallback(ByVal myDT As DataTable, ByVal sMsg As String)
        If puniCjenovnikDobavljacaDT Is Nothing Then
            If sMsg = "%" Then
                puniCjenovnikDobavljacaDT = myDT
                puniCjenovnikDobavljacaDT.PrimaryKey = New DataColumn() {puniCjenovnikDobavljacaDT.Columns("CD_ID")}
            End If
        End If
        SetHourGlass(False)
        ProgresStanja.Visible = False
    End Sub
    ''' <summary>
    ''' Ignored while isLoading is set. For a data row, the article's history, prices and ordered
    ''' quantities are refreshed. A DBNull original number is passed as an empty string, which
    ''' filters by code only. A negative handle, such as no row, clears the history and price grids
    ''' but leaves GCNaruceno as it was.
    ''' </summary>
    Private Sub GVSta_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVSta.FocusedRowChanged
        If Not isLoading Then
            Dim artikliView As ColumnView
            artikliView = Me.GVSta
            If artikliView.FocusedRowHandle >= 0 Then
                Dim ogBroj As String
                ogBroj = ""
                If Not IsDBNull(artikliView.GetFocusedRowCellValue(Me.colART_ORGBROJ)) Then
                    ogBroj = CStr(artikliView.GetFocusedRowCellValue(Me.colART_ORGBROJ))
                End If
                PopulateGridova_Nabavke_Cjenovnika_ASYNC(CInt(artikliView.GetFocusedRowCellValue(Me.colNAS_ID)), CStr(artikliView.GetFocusedRowCellValue(Me.colNAS_SIFRA)), ogBroj)
            Else
                Me.GCNabavka.DataSource = Nothing
                Me.GCCjenDobav.DataSource = Nothing
            End If
        End If

    End Sub
    ''' <summary>
    ''' Takes a supplier price for the focused article, but not for an archived order. The hit test
    ''' uses the current mouse position, so only a double-click on a data row (handle 0 or more)
    ''' opens the panel, with the supplier code and CD_NCNETO from that row.
    ''' </summary>
    Private Sub GCCjenDobav_DoubleClick(sender As Object, e As EventArgs) Handles GCCjenDobav.DoubleClick
        'PREUZIMANJE CIJENE CIJENOVNIKA DOBAVLJAČA
        If isArhivska Then
            Exit Sub
        End If
        Dim lView As GridView
        lView = Me.gvCjenDobav
        Dim info As GridHitInfo = lView.CalcHitInfo((TryCast(sender, Control)).PointToClient(MousePosition))
        If info.RowHandle >= 0 Then
            Dim myRow As DataRow
            myRow = lView.GetDataRow(info.RowHandle)
            If myRow IsNot Nothing Then
                ' isNew set to True makes UpisivanjeCijene_I_Kolicine propose the remaining
                ' quantity, and makes the save add a new supplier row instead of updating one.
                isNew = True
                Me.UpisivanjeCijene_I_Kolicine(CStr(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_SIFRA)), CStr(myRow("CD_DOBAVLJAC")), CDec(myRow("CD_NCNETO")), CDec(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_KOLICINA)), False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works like the price-list double-click, but the supplier is the purchase's RMZ_PARTNER and
    ''' the price is RMS_NC.
    ''' </summary>
    Private Sub GCNabavka_DoubleClick(sender As Object, e As EventArgs) Handles GCNabavka.DoubleClick
        'PREUZIMANJE CIJENE NABVAKE
        If isArhivska Then
            Exit Sub
        End If
        Dim lView As GridView
        lView = Me.GViewNabavka
        Dim info As GridHitInfo = lView.CalcHitInfo((TryCast(sender, Control)).PointToClient(MousePosition))
        If info.RowHandle >= 0 Then
            Dim myRow As DataRow
            myRow = lView.GetDataRow(info.RowHandle)
            If myRow IsNot Nothing Then
                isNew = True
                UpisivanjeCijene_I_Kolicine(CStr(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_SIFRA)), CStr(myRow("RMZ_PARTNER")), CDec(myRow("RMS_NC")), CDec(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_KOLICINA)), False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the detail dialog for the clicked article. NAS_KOLICINA and NAS_NARUCITI go straight
    ''' through CDec, so a DBNull in them would throw. The other three quantities go through
    ''' NullToNula.
    ''' </summary>
    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        Dim lView As GridView
        lView = Me.GVSta
        Dim info As GridHitInfo = lView.CalcHitInfo((TryCast(sender, Control)).PointToClient(MousePosition))

        If info.RowHandle >= 0 Then
            Dim myRow As DataRow
            myRow = lView.GetDataRow(info.RowHandle)
            If myRow IsNot Nothing Then
                DetaljiNarudzbeZaArtikal(myID, CInt(myRow("NAS_ID")), CStr(myRow("NAS_SIFRA")), CStr(myRow("ART_NAZIV")), CDec(myRow("NAS_KOLICINA")), CDec(myRow("NAS_NARUCITI")), NullToNula(myRow("NAS_PRENOS")), NullToNula(myRow("NAS_ZAOSTATAK")), NullToNula(myRow("NAS_ODBIJENO")))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the detail dialog modally, and Using disposes it once the dialog closes. Changes made
    ''' in the dialog come back through DetaljiNarudzbeCallback.
    ''' </summary>
    Private Sub DetaljiNarudzbeZaArtikal(ByVal NAZID As Integer, ByVal iId As Integer, ByVal Sifra As String, ByVal Naziv As String,
                                         ByVal Kolicina As Decimal,
                                         ByVal Naruciti As Decimal, ByVal ZaPrenos As Decimal, ByVal Zaostaci As Decimal, ByVal Odbijeno As Decimal)
        Using detaljiNar As New NarudzbeDobavZbirnaDetalji(isArhivska)
            With detaljiNar
                .myNASID = iId
                .myNAZID = NAZID
                .mySifra = Sifra
                .myNazivArtikla = Naziv
                .myKolicina = Kolicina
                .myNaruciti = Naruciti
                .myZaPrenos = ZaPrenos
                .myZaostaci = Zaostaci
                .myOdbijeno = Odbijeno
                .SifraCallback = New TriDecimalaIntegerDelegat(AddressOf DetaljiNarudzbeCallback)
                .ShowDialog()
            End With
        End Using
    End Sub

    ''' <summary>
    ''' Writes the dialog's transfer, rejected and backlog quantities into the GCSta row with this
    ''' NAS_ID. The search starts at handle 0. If no row matches (Int32.MinValue), nothing is
    ''' written. Exceptions are swallowed so that EndUpdate still balances BeginUpdate.
    ''' </summary>
    Private Sub DetaljiNarudzbeCallback(ByVal Prijenosnice As Decimal, ByVal Odbijeno As Decimal, ByVal Zaostaci As Decimal, ByVal nasID As Integer)
        Dim artikliView As ColumnView
        artikliView = Me.GCSta.FocusedView
        Dim FocusedRowHandle As Integer = 0
        artikliView.BeginUpdate()

        FocusedRowHandle = 0

        Try

            FocusedRowHandle = artikliView.LocateByValue(FocusedRowHandle, Me.colNAS_ID, nasID)


            If Not FocusedRowHandle = Int32.MinValue Then
                Me.GVSta.SetRowCellValue(FocusedRowHandle, Me.colNAS_PRENOS, Prijenosnice)
                Me.GVSta.SetRowCellValue(FocusedRowHandle, Me.colNAS_ODBIJENO, Odbijeno)
                Me.GVSta.SetRowCellValue(FocusedRowHandle, Me.colNAS_ZAOSTATAK, Zaostaci)
            End If
        Catch
        End Try


        artikliView.EndUpdate()
    End Sub
    ''' <summary>
    ''' Fills and opens the ordering panel. If the panel is already open, the call is ignored, so a
    ''' pending entry is never overwritten.
    ''' </summary>
    Private Sub UpisivanjeCijene_I_Kolicine(ByVal Sifra As String, ByVal Dobav As String, ByVal NC As Decimal, ByVal Kolicina As Decimal, ByVal saPrikazomDobavljaca As Boolean)
        If Me.gcNarucivanje.Visible Then
            Exit Sub
        End If
        ' Clearing the lookup while it is still visible fires EditValueChanged, which blanks
        ' lblDobavljac. It must therefore happen before lblDobavljac is set from Dobav.
        Me.GLEPartneri.EditValue = Nothing
        Me.GLEPartneri.Visible = saPrikazomDobavljaca
        Me.lblPrijedlogPartnera.Visible = saPrikazomDobavljaca
        Me.lbnSifraCjen.Text = Sifra
        Me.lblDobavljac.Text = Dobav
        Me.ceNC.EditValue = FMDec(NC, gNC)
        Me.lblNASID.Text = CStr(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_ID))
        Me.lblNazivArtiklaCjen.Text = CStr(Me.GVSta.GetFocusedRowCellValue(Me.colART_NAZIV))

        Dim ZaNarucit As Decimal
        ZaNarucit = 0D
        ZaNarucit = NullToNula(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_KOLICINA))
        Me.ceUkupnoNaruceno.EditValue = FMDec(ZaNarucit, gK)
        ' The processed amount is NAS_NARUCITI + NAS_PRENOS + NAS_ZAOSTATAK + NAS_ODBIJENO. For
        ' example, 30 + 10 + 5 + 5 = 50.
        ZaNarucit = NullToNula(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_NARUCITI)) + NullToNula(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_PRENOS)) + NullToNula(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_ZAOSTATAK)) + NullToNula(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_ODBIJENO))
        Me.cePotrebno.EditValue = FMDec(ZaNarucit, gK)
        'cjelokupna količina mi lagano
        If isNew Then
            ' A new entry proposes what is still open. With a total of 100 and 50 processed, the
            ' proposal is 50. Otherwise the Kolicina argument is shown.
            Me.ceKolicina.EditValue = FMDec(CDec(Me.ceUkupnoNaruceno.EditValue), gK) - FMDec(ZaNarucit, gK)
        Else
            Me.ceKolicina.EditValue = FMDec(Kolicina, gK)
        End If

        Me.gcNarucivanje.Visible = True
        Me.ceKolicina.Focus()
        Me.ceKolicina.SelectAll()
    End Sub
    Private Sub btnOtkazCjen_Click(sender As Object, e As EventArgs) Handles btnOtkazCjen.Click
        Me.gcNarucivanje.Visible = False
    End Sub
    ''' <summary>
    ''' Saves the panel's supplier, quantity and price. The last argument is True when an existing
    ''' line is edited. An empty or whitespace result means success, and any other text is shown as
    ''' a warning. The panel closes in both cases.
    ''' </summary>
    Private Sub btnSnimiCjen_Click(sender As Object, e As EventArgs) Handles btnSnimiCjen.Click
        Dim GRESKA As String
        GRESKA = classServisiRM.ZbirneNar_Narucivanje_Snimi(myID, CInt(Me.lblNASID.Text), 0, Me.lblDobavljac.Text, Me.lbnSifraCjen.Text, CDec(Me.ceKolicina.EditValue), CDec(Me.ceNC.EditValue), Not isNew)
        If String.IsNullOrWhiteSpace(GRESKA) Then
            Dim myNewDR As DataRow
            ' An empty StaX table can arrive without columns. The five columns used below are
            ' added then, so the new row and the NAS_ID filter have something to work on.
            If dtStaX.Rows.Count = 0 Then
                If Not dtStaX.Columns.Contains("NAS_ID") Then
                    dtStaX.Columns.Add("NAS_ID", GetType(System.Int32))
                    dtStaX.Columns.Add("NASX_DOBAV", GetType(System.String))
                    dtStaX.Columns.Add("NASX_KOLICINA", GetType(System.Decimal))
                    dtStaX.Columns.Add("P_NAZIV", GetType(System.String))
                    dtStaX.Columns.Add("NASX_NC", GetType(System.Decimal))
                End If
            End If
            If isNew Then
                myNewDR = dtStaX.NewRow()
                myNewDR("NAS_ID") = Me.lblNASID.Text
                myNewDR("NASX_DOBAV") = Me.lblDobavljac.Text
                myNewDR("NASX_KOLICINA") = FMDec(CDec(ceKolicina.EditValue), gK)
                ' The partner name is looked up by supplier code so that the ordered grid shows it
                ' without a reload.
                Dim myPartner As New classPartneri(Me.lblDobavljac.Text)
                myNewDR("P_NAZIV") = myPartner.Naziv
                myPartner.Dispose()
                myNewDR("NASX_NC") = FMDec(CDec(Me.ceNC.EditValue), gNC)
                dtStaX.Rows.Add(myNewDR)
            Else
                ' In edit mode, every row of this article with the same supplier code gets the new
                ' quantity and price.
                Dim drowX() As DataRow = dtStaX.Select("NAS_ID=" & Me.lblNASID.Text & " AND NASX_DOBAV='" & Me.lblDobavljac.Text & "'")
                For Each myNewDR In drowX
                    myNewDR("NASX_KOLICINA") = FMDec(CDec(ceKolicina.EditValue), gK)
                    myNewDR("NASX_NC") = FMDec(CDec(Me.ceNC.EditValue), gNC)
                    myNewDR.AcceptChanges()
                Next
            End If
            ' AcceptChanges leaves the local mirror unmodified, since the server already holds the
            ' change.
            dtStaX.AcceptChanges()
            Dim DVX As New DataView(dtStaX, "NAS_ID=" & Me.lblNASID.Text, "NASX_DOBAV", DataViewRowState.CurrentRows)

            Me.GCNaruceno.DataSource = DVX


            'update-ati ID
            Dim artikliView As ColumnView
            artikliView = Me.GCSta.FocusedView
            Dim FocusedRowHandle As Integer = 0
            artikliView.BeginUpdate()

            FocusedRowHandle = 0

            Try
                FocusedRowHandle = artikliView.LocateByValue(FocusedRowHandle, Me.colNAS_ID, CInt(Me.lblNASID.Text))
                If Not FocusedRowHandle = Int32.MinValue Then
                    Dim plusKol As Decimal
                    ' For a new line, NAS_NARUCITI grows by the entered quantity: 30 already
                    ' ordered plus 20 entered gives 50. For an edit, the value is replaced by the
                    ' total summary of colNASX_KOLICINA in the ordered grid that was just rebound.
                    plusKol = NullToNula(GVSta.GetRowCellValue(FocusedRowHandle, colNAS_NARUCITI))
                    If isNew Then
                        plusKol = FMDec(CDec(plusKol + ceKolicina.EditValue), gK)
                    Else
                        plusKol = CDec(colNASX_KOLICINA.SummaryItem.SummaryValue.ToString)
                        plusKol = FMDec(plusKol, gK)
                    End If
                    Me.GVSta.SetRowCellValue(FocusedRowHandle, Me.colNAS_NARUCITI, plusKol)
                End If
            Catch

            End Try

            artikliView.EndUpdate()
        Else
            WarningMessage(GRESKA)
        End If
        Me.gcNarucivanje.Visible = False

    End Sub
    ''' <summary>
    ''' Handles both ceKolicina and ceNC, so entering either editor selects its whole value.
    ''' SelectAll is called late-bound on sender.
    ''' </summary>
    Private Sub ceKolicina_GotFocus(sender As Object, e As EventArgs) Handles ceKolicina.GotFocus, ceNC.GotFocus
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Partners show Naziv and return Sifra. GLEPartneri_EditValueChanged copies that code into
    ''' lblDobavljac, which the save sends as the supplier.
    ''' </summary>
    Private Sub PopulateLookupPartnera()
        GLEPartneri.Properties.DataSource = classPartneri.PopulateLookupLINQ()

        GLEPartneri.Properties.DisplayMember = "Naziv"
        GLEPartneri.Properties.ValueMember = "Sifra"
    End Sub
    ''' <summary>
    ''' Opens the panel without a source row: no supplier, price 0, and the partner lookup shown so
    ''' a supplier can be picked. It does nothing for an archived order or for the two special
    ''' focused-row handles tested here.
    ''' </summary>
    Private Sub btnNasilnoNarucivanje_Click(sender As Object, e As EventArgs) Handles btnNasilnoNarucivanje.Click
        If isArhivska Then
            Exit Sub
        End If
        If Me.GVSta.FocusedRowHandle = Int32.MinValue Or Me.GVSta.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If
        isNew = True
        UpisivanjeCijene_I_Kolicine(CStr(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_SIFRA)), "", 0D, CDec(Me.GVSta.GetFocusedRowCellValue(Me.colNAS_KOLICINA)), True)
    End Sub
    ''' <summary>
    ''' Only when the lookup is shown, the chosen code becomes the supplier. When nothing is chosen,
    ''' CStr of Nothing leaves the label empty.
    ''' </summary>
    Private Sub GLEPartneri_EditValueChanged(sender As Object, e As EventArgs) Handles GLEPartneri.EditValueChanged
        If Me.GLEPartneri.Visible Then
            Me.lblDobavljac.Text = CStr(Me.GLEPartneri.EditValue)
        End If
    End Sub
End Class
