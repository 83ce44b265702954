' Sets up part of the work-order form: the texts of its columns, buttons, menu items and labels,
' the warehouse tree and year picker it loads at start, and which actions are enabled. PopulateTLV
' loads the warehouses the user may use and hands the bound view to UpdateTLVThreadSafe on the
' tree's thread, which picks the first usable warehouse and starts loading headers and combo
' boxes. PopulateCboGodina fills xDTGodine with a fixed first row and, when online, merges more
' rows through a background thread and DisplayDataGodine. ButtonsEnabled and cm_Opening derive
' enabled states from myPRIKAZ, the header and item row counts and the user's rights. The label
' click handlers open modal pickers whose callbacks fill the header fields.
Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Assigns every caption on the form, so it must run before the form is shown or the designer
    ''' texts stay visible. Most texts are the result of LR for a number. Related columns reuse one
    ''' number and add a suffix so the pair can be told apart: colRMZ_OBRJED gets the same text as
    ''' colOBRJEDNAZIV plus "#", and the second warehouse columns get " 2".
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(381, -1)
        NaslovForme = LR(381, -1)
        ' With btnIzlaz as CancelButton, pressing Esc on the form does the same as clicking that
        ' button.
        Me.CancelButton = btnIzlaz
        lblTKM.Text = "TKV"
        colRMZ_SKLADISTE.Caption = LR(1040, -1)
        colRMZ_DOK.Caption = LR(369, -1)
        colRMZ_DATDOK.Caption = LR(261, -1)
        colRMZ_VN.Caption = LR(450, -1)
        colRMZ_NALOG.Caption = LR(489, -1)
        colRMZ_DATNALOG.Caption = LR(443, -1)
        colRMZ_PodVD.Caption = LR(938, -1)
        colOBRJEDNAZIV.Caption = LR(934, -1)
        colRMZ_OBRJED.Caption = LR(934, -1) & "#"
        colRMZ_SKLADISTE2.Caption = LR(1040, -1) & " 2"
        colSkladisteNaziv2.Caption = LR(336, -1) & " 2"
        colRMZ_POS_SMJENA.Caption = LR(1750, -1)
        colProizvodi.Caption = LR(2050, -1)
        colRMZ_PARTNER.Caption = LR(2034, -1)
        colPARTNERNAZIV.Caption = LR(495, -1)
        colRMZ_TKM.Caption = "TKV"
        ' Text joined from two LR results with a space, also used for lblPrateciDOk below so the
        ' column and its header field read alike.
        colRMZ_DOKPRATECI.Caption = LR(579, -1) & " " & LR(451, -1)
        colRMZ_DATDOKPRATECI.Caption = LR(528, -1)
        colOznaka.Caption = LR(526, -1)
        colRMZ_REAL_UGOVORID.Caption = LR(2401, -1)
        colRMZ_ISPORUKA_NACIN.Caption = "Škart obračunat"
        colRMZ_FAKIZNOS.Caption = "EU prije škarta"
        colRMZ_FAKPOPUST.Caption = "EU porijeklo"
        colRMZ_NAPOMENA.Caption = LR(290, -1)

        ' The columns ending in 2 get the same texts as their counterparts in the block that
        ' follows (colRMS_SIFRA2 and colRMS_SIFRA, colART_NAZIV2 and colART_NAZIV).
        colRMS_MARZA2.Caption = LR(1035, -1)
        colRMS_ULAZ2.Caption = LR(929, -1)
        colRMS_NC2.Caption = LR(1081, -1)
        colRMS_VPC2.Caption = LR(1995, -1)
        colRMS_MPC2.Caption = LR(1998, -1)
        colRMS_SIFRA2.Caption = LR(181, -1)
        colART_NAZIV2.Caption = LR(1118, -1)

        colRMS_SIFRA.Caption = LR(181, -1)
        colART_KATBR.Caption = LR(340, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_GRUPA.Caption = LR(341, -1) & " #"
        colAGP_NAZIV.Caption = LR(341, -1)
        colART_JM.Caption = LR(338, -1)
        colRMS_IZLAZ.Caption = LR(929, -1)
        colRMS_IZLAZNV.Caption = LR(741, -1)
        colRMS_NC.Caption = LR(1081, -1)
        colRMS_POREZ.Caption = LR(823, -1)
        colRMS_STATUS.Caption = LR(2637, -1)
        colRMS_TARIFA.Caption = LR(200, -1)
        colART_ZAMJENSKI.Caption = LR(2636, -1)
        colART_CARINSKATARIFA.Caption = LR(1649, -1)
        colRMS_POS_UDIOZAVODA.Caption = LR(306, -1)
        colRMS_UNESENIBARKOD.Caption = LR(3042, -1)
        colRMS_VPC.Caption = LR(1995, -1)
        colRMS_IZLAZVPV.Caption = LR(2031, -1)
        colRMS_ROK.Caption = LR(1663, -1)

        ' The main buttons pass a second argument of 5, 9 or 0 to LR while grid columns and menu
        ' items pass -1; keep each button's pair as is when changing a text.
        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)
        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)
        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)
        btnIzlaz.Text = LR(56, 0)
        btnKnjizi.Text = LR(457, 0)
        btnExportJedinicneDeklaracije.Caption = LR(1909, -1)
        btnExportKolicinskeDeklaracije.Caption = LR(2253, -1)
        subMenuImporti.Caption = LR(1674, -1)
        btnImportGS.Caption = LR(1674, -1) & " GS..."
        btnSnimiIzgledForme.Caption = LR(61, -1)
        btnVratiIzgled.Caption = LR(62, -1)
        btnCijepanjeRN.Caption = LR(1806, -1)
        btnDodavanjeNaimenovanja.Caption = LR(2856, -1)
        btnRazduzivanjeNaimenovanja.Caption = LR(3128, -1)
        btnServisiRNizDenvnihFaktura.Caption = LR(2900, -1)
        btnGenerisanjeSkarta.Caption = LR(3172, -1)
        btnProvjeraPorijekla.Caption = LR(3244, -1)
        btnOdPrijenosnica.Caption = LR(3153, -1)
        btnDostupnostMaterijala.Caption = LR(3361, -1)
        btnMaterijaliPoDokumentu.Caption = LR(3366, -1)

        btnPrintKomentariUCD.Caption = "Komentar za kompenzirajuće proizvode"

        btnPrintJedinicniNalog.Caption = LR(1423, -1) & " (" & LR(2305, -1) & ")"
        btnPrintNalogSkladistu.Caption = LR(3025, -1)
        btnPrintNalogSkladistu2.Caption = LR(3025, -1) & " II"
        btnPrintTrebovanje.Caption = LR(2030, -1)
        btnPrintNormativ.Caption = LR(1365, -1)
        btnPrintLabele.Caption = LR(1459, -1)
        btnProvjeraStatus.Caption = LR(1729, -1)
        btnRasporedMaterijala.Caption = LR(2845, -1)
        btnKalkulacija.Caption = LR(1213, -1)
        btnKalkulacijeL.Caption = LR(1213, -1) & " (L)"
        btnKalkulacijaMPC.Caption = LR(1213, -1) & " (MPC)"
        btlPrintMultiple.Caption = "Multi-Print"
        GroupControl2.Text = LR(462, -1)
        cm_new.Text = LR(2333, -1)
        cm_NewTemp.Text = LR(409, -1)
        cm_view.Text = LR(1189, -1)
        cm_Brisi.Text = LR(159, -1)
        ' The arrows give the direction of each action: "<-" pairs one text with LR(2007), "->"
        ' pairs it with LR(1342); the same pattern is reused for locations, UCD and deadlines.
        cm_SerBr.Text = LR(2376, -1) & " <- " & LR(2007, -1)
        cm_Lokacije.Text = LR(1053, -1) & " <- " & LR(2007, -1) 'Lokacije !!!
        cm_PregledPomocneEvidencije.Text = LR(2043, -1)
        cm_SerBrStavke.Text = LR(2376, -1) & " -> " & LR(1342, -1)
        cm_lokacijeStavke.Text = LR(1053, -1) & " -> " & LR(1342, -1)
        cm_UCDStavke.Text = LR(1055, -1) & " -> " & LR(1342, -1)
        cm_CijepanjeRN.Text = LR(1806, -1)
        cm_DodavanjeNaimenovanja.Text = LR(2856, -1)
        cm_RazduzivanjeNaimenovanja.Text = LR(3128, -1)
        cm_TKM.Text = LR(2833, -1)
        cm_updateNC_jedna.Text = LR(3185, -1)
        cm_updateNC_sve.Text = LR(3186, -1)
        cm_PopisDokumenata.Text = LR(2555, -1)
        cm_Rokovi.Text = LR(3052, -1) & " <- " & LR(2007, -1)
        cm_RokoviStavke.Text = LR(3052, -1) & " -> " & LR(1342, -1)

        'Panel zaglavlja
        pnlZag.Text = LR(1856, -1)
        lblBroj.Text = LR(444, -1)
        lblDatum.Text = LR(445, -1)
        lblDatumZavrsetka.Text = LR(528, -1)
        lblSkladiste.Text = LR(1391, -1)
        lblObrJed.Text = LR(932, -1)
        lblNapomena.Text = LR(290, -1)
        btnSnimiZag.Text = LR(162, 0)
        btnOtkaziZag.Text = LR(15, 0)

        'Artikli-->
        GVArtikli.ViewCaption = LR(1711, -1)
        cePoNormativu.Text = LR(1924, -1)

        gcProgres.Text = LR(1750, -1)
        '----------------------------------VEZNI------------------------
        lblZaKupca.Text = LR(2034, -1)
        lblPrateciDOk.Text = LR(579, -1) & " " & LR(451, -1)
        lblUgovor.Text = LR(2401, -1)
        lblOznaka.Text = LR(526, -1)

        'Panel stavke----------------
        btnSnimiSta.Text = LR(162, 0)
        ' The doubled ampersand displays as one "&", because a single "&" in a caption marks the
        ' next letter as a keyboard shortcut.
        btnSnimiStaZatvori.Caption = LR(162, 0) & " && " & LR(244, -1)
        btnOtkaziSta.Text = LR(15, 0)
        lblSifra.Text = LR(346, -1)

        lblNC.Text = LR(1081, -1)
        lblKolicina.Text = LR(929, -1)
        lblKoeficijentKolicine.Text = "Koef. dopun. J/M"
        lblVPC.Text = LR(1215, -1)
        lblCijenaSa.Text = LR(1216, -1)
        lblTarifa.Text = LR(200, -1)

        gcStanja.Text = LR(921, -1)
        lblKnjigStanje.Text = LR(2274, -1)
        lblTekuceStanje.Text = LR(2275, -1)


        lblMarza.Text = LR(1035, -1)
        lblZaSifru.Text = LR(2050, -1)
        lblNV.Text = LR(741, -1)
        lblPostotakUdjela.Text = "Udio nezav.troš. %"
        lblSkladKomOtpada.Text = LR(3150, -1)
        lblKomOtpadKOM.Text = LR(3151, -1)
        lblRok.Text = LR(1663, -1)

    End Sub

#Region "TLV"

    ''' <summary>
    ''' Loads the warehouses for the tree and decides whether the form can be used at all. When the
    ''' call returns Nothing or no rows, a warning is shown and every main action, including the
    ''' year picker, is disabled before leaving, so dvTLV is not assigned and the tree never gets
    ''' data.
    ''' </summary>
    Private Sub PopulateTLV()
        dtTLV = classSklad.PopulateSkladistaTLV(3, True, -1)
        If dtTLV Is Nothing OrElse dtTLV.Rows.Count = 0 Then
            WarningMessage(LR(1395, -1))  'Korisnik nema pravo ni na jedno skladište ili nije predefinisano pravo za skladišta!!!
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
        ' Sorting by ID fixes the order of the tree's nodes, which decides which node
        ' UpdateTLVThreadSafe focuses.
        dvTLV.Sort = "ID"

        ' BeginInvoke queues the binding on the thread that owns TLV, so this method can run from
        ' a worker thread without touching the control directly; it does not wait for the binding
        ' to finish.
        TLV.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf UpdateTLVThreadSafe))

    End Sub

    ''' <summary>
    ''' Binds the sorted warehouse view, expands all nodes and picks the starting warehouse. With
    ''' more than one node, focus moves one node forward, and that node's tlvSKL_ID value sets the
    ''' rights through PostaviPravo while its display text becomes _Konto; only then are the headers
    ''' and combo boxes loaded, so they use the chosen warehouse. For example, a tree of one parent
    ''' and one warehouse has two nodes, and focus lands on the warehouse. With one node or none,
    ''' _Konto becomes -1 and trenutnoPravo 0, and nothing is loaded.
    ''' </summary>
    Private Sub UpdateTLVThreadSafe()
        TLV.DataSource = dvTLV
        TLV.ExpandAll()
        If TLV.AllNodesCount > 1 Then
            TLV.MoveNext()
            PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))
            _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
            PopulateGridZagPrekoKlaseAsync()
            PopulateComboBoxova()
        Else
            _Konto = -1
            trenutnoPravo = 0
        End If
    End Sub

#End Region

#Region "cboGodina"
    ''' <summary>
    ''' Rebuilds xDTGodine from scratch on each call: columns and rows are cleared, then the two
    ''' string columns and a first row with key "Dnevnik" are added. When online, a background
    ''' thread runs classRMZag.PopulateCBOGodina for the work-order document type and returns its
    ''' table through DisplayDataGodine, which merges the rows under the first one. Offline, the
    ''' list holds only that first row.
    ''' </summary>
    Private Sub PopulateCboGodina()
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()
        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))
        Dim myRow As DataRow = xDTGodine.NewRow
        myRow("DD") = "Dnevnik"
        myRow("Naziv") = LR(2098, -1)
        xDTGodine.Rows.Add(myRow)

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim myGodinaClass As New classRMZag()
            myGodinaClass.ClientForm = Me
            myGodinaClass.P09_RMZ_VD = VrsteDokumenata.RadniNalog
            myGodinaClass.CallClientCallback = New PravilaIzvodaDelegat(AddressOf DisplayDataGodine)
            GodineThread = New Threading.Thread(AddressOf myGodinaClass.PopulateCBOGodina)
            GodineThread.Name = "Godine"
            ' As a background thread it does not keep the application running if the form closes
            ' while the years are still loading.
            GodineThread.IsBackground = True
            GodineThread.Start()
        End If

        ' The combo is bound right away rather than after the thread ends, so the first row is
        ' available at once and merged rows show up in the same table.
        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"
        ' bDodaoGodineKol keeps the Naziv column from being added again on later calls, which
        ' would show it twice in the dropdown.
        If bDodaoGodineKol = False Then
            Dim NazivKol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70)
            cboGodina.Properties.Columns.Add(NazivKol)
            bDodaoGodineKol = True
        End If

        ' Selects the first row by its key, regardless of whether the loading thread has returned.
        cboGodina.EditValue = "Dnevnik"
    End Sub

    ''' <summary>
    ''' Callback given to the loading thread; Merge adds the rows of myDT to the table the combo is
    ''' already bound to.
    ''' </summary>
    Friend Sub DisplayDataGodine(myDT As DataTable)
        Me.xDTGodine.Merge(myDT)

    End Sub

#End Region

    ''' <summary>
    ''' Sets enabled states in two passes, and the order matters. The first pass looks at myPRIKAZ
    ''' and the row counts: with myPRIKAZ 0, header edit and new item need header rows, and item
    ''' edit, printing, booking and exports need item rows; any other myPRIKAZ turns off all editing
    ''' and leaves only printing, exports and checks that follow the row counts. The second pass
    ''' runs last and only disables, by the user's rights for work orders, so rights always override
    ''' the first pass.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If myPRIKAZ = 0 Then
            btnNovoZaglavlje.Enabled = True
            subMenuImporti.Enabled = True

            cm_DodavanjeNaimenovanja.Enabled = True
            btnDodavanjeNaimenovanja.Enabled = True
            cm_RazduzivanjeNaimenovanja.Enabled = True
            btnRazduzivanjeNaimenovanja.Enabled = True
            btnServisiRNizDenvnihFaktura.Enabled = True
            If GVZag.RowCount > 0 Then
                btnIzmjeniZaglavlje.Enabled = True
                btnNovaStavka.Enabled = True
                btnProvjeraPorijekla.Enabled = True
            Else
                btnIzmjeniZaglavlje.Enabled = False
                btnNovaStavka.Enabled = False
                btnProvjeraPorijekla.Enabled = False
            End If
            If GVSta.RowCount > 0 Then
                btnIzmjeniStavku.Enabled = True
                btnPrint.Enabled = True
                btnKnjizi.Enabled = True
                btnExportJedinicneDeklaracije.Enabled = True
                btnExportKolicinskeDeklaracije.Enabled = True
                btnRasporedMaterijala.Enabled = True
                btnProvjeraStatus.Enabled = True
                cm_UCDStavke.Enabled = True
                btnCijepanjeRN.Enabled = True
                cm_CijepanjeRN.Enabled = True
                cm_DodavanjeNaimenovanja.Enabled = True
                btnDodavanjeNaimenovanja.Enabled = True
                btnGenerisanjeSkarta.Enabled = True
                cm_updateNC_jedna.Enabled = True
                cm_updateNC_sve.Enabled = True
            Else
                btnIzmjeniStavku.Enabled = False
                btnPrint.Enabled = False
                btnKnjizi.Enabled = False
                btnExportJedinicneDeklaracije.Enabled = False
                btnExportKolicinskeDeklaracije.Enabled = False
                btnCijepanjeRN.Enabled = False
                cm_CijepanjeRN.Enabled = False
                btnRasporedMaterijala.Enabled = False
                btnProvjeraStatus.Enabled = False
                cm_UCDStavke.Enabled = False
                cm_DodavanjeNaimenovanja.Enabled = False
                btnDodavanjeNaimenovanja.Enabled = False
                btnGenerisanjeSkarta.Enabled = False
                cm_updateNC_jedna.Enabled = False
                cm_updateNC_sve.Enabled = False
            End If

        Else
            subMenuImporti.Enabled = False
            btnKnjizi.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnCijepanjeRN.Enabled = False
            cm_CijepanjeRN.Enabled = False
            cm_DodavanjeNaimenovanja.Enabled = False
            btnDodavanjeNaimenovanja.Enabled = False
            cm_RazduzivanjeNaimenovanja.Enabled = False
            btnRazduzivanjeNaimenovanja.Enabled = False
            btnServisiRNizDenvnihFaktura.Enabled = False
            btnRasporedMaterijala.Enabled = False
            cm_updateNC_jedna.Enabled = False
            cm_updateNC_sve.Enabled = False
            If GVZag.RowCount > 0 Then
                btnProvjeraPorijekla.Enabled = True
            Else
                btnProvjeraPorijekla.Enabled = False
            End If
            If GVSta.RowCount > 0 Then
                btnPrint.Enabled = True
                btnExportJedinicneDeklaracije.Enabled = True
                btnExportKolicinskeDeklaracije.Enabled = True
                btnProvjeraStatus.Enabled = True
                btnGenerisanjeSkarta.Enabled = True
                cm_UCDStavke.Enabled = True
            Else
                btnPrint.Enabled = False
                btnExportJedinicneDeklaracije.Enabled = False
                btnExportKolicinskeDeklaracije.Enabled = False
                btnProvjeraStatus.Enabled = False
                btnGenerisanjeSkarta.Enabled = False
                cm_UCDStavke.Enabled = False
            End If
        End If

        ' Rights are compared by order: anything below Dodavanje removes all creating and editing.
        If GetUser.UserRights(gFirmaGUID).RadniNalozi < PravaPristupa.Dodavanje Then
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            subMenuImporti.Enabled = False
            btnCijepanjeRN.Enabled = False
            cm_CijepanjeRN.Enabled = False
            btnRasporedMaterijala.Enabled = False
            btnServisiRNizDenvnihFaktura.Enabled = False
            cm_DodavanjeNaimenovanja.Enabled = False
            cm_updateNC_jedna.Enabled = False
            cm_updateNC_sve.Enabled = False
        Else
            ' Exactly Dodavanje allows new headers and items but not editing, splitting or price
            ' updates. For example, with myPRIKAZ 0 and rows in both grids, btnNovaStavka stays
            ' enabled while btnIzmjeniStavku is turned off.
            If GetUser.UserRights(gFirmaGUID).RadniNalozi = PravaPristupa.Dodavanje Then
                btnIzmjeniZaglavlje.Enabled = False
                btnIzmjeniStavku.Enabled = False
                btnCijepanjeRN.Enabled = False
                cm_CijepanjeRN.Enabled = False
                btnRasporedMaterijala.Enabled = False
                cm_DodavanjeNaimenovanja.Enabled = False
                cm_updateNC_jedna.Enabled = False
                cm_updateNC_sve.Enabled = False
            Else
                ' At OgranicenjeKnjizenja nothing more is disabled, so the first pass decides; at
                ' Izmjena only the two price-update items are turned off.
                If GetUser.UserRights(gFirmaGUID).RadniNalozi = PravaPristupa.OgranicenjeKnjizenja Then

                Else
                    If GetUser.UserRights(gFirmaGUID).RadniNalozi = PravaPristupa.Izmjena Then
                        cm_updateNC_jedna.Enabled = False
                        cm_updateNC_sve.Enabled = False
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the list of fToDo only when that form exists.
    ''' </summary>
    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then
            fToDo.PopulateList()
        End If
    End Sub

    ''' <summary>
    ''' Opens the picker modally and gets the chosen unit back through ObrJedCallBack; Using
    ''' disposes the dialog after it closes.
    ''' </summary>
    Private Sub lblObrJed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblObrJed.Click
        Using obrForm As New ObrJedForm
            obrForm.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            obrForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            obrForm.PosiljalacVrijednost = ""
            obrForm.ShowDialog(Me)
            obrForm.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Opens the partner list modally at the default Windows position; the chosen partner comes
    ''' back through PartnerCallBack.
    ''' </summary>
    Private Sub lblZaKupca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblZaKupca.Click
        Using obrForm As New PartneriForm(1)
            obrForm.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallBack)
            obrForm.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
            obrForm.ShowDialog(Me)
            obrForm.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the notes picker modally; each chosen note is passed to NapomeneCallBack.
    ''' </summary>
    Private Sub lblNapomena_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNapomena.Click
        Using obrForm As New NapomeneForm
            obrForm.SetNapomeneCallBack = New SetNapomeneDelegat(AddressOf NapomeneCallBack)
            obrForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            obrForm.ShowDialog(Me)
            obrForm.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Adds the chosen note instead of replacing what is there: empty or blank text is replaced,
    ''' other text gets a new line. For example, "A" plus "B" gives "A", a line break, then "B".
    ''' </summary>
    Private Sub NapomeneCallBack(donesenaNapomena As String)
        If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
            txtNapomena.Text = donesenaNapomena
        Else
            txtNapomena.Text = txtNapomena.Text & vbNewLine & donesenaNapomena
        End If
    End Sub

    ''' <summary>
    ''' Runs when cm opens and sets its items from the focused header row. A row with no colRMZ_DDC
    ''' value allows creating a document (new or from a template); a row with one allows viewing and
    ''' deleting it instead. Adding names needs a colRMZ_DATDOKPRATECI value, myPRIKAZ 0, at least
    ''' one item row and rights above Dodavanje.
    ''' </summary>
    Private Sub cm_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        If NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DDC)) = "" Then
            cm_new.Enabled = True
            cm_view.Enabled = False
            cm_NewTemp.Enabled = True
            cm_Brisi.Enabled = False
        Else
            cm_new.Enabled = False
            cm_view.Enabled = True
            cm_NewTemp.Enabled = False
            cm_Brisi.Enabled = True
        End If
        If NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOKPRATECI)) = "" Then
            cm_DodavanjeNaimenovanja.Enabled = False
        Else
            If myPRIKAZ = 0 Then
                If GVSta.RowCount > 0 Then
                    cm_DodavanjeNaimenovanja.Enabled = True
                Else
                    cm_DodavanjeNaimenovanja.Enabled = False
                End If
            Else
                cm_DodavanjeNaimenovanja.Enabled = False
            End If

            ' Applied after the mode check so the rights can only disable the item, never
            ' re-enable it.
            If GetUser.UserRights(gFirmaGUID).RadniNalozi < PravaPristupa.Dodavanje Then
                cm_DodavanjeNaimenovanja.Enabled = False
            Else
                If GetUser.UserRights(gFirmaGUID).RadniNalozi = PravaPristupa.Dodavanje Then
                    cm_DodavanjeNaimenovanja.Enabled = False
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Uses the grid's focused view rather than GVZag, so the value is read from whichever view has
    ''' focus; nothing opens when that value is empty or blank.
    ''' </summary>
    Private Sub cm_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_view.Click
        Dim myView As DevExpress.XtraGrid.Views.Base.ColumnView
        Dim myDDC As String
        myView = GCZag.FocusedView
        myDDC = myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(myDDC) Then
            classDocumentManager.Open(myDDC)
        End If
    End Sub

End Class
