' A two-step wizard that works out how much of each material on the chosen work orders still has
' to be ordered and sends those quantities to a web service. In step 0 the user picks header rows
' in GCZagRN. Next then collects their RMZ_ID values into lsSta, and PopulateGridStavke merges the
' items of every picked order into dtSta. It adds the stock of mySklad as STANJE and the stock of
' the warehouse picked in LookUpSkladista as STANJE2. In step 1 the quantity option fills
' ZANARUCIT, and Next submits the rows above zero. myStep, lsSta and dtSta hold the wizard state
' that Back resets.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports LineWin.modPomocneFunkcije

Public Class NarudzbeDobavWizardRadN

    Dim NaslovForme As String
    ''' <summary>
    ''' Signature used with Invoke to hand the warehouse table to DisplayDataDelegatComboSkladista
    ''' on the form's thread.
    ''' </summary>
    Private Delegate Sub DataDelegat(ByVal myDT As DataTable)

    ''' <summary>
    ''' Wizard position: 0 is header selection, 1 is item quantities, and 2 is set after a
    ''' successful submit has closed the form.
    ''' </summary>
    Dim myStep As Short = 0
    ''' <summary>
    ''' mySklad is the warehouse whose stock fills STANJE, and myZagID is the header id sent with
    ''' the submitted quantities.
    ''' </summary>
    Friend myVD As Short, myVS As Short, mySklad As Short, myZagID As Integer = 0, myPartner As String = ""
    ''' <summary>
    ''' Disposed when the warehouse lookup is bound, if it is set by then.
    ''' </summary>
    Friend myDT As DataTable = Nothing
    ''' <summary>
    ''' dtZag backs the header grid. dtSta collects the merged items of every selected header and
    ''' also carries the STANJE, STANJE2 and ZANARUCIT columns.
    ''' </summary>
    Private dtZag As New DataTable, dtSta As New DataTable
    Friend myIsNew As Boolean = False

    Friend myCallBack As PopulateRMDelegat = Nothing
    ''' <summary>
    ''' _Konto is the first argument of the header query.
    ''' </summary>
    Friend myZagID2 As Integer = 0, mySklad2 As Integer = 0, _Konto As Short = 0

    Private trenutnoPravo As Short = 2
    ''' <summary>
    ''' RMZ_ID values of the selected headers, stored as strings and turned back into integers for
    ''' each item request.
    ''' </summary>
    Private lsSta As New List(Of String)
    ''' <summary>
    ''' True only while the Load handler runs.
    ''' </summary>
    Private isLoading As Boolean = True

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Order matters: captions first, then the headers, then the lookup. Binding the lookup selects
    ''' its first warehouse, which can raise EditValueChanged while dtSta is still empty.
    ''' </summary>
    Private Sub NarudzbeDobavWizardRadN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True
        Call Resursi()
        Call PopulateGridZaglavljaSinhronoRN()
        Call PopulateLookupSkladista()

        ' The item grid is laid over the header grid, so the two steps swap the same screen area
        ' by visibility alone.
        GCSta.Location = GCZagRN.Location
        GCSta.Size = GCZagRN.Size

        GCKolicina.Visible = False
        LookUpSkladista.Visible = False
        GCSta.Visible = False
        GCZagRN.Visible = True


        isLoading = False
    End Sub

    Private Sub Resursi()

        Me.Text = LR(3374, -1)      'Narudzbe-Dobav.R.Nalog
        NaslovForme = LR(3374, -1)      'Narudzbe-Dobav.R.Nalog
        Me.CancelButton = btnIzlaz

        colRMZ_SKLADISTE.Caption = LR(1040, -1)     'Magacin
        colRMZ_DOK.Caption = LR(369, -1)     'Doc
        colRMZ_DATDOK.Caption = LR(261, -1)     'Datum
        colRMZ_VN.Caption = LR(450, -1)     'VD Nal
        colRMZ_NALOG.Caption = LR(489, -1)     'Broj Naloga
        colRMZ_DATNALOG.Caption = LR(443, -1)     'Datum Naloga
        colRMZ_PodVD.Caption = LR(938, -1)     'Podvrsta
        colOBRJEDNAZIV.Caption = LR(934, -1)     'Obrad.Jed
        colRMZ_OBRJED.Caption = LR(934, -1) + "#"     'Obrad.Jed
        colRMZ_SKLADISTE2.Caption = LR(1040, -1) + " 2"   'Pomoćni Magacin
        colSkladisteNaziv2.Caption = LR(336, -1) + " 2"   '#na Mag
        colRMZ_POS_SMJENA.Caption = LR(1750, -1)    'Smjena
        colProizvodi.Caption = LR(2050, -1)    'Proizvodi
        colRMZ_PARTNER.Caption = LR(2034, -1)    'Klijent
        colPARTNERNAZIV.Caption = LR(495, -1)    'Naziv
        colRMZ_TKM.Caption = "TKV"
        colRMZ_DOKPRATECI.Caption = LR(579, -1) + " " + LR(451, -1)    'Otpremnica
        colRMZ_DATDOKPRATECI.Caption = LR(528, -1)    'Datum Otpremnice
        colOznaka.Caption = LR(526, -1)    'Oznaka
        colRMZ_REAL_UGOVORID.Caption = LR(2401, -1)    'Ugovor
        ' These three captions are literal text rather than LR lookups.
        colRMZ_ISPORUKA_NACIN.Caption = "Škart obračunat"
        colRMZ_FAKIZNOS.Caption = "EU prije škarta"
        colRMZ_FAKPOPUST.Caption = "EU porijeklo"
        colRMZ_NAPOMENA.Caption = LR(290, -1)    'Napomena

        colRMS_SIFRA.Caption = LR(181, -1)     'Sifra
        colART_KATBR.Caption = LR(340, -1)    'Kat.Br
        colART_NAZIV.Caption = LR(1118, -1)     'Naziv
        colART_GRUPA.Caption = LR(341, -1) + " #"     'Artikl grupa
        colAGP_NAZIV.Caption = LR(341, -1)     'Artikl grupa
        colART_JM.Caption = LR(338, -1)    'JM
        colRMS_IZLAZ.Caption = LR(929, -1)    'Kolicina
        colRMS_IZLAZNV.Caption = LR(741, -1)    'FC
        colRMS_NC.Caption = LR(1081, -1)    'Nabavna cijena
        colRMS_POREZ.Caption = LR(823, -1)    'fak.iznos
        colRMS_STATUS.Caption = LR(2637, -1)     'Vrsta stavke (ART,USL,KONT)
        colRMS_TARIFA.Caption = LR(200, -1)    'Tarifa
        colART_ZAMJENSKI.Caption = LR(2636, -1)    'Zamjenski
        colART_CARINSKATARIFA.Caption = LR(1649, -1)    'Carinska tarifa
        colRMS_POS_UDIOZAVODA.Caption = LR(306, -1)
        colRMS_UNESENIBARKOD.Caption = LR(3042, -1)    'Serijski
        colRMS_VPC.Caption = LR(1995, -1)    'VPC
        colRMS_IZLAZVPV.Caption = LR(2031, -1)    'VPV
        colSTANJE.Caption = LR(921, -1)    'Kolicina
        colSTANJE2.Caption = LR(921, -1) + " - 2"    'Kolicina
        colZANARUCIT.Caption = LR(3119, -1)    'Kolicina Naručiti

        'Dugmad
        btnIzlaz.Text = LR(56, 0)   'Izlaz
        btnNext.Text = LR(357, 0)   'Next >
        btnBack.Text = LR(163, -1)   'Back
        GCKolicina.Text = LR(921, -1) 'Kolicina...
    End Sub

    ''' <summary>
    ''' Loads warehouses, then binds them through Invoke. Load calls this on the form's thread, so
    ''' the Invoke runs the display method right away.
    ''' </summary>
    Private Sub PopulateLookupSkladista()
        Dim dtSklad As DataTable = classSklad.PopulateLookupSklad(0, -1)

        Dim d As New DataDelegat(AddressOf DisplayDataDelegatComboSkladista)
        Invoke(d, New Object() {dtSklad})
    End Sub

    ''' <summary>
    ''' Binds SKL_ID as the value and SKL_NAZIV as the text. The column is added on every call, so
    ''' this is meant to run once.
    ''' </summary>
    Private Sub DisplayDataDelegatComboSkladista(ByVal dtSklad As DataTable)
        'LookUpSkladista
        LookUpSkladista.Properties.DataSource = dtSklad
        LookUpSkladista.Properties.ValueMember = "SKL_ID"
        LookUpSkladista.Properties.DisplayMember = "SKL_NAZIV"
        Dim c As New LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        LookUpSkladista.Properties.Columns.Add(c)
        ' Selecting index 0 gives the lookup a value when at least one warehouse exists; on an
        ' empty list EditValue stays unset.
        If dtSklad.Rows.Count > 0 Then LookUpSkladista.ItemIndex = 0
        If myDT IsNot Nothing Then myDT.Dispose()
    End Sub


    Private Sub PopulateGridZaglavljaSinhronoRN()
        SetHourGlass(True)

        ' The three filters are passed as zero.
        Dim VD As Short = 0
        Dim konto As Short = 0
        Dim SKLAD As Short = 0

        dtZag = classRMZag.PopulateGridZagRN(_Konto, 95, VD, SKLAD, konto)

        GCZagRN.DataSource = dtZag

        GVZagRN.ClearSelection()
        ' Focuses the first header only when rows exist, since row handle 0 is invalid on an empty
        ' grid.
        If dtZag.Rows.Count > 0 Then GVZagRN.FocusedRowHandle = 0

        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Builds dtSta for step 1. If a service message or an exception stops it early, it returns
    ''' before the ZANARUCIT column is added, and btnNext uses that to detect the failure.
    ''' </summary>
    Private Sub PopulateGridStavke()
        If lsSta.Count > 0 Then
            Dim oStavke As New DataSet("Stavke")
            Dim srvData As New CloudRM.CloudRMClient
            Dim sPoruka As String = String.Empty
            srvData.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            srvData.ClientCredentials.UserName.Password = gAutoLoginPassword
            srvData.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Try

                ' One service call per selected header. Merge appends each result into dtSta, so
                ' two headers with 3 and 5 items give 8 rows.
                For i As Integer = 0 To lsSta.Count - 1
                    oStavke = srvData.PopulateGridRNSta(gFirmaGUID, 0, CInt(lsSta(i)), sPoruka)
                    If oStavke.Tables.Count > 0 Then
                        dtSta.Merge(oStavke.Tables(0))
                    End If
                    oStavke.Dispose()
                    ' A message from any header aborts the whole load. Rows merged before it stay
                    ' in dtSta until btnNext discards them.
                    If Not String.IsNullOrWhiteSpace(sPoruka) Then
                        srvData.Close()
                        ErrorMessage(sPoruka)
                        Exit Sub
                    End If
                Next
                srvData.Close()
            Catch ex As Exception
                srvData.Abort()
                GlobalServiceMessage(Me.Name & "-PopulateGridStaRN", ex.ToString)
                Exit Sub
            End Try

            Dim srvStanje As New CloudRMServisi4.CloudRMServisi4Client
            srvStanje.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            srvStanje.ClientCredentials.UserName.Password = gAutoLoginPassword
            srvStanje.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
            Try
                ' Stock of every article in mySklad as of now.
                oStavke = srvStanje.StanjeArtikalaSvihNaSkladistu(gFirmaGUID, mySklad, Now(), CStr(1))
                srvStanje.Close()
            Catch ex As Exception
                srvStanje.Abort()
                GlobalServiceMessage(Me.Name & "-PopulateStanje", ex.ToString)
                Exit Sub
            End Try

            ' New columns get a default of 0, so every existing row starts with STANJE, STANJE2
            ' and ZANARUCIT at zero.
            Dim pColD As DataColumn = New DataColumn("STANJE", GetType(System.Decimal))
            pColD.DefaultValue = 0D
            dtSta.Columns.Add(pColD)

            pColD = New DataColumn("STANJE2", GetType(System.Decimal))
            pColD.DefaultValue = 0D
            dtSta.Columns.Add(pColD)

            pColD = New DataColumn("ZANARUCIT", GetType(System.Decimal))
            pColD.DefaultValue = 0D
            dtSta.Columns.Add(pColD)

            dtSta.AcceptChanges()

            If oStavke.Tables.Count > 0 Then
                ' Keying the stock table on SIFRA lets Rows.Find match each item's RMS_SIFRA. This
                ' requires every SIFRA to appear only once in the stock result.
                oStavke.Tables(0).PrimaryKey = New DataColumn() {oStavke.Tables(0).Columns("SIFRA")}
                oStavke.AcceptChanges()

                Dim row2 As DataRow = Nothing
                For I As Integer = 0 To dtSta.Rows.Count - 1
                    row2 = oStavke.Tables(0).Rows.Find(dtSta.Rows(I)("RMS_SIFRA"))
                    If row2 IsNot Nothing Then
                        dtSta.Rows(I)("STANJE") = FMDec(CDec(row2("STANJE")), gK)
                    Else
                        dtSta.Rows(I)("STANJE") = FMDec(0, gK)
                    End If
                Next
                dtSta.AcceptChanges()
            End If

            ' Fills STANJE2 from the warehouse currently chosen in the lookup before the grid is
            ' bound.
            PopulateStanjeOdPomocnog()

            GCSta.DataSource = dtSta
            If dtSta.Rows.Count > 0 Then
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If
            ' oStavke now holds the stock result of mySklad, not the item data.
            oStavke.Dispose()


        Else
            ' With no selected headers the item grid is simply unbound.
            GCSta.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Refreshes only STANJE2 from the lookup's warehouse, matching on SIFRA the same way STANJE is
    ''' matched. ZANARUCIT keeps whatever the quantity option last computed.
    ''' </summary>
    Private Sub PopulateStanjeOdPomocnog()

        If LookUpSkladista.EditValue IsNot Nothing OrElse LookUpSkladista.EditValue > 0 Then
            Dim oStanje As New DataSet("Stanje2")
            Dim srv As New CloudRMServisi4.CloudRMServisi4Client
            srv.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            srv.ClientCredentials.UserName.Password = gAutoLoginPassword
            srv.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
            Try
                oStanje = srv.StanjeArtikalaSvihNaSkladistu(gFirmaGUID, CShort(LookUpSkladista.EditValue), Now(), CStr(1))
                srv.Close()
            Catch ex As Exception
                srv.Abort()
                GlobalServiceMessage(Me.Name & "-PopulateStanje", ex.ToString)
                Exit Sub
            End Try

            If oStanje.Tables.Count > 0 Then
                oStanje.Tables(0).PrimaryKey = New DataColumn() {oStanje.Tables(0).Columns("SIFRA")}
                oStanje.AcceptChanges()

                Dim row2 As DataRow = Nothing
                For I As Integer = 0 To dtSta.Rows.Count - 1
                    row2 = oStanje.Tables(0).Rows.Find(dtSta.Rows(I)("RMS_SIFRA"))
                    If row2 IsNot Nothing Then
                        dtSta.Rows(I)("STANJE2") = FMDec(CDec(row2("STANJE")), gK)
                    Else
                        ' Articles absent from this warehouse get 0 in STANJE2.
                        dtSta.Rows(I)("STANJE2") = FMDec(0, gK)
                    End If
                Next
                dtSta.AcceptChanges()
            End If
            oStanje.Dispose()
        End If


    End Sub


#Region "Button"
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Both steps call services, so the button does nothing unless the application is online.
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            Exit Sub
        End If

        If myStep = 0 Then
            If GVZagRN.SelectedRowsCount = 0 Then
                WarningMessage(LR(175, -1)) 'Niste odabrali niti jedan zapis.
                Exit Sub
            End If

            ' Walks the grid's row handles and keeps the RMZ_ID of each selected header.
            For i As Integer = 0 To GVZagRN.RowCount - 1
                If GVZagRN.IsRowSelected(i) Then lsSta.Add(CStr(GVZagRN.GetRowCellValue(i, "RMZ_ID")))
            Next

            PopulateGridStavke()
            ' A missing ZANARUCIT column means PopulateGridStavke stopped early. The partial table
            ' and the id list are dropped so the user stays on step 0 and can retry.
            If lsSta.Count > 0 AndAlso Not dtSta.Columns.Contains("ZANARUCIT") Then
                dtSta.Dispose()
                dtSta = New DataTable("Materijal")
                lsSta.Clear()
                Exit Sub
            End If
            ' Only a complete load moves the wizard on and swaps the header grid for the item
            ' grid, the lookup and the quantity options.
            myStep = 1
            GCKolicina.Visible = True
            LookUpSkladista.Visible = True
            GCSta.Visible = True
            GCZagRN.Visible = False
        ElseIf myStep = 1 Then
            Dim srvRM As New CloudRM6.CloudRM6Client
            srvRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            srvRM.ClientCredentials.UserName.Password = gAutoLoginPassword
            srvRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM6"))

            Dim sPoruka As String = String.Empty
            Try
                ' The table's own view (Mono's DataTableExtensions.AsDataView throws PlatformNotSupportedException).
                Dim myView As DataView = New DataView(dtSta)
                ' Only rows where something actually has to be ordered are sent. Rows clamped to 0
                ' by the quantity options are left out.
                myView.RowFilter = "ZANARUCIT > 0"
                Dim dsSta As New DataSet("ZaNarucit")
                dsSta.Tables.Add(myView.ToTable.Copy)
                sPoruka = srvRM.NarudzbeDob_RadniNalog(gFirmaGUID, myZagID, dsSta)
                srvRM.Close()

                ' A service message leaves the form open on step 1 so the quantities can be
                ' changed and sent again.
                If Not String.IsNullOrWhiteSpace(sPoruka) Then
                    ErrorMessage(sPoruka)
                    Exit Sub
                End If
            Catch ex As Exception
                srvRM.Abort()
                GlobalServiceMessage(Me.Name & "-KreiranjeStavki", ex.ToString)
                Exit Sub
            End Try
            ' The form closes only after a submit with no message or exception.
            Me.Close()
            myStep = 2
        End If
    End Sub

    ''' <summary>
    ''' From step 1, discards the items, the id list and the chosen quantity option, then shows the
    ''' header grid again. The warehouse lookup keeps its selection.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        If myStep <= 0 Then Exit Sub

        If myStep = 1 Then
            dtSta.Clear()
            dtSta.Dispose()
            dtSta = New DataTable("Materijal")
            GCSta.DataSource = Nothing
            lsSta.Clear()
            ' Clearing the option leaves no index selected, which the option handler treats as its
            ' Case Else.
            rgKolicinaNarudzbe.DeselectAll()
            GCKolicina.Visible = False
            LookUpSkladista.Visible = False
            GCSta.Visible = False
            GCZagRN.Visible = True
        End If
        myStep -= 1S
    End Sub
#End Region

    ''' <summary>
    ''' Changing the auxiliary warehouse reloads STANJE2 and rebinds the grid. Row 0 is selected and
    ''' focused when any rows exist.
    ''' </summary>
    Private Sub LookUpSkladista_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookUpSkladista.EditValueChanged

        Call PopulateStanjeOdPomocnog()

        GCSta.DataSource = dtSta
        If dtSta.Rows.Count > 0 Then
            GVSta.SelectRow(0)
            GVSta.FocusedRowHandle = 0
        End If
    End Sub

    ''' <summary>
    ''' Derives ZANARUCIT for every row from the chosen option, and never lets it go below zero.
    ''' Example: with RMS_IZLAZ 10, STANJE 4 and STANJE2 3, option 0 gives 10, option 1 gives 6 and
    ''' option 2 gives 3. If STANJE2 were 8, option 2 gives 10 - 4 - 8 = -2, which is clamped to 0.
    ''' </summary>
    Private Sub rgKolicinaNarudzbe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgKolicinaNarudzbe.SelectedIndexChanged
        Dim index As Integer = rgKolicinaNarudzbe.SelectedIndex
        Select Case index
            Case 0 'Tačna Količina opcija
                For I As Integer = 0 To dtSta.Rows.Count - 1
                    dtSta.Rows(I)("ZANARUCIT") = dtSta.Rows(I)("RMS_IZLAZ")

                    If dtSta.Rows(I)("ZANARUCIT") < 0 Then dtSta.Rows(I)("ZANARUCIT") = 0
                Next
            Case 1 'Iz Glavnog skladista oduzmi stanje
                For I As Integer = 0 To dtSta.Rows.Count - 1
                    dtSta.Rows(I)("ZANARUCIT") = dtSta.Rows(I)("RMS_IZLAZ") - dtSta.Rows(I)("STANJE")

                    If dtSta.Rows(I)("ZANARUCIT") < 0 Then dtSta.Rows(I)("ZANARUCIT") = 0
                Next
            Case 2 'Iz Glavnog skladista oduzmi stanje pa iz pomoćnog oduzmi stanje
                For I As Integer = 0 To dtSta.Rows.Count - 1
                    dtSta.Rows(I)("ZANARUCIT") = dtSta.Rows(I)("RMS_IZLAZ") - dtSta.Rows(I)("STANJE") - dtSta.Rows(I)("STANJE2")

                    If dtSta.Rows(I)("ZANARUCIT") < 0 Then dtSta.Rows(I)("ZANARUCIT") = 0
                Next
            ' With no option selected, for example after Back, ZANARUCIT is left as it is. Pending
            ' edits are accepted and the grid is rebound.
            Case Else
                dtSta.AcceptChanges()
                GCSta.DataSource = dtSta
        End Select

    End Sub
End Class
