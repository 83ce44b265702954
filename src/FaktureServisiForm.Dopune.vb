' Members of FaktureServisiForm that its other pieces and classRMZag use but none declares.

Partial Public Class FaktureServisiForm

    ''' <summary>
    ''' The active payment methods (VM/DM from the cache), as FaktureForm's payment repository, with
    ''' the warehouse kind's default method chosen.
    ''' </summary>
    Private Sub PopulateLookuNacinPlacanja()
        LookUpNacinPlacanja.Properties.DataSource = classNaciniPlacanja.PopulateRepositoryLookUpNacinPlacanja()
        LookUpNacinPlacanja.Properties.ValueMember = "VM"
        LookUpNacinPlacanja.Properties.DisplayMember = "DM"
        LookUpNacinPlacanja.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "", 100))
        LookUpNacinPlacanja.EditValue = classNaciniPlacanja.VratiDefaultNacinPlacanjaID(myVrstaSkladista)
    End Sub

    ''' <summary>
    ''' The end of a service run on classRMZag's thread: its message is shown and the calling
    ''' screen refreshes the document, as KalkulacijeServisiForm does.
    ''' </summary>
    Public Sub PorukaKraja(ByVal dataTablePrenosa As DataTable, ByVal msg As String)
        If Not String.IsNullOrEmpty(msg) Then MyNotePad(msg)
        If _SetPopulateRMCallBack IsNot Nothing Then _SetPopulateRMCallBack.Invoke(myID)
    End Sub

    ''' <summary>Captions from the same LR texts the order and invoice screens use for these fields.</summary>
    Private Sub Resursi()
        Me.Text = LR(214, -1)
        colRMZ_DOK.Caption = LR(369)
        colRMZ_DATDOK.Caption = LR(261)
        colRMZ_PARTNER.Caption = LR(495) & "#"
        colPARTNERNAZIV.Caption = LR(495)
        colRMZ_OBRJED.Caption = LR(934) & "#"
        lblKupac.Text = LR(495)
        lblDatum.Text = LR(445)
        lblObrJed.Text = LR(932)
        lblNacinPlacanja.Text = LR(1271)
        lblDPO.Text = LR(933)
        lblValuta.Text = LR(710)
        lblSkladiste.Text = LR(1040, -1)
        btnPrev.Text = LR(163, 0)
        btnNext.Text = LR(357, 0)
        btnCancel.Text = LR(15, 0)
    End Sub

    ''' <summary>
    ''' The wizard's candidates (writes GControl) by sender: for "Fakture" the pro-formas on the
    ''' pro-forma screens (which pass their focused one) and customer orders elsewhere, the
    ''' journal invoices of this kind for "ViseFaktura" and "PromjenaPartnera", and the open work
    ''' orders of the warehouse for "FakturaServisni", "FakturaRN" and "FakturaVozila", each from the
    ''' service's "ZaServise" list of that kind (this year and month, this warehouse).
    ''' </summary>
    Private Sub PopulateGridFaktureServisi()
        Dim dt As DataTable = Nothing
        Dim sMessage As String = String.Empty
        SetHourGlass(True)
        Try
            Select Case myPosiljalac
                Case "Fakture", "ViseFaktura", "PromjenaPartnera"
                    Dim ws As New CloudRM.CloudRMClient
                    ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    ws.ClientCredentials.UserName.Password = gAutoLoginPassword
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
                    Dim God As Short = CShort(Year(Now)), Mje As Short = CShort(Month(Now))
                    Dim VD As Short = CShort(myVrstaDokumenta), VS As Short = CShort(myVrstaSkladista)
                    If myPosiljalac = "Fakture" AndAlso VD \ 10 = 3 Then ' 31/32/33: the pro-forma kinds
                        dt = ws.PopulateGridPredracunaZaServise(gFirmaGUID, God, CStr(mySkladiste), Mje, VD, VS, GetUser.UserID, sMessage)
                    ElseIf myPosiljalac = "Fakture" Then
                        dt = ws.PopulateGridNarudzbuKupacaZaServise(gFirmaGUID, God, CStr(mySkladiste), Mje, VD, VS, GetUser.UserID, sMessage)
                    Else
                        dt = ws.PopulateGridDnevnihFakturaZaServise(gFirmaGUID, God, CStr(mySkladiste), Mje, VD, VS, GetUser.UserID, sMessage)
                    End If
                    ws.Close()
                Case "FakturaServisni", "FakturaRN", "FakturaVozila"
                    Dim ws As New CloudRMServisi.CloudRMServisiClient
                    ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    ws.ClientCredentials.UserName.Password = gAutoLoginPassword
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
                    Select Case myPosiljalac
                        Case "FakturaServisni"
                            dt = ws.PopulateGridRNServisaZaServise(gFirmaGUID, CStr(mySkladiste), sMessage)
                        Case "FakturaRN"
                            dt = ws.PopulateGridRNZaServise(gFirmaGUID, CStr(mySkladiste), sMessage)
                        Case Else
                            dt = ws.PopulateGridRNZaVozila(gFirmaGUID, CStr(mySkladiste), sMessage)
                    End Select
                    ws.Close()
            End Select
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("FaktureServisiForm_PopulateGridFaktureServisi", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        If dt IsNot Nothing Then GControl.DataSource = dt
    End Sub

#Region "Handlers"
    ''' <summary>Only adding to an existing invoice (the first choice) needs that invoice chosen.</summary>
    Private Sub rgVrstaFakture_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgVrstaFakture.SelectedIndexChanged
        LookUFakture.Enabled = (rgVrstaFakture.SelectedIndex = 0)
    End Sub
    ''' <summary>
    ''' The wizard's second step: the chosen documents (GView) go to the service this sender opened the
    ''' screen for (the routines of this screen); on success the calling screen refreshes and the wizard closes.
    ''' A sender with no routine here ("Fakture", "FakturaPrijenosnice") does nothing.
    ''' </summary>
    Private Function IzvrsiServis() As Boolean
        Select Case myPosiljalac
            Case "PromjenaPartnera"
                Return PromjeniPartnera()
            Case "ViseFaktura"
                Return KopirajViseFakturaOdjednom()
            Case "Kalkulacija"
                Return NapraviStavkeKalkulacije()
            Case "FakturaServisni", "FakturaRN", "FakturaVozila"
                Return NapraviFakturuOdRNVozila(myID)
        End Select
        Return False
    End Function

    ''' <summary>Step 0 (the documents) leads to step 1 (the options in GroupPanel); on step 1 the service runs, as NarudzbeDobavWizardStaForm's Next.</summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        If myStep = 0 Then
            If GView.SelectedRowsCount = 0 Then
                WarningMessage(LR(175) & vbCrLf & LR(1040))
                Exit Sub
            End If
            GroupPanel.Visible = True
            GroupPanel.BringToFront()
            myStep = 1
            btnPrev.Enabled = True
            btnNext.Text = LR(162, 0)
        ElseIf IzvrsiServis() Then
            PorukaKraja(Nothing, String.Empty)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' An accepted customer gives the new invoice its agreed payment days (ugovoreniDPO: the partner's, or the
    ''' firm's initial days when the partner has none) and the due date from the document date, as the invoice
    ''' screens' customer look-up (FaktureForm, FUFaktureForm) and RMZbirneFaktureUpitnaForm's txtKupac.Validated do.
    ''' </summary>
    Private Sub txtKupac_Validated(sender As Object, e As EventArgs) Handles txtKupac.Validated
        If String.IsNullOrWhiteSpace(txtKupac.Text) Then Exit Sub
        cPartner = New classPartneri(txtKupac.Text)
        If cPartner.DogovoreniDPO <> 0 Then ugovoreniDPO = cPartner.DogovoreniDPO
        cPartner.Dispose()
        txtDpoDani.Text = CStr(ugovoreniDPO)
        If deDatum.EditValue <> Nothing Then deDPO.EditValue = DateAdd(DateInterval.Day, ugovoreniDPO, CDate(deDatum.EditValue))
    End Sub

    ''' <summary>Back from the options to the documents.</summary>
    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        GroupPanel.Visible = False
        myStep = 0
        btnPrev.Enabled = False
        btnNext.Text = LR(357, 0)
    End Sub
#End Region

End Class
