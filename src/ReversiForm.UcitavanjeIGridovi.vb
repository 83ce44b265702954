' Partial form code that sets up a stock-transfer document screen and loads its header grid. The
' constructor fixes layout paths, panel sizes and number formats, and the Load handler fills the
' captions and combo boxes before loading the warehouse tree. When the tree binds, its second
' node's warehouse becomes the current account, and the header grid is filled on a background
' thread whose result comes back through a callback that re-binds the grid on the UI thread.
' Button states are recomputed after each grid load from the view mode, the row counts and the
' user's rights. The isLoading flag is shared across these steps to hold back events.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars
Imports DevExpress.Office.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Partial Public Class ReversiForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each entry starts with its own index and a dot (0. to 4.), so the leading digit lines up
    ''' with the entry's position in the array.
    ''' </summary>
    Dim nizIsporukeStatus() As String = {"0." + LR(1152), "1." + LR(1153), "2." + LR(1154), "3." + LR(2343), "4." + LR(1155)}
    ''' <summary>
    ''' Uses the same index-and-dot prefix as the delivery-status array, from 0 for the general type
    ''' to 4.
    ''' </summary>
    Dim nizVrsteReversa() As String = {"0.Opšti Revers", "1.Revers za ovlašteni servis", "2.Revers za reklamaciju robe", "3.Revers za transport robe", "4.Revers za reklamaciju servisa"}
    ''' <summary>
    ''' Empty here. The constructor sets this and the next field to files in the user's Documents
    ''' folder, and the header and item layout files go there.
    ''' </summary>
    Dim putDoXMLFaz As String = ""
    Dim putDoXMLFas As String = ""

    Private Sub ReversiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Stays True until the header grid callback sets it back to False, so event handlers can
        ' skip work while the form is still filling.
        isLoading = True
        Resursi()
        myPRIKAZ = modConstants.VrstePrikazaEnum.AzuriranjeZaglavlja

        ' The year combo must be filled before the tree loads, because the header load that the
        ' tree triggers reads cboGodina.EditValue. Here that value is set to "Dnevnik" first.
        PopulateCboGodina()
        PopulateCboNacinIsporuke()
        PopulateCboStatusIsporuke()
        PopulateCboVrsteReversa()

        ' The tree binding is deferred with BeginInvoke, so the header load starts only after this
        ' handler returns.
        PopulateTLV()

    End Sub
    Public Sub New()

        InitializeComponent()

        ' Both paths are fixed before LoadUserSettings runs on the next lines.
        putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Line_RevZag.xml"
        putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Line_RevSta.xml"


        LoadUserSettings() '  ucitaj spremljene vrijednosti layouta
        ' The default row background is captured after saved settings are applied, so it reflects
        ' the loaded layout.
        _DefBGColor = Me.GVZag.Appearance.Row.BackColor

        ' Both panels sit at the origin and fill the whole client area, so they overlap, and which
        ' one is shown decides the visible editor.
        pnlZag.Location = New Point(0, 0)
        pnlSta.Location = New Point(0, 0)

        pnlZag.Size = New System.Drawing.Size(ClientSize.Width, ClientSize.Height)
        pnlSta.Size = New System.Drawing.Size(ClientSize.Width, ClientSize.Height)

        ' The quantity column and the quantity editor share one decimal count, and the price
        ' column and the price editor share another. Changing one of the pair without the other
        ' makes the grid and the editor round differently.
        colRES_KOLICINA.DisplayFormat.FormatString = "n" & gK
        colRES_VPC.DisplayFormat.FormatString = "n" & gZ

        ceIzlaz.Properties.DisplayFormat.FormatString = "n" & gK
        ceIzlaz.Properties.EditFormat.FormatString = "n" & gK
        ' The edit mask is set separately from the display and edit formats, so typed input is
        ' limited to the same number of decimals.
        CType(ceIzlaz.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gK
        ceIzlaz.Properties.Precision = gK

        ceVPC.Properties.DisplayFormat.FormatString = "n" & gZ
        ceVPC.Properties.EditFormat.FormatString = "n" & gZ
        CType(ceVPC.Properties, RepositoryItemTextEdit).Mask.EditMask = "n" & gZ
        ceVPC.Properties.Precision = gZ

    End Sub

    Private Sub ReversiForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Each table is checked for Nothing because loading can fail or stop before a table is
        ' assigned.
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

    Private Sub ReversiForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Setting the flag during closing keeps control events that fire while the form is torn
        ' down from running their handlers.
        isLoading = True ' sprecava eventove 
    End Sub

    Private Sub ReversiForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+P prints directly, with the same arguments each time.
        If e.Control AndAlso e.KeyCode = Keys.P Then
            Printaj(True, False)
        End If
    End Sub

    Private Sub Resursi()

        ' The title and the warehouse column caption depend on the warehouse type. A type not
        ' listed here leaves NaslovForme unchanged.
        Select Case _vrstaSkladista
            Case VrsteSkladista.VeleprodajnoSkladiste
                NaslovForme = LR(3216) & " - " & LR(73)
                colREZ_SKLADISTE.Caption = LR(1040)
            Case VrsteSkladista.MaloprodajnoSkladiste
                NaslovForme = LR(3216) & " - " & LR(86)
                colREZ_SKLADISTE.Caption = LR(1041)
            Case VrsteSkladista.ProizvodnoSkladiste
                NaslovForme = LR(3216) & " - " & LR(88)
                colREZ_SKLADISTE.Caption = LR(1040)
        End Select

        Me.Text = NaslovForme

        ' Makes the Escape key trigger the exit button.
        Me.CancelButton = btnIzlaz

        colREZ_DOK.Caption = LR(369)
        colREZ_DATDOK.Caption = LR(261)
        colREZ_DOKPRATECI.Caption = LR(1250)
        colREZ_PodVD.Caption = LR(938)


        colOBRJEDNAZIV.Caption = LR(934)
        ' Captions come in pairs: the column whose caption ends in "#" and the matching column
        ' without it share the same base text.
        colREZ_OBRJED.Caption = LR(934) & "#"
        colREZ_PARTNER.Caption = LR(495) & "#"
        colPartnerNaziv.Caption = LR(495)

        colREZ_OVLASTENISERVIS.Caption = LR(3217) & "#"
        colOVLASTENISERVISNAZIV.Caption = LR(3217)

        colREZ_PRIMALACOPIS.Caption = LR(686)
        colREZ_PRIMALAC.Caption = LR(686) & "#"


        colREZ_ISPORUKA_NACIN.Caption = LR(1147)
        colREZ_ISPORUKA_STATUS.Caption = LR(462)
        colREZ_ISPORUKA_BROJ.Caption = LR(1148)
        colREZ_ISPORUKA_BESPLATNA.Caption = LR(947)

        colISPORUKA_NACIN.Caption = LR(1147)
        colISPORUKA_STATUS.Caption = LR(462)

        colREZ_DPO.Caption = LR(3218)
        colREZ_DATDOKPRATECI.Caption = LR(2027)

        ' A few captions are fixed text instead of the LR lookups used elsewhere, so they do not
        ' change with the other captions.
        colREZ_Datum_vrijeme.Caption = "Datum zaključenja"

        colREZ_NAPOMENA.Caption = LR(290)
        colREZ_NAPOMENA2.Caption = LR(290) & " 2"

        colREZ_VD.Caption = "Vrsta Reversa"
        colTIPPARTNERA.Caption = "Vrsta Reversa"

        colRES_SIFRA.Caption = LR(181)
        colART_KATBR.Caption = LR(340)
        colRES_SIFRAOPIS.Caption = LR(1118)
        colART_GRUPA.Caption = LR(341) & " #"
        colAGP_NAZIV.Caption = LR(341)
        colART_JM.Caption = LR(338)

        colRES_VPV.Caption = LR(2031)
        colRES_VPC.Caption = LR(1995)

        colRES_MPC.Caption = LR(1998)

        colRES_STATUS.Caption = LR(2637)
        colRES_ROK.Caption = LR(1663)
        colRES_KOLICINA.Caption = LR(929)
        colRES_MPV.Caption = LR(2032)
        colRES_GARANCIJA.Caption = LR(345)
        colRES_SERBR.Caption = LR(1273)


        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)

        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)

        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)
        btnKnjizi.Text = LR(1413, 0)
        btnIzlaz.Text = LR(56, 0)

        btnPrintPovrat.Caption = "Slanje na servis"
        btnPrintDOA.Caption = "DOA Obrazac"
        btnPrintDAP.Caption = "DAP Obrazac"
        btnPrintTransportniNalog.Caption = "Transportni Nalog"
        btnServisKopiranjeDokumenta.Caption = LR(1849)

        btnSnimiIzgledForme.Caption = LR(61)
        btnVratiIzgled.Caption = LR(62)

        GroupControl2.Text = LR(462)
        cm_Kopiranje.Text = LR(1849)

        pnlZag.Text = LR(1856)
        lblBroj.Text = LR(444)
        lblDatum.Text = LR(445)

        lblObrJed.Text = LR(932)
        lblPrimalac.Text = LR(686)
        lblKupac.Text = LR(495)

        lblNapomena.Text = LR(290)
        lblNapomena2.Text = LR(290) & " 2"

        lblPodVD.Text = LR(938)
        btnSnimiZag.Text = LR(162, 0)
        btnOtkaziZag.Text = LR(15, 0)

        lblDPO.Text = LR(3218)
        lblOvlasteniServis.Text = LR(3217)
        lblOtpremnica.Text = LR(1250)
        lblDatumOtpreme.Text = LR(2027)

        lblVrstaReversa.Text = "Vrsta Reversa"
        gcIsporuke.Text = LR(1149)
        lblNacinIsporuke.Text = LR(1147)
        lblStatusIsporuke.Text = LR(462)
        ceBesplatnaIsporuka.Text = LR(947)
        lblBrojIsporuke.Text = LR(1148)

        btnSnimiSta.Text = LR(162, 0)
        ' The doubled ampersand shows one literal "&" in the caption instead of being read as a
        ' mnemonic marker.
        btnSnimiStaZatvori.Caption = LR(162, 0) & " && " & LR(244)

        btnOtkaziSta.Text = LR(15, 0)
        lblSifra.Text = LR(346)

        lblNazivArtikla.Text = LR(336)

        lblIzlaz.Text = LR(929)
        lblCijenaBez.Text = LR(1995)
        lblPorez.Text = LR(823)
        lblCijenaSa.Text = LR(1998)
        lblSerBr.Text = LR(1273)

        lblRokTrajanja.Text = LR(1663)
        lblGarancija.Text = LR(345)
        lblDodatniOpis.Text = LR(634)
        lblTarifa.Text = LR(200)
        lblPorezPos.Text = LR(823) & " % "

    End Sub

    Private Sub PopulateTLV()
        dtTLV = classSklad.PopulateSkladistaTLV(_vrstaSkladista, True, -1)

        ' With no warehouses returned, the form warns and turns off every action and the year
        ' combo. It exits before dvTLV is set, so the tree is never bound.
        If dtTLV Is Nothing OrElse dtTLV.Rows.Count = 0 Then
            WarningMessage(LR(1395))
            btnNovaStavka.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnPrint.Enabled = False
            btnServisi.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            cboGodina.Enabled = False
            btnKnjizi.Enabled = False
            Exit Sub
        End If
        dvTLV = dtTLV.DefaultView
        ' Sorting by ID fixes the node order, and that order decides which node
        ' UpdateTLVThreadSafe focuses.
        dvTLV.Sort = "ID"

        TLV.BeginInvoke(New MethodInvoker(AddressOf UpdateTLVThreadSafe))
    End Sub

    Private Sub UpdateTLVThreadSafe()
        TLV.DataSource = dvTLV

        TLV.ExpandAll()
        ' With more than one node, MoveNext moves focus from the first node to the second, and
        ' that node's ID sets the rights and the account. With one node or none, the account
        ' becomes -1 and the user gets no view right, so no headers are loaded.
        If TLV.AllNodesCount > 1 Then
            TLV.MoveNext()
            PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))
            ' The account is taken from the node's display text, not its value, so the header
            ' query receives what the tree shows.
            _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
            PopulateGridZagPrekoKlaseAsync()
            PopulateMRUPodVD()
        Else
            _Konto = -1
            trenutnoPravo = modConstants.PravaKorisnika.Nema_pravo_pregleda
        End If

    End Sub

    Private Sub PopulateCboGodina()

        ' Columns and rows are cleared first so a repeated call does not add duplicate columns to
        ' the table.
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()

        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))

        Dim newRow = xDTGodine.NewRow

        ' The "Dnevnik" row is always added first and is the combo's starting value. Later rows
        ' come only from the online lookup.
        newRow("DD") = "Dnevnik"
        newRow("Naziv") = LR(2098)

        xDTGodine.Rows.Add(newRow)

        ' Online, the year list is fetched on a background thread that hands its table to
        ' DisplayDataGodine. Offline, the combo holds only the "Dnevnik" row.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim Godine As New classRMRevZag
            Godine.CallClientCallback = AddressOf DisplayDataGodine
            GodineThread = New System.Threading.Thread(AddressOf Godine.PopulateCBOGodina)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()
        End If

        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"

        ' The flag keeps the lookup column from being added again when the combo is repopulated.
        If bDodaoGodineKol = False Then
            Dim novaKolona As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70)
            cboGodina.Properties.Columns.Add(novaKolona)

            bDodaoGodineKol = True
        End If

        cboGodina.EditValue = "Dnevnik"
    End Sub

    Friend Sub DisplayDataGodine(myDT As DataTable)
        ' A form whose window is gone (closed before the years came) takes them here, as before.
        If cboGodina.InvokeRequired AndAlso cboGodina.IsHandleCreated Then
            Try
                cboGodina.BeginInvoke(New Action(Of DataTable)(AddressOf DisplayDataGodine), myDT)
                Exit Sub
            Catch ex As InvalidOperationException
            End Try
        End If
        ' Merge adds the fetched rows to the table already bound to the combo, so the initial
        ' "Dnevnik" row stays.
        xDTGodine.Merge(myDT)
    End Sub

    Private Sub ButtonsEnabled()
        ' In header-edit mode, header actions need at least one header row, and edit, print and
        ' posting need at least one item row. In any other mode only printing stays possible, and
        ' only when items exist.
        If myPRIKAZ = VrstePrikazaEnum.AzuriranjeZaglavlja Then
            btnNovoZaglavlje.Enabled = True

            If GVZag.RowCount > 0 Then
                btnIzmjeniZaglavlje.Enabled = True
                btnServisKopiranjeDokumenta.Enabled = True
                btnNovaStavka.Enabled = True
            Else
                btnIzmjeniZaglavlje.Enabled = False
                btnServisKopiranjeDokumenta.Enabled = False
                btnNovaStavka.Enabled = False
            End If

            If GVSta.RowCount > 0 Then
                btnIzmjeniStavku.Enabled = True
                btnPrint.Enabled = True
                btnKnjizi.Enabled = True ' moze kjiziti ako ima stavki
            Else
                btnIzmjeniStavku.Enabled = False
                btnPrint.Enabled = False
                btnKnjizi.Enabled = False
            End If
        Else
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False

            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnKnjizi.Enabled = False

            If GVSta.RowCount > 0 Then
                btnPrint.Enabled = True
            Else
                btnPrint.Enabled = False
            End If
        End If

        ' The rights checks run after the mode checks, so they can only turn buttons off, never
        ' back on. Below view level, all create and edit actions are off. At the three listed
        ' levels, only the edit buttons are off.
        If GetUser.UserRights(gFirmaGUID).Predracuni < PravaKorisnika.Pravo_pregleda Then ' ako nema pravo pregela sve zabraniti
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnServisKopiranjeDokumenta.Enabled = False
        Else
            If GetUser.UserRights(gFirmaGUID).Predracuni = PravaKorisnika.Pravo_pregleda Then
                btnIzmjeniZaglavlje.Enabled = False
                btnIzmjeniStavku.Enabled = False
            ElseIf GetUser.UserRights(gFirmaGUID).Predracuni = PravaKorisnika.Pravo_registracije_bez_mogucnosti_ispravke Then ' ako ce biti
                btnIzmjeniZaglavlje.Enabled = False
                btnIzmjeniStavku.Enabled = False
            ElseIf GetUser.UserRights(gFirmaGUID).Predracuni = PravaKorisnika.Pravo_datum_dokumenta_PP_PR_otpremnica_RN Then ' ako ce biti
                btnIzmjeniZaglavlje.Enabled = False
                btnIzmjeniStavku.Enabled = False
            End If

        End If

        ProvjeriProVerziju()
    End Sub

    Private Sub ProvjeriProVerziju()
        Dim gPRO = GL_PRO
    End Sub


    Private Sub lblObrJed_Click(sender As Object, e As EventArgs) Handles lblObrJed.Click
        ' The picker is modal, and its choice arrives through ObrJedCallBack. Using disposes the
        ' form after Close.
        Using ofrm = New ObrJedForm
            ofrm.SetObrJedCallBack = AddressOf ObrJedCallBack
            ofrm.VrstaPoziva = VrstaPozivaEnum.Sifra
            ofrm.PosiljalacVrijednost = ""

            ofrm.ShowDialog(Me)
            ofrm.Close()
        End Using
    End Sub

    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        ' The index tells NapomeneCallBack which note box gets the chosen text: 0 for the first, 1
        ' for the second.
        trenutnaNapomena = 0 ' saad Napomena
        Using ofrm = New NapomeneForm
            ofrm.SetNapomeneCallBack = AddressOf NapomeneCallBack
            ofrm.VrstaPoziva = VrstaPozivaEnum.Sifra

            ofrm.ShowDialog(Me)
            ofrm.Close()
        End Using
    End Sub

    Private Sub lblNapomena2_Click(sender As Object, e As EventArgs) Handles lblNapomena2.Click
        trenutnaNapomena = 1 ' saad Napomena2
        Using ofrm = New NapomeneForm
            ofrm.SetNapomeneCallBack = AddressOf NapomeneCallBack
            ofrm.VrstaPoziva = VrstaPozivaEnum.Sifra
            ofrm.ShowDialog(Me)
            ofrm.Close()
        End Using
    End Sub

    Private Sub NapomeneCallBack(donesenaNapomena As String)
        If trenutnaNapomena = 0 Then  'napomena
            ' Empty or whitespace-only text is replaced. Otherwise the chosen note goes on a new
            ' line: "A" with "B" gives "A", CRLF, "B".
            If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
                txtNapomena.Text = donesenaNapomena
            Else
                txtNapomena.Text = txtNapomena.Text & vbCrLf & donesenaNapomena
            End If
        Else
            If String.IsNullOrWhiteSpace(txtNapomena2.Text) Then
                txtNapomena2.Text = donesenaNapomena
            Else
                txtNapomena2.Text = txtNapomena2.Text & vbCrLf & donesenaNapomena
            End If
        End If

    End Sub

    Private Sub txtZaglavlje_GotFocus(sender As Object, e As EventArgs) Handles _
        txtBroj.GotFocus,
        deDatum.GotFocus,
        txtNapomena.GotFocus, txtNapomena2.GotFocus,
        txtOtpremnica.GotFocus,
        deDatumOtpreme.GotFocus, deDPO.GotFocus,
        txtObrJed.GotFocus,
        MRUPodVD.GotFocus

        ' The call is late-bound on Object, so every control in the Handles list must expose
        ' SelectAll.
        sender.SelectAll()
    End Sub

    Private Sub cm_kopiranje_Click(sender As Object, e As EventArgs) Handles cm_Kopiranje.Click
        KopiranjeDokumentaServis()
    End Sub

    Private Sub PopulateGridZagPrekoKlaseAsync()

        ' The mode comes from the combo value: "Dnevnik" gives 0 with the year and unit both 0. A
        ' non-numeric value such as "7-3" gives mode 1, year 7 and unit 3. A numeric value such as
        ' 3 gives mode 2, year 0 and unit 3.
        Dim gm As Short        'Godine vs mjeseci  0-dnevnik 
        SetHourGlass(True)

        Dim god As Short       'Godina
        Dim pod As Short       'Poslovna jedinica
        If cboGodina.EditValue = "Dnevnik" Then 'Godina
            gm = 0
            god = 0
            pod = 0
        Else
            If Not IsNumeric(cboGodina.EditValue) Then
                gm = 1
                ' A non-numeric value with no dash, or with a non-numeric part, makes this split
                ' or the CShort conversions throw.
                Dim SPLIT As String() = cboGodina.EditValue.ToString.Split(CChar("-"))
                god = CShort(SPLIT(0).ToString)
                pod = CShort(SPLIT(1).ToString)
            Else
                gm = 2
                god = 0
                pod = CShort(cboGodina.EditValue)
            End If
        End If

        ' Any earlier loader is disposed and its thread aborted first, so an older result cannot
        ' come back after a newer request.
        If clAsync IsNot Nothing Then clAsync.Dispose()
        If (populateThread IsNot Nothing AndAlso populateThread.IsAlive) Then populateThread.Abort()

        clAsync = New classRMRevSnimiZagAsync(Me, Me.Name, "Zag")
        ' The lambda captures the current account, mode, unit and year when the thread is created.
        populateThread = New System.Threading.Thread(Sub() clAsync.PopulateGridZaglavlja(_Konto, myPRIKAZ, gm, pod, god))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()

    End Sub

    Friend Sub PopulateGridZagPrekoKlaseCallBack(myDT As DataTable, msg As String)
        ' Clearing the flag here ends the loading phase that ReversiForm_Load started.
        isLoading = False
        dtZag = myDT

        ' BeginInvoke moves the binding onto the grid's thread, so this callback can be called
        ' from the background loader.
        GCZag.BeginInvoke(New MethodInvoker(AddressOf UpdateGridZagThreadSafe))

    End Sub

    Private Sub UpdateGridZagThreadSafe()
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            ' The first row is focused and selected so the rights check on the next line has a row
            ' to read its warehouse from.
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        If GVZag.FocusedRowHandle >= 0 Then PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_SKLADISTE))

        If clAsync IsNot Nothing Then clAsync.Dispose()

        ButtonsEnabled()
        ' Turns off the hourglass that PopulateGridZagPrekoKlaseAsync turned on.
        SetHourGlass(False)

    End Sub

    Private Sub PopulateGridZaglavljaSinhrono()
        Dim gm As Short        'Godine vs mjeseci  0-dnevnik 
        Dim god As Short       'Godina 
        Dim pod As Short       'Poslovna jedinica
        SetHourGlass(True)
        If cboGodina.EditValue = "Dnevnik" Then 'Godina
            gm = 0
            god = 0
            pod = 0
        Else
            If Not IsNumeric(cboGodina.EditValue) Then
                gm = 1
                Dim SPLIT As String() = cboGodina.EditValue.ToString.Split(CChar("-"))
                god = CShort(SPLIT(0).ToString)
                pod = CShort(SPLIT(1).ToString)
            Else
                gm = 2
                god = 0
                pod = CShort(cboGodina.EditValue)
            End If
        End If

        ' Unlike the async path, this passes a fixed 0 instead of myPRIKAZ and runs on the calling
        ' thread, so the UI waits for the query. It also skips PostaviPravo.
        dtZag = classRMRevZag.PopulateGridZaglavlja(CStr(_Konto), 0, gm, pod, god)

        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ButtonsEnabled()

        SetHourGlass(False)
    End Sub


End Class
