' Sets up and loads the stocktaking form: the constructor fixes file paths, layout and number
' formats, and the Load handler fills the year lookup and the warehouse tree. Data flows from
' PopulateTLV, which reads the warehouses, to UpdateTLVThreadSafe. That method binds the tree,
' picks a warehouse into _Konto, and then calls Resursi and the async header load. Resursi reads
' _Konto, so _Konto must hold the current warehouse before each call. The shared isLoading flag
' keeps TLV_FocusedNodeChanged from reloading while the form is loading or closing. ButtonsEnabled
' first applies the display mode and then the user's rights, so rights can only disable buttons.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Partial Public Class InventuraForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Raised after the constructor has run, so the offline cache structure and the format strings
    ''' already exist.
    ''' </summary>
    Private Sub InventuraForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' With isLoading True, the focus move in UpdateTLVThreadSafe does not also start a load
        ' through TLV_FocusedNodeChanged.
        isLoading = True

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            Try
                ' In offline mode the cached RM data is merged into the offline cache from a copy
                ' of the stored table. Any error while merging is ignored, and loading continues.
                classRMOffLine.cachoRM.Merge(XML_Cache("RM").Copy)
            Catch ex As Exception

            End Try
        End If
        
        ' This first call sets the titles and captions from whatever _Konto holds at this point.
        ' UpdateTLVThreadSafe calls it again once a warehouse is focused.
        Call Resursi()
        ' Display mode 0 is the mode in which ButtonsEnabled allows editing. Any other value gives
        ' the read-only set of buttons.
        myPRIKAZ = 0
        Call PopulateCboGodina()
        Call PopulateTLV()

    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Both XML paths point into the user's Documents folder, one for each of the two Line_Inv
        ' files.
        putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_InvFaz.xml"
        putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_InvFas.xml"

        ' The default row colour is kept so that rows can later be reset to it.
        _DefBGColor = GVZag.Appearance.Row.BackColor

        TableLayout.Dock = DockStyle.Fill
        pnlZag.Location = New System.Drawing.Point(0, 0)
        pnlSta.Location = New System.Drawing.Point(0, 0)
        ' Both panels start at the origin with the full client size, so they overlap and fill the
        ' form.
        pnlZag.Size = New System.Drawing.Size(ClientSize.Width, ClientSize.Height)
        pnlSta.Size = New System.Drawing.Size(ClientSize.Width, ClientSize.Height)

        ' The offline cache structure is created only once. Later form instances reuse it.
        If classRMOffLine.cachoRM_Created = False Then
            classRMOffLine.CreateStructure()
        End If

        ' Precision comes from global digit counts. For example, gK = 3 gives the format "n3", so
        ' 1234.5678 shows as 1,234.568.
        colKnjigStanje.DisplayFormat.FormatString = "n" & CInt(gK)
        colInvStanje.DisplayFormat.FormatString = "n" & CInt(gK)
        colRMS_NC.DisplayFormat.FormatString = "n" & CInt(gNC)
        ceInvStanje.Properties.DisplayFormat.FormatString = "n" & CInt(gK)
        ceInvStanje.Properties.EditFormat.FormatString = "n" & CInt(gK)
        ' The edit mask and Precision use the same gK as the display format, so a typed quantity
        ' cannot have more decimals than are shown.
        ceInvStanje.Properties.Mask.EditMask = "n" & CInt(gK)
        ceInvStanje.Properties.Precision = CInt(gK)

        txtNC.Properties.DisplayFormat.FormatString = "n" & CInt(gNC)
        txtMarza.Properties.DisplayFormat.FormatString = "n" & CInt(gZ)
        ' The second margin field shows one more decimal than the first. For example, gZ = 2 gives
        ' "n2" for txtMarza and "n3" for txtMarzaPos.
        txtMarzaPos.Properties.DisplayFormat.FormatString = "n" & CInt(gZ + 1)
        txtVPC.Properties.DisplayFormat.FormatString = "n" & CInt(gZ)
        txtVisakKol.Properties.DisplayFormat.FormatString = "n" & CInt(gK)
        txtManjakKol.Properties.DisplayFormat.FormatString = "n" & CInt(gK)

        ' User settings load last, after the default formats have been applied.
        LoadUserSettings()
    End Sub

    Private Sub InventuraForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        ' The help topic is chosen by document type. Any other type opens no help.
        Select Case _vrstaDokumenta
            Case VrsteDokumenata.MaloprodajnaInventura
                HelpPoziv(1308)

            Case VrsteDokumenata.ProizvodnaInvetura
                HelpPoziv(1406)
            Case VrsteDokumenata.VeleprodajnaInventura
                HelpPoziv(1206)
        End Select

        ' Cancelling the event stops Windows Forms from entering its own help mode after the help
        ' has been shown.
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' The data tables are released when the form closes. dtSta and dtTLV are cleared of their rows
    ''' before they are disposed.
    ''' </summary>
    Private Sub NivelacijeForm_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If dtZag IsNot Nothing Then dtZag.Dispose()
        If dtSta IsNot Nothing Then
            dtSta.Clear()
            dtSta.Dispose()
        End If

        If dtTLV IsNot Nothing Then
            dtTLV.Clear()
            dtTLV.Dispose()
        End If

    End Sub

    Private Sub InventuraForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Setting the flag here stops focus changes in the tree during teardown from loading
        ' headers again.
        isLoading = True
    End Sub

    Private Sub InventuraForm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True AndAlso e.KeyCode = Keys.P Then
            Call Printaj(True)
        End If
    End Sub

    ''' <summary>
    ''' This method sets the wholesale price flag, the form title and the captions for the warehouse
    ''' in _Konto and its warehouse type. It can be called again each time the warehouse changes.
    ''' </summary>
    Private Sub Resursi()
        Dim row As DataRow

        ' If the warehouse is not found, SkladVPC is reset to 0.
        row = classSklad.cacheSklad.Rows.Find(_Konto)
        If row IsNot Nothing Then
            ' A null SKL_VPC value goes through NullToNula and is then converted, so the result is
            ' a number.
            SkladVPC = Convert.ToInt16(NullToNula(row.Item("SKL_VPC")))
        Else
            SkladVPC = 0
        End If

        ' In the production case the MPC and VPC fields keep whatever enabled state they had from
        ' the previous call.
        Select Case _vrstaSkladista
            Case VrsteSkladista.VeleprodajnoSkladiste
                NaslovForme = LR(1336)
                colRMZ_SKLADISTE.Caption = LR(1040)
                colNivelacija.Caption = LR(1316)
                lblTKM.Text = "TKV"
                colRMZ_TKM.Caption = "TKV"

                ' Only wholesale warehouses flagged SKL_VPC = 1 swap retail price entry for
                ' wholesale price entry. In every other case retail price entry is restored.
                If SkladVPC = 1 Then
                    ceMPC.Enabled = False
                    txtVPC.Enabled = True
                Else
                    ceMPC.Enabled = True
                    txtVPC.Enabled = False
                End If

            Case VrsteSkladista.MaloprodajnoSkladiste
                NaslovForme = LR(1337)
                colRMZ_SKLADISTE.Caption = LR(1041)
                colNivelacija.Caption = LR(1316)
                ceMPC.Enabled = True
                lblTKM.Text = "TKM"
                colRMZ_TKM.Caption = "TKM"

            Case VrsteSkladista.ProizvodnoSkladiste
                NaslovForme = LR(1338)
                colRMZ_SKLADISTE.Caption = LR(1040)
                colNivelacija.Caption = LR(1316)
                lblTKM.Text = "TKV"
                colRMZ_TKM.Caption = "TKV"

        End Select
        ' The title chosen by the warehouse type becomes the window text. The captions after this
        ' point do not depend on the type.
        Me.Text = NaslovForme
        colRMZ_DOK.Caption = LR(369)
        colRMZ_DATDOK.Caption = LR(261)
        colRMZ_VN.Caption = LR(171)
        colRMZ_NALOG.Caption = LR(455)
        colRMZ_DATNALOG.Caption = LR(443)
        colOBRJEDNAZIV.Caption = LR(934)
        colRMZ_OBRJED.Caption = LR(934) & "#"
        colRMZ_NAPOMENA.Caption = LR(290)


        colRMS_SIFRA.Caption = LR(181)
        colART_KATBR.Caption = LR(340)
        colART_NAZIV.Caption = LR(1118)
        colART_JM.Caption = LR(338)
        colART_GRUPA.Caption = LR(341) & " #"
        colAGP_NAZIV.Caption = LR(341)
        colRMS_TARIFA.Caption = LR(200)
        colRMS_POREZPOS.Caption = LR(823) & " %"
        colKnjigStanje.Caption = LR(2274)
        colInvStanje.Caption = LR(1344)
        colRMS_NC.Caption = LR(1208)
        colRMS_MPC.Caption = LR(1998)
        colVisak.Caption = LR(1895)
        colManjak.Caption = LR(1896)
        colRAZLIKA.Caption = LR(1348)
        colRMS_POS_PRINTORDER.Caption = LR(434)
        colRMS_UNESENIBARKOD.Caption = LR(3042)
        colRMS_POS_UDIOZAVODA.Caption = LR(1352)
        colRMS_FC.Caption = LR(1351)
        colRMS_MARZA.Caption = LR(1035)
        colRMS_VPC.Caption = LR(1995)
        colRMS_POREZ.Caption = LR(823)

        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)
        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)
        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)

        btnPrintInvListe.Caption = LR(1356)
        btnPrintInvListePopunjeno.Caption = LR(1356) & " (" & LR(1344) & ")"
        btnPrintRazlike.Caption = LR(2482)
        btnPrintRazlikeBarKod.Caption = LR(2482) & " (" & LR(339) & ")"
        btnPrintNivPoInventuri.Caption = LR(1354) & " - " & LR(1316)

        btnPrintLabele.Caption = LR(1459)
        btnIzlaz.Text = LR(56, 0)
        btnKnjizi.Text = LR(457, 0)
        btnPrintViskovi.Caption = LR(1895)
        btnPrintManjkovi.Caption = LR(1896)

        btnServisSpajanjeKolicina.Caption = LR(1902)
        btnServisDonosArtikala.Caption = LR(2358)

        btnServisExportDeklaracije.Caption = LR(1909)
        btnServisExportDeklaracijeKol.Caption = LR(2253)
        btnMobilniCitaci.Caption = LR(2152)

        btnSnimiIzgled.Caption = LR(61)
        btnDefaultIzgled.Caption = LR(62)
        btnServisIzPomDok.Caption = LR(2931)

        btnExportRazlikeCSV.Caption = "Export " & LR(1355) & " CSV"
        btnImportRazlikeCSV.Caption = "Import " & LR(1355) & " CSV"

        cm_new.Text = LR(2333)
        cm_NewTemp.Text = LR(409)
        cm_view.Text = LR(1189)
        cm_Brisi.Text = LR(159)
        cm_TKM.Text = LR(2833)

        '--------------
        GroupControl2.Text = LR(462)
        btnSnimiZag.Text = LR(162, 0)
        btnOtkaziZag.Text = LR(15, 0)
        lblBroj.Text = LR(444)
        lblDatum.Text = LR(445)
        lblObrJed.Text = LR(932)
        lblNapomena.Text = LR(290)


        '--------------
        btnSnimiSta.Text = LR(162, 0)
        btnOtkaziSta.Text = LR(15, 0)
        lblSifra.Text = LR(346)
        lblInvStanje.Text = LR(1344)
        lblNC.Text = LR(1208)
        lblMarza.Text = LR(1035)
        lblVPC.Text = LR(1995)
        lblPorez.Text = LR(823)
        lblMPC.Text = LR(1998)
        lblInvSaldo.Text = LR(1346)
        lblKnjigCijena.Text = LR(1351)
        lblKnjigStanje.Text = LR(1021)
        lblKnjigSaldo.Text = LR(1352)
        lblRazlika.Text = LR(1348)
        lblVisak.Text = LR(1895)
        lblManjak.Text = LR(1896)
        lblNivelacija.Text = LR(1316)
        cmSta_PrintLista.Text = LR(2814)

        '------------
        btnPopisDokumenata.Caption = LR(2555)

        colRAZLIKAZAG.Caption = LR(1348)

    End Sub

    ''' <summary>
    ''' Enables the buttons in two passes. The first pass follows the display mode and the row
    ''' counts of the header and item grids, and the second pass lowers them according to the user's
    ''' inventory rights.
    ''' </summary>
    Private Sub ButtonsEnabled()

        If myPRIKAZ = 0 Then

            btnNovoZaglavlje.Enabled = True
            btnImportRazlikeCSV.Enabled = True
            btnExportRazlikeCSV.Enabled = True

            ' Actions on headers and items need at least one header row. Printing, posting and
            ' declaration export need at least one item row.
            If GVZag.RowCount > 0 Then
                btnIzmjeniZaglavlje.Enabled = True
                btnServisDonosArtikala.Enabled = True
                btnServisSpajanjeKolicina.Enabled = True
                btnServisIzPomDok.Enabled = True
                btnNovaStavka.Enabled = True
                ' GL_PRO = 0 turns off mobile readers in both branches.
                If GL_PRO = 0 Then
                    btnMobilniCitaci.Enabled = False
                Else
                    btnMobilniCitaci.Enabled = True
                End If
            Else
                btnIzmjeniZaglavlje.Enabled = False
                btnServisDonosArtikala.Enabled = False
                btnServisSpajanjeKolicina.Enabled = False
                btnServisIzPomDok.Enabled = False
                btnNovaStavka.Enabled = False
                btnMobilniCitaci.Enabled = False
            End If
            If GVSta.RowCount > 0 Then
                btnIzmjeniStavku.Enabled = True
                btnPrint.Enabled = True
                btnKnjizi.Enabled = True
                btnServisExportDeklaracije.Enabled = True
                btnServisExportDeklaracijeKol.Enabled = True
            Else
                btnIzmjeniStavku.Enabled = False
                btnPrint.Enabled = False
                btnKnjizi.Enabled = False
                btnServisExportDeklaracije.Enabled = False
                btnServisExportDeklaracijeKol.Enabled = False
            End If

        Else

            ' In read-only mode nothing that changes data is enabled. Only printing and
            ' declaration export remain, and only when items exist.
            btnMobilniCitaci.Enabled = False
            btnKnjizi.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnServisDonosArtikala.Enabled = False
            btnServisSpajanjeKolicina.Enabled = False
            btnServisIzPomDok.Enabled = False
            ' The CSV import and export buttons are disabled in read-only mode.
            btnImportRazlikeCSV.Enabled = False
            btnExportRazlikeCSV.Enabled = False
            If GVSta.RowCount > 0 Then
                btnPrint.Enabled = True
                btnServisExportDeklaracije.Enabled = True
                btnServisExportDeklaracijeKol.Enabled = True
            Else
                btnPrint.Enabled = False
                btnServisExportDeklaracije.Enabled = False
                btnServisExportDeklaracijeKol.Enabled = False
            End If

        End If

        ' The rights are checked after the mode, so they only switch buttons off. For example,
        ' level 2 keeps New header and New item but blocks editing and the services, level 3
        ' changes nothing, and level 4 blocks only editing.
        If GetUser.UserRights(gFirmaGUID).Inventure < 2 Then
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnMobilniCitaci.Enabled = False
            btnServisDonosArtikala.Enabled = False
            btnServisSpajanjeKolicina.Enabled = False
            btnServisIzPomDok.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Inventure = 2 Then
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnServisDonosArtikala.Enabled = False
            btnServisSpajanjeKolicina.Enabled = False
            btnServisIzPomDok.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).Inventure = 3 Then
        ElseIf GetUser.UserRights(gFirmaGUID).Inventure = 4 Then
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False
        End If

        ' This runs last so the PRO check applies after the rights have been applied.
        Call ProvjeriProVerziju()

    End Sub

    Private Sub ProvjeriProVerziju()

        If GL_PRO = 0 Then
            btnMobilniCitaci.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the year lookup from scratch. The fixed journal row "Dnevnik" always comes first.
    ''' </summary>
    Private Sub PopulateCboGodina()
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()
        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))

        Dim rowS As DataRow = xDTGodine.NewRow
        rowS("DD") = "Dnevnik"
        rowS("Naziv") = LR(2098)
        xDTGodine.Rows.Add(rowS)

        ' Online, the years are read on a background thread, which calls DisplayDataGodine with
        ' the result. Offline, only the journal row is listed.
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim clsO As New classRMZag
            clsO.ClientForm = Me
            clsO.P09_RMZ_VD = _vrstaDokumenta
            clsO.CallClientCallback = New PravilaIzvodaDelegat(AddressOf DisplayDataGodine)
            GodineThread = New System.Threading.Thread(AddressOf clsO.PopulateCBOGodina)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()

        End If

        ' The lookup is bound straight away, so it shows the journal row until the background
        ' merge adds the years.
        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"

        ' Because of this flag, later calls do not add the Naziv column a second time.
        If bDodaoGodineKol = False Then
            Dim cc As New LookUpColumnInfo("Naziv", "Naziv", 70)
            cboGodina.Properties.Columns.Add(cc)
            bDodaoGodineKol = True
        End If

        ' The journal row is selected by default.
        cboGodina.EditValue = "Dnevnik"
    End Sub

    Friend Sub DisplayDataGodine(ByVal myDT As DataTable)
        ' xDTGodine has no primary key set here, so Merge appends the incoming year rows to it and
        ' does not match them against existing rows.
        xDTGodine.Merge(myDT)
    End Sub

    Private Sub PopulateTLV()

        ' Reads the warehouses of the current type for the tree.
        dtTLV = classSklad.PopulateSkladistaTLV(_vrstaSkladista, True, -1)

        ' If no warehouses are found, the user is warned and the main actions and year choice are
        ' disabled. The tree is then never bound.
        If dtTLV Is Nothing OrElse dtTLV.Rows.Count = 0 Then
            WarningMessage(LR(1395))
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

        dvTLV = dtTLV.DefaultView
        ' Sorting by ID sets the order in which the nodes appear in the bound tree.
        dvTLV.Sort = "ID"

        ' BeginInvoke queues the binding on the tree's UI thread. The binding therefore runs after
        ' the Load handler returns.
        TLV.BeginInvoke(New MethodInvoker(AddressOf UpdateTLVThreadSafe))

    End Sub

    Private Sub UpdateTLVThreadSafe()

        TLV.DataSource = dvTLV
        TLV.ExpandAll()

        ' With more than one node, focus moves one node down from where binding placed it. For
        ' example, two nodes after ExpandAll moves the focus to the second node.
        If TLV.AllNodesCount > 1 Then
            TLV.MoveNext()

            ' The rights and _Konto are set before Resursi runs, because Resursi looks up _Konto.
            Call PostaviPravo(TLV.FocusedNode.GetValue(TLVSKL_ID))
            _Konto = TLV.FocusedNode.GetDisplayText(TLVSKL_ID)
            Call Resursi()
            Call PopulateGridZagPrekoKlaseAsync()
        Else
            ' With one node or none, no warehouse is chosen. _Konto becomes -1, and the user gets
            ' no rights.
            _Konto = -1
            trenutnoPravo = PravaKorisnika.BezPrava
        End If

    End Sub

    Private Sub TLV_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged

        ' Focus changes are ignored while isLoading is True, which covers MoveNext during loading
        ' and node changes during closing.
        If isLoading = False Then
            ' The flag is left True here, so any further node change is ignored until isLoading is
            ' cleared again.
            isLoading = True
            _Konto = TLV.FocusedNode.GetDisplayText(TLVSKL_ID)
            Call Resursi()
            Call PostaviPravo(TLV.FocusedNode.GetValue(TLVSKL_ID))
            Call PopulateGridZagPrekoKlaseAsync()
        End If

    End Sub


End Class
